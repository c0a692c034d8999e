<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAffFacture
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNoFacture = New System.Windows.Forms.TextBox()
        Me.FactureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbfentelinDataSet = New CytaTra.dbfentelinDataSet()
        Me.txtNoDossier = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dteFacture = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FactureTableAdapter = New CytaTra.dbfentelinDataSetTableAdapters.FactureTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NoDossierDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibClientDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateFactureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MntTotalTTCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeDeviseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibTypeFactureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VueFactureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vue_FactureTableAdapter = New CytaTra.dbfentelinDataSetTableAdapters.Vue_FactureTableAdapter()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.FactureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbfentelinDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VueFactureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "N° Facture"
        '
        'txtNoFacture
        '
        Me.txtNoFacture.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FactureBindingSource, "idFacture", True))
        Me.txtNoFacture.Enabled = False
        Me.txtNoFacture.Location = New System.Drawing.Point(86, 6)
        Me.txtNoFacture.Name = "txtNoFacture"
        Me.txtNoFacture.Size = New System.Drawing.Size(117, 20)
        Me.txtNoFacture.TabIndex = 36
        '
        'FactureBindingSource
        '
        Me.FactureBindingSource.DataMember = "Facture"
        Me.FactureBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'DbfentelinDataSet
        '
        Me.DbfentelinDataSet.DataSetName = "dbfentelinDataSet"
        Me.DbfentelinDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtNoDossier
        '
        Me.txtNoDossier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FactureBindingSource, "NoDossier", True))
        Me.txtNoDossier.Enabled = False
        Me.txtNoDossier.Location = New System.Drawing.Point(86, 32)
        Me.txtNoDossier.Name = "txtNoDossier"
        Me.txtNoDossier.Size = New System.Drawing.Size(117, 20)
        Me.txtNoDossier.TabIndex = 38
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "N° Dossier"
        '
        'dteFacture
        '
        Me.dteFacture.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FactureBindingSource, "DateFacture", True))
        Me.dteFacture.Enabled = False
        Me.dteFacture.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteFacture.Location = New System.Drawing.Point(544, 6)
        Me.dteFacture.Name = "dteFacture"
        Me.dteFacture.Size = New System.Drawing.Size(117, 20)
        Me.dteFacture.TabIndex = 49
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(507, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Date"
        '
        'FactureTableAdapter
        '
        Me.FactureTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossierDataGridViewTextBoxColumn, Me.LibClientDataGridViewTextBoxColumn, Me.DateFactureDataGridViewTextBoxColumn, Me.MntTotalTTCDataGridViewTextBoxColumn, Me.CodeDeviseDataGridViewTextBoxColumn, Me.LibTypeFactureDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.VueFactureBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 88)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(649, 315)
        Me.DataGridView1.TabIndex = 50
        '
        'NoDossierDataGridViewTextBoxColumn
        '
        Me.NoDossierDataGridViewTextBoxColumn.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn.HeaderText = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn.Name = "NoDossierDataGridViewTextBoxColumn"
        Me.NoDossierDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn.Visible = False
        '
        'LibClientDataGridViewTextBoxColumn
        '
        Me.LibClientDataGridViewTextBoxColumn.DataPropertyName = "libClient"
        Me.LibClientDataGridViewTextBoxColumn.HeaderText = "libClient"
        Me.LibClientDataGridViewTextBoxColumn.Name = "LibClientDataGridViewTextBoxColumn"
        Me.LibClientDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibClientDataGridViewTextBoxColumn.Visible = False
        '
        'DateFactureDataGridViewTextBoxColumn
        '
        Me.DateFactureDataGridViewTextBoxColumn.DataPropertyName = "DateFacture"
        Me.DateFactureDataGridViewTextBoxColumn.HeaderText = "DateFacture"
        Me.DateFactureDataGridViewTextBoxColumn.Name = "DateFactureDataGridViewTextBoxColumn"
        Me.DateFactureDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateFactureDataGridViewTextBoxColumn.Visible = False
        '
        'MntTotalTTCDataGridViewTextBoxColumn
        '
        Me.MntTotalTTCDataGridViewTextBoxColumn.DataPropertyName = "mntTotalTTC"
        Me.MntTotalTTCDataGridViewTextBoxColumn.HeaderText = "mntTotalTTC"
        Me.MntTotalTTCDataGridViewTextBoxColumn.Name = "MntTotalTTCDataGridViewTextBoxColumn"
        Me.MntTotalTTCDataGridViewTextBoxColumn.ReadOnly = True
        Me.MntTotalTTCDataGridViewTextBoxColumn.Visible = False
        '
        'CodeDeviseDataGridViewTextBoxColumn
        '
        Me.CodeDeviseDataGridViewTextBoxColumn.DataPropertyName = "codeDevise"
        Me.CodeDeviseDataGridViewTextBoxColumn.HeaderText = "codeDevise"
        Me.CodeDeviseDataGridViewTextBoxColumn.Name = "CodeDeviseDataGridViewTextBoxColumn"
        Me.CodeDeviseDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodeDeviseDataGridViewTextBoxColumn.Visible = False
        '
        'LibTypeFactureDataGridViewTextBoxColumn
        '
        Me.LibTypeFactureDataGridViewTextBoxColumn.DataPropertyName = "libTypeFacture"
        Me.LibTypeFactureDataGridViewTextBoxColumn.HeaderText = "libTypeFacture"
        Me.LibTypeFactureDataGridViewTextBoxColumn.Name = "LibTypeFactureDataGridViewTextBoxColumn"
        Me.LibTypeFactureDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibTypeFactureDataGridViewTextBoxColumn.Visible = False
        '
        'VueFactureBindingSource
        '
        Me.VueFactureBindingSource.DataMember = "Vue_Facture"
        Me.VueFactureBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'Vue_FactureTableAdapter
        '
        Me.Vue_FactureTableAdapter.ClearBeforeFill = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FactureBindingSource, "mntTotalTTC", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(544, 32)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(117, 20)
        Me.TextBox1.TabIndex = 51
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FactureBindingSource, "libelle", True))
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(305, 5)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(117, 20)
        Me.TextBox2.TabIndex = 52
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FactureBindingSource, "libTypeFacture", True))
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(305, 31)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(117, 20)
        Me.TextBox4.TabIndex = 54
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(480, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "Total TTC"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(264, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "Statut"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(265, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "Type "
        '
        'frmAffFacture
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(671, 411)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.dteFacture)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtNoDossier)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNoFacture)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmAffFacture"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informations sur une facture"
        CType(Me.FactureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbfentelinDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VueFactureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNoFacture As System.Windows.Forms.TextBox
    Friend WithEvents txtNoDossier As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dteFacture As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DbfentelinDataSet As CytaTra.dbfentelinDataSet
    Friend WithEvents FactureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FactureTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.FactureTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents VueFactureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vue_FactureTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.Vue_FactureTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents IDFactureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoDossierDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoLigneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdClientDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibClientDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateFactureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LTADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdVolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibVolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoBLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdNavireDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibNavDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReferenceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrixUnitaireDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdUniteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibUniteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantiteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntRemiseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntTotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntTotalEnLettreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntTotalHTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TauxTVADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntTVADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntTotalTTCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntNonTaxableDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdPaysDepartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdPaysDestinationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObjetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDeviseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeDeviseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdTypeFactureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibTypeFactureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DestinationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoBonCommandeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdConditionsReglementDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConditionsReglementDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibConditionReglementDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntCommissionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntNetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDeviseMntNetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeviseMntNetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TauxConversionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumContratDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImpressionUserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImpressionDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PctRemiseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PctCommissionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntTaxableDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDStatutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdcategFactDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumContratCMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateArriveeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDepartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoVoyageCMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoBLCMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibNavCMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PortDepartCMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PortDestinationCMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PortDepartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PortDestinationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoDossierTransitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoDossierConsManuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AeroportDepartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AeroportDestinationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GenCargoImpContDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents GenCargoImpVehiDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IDFactureMereDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TVADataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NumBLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateFranDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteecheanceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PenaliteretardDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EcheancepaiementDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdresseClientDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelClientDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailClientDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
