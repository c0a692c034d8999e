<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImpression
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Vue_FactureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dbfentelinDataSet = New CytaTra.dbfentelinDataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Vue_FactureTableAdapter = New CytaTra.dbfentelinDataSetTableAdapters.Vue_FactureTableAdapter()
        CType(Me.Vue_FactureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbfentelinDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Vue_FactureBindingSource
        '
        Me.Vue_FactureBindingSource.DataMember = "Vue_Facture"
        Me.Vue_FactureBindingSource.DataSource = Me.dbfentelinDataSet
        '
        'dbfentelinDataSet
        '
        Me.dbfentelinDataSet.DataSetName = "dbfentelinDataSet"
        Me.dbfentelinDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.Vue_FactureBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DisplayName = "Test"
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "CytaTra.lstFacture.rdlc"
        Me.ReportViewer1.LocalReport.ReportPath = "C:\Users\telbefen\Documents\Visual Studio 2012\Projects\CytaTra\CytaTra"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1008, 661)
        Me.ReportViewer1.TabIndex = 0
        '
        'Vue_FactureTableAdapter
        '
        Me.Vue_FactureTableAdapter.ClearBeforeFill = True
        '
        'frmImpression
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmImpression"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Fenêtre d'impression"
        CType(Me.Vue_FactureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbfentelinDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Vue_FactureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dbfentelinDataSet As CytaTra.dbfentelinDataSet
    Friend WithEvents Vue_FactureTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.Vue_FactureTableAdapter
End Class
