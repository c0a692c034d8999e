<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImpEtatSalaire
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dteFin = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dteDebut = New System.Windows.Forms.DateTimePicker()
        Me.btnFermer = New System.Windows.Forms.Button()
        Me.btnAfficher = New System.Windows.Forms.Button()
        Me.gbStatut = New System.Windows.Forms.GroupBox()
        Me.rbTous = New System.Windows.Forms.RadioButton()
        Me.rbOccasionnel = New System.Windows.Forms.RadioButton()
        Me.rbPermanent = New System.Windows.Forms.RadioButton()
        Me.btnNavire = New System.Windows.Forms.Button()
        Me.cbNavire = New System.Windows.Forms.ComboBox()
        Me.NaviresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DockerDataSet = New CytaTra.DockerDataSet()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NaviresTableAdapter = New CytaTra.DockerDataSetTableAdapters.naviresTableAdapter()
        Me.txtNoDossier = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.gbStatut.SuspendLayout()
        CType(Me.NaviresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.dteFin)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.dteDebut)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(28, 117)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(370, 55)
        Me.GroupBox1.TabIndex = 54
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Période de travail"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(218, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 13)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Au"
        '
        'dteFin
        '
        Me.dteFin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteFin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteFin.Location = New System.Drawing.Point(246, 19)
        Me.dteFin.Name = "dteFin"
        Me.dteFin.Size = New System.Drawing.Size(113, 20)
        Me.dteFin.TabIndex = 45
        Me.dteFin.Value = New Date(2019, 9, 25, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Du"
        '
        'dteDebut
        '
        Me.dteDebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteDebut.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteDebut.Location = New System.Drawing.Point(47, 19)
        Me.dteDebut.Name = "dteDebut"
        Me.dteDebut.Size = New System.Drawing.Size(113, 20)
        Me.dteDebut.TabIndex = 43
        Me.dteDebut.Value = New Date(2019, 9, 25, 0, 0, 0, 0)
        '
        'btnFermer
        '
        Me.btnFermer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFermer.ForeColor = System.Drawing.Color.Black
        Me.btnFermer.Location = New System.Drawing.Point(285, 241)
        Me.btnFermer.Name = "btnFermer"
        Me.btnFermer.Size = New System.Drawing.Size(113, 23)
        Me.btnFermer.TabIndex = 53
        Me.btnFermer.Text = "&Fermer"
        Me.btnFermer.UseVisualStyleBackColor = True
        '
        'btnAfficher
        '
        Me.btnAfficher.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAfficher.ForeColor = System.Drawing.Color.Black
        Me.btnAfficher.Location = New System.Drawing.Point(28, 241)
        Me.btnAfficher.Name = "btnAfficher"
        Me.btnAfficher.Size = New System.Drawing.Size(113, 23)
        Me.btnAfficher.TabIndex = 52
        Me.btnAfficher.Text = "&Afficher"
        Me.btnAfficher.UseVisualStyleBackColor = True
        '
        'gbStatut
        '
        Me.gbStatut.Controls.Add(Me.rbTous)
        Me.gbStatut.Controls.Add(Me.rbOccasionnel)
        Me.gbStatut.Controls.Add(Me.rbPermanent)
        Me.gbStatut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbStatut.Location = New System.Drawing.Point(28, 15)
        Me.gbStatut.Name = "gbStatut"
        Me.gbStatut.Size = New System.Drawing.Size(370, 49)
        Me.gbStatut.TabIndex = 55
        Me.gbStatut.TabStop = False
        Me.gbStatut.Text = "Statut du personnel"
        '
        'rbTous
        '
        Me.rbTous.AutoSize = True
        Me.rbTous.Checked = True
        Me.rbTous.Location = New System.Drawing.Point(283, 20)
        Me.rbTous.Name = "rbTous"
        Me.rbTous.Size = New System.Drawing.Size(76, 17)
        Me.rbTous.TabIndex = 2
        Me.rbTous.TabStop = True
        Me.rbTous.Text = "Les deux"
        Me.rbTous.UseVisualStyleBackColor = True
        '
        'rbOccasionnel
        '
        Me.rbOccasionnel.AutoSize = True
        Me.rbOccasionnel.Location = New System.Drawing.Point(145, 20)
        Me.rbOccasionnel.Name = "rbOccasionnel"
        Me.rbOccasionnel.Size = New System.Drawing.Size(95, 17)
        Me.rbOccasionnel.TabIndex = 1
        Me.rbOccasionnel.Text = "Occasionnel"
        Me.rbOccasionnel.UseVisualStyleBackColor = True
        '
        'rbPermanent
        '
        Me.rbPermanent.AutoSize = True
        Me.rbPermanent.Location = New System.Drawing.Point(21, 20)
        Me.rbPermanent.Name = "rbPermanent"
        Me.rbPermanent.Size = New System.Drawing.Size(85, 17)
        Me.rbPermanent.TabIndex = 0
        Me.rbPermanent.Text = "Permanent"
        Me.rbPermanent.UseVisualStyleBackColor = True
        '
        'btnNavire
        '
        Me.btnNavire.Location = New System.Drawing.Point(363, 190)
        Me.btnNavire.Name = "btnNavire"
        Me.btnNavire.Size = New System.Drawing.Size(24, 23)
        Me.btnNavire.TabIndex = 57
        Me.btnNavire.Text = "..."
        Me.btnNavire.UseVisualStyleBackColor = True
        '
        'cbNavire
        '
        Me.cbNavire.DataSource = Me.NaviresBindingSource
        Me.cbNavire.DisplayMember = "LibNav"
        Me.cbNavire.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNavire.FormattingEnabled = True
        Me.cbNavire.Location = New System.Drawing.Point(75, 190)
        Me.cbNavire.Name = "cbNavire"
        Me.cbNavire.Size = New System.Drawing.Size(284, 23)
        Me.cbNavire.TabIndex = 56
        Me.cbNavire.ValueMember = "idNav"
        '
        'NaviresBindingSource
        '
        Me.NaviresBindingSource.DataMember = "navires"
        Me.NaviresBindingSource.DataSource = Me.DockerDataSet
        '
        'DockerDataSet
        '
        Me.DockerDataSet.DataSetName = "DockerDataSet"
        Me.DockerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(25, 195)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Navire"
        '
        'NaviresTableAdapter
        '
        Me.NaviresTableAdapter.ClearBeforeFill = True
        '
        'txtNoDossier
        '
        Me.txtNoDossier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoDossier.Location = New System.Drawing.Point(100, 81)
        Me.txtNoDossier.Name = "txtNoDossier"
        Me.txtNoDossier.Size = New System.Drawing.Size(113, 21)
        Me.txtNoDossier.TabIndex = 65
        Me.txtNoDossier.Tag = "10"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "N° Dossier"
        '
        'frmImpEtatSalaire
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(425, 292)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNoDossier)
        Me.Controls.Add(Me.btnNavire)
        Me.Controls.Add(Me.cbNavire)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.gbStatut)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnFermer)
        Me.Controls.Add(Me.btnAfficher)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmImpEtatSalaire"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impression d'un état de salaire"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbStatut.ResumeLayout(False)
        Me.gbStatut.PerformLayout()
        CType(Me.NaviresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dteFin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dteDebut As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnFermer As System.Windows.Forms.Button
    Friend WithEvents btnAfficher As System.Windows.Forms.Button
    Friend WithEvents gbStatut As System.Windows.Forms.GroupBox
    Friend WithEvents rbTous As System.Windows.Forms.RadioButton
    Friend WithEvents rbOccasionnel As System.Windows.Forms.RadioButton
    Friend WithEvents rbPermanent As System.Windows.Forms.RadioButton
    Friend WithEvents btnNavire As System.Windows.Forms.Button
    Friend WithEvents cbNavire As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DockerDataSet As CytaTra.DockerDataSet
    Friend WithEvents NaviresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NaviresTableAdapter As CytaTra.DockerDataSetTableAdapters.naviresTableAdapter
    Friend WithEvents txtNoDossier As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
