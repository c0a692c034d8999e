<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAffDossierTransit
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.VueDossierTransitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbfentelinDataSet = New CytaTra.dbfentelinDataSet()
        Me.txtNoDossier = New System.Windows.Forms.TextBox()
        Me.txtNumContrat = New System.Windows.Forms.TextBox()
        Me.txtExpediteur = New System.Windows.Forms.TextBox()
        Me.txtBL = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NoDossierDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoSeqDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdTypeColisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibTypeColisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReferenceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantiteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesignationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PoidsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VolumeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VuelstDossierTransitMarchandiseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgvFactures = New System.Windows.Forms.DataGridView()
        Me.IDFactureDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdTypeFactureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibTypeFactureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateFactureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ObjetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoDossierDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MntTotalHTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MntTVADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MntTotalTTCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDeviseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeDeviseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TVADataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TauxTVADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDStatutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MntNonTaxableDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdcategFactDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VuelstDossierTransitFactureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.NoDossierDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoSeqDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeArticleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DtePrestationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoPieceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MntGNFDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MntUSDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MntEURDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdfactureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdArticleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TVADataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.LibArticleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VuelstDossierTransitPrestationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TypeDossierTransitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dteDoc = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.StatutDossierTransitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtBC = New System.Windows.Forms.TextBox()
        Me.txtLTA = New System.Windows.Forms.TextBox()
        Me.txtFDI = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.NoDossierDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoSeqDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibelleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MntDeboursDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TVADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoPieceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QteDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdentifiantDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdfactureDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfficheDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ARefacturerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PctCommissionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DteContrConfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContrConfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DteContrFinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContrFinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdPieceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeneficiaireDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeDeviseDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDeviseDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DtePaiementDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MntaRefacturerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdTypePieceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DteCreationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibTypePieceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VuelstDossierDeboursBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vue_DossierTransitTableAdapter = New CytaTra.dbfentelinDataSetTableAdapters.Vue_DossierTransitTableAdapter()
        Me.Vue_lstDossierTransit_MarchandiseTableAdapter = New CytaTra.dbfentelinDataSetTableAdapters.Vue_lstDossierTransit_MarchandiseTableAdapter()
        Me.Vue_lstDossierTransit_PrestationTableAdapter = New CytaTra.dbfentelinDataSetTableAdapters.Vue_lstDossierTransit_PrestationTableAdapter()
        Me.Vue_lstDossierTransit_FactureTableAdapter = New CytaTra.dbfentelinDataSetTableAdapters.Vue_lstDossierTransit_FactureTableAdapter()
        Me.Vue_lstDossier_DeboursTableAdapter = New CytaTra.dbfentelinDataSetTableAdapters.Vue_lstDossier_DeboursTableAdapter()
        Me.StatutDossierTransitTableAdapter = New CytaTra.dbfentelinDataSetTableAdapters.StatutDossierTransitTableAdapter()
        Me.ClientTableAdapter = New CytaTra.dbfentelinDataSetTableAdapters.ClientTableAdapter()
        Me.TypeDossierTransitTableAdapter = New CytaTra.dbfentelinDataSetTableAdapters.TypeDossierTransitTableAdapter()
        CType(Me.VueDossierTransitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbfentelinDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VuelstDossierTransitMarchandiseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFactures, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VuelstDossierTransitFactureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VuelstDossierTransitPrestationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeDossierTransitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatutDossierTransitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VuelstDossierDeboursBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VueDossierTransitBindingSource
        '
        Me.VueDossierTransitBindingSource.DataMember = "Vue_DossierTransit"
        Me.VueDossierTransitBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'DbfentelinDataSet
        '
        Me.DbfentelinDataSet.DataSetName = "dbfentelinDataSet"
        Me.DbfentelinDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtNoDossier
        '
        Me.txtNoDossier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VueDossierTransitBindingSource, "NoDossier", True))
        Me.txtNoDossier.Enabled = False
        Me.txtNoDossier.Location = New System.Drawing.Point(91, 27)
        Me.txtNoDossier.Name = "txtNoDossier"
        Me.txtNoDossier.Size = New System.Drawing.Size(100, 20)
        Me.txtNoDossier.TabIndex = 22
        '
        'txtNumContrat
        '
        Me.txtNumContrat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VueDossierTransitBindingSource, "numContrat", True))
        Me.txtNumContrat.Enabled = False
        Me.txtNumContrat.Location = New System.Drawing.Point(91, 80)
        Me.txtNumContrat.Name = "txtNumContrat"
        Me.txtNumContrat.Size = New System.Drawing.Size(159, 20)
        Me.txtNumContrat.TabIndex = 23
        '
        'txtExpediteur
        '
        Me.txtExpediteur.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VueDossierTransitBindingSource, "Expediteur", True))
        Me.txtExpediteur.Enabled = False
        Me.txtExpediteur.Location = New System.Drawing.Point(90, 159)
        Me.txtExpediteur.Name = "txtExpediteur"
        Me.txtExpediteur.Size = New System.Drawing.Size(281, 20)
        Me.txtExpediteur.TabIndex = 24
        '
        'txtBL
        '
        Me.txtBL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VueDossierTransitBindingSource, "NoBL", True))
        Me.txtBL.Enabled = False
        Me.txtBL.Location = New System.Drawing.Point(90, 185)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(112, 20)
        Me.txtBL.TabIndex = 25
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(359, 21)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Informations de base"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(377, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(383, 21)
        Me.GroupBox3.TabIndex = 28
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Marchandises"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(377, 110)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(383, 21)
        Me.GroupBox4.TabIndex = 29
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Prestations"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(376, 242)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(383, 21)
        Me.GroupBox5.TabIndex = 30
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Factures"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossierDataGridViewTextBoxColumn, Me.NoSeqDataGridViewTextBoxColumn, Me.IdTypeColisDataGridViewTextBoxColumn, Me.LibTypeColisDataGridViewTextBoxColumn, Me.ReferenceDataGridViewTextBoxColumn, Me.QuantiteDataGridViewTextBoxColumn, Me.DesignationDataGridViewTextBoxColumn, Me.PoidsDataGridViewTextBoxColumn, Me.VolumeDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.VuelstDossierTransitMarchandiseBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(377, 21)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(383, 83)
        Me.DataGridView1.TabIndex = 31
        '
        'NoDossierDataGridViewTextBoxColumn
        '
        Me.NoDossierDataGridViewTextBoxColumn.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn.HeaderText = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn.Name = "NoDossierDataGridViewTextBoxColumn"
        Me.NoDossierDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn.Visible = False
        Me.NoDossierDataGridViewTextBoxColumn.Width = 5
        '
        'NoSeqDataGridViewTextBoxColumn
        '
        Me.NoSeqDataGridViewTextBoxColumn.DataPropertyName = "NoSeq"
        Me.NoSeqDataGridViewTextBoxColumn.HeaderText = "N°"
        Me.NoSeqDataGridViewTextBoxColumn.Name = "NoSeqDataGridViewTextBoxColumn"
        Me.NoSeqDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoSeqDataGridViewTextBoxColumn.Width = 20
        '
        'IdTypeColisDataGridViewTextBoxColumn
        '
        Me.IdTypeColisDataGridViewTextBoxColumn.DataPropertyName = "idTypeColis"
        Me.IdTypeColisDataGridViewTextBoxColumn.HeaderText = "idTypeColis"
        Me.IdTypeColisDataGridViewTextBoxColumn.Name = "IdTypeColisDataGridViewTextBoxColumn"
        Me.IdTypeColisDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdTypeColisDataGridViewTextBoxColumn.Visible = False
        '
        'LibTypeColisDataGridViewTextBoxColumn
        '
        Me.LibTypeColisDataGridViewTextBoxColumn.DataPropertyName = "libTypeColis"
        Me.LibTypeColisDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.LibTypeColisDataGridViewTextBoxColumn.Name = "LibTypeColisDataGridViewTextBoxColumn"
        Me.LibTypeColisDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ReferenceDataGridViewTextBoxColumn
        '
        Me.ReferenceDataGridViewTextBoxColumn.DataPropertyName = "Reference"
        Me.ReferenceDataGridViewTextBoxColumn.HeaderText = "Réf."
        Me.ReferenceDataGridViewTextBoxColumn.Name = "ReferenceDataGridViewTextBoxColumn"
        Me.ReferenceDataGridViewTextBoxColumn.ReadOnly = True
        Me.ReferenceDataGridViewTextBoxColumn.Width = 60
        '
        'QuantiteDataGridViewTextBoxColumn
        '
        Me.QuantiteDataGridViewTextBoxColumn.DataPropertyName = "Quantite"
        Me.QuantiteDataGridViewTextBoxColumn.HeaderText = "Qté"
        Me.QuantiteDataGridViewTextBoxColumn.Name = "QuantiteDataGridViewTextBoxColumn"
        Me.QuantiteDataGridViewTextBoxColumn.ReadOnly = True
        Me.QuantiteDataGridViewTextBoxColumn.Width = 40
        '
        'DesignationDataGridViewTextBoxColumn
        '
        Me.DesignationDataGridViewTextBoxColumn.DataPropertyName = "Designation"
        Me.DesignationDataGridViewTextBoxColumn.HeaderText = "Désignation"
        Me.DesignationDataGridViewTextBoxColumn.Name = "DesignationDataGridViewTextBoxColumn"
        Me.DesignationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PoidsDataGridViewTextBoxColumn
        '
        Me.PoidsDataGridViewTextBoxColumn.DataPropertyName = "Poids"
        Me.PoidsDataGridViewTextBoxColumn.HeaderText = "Poids"
        Me.PoidsDataGridViewTextBoxColumn.Name = "PoidsDataGridViewTextBoxColumn"
        Me.PoidsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VolumeDataGridViewTextBoxColumn
        '
        Me.VolumeDataGridViewTextBoxColumn.DataPropertyName = "Volume"
        Me.VolumeDataGridViewTextBoxColumn.HeaderText = "Volume"
        Me.VolumeDataGridViewTextBoxColumn.Name = "VolumeDataGridViewTextBoxColumn"
        Me.VolumeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VuelstDossierTransitMarchandiseBindingSource
        '
        Me.VuelstDossierTransitMarchandiseBindingSource.DataMember = "Vue_lstDossierTransit_Marchandise"
        Me.VuelstDossierTransitMarchandiseBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'dgvFactures
        '
        Me.dgvFactures.AllowUserToAddRows = False
        Me.dgvFactures.AllowUserToDeleteRows = False
        Me.dgvFactures.AllowUserToOrderColumns = True
        Me.dgvFactures.AutoGenerateColumns = False
        Me.dgvFactures.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFactures.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDFactureDataGridViewTextBoxColumn1, Me.IdTypeFactureDataGridViewTextBoxColumn, Me.LibTypeFactureDataGridViewTextBoxColumn, Me.DateFactureDataGridViewTextBoxColumn, Me.ObjetDataGridViewTextBoxColumn, Me.NoDossierDataGridViewTextBoxColumn2, Me.MntTotalHTDataGridViewTextBoxColumn, Me.MntTVADataGridViewTextBoxColumn, Me.MntTotalTTCDataGridViewTextBoxColumn, Me.IDDeviseDataGridViewTextBoxColumn, Me.CodeDeviseDataGridViewTextBoxColumn, Me.TVADataGridViewCheckBoxColumn1, Me.TauxTVADataGridViewTextBoxColumn, Me.IDStatutDataGridViewTextBoxColumn, Me.StatutDataGridViewTextBoxColumn, Me.MntNonTaxableDataGridViewTextBoxColumn, Me.IdcategFactDataGridViewTextBoxColumn})
        Me.dgvFactures.DataSource = Me.VuelstDossierTransitFactureBindingSource
        Me.dgvFactures.Location = New System.Drawing.Point(376, 263)
        Me.dgvFactures.Name = "dgvFactures"
        Me.dgvFactures.ReadOnly = True
        Me.dgvFactures.Size = New System.Drawing.Size(383, 151)
        Me.dgvFactures.TabIndex = 32
        '
        'IDFactureDataGridViewTextBoxColumn1
        '
        Me.IDFactureDataGridViewTextBoxColumn1.DataPropertyName = "IDFacture"
        Me.IDFactureDataGridViewTextBoxColumn1.HeaderText = "N° Facture"
        Me.IDFactureDataGridViewTextBoxColumn1.Name = "IDFactureDataGridViewTextBoxColumn1"
        Me.IDFactureDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'IdTypeFactureDataGridViewTextBoxColumn
        '
        Me.IdTypeFactureDataGridViewTextBoxColumn.DataPropertyName = "idTypeFacture"
        Me.IdTypeFactureDataGridViewTextBoxColumn.HeaderText = "idTypeFacture"
        Me.IdTypeFactureDataGridViewTextBoxColumn.Name = "IdTypeFactureDataGridViewTextBoxColumn"
        Me.IdTypeFactureDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdTypeFactureDataGridViewTextBoxColumn.Visible = False
        '
        'LibTypeFactureDataGridViewTextBoxColumn
        '
        Me.LibTypeFactureDataGridViewTextBoxColumn.DataPropertyName = "libTypeFacture"
        Me.LibTypeFactureDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.LibTypeFactureDataGridViewTextBoxColumn.Name = "LibTypeFactureDataGridViewTextBoxColumn"
        Me.LibTypeFactureDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateFactureDataGridViewTextBoxColumn
        '
        Me.DateFactureDataGridViewTextBoxColumn.DataPropertyName = "DateFacture"
        Me.DateFactureDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateFactureDataGridViewTextBoxColumn.Name = "DateFactureDataGridViewTextBoxColumn"
        Me.DateFactureDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ObjetDataGridViewTextBoxColumn
        '
        Me.ObjetDataGridViewTextBoxColumn.DataPropertyName = "Objet"
        Me.ObjetDataGridViewTextBoxColumn.HeaderText = "Objet"
        Me.ObjetDataGridViewTextBoxColumn.Name = "ObjetDataGridViewTextBoxColumn"
        Me.ObjetDataGridViewTextBoxColumn.ReadOnly = True
        Me.ObjetDataGridViewTextBoxColumn.Visible = False
        '
        'NoDossierDataGridViewTextBoxColumn2
        '
        Me.NoDossierDataGridViewTextBoxColumn2.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn2.HeaderText = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn2.Name = "NoDossierDataGridViewTextBoxColumn2"
        Me.NoDossierDataGridViewTextBoxColumn2.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn2.Visible = False
        Me.NoDossierDataGridViewTextBoxColumn2.Width = 5
        '
        'MntTotalHTDataGridViewTextBoxColumn
        '
        Me.MntTotalHTDataGridViewTextBoxColumn.DataPropertyName = "mntTotalHT"
        Me.MntTotalHTDataGridViewTextBoxColumn.HeaderText = "mntTotalHT"
        Me.MntTotalHTDataGridViewTextBoxColumn.Name = "MntTotalHTDataGridViewTextBoxColumn"
        Me.MntTotalHTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MntTVADataGridViewTextBoxColumn
        '
        Me.MntTVADataGridViewTextBoxColumn.DataPropertyName = "MntTVA"
        Me.MntTVADataGridViewTextBoxColumn.HeaderText = "MntTVA"
        Me.MntTVADataGridViewTextBoxColumn.Name = "MntTVADataGridViewTextBoxColumn"
        Me.MntTVADataGridViewTextBoxColumn.ReadOnly = True
        Me.MntTVADataGridViewTextBoxColumn.Visible = False
        '
        'MntTotalTTCDataGridViewTextBoxColumn
        '
        Me.MntTotalTTCDataGridViewTextBoxColumn.DataPropertyName = "mntTotalTTC"
        Me.MntTotalTTCDataGridViewTextBoxColumn.HeaderText = "mntTotalTTC"
        Me.MntTotalTTCDataGridViewTextBoxColumn.Name = "MntTotalTTCDataGridViewTextBoxColumn"
        Me.MntTotalTTCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDDeviseDataGridViewTextBoxColumn
        '
        Me.IDDeviseDataGridViewTextBoxColumn.DataPropertyName = "IDDevise"
        Me.IDDeviseDataGridViewTextBoxColumn.HeaderText = "IDDevise"
        Me.IDDeviseDataGridViewTextBoxColumn.Name = "IDDeviseDataGridViewTextBoxColumn"
        Me.IDDeviseDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDeviseDataGridViewTextBoxColumn.Visible = False
        '
        'CodeDeviseDataGridViewTextBoxColumn
        '
        Me.CodeDeviseDataGridViewTextBoxColumn.DataPropertyName = "codeDevise"
        Me.CodeDeviseDataGridViewTextBoxColumn.HeaderText = "Devise"
        Me.CodeDeviseDataGridViewTextBoxColumn.Name = "CodeDeviseDataGridViewTextBoxColumn"
        Me.CodeDeviseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TVADataGridViewCheckBoxColumn1
        '
        Me.TVADataGridViewCheckBoxColumn1.DataPropertyName = "TVA"
        Me.TVADataGridViewCheckBoxColumn1.HeaderText = "TVA"
        Me.TVADataGridViewCheckBoxColumn1.Name = "TVADataGridViewCheckBoxColumn1"
        Me.TVADataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'TauxTVADataGridViewTextBoxColumn
        '
        Me.TauxTVADataGridViewTextBoxColumn.DataPropertyName = "TauxTVA"
        Me.TauxTVADataGridViewTextBoxColumn.HeaderText = "TauxTVA"
        Me.TauxTVADataGridViewTextBoxColumn.Name = "TauxTVADataGridViewTextBoxColumn"
        Me.TauxTVADataGridViewTextBoxColumn.ReadOnly = True
        Me.TauxTVADataGridViewTextBoxColumn.Visible = False
        '
        'IDStatutDataGridViewTextBoxColumn
        '
        Me.IDStatutDataGridViewTextBoxColumn.DataPropertyName = "IDStatut"
        Me.IDStatutDataGridViewTextBoxColumn.HeaderText = "IDStatut"
        Me.IDStatutDataGridViewTextBoxColumn.Name = "IDStatutDataGridViewTextBoxColumn"
        Me.IDStatutDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDStatutDataGridViewTextBoxColumn.Visible = False
        '
        'StatutDataGridViewTextBoxColumn
        '
        Me.StatutDataGridViewTextBoxColumn.DataPropertyName = "Statut"
        Me.StatutDataGridViewTextBoxColumn.HeaderText = "Statut"
        Me.StatutDataGridViewTextBoxColumn.Name = "StatutDataGridViewTextBoxColumn"
        Me.StatutDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MntNonTaxableDataGridViewTextBoxColumn
        '
        Me.MntNonTaxableDataGridViewTextBoxColumn.DataPropertyName = "mntNonTaxable"
        Me.MntNonTaxableDataGridViewTextBoxColumn.HeaderText = "mntNonTaxable"
        Me.MntNonTaxableDataGridViewTextBoxColumn.Name = "MntNonTaxableDataGridViewTextBoxColumn"
        Me.MntNonTaxableDataGridViewTextBoxColumn.ReadOnly = True
        Me.MntNonTaxableDataGridViewTextBoxColumn.Visible = False
        '
        'IdcategFactDataGridViewTextBoxColumn
        '
        Me.IdcategFactDataGridViewTextBoxColumn.DataPropertyName = "idcategFact"
        Me.IdcategFactDataGridViewTextBoxColumn.HeaderText = "idcategFact"
        Me.IdcategFactDataGridViewTextBoxColumn.Name = "IdcategFactDataGridViewTextBoxColumn"
        Me.IdcategFactDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdcategFactDataGridViewTextBoxColumn.Visible = False
        '
        'VuelstDossierTransitFactureBindingSource
        '
        Me.VuelstDossierTransitFactureBindingSource.DataMember = "Vue_lstDossierTransit_Facture"
        Me.VuelstDossierTransitFactureBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToOrderColumns = True
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossierDataGridViewTextBoxColumn1, Me.NoSeqDataGridViewTextBoxColumn1, Me.CodeArticleDataGridViewTextBoxColumn, Me.DtePrestationDataGridViewTextBoxColumn, Me.NoPieceDataGridViewTextBoxColumn, Me.QteDataGridViewTextBoxColumn, Me.MntGNFDataGridViewTextBoxColumn, Me.MntUSDDataGridViewTextBoxColumn, Me.MntEURDataGridViewTextBoxColumn, Me.IdfactureDataGridViewTextBoxColumn, Me.IdArticleDataGridViewTextBoxColumn, Me.TVADataGridViewCheckBoxColumn, Me.LibArticleDataGridViewTextBoxColumn})
        Me.DataGridView3.DataSource = Me.VuelstDossierTransitPrestationBindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(377, 131)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.Size = New System.Drawing.Size(383, 105)
        Me.DataGridView3.TabIndex = 33
        '
        'NoDossierDataGridViewTextBoxColumn1
        '
        Me.NoDossierDataGridViewTextBoxColumn1.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn1.HeaderText = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn1.Name = "NoDossierDataGridViewTextBoxColumn1"
        Me.NoDossierDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn1.Visible = False
        Me.NoDossierDataGridViewTextBoxColumn1.Width = 5
        '
        'NoSeqDataGridViewTextBoxColumn1
        '
        Me.NoSeqDataGridViewTextBoxColumn1.DataPropertyName = "NoSeq"
        Me.NoSeqDataGridViewTextBoxColumn1.HeaderText = "N°"
        Me.NoSeqDataGridViewTextBoxColumn1.Name = "NoSeqDataGridViewTextBoxColumn1"
        Me.NoSeqDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NoSeqDataGridViewTextBoxColumn1.Width = 20
        '
        'CodeArticleDataGridViewTextBoxColumn
        '
        Me.CodeArticleDataGridViewTextBoxColumn.DataPropertyName = "codeArticle"
        Me.CodeArticleDataGridViewTextBoxColumn.HeaderText = "codeArticle"
        Me.CodeArticleDataGridViewTextBoxColumn.Name = "CodeArticleDataGridViewTextBoxColumn"
        Me.CodeArticleDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DtePrestationDataGridViewTextBoxColumn
        '
        Me.DtePrestationDataGridViewTextBoxColumn.DataPropertyName = "dtePrestation"
        Me.DtePrestationDataGridViewTextBoxColumn.HeaderText = "dtePrestation"
        Me.DtePrestationDataGridViewTextBoxColumn.Name = "DtePrestationDataGridViewTextBoxColumn"
        Me.DtePrestationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NoPieceDataGridViewTextBoxColumn
        '
        Me.NoPieceDataGridViewTextBoxColumn.DataPropertyName = "NoPiece"
        Me.NoPieceDataGridViewTextBoxColumn.HeaderText = "N° Pièce"
        Me.NoPieceDataGridViewTextBoxColumn.Name = "NoPieceDataGridViewTextBoxColumn"
        Me.NoPieceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QteDataGridViewTextBoxColumn
        '
        Me.QteDataGridViewTextBoxColumn.DataPropertyName = "Qte"
        Me.QteDataGridViewTextBoxColumn.HeaderText = "Qté"
        Me.QteDataGridViewTextBoxColumn.Name = "QteDataGridViewTextBoxColumn"
        Me.QteDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MntGNFDataGridViewTextBoxColumn
        '
        Me.MntGNFDataGridViewTextBoxColumn.DataPropertyName = "mntGNF"
        Me.MntGNFDataGridViewTextBoxColumn.HeaderText = "mntGNF"
        Me.MntGNFDataGridViewTextBoxColumn.Name = "MntGNFDataGridViewTextBoxColumn"
        Me.MntGNFDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MntUSDDataGridViewTextBoxColumn
        '
        Me.MntUSDDataGridViewTextBoxColumn.DataPropertyName = "mntUSD"
        Me.MntUSDDataGridViewTextBoxColumn.HeaderText = "mntUSD"
        Me.MntUSDDataGridViewTextBoxColumn.Name = "MntUSDDataGridViewTextBoxColumn"
        Me.MntUSDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MntEURDataGridViewTextBoxColumn
        '
        Me.MntEURDataGridViewTextBoxColumn.DataPropertyName = "mntEUR"
        Me.MntEURDataGridViewTextBoxColumn.HeaderText = "mntEUR"
        Me.MntEURDataGridViewTextBoxColumn.Name = "MntEURDataGridViewTextBoxColumn"
        Me.MntEURDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IdfactureDataGridViewTextBoxColumn
        '
        Me.IdfactureDataGridViewTextBoxColumn.DataPropertyName = "idfacture"
        Me.IdfactureDataGridViewTextBoxColumn.HeaderText = "idfacture"
        Me.IdfactureDataGridViewTextBoxColumn.Name = "IdfactureDataGridViewTextBoxColumn"
        Me.IdfactureDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IdArticleDataGridViewTextBoxColumn
        '
        Me.IdArticleDataGridViewTextBoxColumn.DataPropertyName = "idArticle"
        Me.IdArticleDataGridViewTextBoxColumn.HeaderText = "idArticle"
        Me.IdArticleDataGridViewTextBoxColumn.Name = "IdArticleDataGridViewTextBoxColumn"
        Me.IdArticleDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdArticleDataGridViewTextBoxColumn.Visible = False
        '
        'TVADataGridViewCheckBoxColumn
        '
        Me.TVADataGridViewCheckBoxColumn.DataPropertyName = "TVA"
        Me.TVADataGridViewCheckBoxColumn.HeaderText = "TVA"
        Me.TVADataGridViewCheckBoxColumn.Name = "TVADataGridViewCheckBoxColumn"
        Me.TVADataGridViewCheckBoxColumn.ReadOnly = True
        '
        'LibArticleDataGridViewTextBoxColumn
        '
        Me.LibArticleDataGridViewTextBoxColumn.DataPropertyName = "libArticle"
        Me.LibArticleDataGridViewTextBoxColumn.HeaderText = "libArticle"
        Me.LibArticleDataGridViewTextBoxColumn.Name = "LibArticleDataGridViewTextBoxColumn"
        Me.LibArticleDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VuelstDossierTransitPrestationBindingSource
        '
        Me.VuelstDossierTransitPrestationBindingSource.DataMember = "Vue_lstDossierTransit_Prestation"
        Me.VuelstDossierTransitPrestationBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "N° Dossier"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Type Transit"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Doc. reçu le"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(49, 188)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "N° BL"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(44, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Contrat"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(52, 58)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Client"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(197, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Statut"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(208, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "FDI"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(27, 162)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Expéditeur"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(48, 214)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "N° BC"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(205, 192)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 13)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "LTA"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.VueDossierTransitBindingSource, "idType", True))
        Me.ComboBox1.DataSource = Me.TypeDossierTransitBindingSource
        Me.ComboBox1.DisplayMember = "libType"
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(90, 106)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox1.TabIndex = 45
        Me.ComboBox1.ValueMember = "idType"
        '
        'TypeDossierTransitBindingSource
        '
        Me.TypeDossierTransitBindingSource.DataMember = "TypeDossierTransit"
        Me.TypeDossierTransitBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.VueDossierTransitBindingSource, "IdClient", True))
        Me.ComboBox2.DataSource = Me.ClientBindingSource
        Me.ComboBox2.DisplayMember = "libClient"
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(91, 53)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(280, 21)
        Me.ComboBox2.TabIndex = 46
        Me.ComboBox2.ValueMember = "idClient"
        '
        'ClientBindingSource
        '
        Me.ClientBindingSource.DataMember = "Client"
        Me.ClientBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'dteDoc
        '
        Me.dteDoc.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VueDossierTransitBindingSource, "DateReceptionDoc", True))
        Me.dteDoc.Enabled = False
        Me.dteDoc.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteDoc.Location = New System.Drawing.Point(91, 133)
        Me.dteDoc.Name = "dteDoc"
        Me.dteDoc.Size = New System.Drawing.Size(100, 20)
        Me.dteDoc.TabIndex = 47
        '
        'ComboBox3
        '
        Me.ComboBox3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.VueDossierTransitBindingSource, "idStatutDossier", True))
        Me.ComboBox3.DataSource = Me.StatutDossierTransitBindingSource
        Me.ComboBox3.DisplayMember = "libStatut"
        Me.ComboBox3.Enabled = False
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(238, 26)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(133, 21)
        Me.ComboBox3.TabIndex = 48
        Me.ComboBox3.ValueMember = "idStatut"
        '
        'StatutDossierTransitBindingSource
        '
        Me.StatutDossierTransitBindingSource.DataMember = "StatutDossierTransit"
        Me.StatutDossierTransitBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'txtBC
        '
        Me.txtBC.Enabled = False
        Me.txtBC.Location = New System.Drawing.Point(90, 211)
        Me.txtBC.Name = "txtBC"
        Me.txtBC.Size = New System.Drawing.Size(112, 20)
        Me.txtBC.TabIndex = 49
        '
        'txtLTA
        '
        Me.txtLTA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VueDossierTransitBindingSource, "LTA", True))
        Me.txtLTA.Enabled = False
        Me.txtLTA.Location = New System.Drawing.Point(238, 185)
        Me.txtLTA.Name = "txtLTA"
        Me.txtLTA.Size = New System.Drawing.Size(133, 20)
        Me.txtLTA.TabIndex = 50
        '
        'txtFDI
        '
        Me.txtFDI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VueDossierTransitBindingSource, "NoFDI", True))
        Me.txtFDI.Enabled = False
        Me.txtFDI.Location = New System.Drawing.Point(238, 211)
        Me.txtFDI.Name = "txtFDI"
        Me.txtFDI.Size = New System.Drawing.Size(133, 20)
        Me.txtFDI.TabIndex = 51
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 242)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(359, 21)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Débours"
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AllowUserToOrderColumns = True
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossierDataGridViewTextBoxColumn3, Me.NoSeqDataGridViewTextBoxColumn2, Me.CodeDataGridViewTextBoxColumn, Me.LibelleDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn, Me.MntDeboursDataGridViewTextBoxColumn, Me.TVADataGridViewTextBoxColumn, Me.NoPieceDataGridViewTextBoxColumn1, Me.QteDataGridViewTextBoxColumn1, Me.IdentifiantDataGridViewTextBoxColumn, Me.IdfactureDataGridViewTextBoxColumn2, Me.AfficheDataGridViewTextBoxColumn, Me.ARefacturerDataGridViewTextBoxColumn, Me.PctCommissionDataGridViewTextBoxColumn, Me.DteContrConfDataGridViewTextBoxColumn, Me.ContrConfDataGridViewTextBoxColumn, Me.DteContrFinDataGridViewTextBoxColumn, Me.ContrFinDataGridViewTextBoxColumn, Me.IdPieceDataGridViewTextBoxColumn, Me.BeneficiaireDataGridViewTextBoxColumn, Me.CodeDeviseDataGridViewTextBoxColumn1, Me.IdDeviseDataGridViewTextBoxColumn1, Me.DtePaiementDataGridViewTextBoxColumn, Me.MntaRefacturerDataGridViewTextBoxColumn, Me.IdTypePieceDataGridViewTextBoxColumn, Me.DteCreationDataGridViewTextBoxColumn, Me.LibTypePieceDataGridViewTextBoxColumn})
        Me.DataGridView4.DataSource = Me.VuelstDossierDeboursBindingSource
        Me.DataGridView4.Location = New System.Drawing.Point(12, 264)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.Size = New System.Drawing.Size(358, 150)
        Me.DataGridView4.TabIndex = 53
        '
        'NoDossierDataGridViewTextBoxColumn3
        '
        Me.NoDossierDataGridViewTextBoxColumn3.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn3.HeaderText = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn3.Name = "NoDossierDataGridViewTextBoxColumn3"
        Me.NoDossierDataGridViewTextBoxColumn3.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn3.Visible = False
        Me.NoDossierDataGridViewTextBoxColumn3.Width = 5
        '
        'NoSeqDataGridViewTextBoxColumn2
        '
        Me.NoSeqDataGridViewTextBoxColumn2.DataPropertyName = "NoSeq"
        Me.NoSeqDataGridViewTextBoxColumn2.HeaderText = "N°"
        Me.NoSeqDataGridViewTextBoxColumn2.Name = "NoSeqDataGridViewTextBoxColumn2"
        Me.NoSeqDataGridViewTextBoxColumn2.ReadOnly = True
        Me.NoSeqDataGridViewTextBoxColumn2.Visible = False
        Me.NoSeqDataGridViewTextBoxColumn2.Width = 5
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "Code"
        Me.CodeDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        Me.CodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodeDataGridViewTextBoxColumn.Width = 60
        '
        'LibelleDataGridViewTextBoxColumn
        '
        Me.LibelleDataGridViewTextBoxColumn.DataPropertyName = "Libelle"
        Me.LibelleDataGridViewTextBoxColumn.HeaderText = "Libelle"
        Me.LibelleDataGridViewTextBoxColumn.Name = "LibelleDataGridViewTextBoxColumn"
        Me.LibelleDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibelleDataGridViewTextBoxColumn.Width = 80
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateDataGridViewTextBoxColumn.Width = 50
        '
        'MntDeboursDataGridViewTextBoxColumn
        '
        Me.MntDeboursDataGridViewTextBoxColumn.DataPropertyName = "mntDebours"
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.MntDeboursDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.MntDeboursDataGridViewTextBoxColumn.HeaderText = "Mnt."
        Me.MntDeboursDataGridViewTextBoxColumn.Name = "MntDeboursDataGridViewTextBoxColumn"
        Me.MntDeboursDataGridViewTextBoxColumn.ReadOnly = True
        Me.MntDeboursDataGridViewTextBoxColumn.Width = 80
        '
        'TVADataGridViewTextBoxColumn
        '
        Me.TVADataGridViewTextBoxColumn.DataPropertyName = "TVA"
        Me.TVADataGridViewTextBoxColumn.HeaderText = "TVA"
        Me.TVADataGridViewTextBoxColumn.Name = "TVADataGridViewTextBoxColumn"
        Me.TVADataGridViewTextBoxColumn.ReadOnly = True
        Me.TVADataGridViewTextBoxColumn.Visible = False
        '
        'NoPieceDataGridViewTextBoxColumn1
        '
        Me.NoPieceDataGridViewTextBoxColumn1.DataPropertyName = "NoPiece"
        Me.NoPieceDataGridViewTextBoxColumn1.HeaderText = "NoPiece"
        Me.NoPieceDataGridViewTextBoxColumn1.Name = "NoPieceDataGridViewTextBoxColumn1"
        Me.NoPieceDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'QteDataGridViewTextBoxColumn1
        '
        Me.QteDataGridViewTextBoxColumn1.DataPropertyName = "Qte"
        Me.QteDataGridViewTextBoxColumn1.HeaderText = "Qte"
        Me.QteDataGridViewTextBoxColumn1.Name = "QteDataGridViewTextBoxColumn1"
        Me.QteDataGridViewTextBoxColumn1.ReadOnly = True
        Me.QteDataGridViewTextBoxColumn1.Visible = False
        '
        'IdentifiantDataGridViewTextBoxColumn
        '
        Me.IdentifiantDataGridViewTextBoxColumn.DataPropertyName = "Identifiant"
        Me.IdentifiantDataGridViewTextBoxColumn.HeaderText = "Identifiant"
        Me.IdentifiantDataGridViewTextBoxColumn.Name = "IdentifiantDataGridViewTextBoxColumn"
        Me.IdentifiantDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdentifiantDataGridViewTextBoxColumn.Visible = False
        '
        'IdfactureDataGridViewTextBoxColumn2
        '
        Me.IdfactureDataGridViewTextBoxColumn2.DataPropertyName = "idfacture"
        Me.IdfactureDataGridViewTextBoxColumn2.HeaderText = "idfacture"
        Me.IdfactureDataGridViewTextBoxColumn2.Name = "IdfactureDataGridViewTextBoxColumn2"
        Me.IdfactureDataGridViewTextBoxColumn2.ReadOnly = True
        Me.IdfactureDataGridViewTextBoxColumn2.Visible = False
        '
        'AfficheDataGridViewTextBoxColumn
        '
        Me.AfficheDataGridViewTextBoxColumn.DataPropertyName = "affiche"
        Me.AfficheDataGridViewTextBoxColumn.HeaderText = "affiche"
        Me.AfficheDataGridViewTextBoxColumn.Name = "AfficheDataGridViewTextBoxColumn"
        Me.AfficheDataGridViewTextBoxColumn.ReadOnly = True
        Me.AfficheDataGridViewTextBoxColumn.Visible = False
        '
        'ARefacturerDataGridViewTextBoxColumn
        '
        Me.ARefacturerDataGridViewTextBoxColumn.DataPropertyName = "aRefacturer"
        Me.ARefacturerDataGridViewTextBoxColumn.HeaderText = "aRefacturer"
        Me.ARefacturerDataGridViewTextBoxColumn.Name = "ARefacturerDataGridViewTextBoxColumn"
        Me.ARefacturerDataGridViewTextBoxColumn.ReadOnly = True
        Me.ARefacturerDataGridViewTextBoxColumn.Visible = False
        '
        'PctCommissionDataGridViewTextBoxColumn
        '
        Me.PctCommissionDataGridViewTextBoxColumn.DataPropertyName = "pctCommission"
        Me.PctCommissionDataGridViewTextBoxColumn.HeaderText = "pctCommission"
        Me.PctCommissionDataGridViewTextBoxColumn.Name = "PctCommissionDataGridViewTextBoxColumn"
        Me.PctCommissionDataGridViewTextBoxColumn.ReadOnly = True
        Me.PctCommissionDataGridViewTextBoxColumn.Visible = False
        '
        'DteContrConfDataGridViewTextBoxColumn
        '
        Me.DteContrConfDataGridViewTextBoxColumn.DataPropertyName = "dteContrConf"
        Me.DteContrConfDataGridViewTextBoxColumn.HeaderText = "dteContrConf"
        Me.DteContrConfDataGridViewTextBoxColumn.Name = "DteContrConfDataGridViewTextBoxColumn"
        Me.DteContrConfDataGridViewTextBoxColumn.ReadOnly = True
        Me.DteContrConfDataGridViewTextBoxColumn.Visible = False
        '
        'ContrConfDataGridViewTextBoxColumn
        '
        Me.ContrConfDataGridViewTextBoxColumn.DataPropertyName = "ContrConf"
        Me.ContrConfDataGridViewTextBoxColumn.HeaderText = "ContrConf"
        Me.ContrConfDataGridViewTextBoxColumn.Name = "ContrConfDataGridViewTextBoxColumn"
        Me.ContrConfDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DteContrFinDataGridViewTextBoxColumn
        '
        Me.DteContrFinDataGridViewTextBoxColumn.DataPropertyName = "dteContrFin"
        Me.DteContrFinDataGridViewTextBoxColumn.HeaderText = "dteContrFin"
        Me.DteContrFinDataGridViewTextBoxColumn.Name = "DteContrFinDataGridViewTextBoxColumn"
        Me.DteContrFinDataGridViewTextBoxColumn.ReadOnly = True
        Me.DteContrFinDataGridViewTextBoxColumn.Visible = False
        '
        'ContrFinDataGridViewTextBoxColumn
        '
        Me.ContrFinDataGridViewTextBoxColumn.DataPropertyName = "ContrFin"
        Me.ContrFinDataGridViewTextBoxColumn.HeaderText = "ContrFin"
        Me.ContrFinDataGridViewTextBoxColumn.Name = "ContrFinDataGridViewTextBoxColumn"
        Me.ContrFinDataGridViewTextBoxColumn.ReadOnly = True
        Me.ContrFinDataGridViewTextBoxColumn.Visible = False
        '
        'IdPieceDataGridViewTextBoxColumn
        '
        Me.IdPieceDataGridViewTextBoxColumn.DataPropertyName = "idPiece"
        Me.IdPieceDataGridViewTextBoxColumn.HeaderText = "idPiece"
        Me.IdPieceDataGridViewTextBoxColumn.Name = "IdPieceDataGridViewTextBoxColumn"
        Me.IdPieceDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdPieceDataGridViewTextBoxColumn.Visible = False
        '
        'BeneficiaireDataGridViewTextBoxColumn
        '
        Me.BeneficiaireDataGridViewTextBoxColumn.DataPropertyName = "Beneficiaire"
        Me.BeneficiaireDataGridViewTextBoxColumn.HeaderText = "Beneficiaire"
        Me.BeneficiaireDataGridViewTextBoxColumn.Name = "BeneficiaireDataGridViewTextBoxColumn"
        Me.BeneficiaireDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CodeDeviseDataGridViewTextBoxColumn1
        '
        Me.CodeDeviseDataGridViewTextBoxColumn1.DataPropertyName = "codeDevise"
        Me.CodeDeviseDataGridViewTextBoxColumn1.HeaderText = "codeDevise"
        Me.CodeDeviseDataGridViewTextBoxColumn1.Name = "CodeDeviseDataGridViewTextBoxColumn1"
        Me.CodeDeviseDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'IdDeviseDataGridViewTextBoxColumn1
        '
        Me.IdDeviseDataGridViewTextBoxColumn1.DataPropertyName = "idDevise"
        Me.IdDeviseDataGridViewTextBoxColumn1.HeaderText = "idDevise"
        Me.IdDeviseDataGridViewTextBoxColumn1.Name = "IdDeviseDataGridViewTextBoxColumn1"
        Me.IdDeviseDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IdDeviseDataGridViewTextBoxColumn1.Visible = False
        '
        'DtePaiementDataGridViewTextBoxColumn
        '
        Me.DtePaiementDataGridViewTextBoxColumn.DataPropertyName = "dtePaiement"
        Me.DtePaiementDataGridViewTextBoxColumn.HeaderText = "dtePaiement"
        Me.DtePaiementDataGridViewTextBoxColumn.Name = "DtePaiementDataGridViewTextBoxColumn"
        Me.DtePaiementDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MntaRefacturerDataGridViewTextBoxColumn
        '
        Me.MntaRefacturerDataGridViewTextBoxColumn.DataPropertyName = "mntaRefacturer"
        Me.MntaRefacturerDataGridViewTextBoxColumn.HeaderText = "mntaRefacturer"
        Me.MntaRefacturerDataGridViewTextBoxColumn.Name = "MntaRefacturerDataGridViewTextBoxColumn"
        Me.MntaRefacturerDataGridViewTextBoxColumn.ReadOnly = True
        Me.MntaRefacturerDataGridViewTextBoxColumn.Visible = False
        '
        'IdTypePieceDataGridViewTextBoxColumn
        '
        Me.IdTypePieceDataGridViewTextBoxColumn.DataPropertyName = "idTypePiece"
        Me.IdTypePieceDataGridViewTextBoxColumn.HeaderText = "idTypePiece"
        Me.IdTypePieceDataGridViewTextBoxColumn.Name = "IdTypePieceDataGridViewTextBoxColumn"
        Me.IdTypePieceDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdTypePieceDataGridViewTextBoxColumn.Visible = False
        '
        'DteCreationDataGridViewTextBoxColumn
        '
        Me.DteCreationDataGridViewTextBoxColumn.DataPropertyName = "dteCreation"
        Me.DteCreationDataGridViewTextBoxColumn.HeaderText = "dteCreation"
        Me.DteCreationDataGridViewTextBoxColumn.Name = "DteCreationDataGridViewTextBoxColumn"
        Me.DteCreationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LibTypePieceDataGridViewTextBoxColumn
        '
        Me.LibTypePieceDataGridViewTextBoxColumn.DataPropertyName = "libTypePiece"
        Me.LibTypePieceDataGridViewTextBoxColumn.HeaderText = "libTypePiece"
        Me.LibTypePieceDataGridViewTextBoxColumn.Name = "LibTypePieceDataGridViewTextBoxColumn"
        Me.LibTypePieceDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibTypePieceDataGridViewTextBoxColumn.Visible = False
        '
        'VuelstDossierDeboursBindingSource
        '
        Me.VuelstDossierDeboursBindingSource.DataMember = "Vue_lstDossier_Debours"
        Me.VuelstDossierDeboursBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'Vue_DossierTransitTableAdapter
        '
        Me.Vue_DossierTransitTableAdapter.ClearBeforeFill = True
        '
        'Vue_lstDossierTransit_MarchandiseTableAdapter
        '
        Me.Vue_lstDossierTransit_MarchandiseTableAdapter.ClearBeforeFill = True
        '
        'Vue_lstDossierTransit_PrestationTableAdapter
        '
        Me.Vue_lstDossierTransit_PrestationTableAdapter.ClearBeforeFill = True
        '
        'Vue_lstDossierTransit_FactureTableAdapter
        '
        Me.Vue_lstDossierTransit_FactureTableAdapter.ClearBeforeFill = True
        '
        'Vue_lstDossier_DeboursTableAdapter
        '
        Me.Vue_lstDossier_DeboursTableAdapter.ClearBeforeFill = True
        '
        'StatutDossierTransitTableAdapter
        '
        Me.StatutDossierTransitTableAdapter.ClearBeforeFill = True
        '
        'ClientTableAdapter
        '
        Me.ClientTableAdapter.ClearBeforeFill = True
        '
        'TypeDossierTransitTableAdapter
        '
        Me.TypeDossierTransitTableAdapter.ClearBeforeFill = True
        '
        'frmAffDossierTransit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(771, 416)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtFDI)
        Me.Controls.Add(Me.txtLTA)
        Me.Controls.Add(Me.txtBC)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.dteDoc)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.dgvFactures)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtBL)
        Me.Controls.Add(Me.txtExpediteur)
        Me.Controls.Add(Me.txtNumContrat)
        Me.Controls.Add(Me.txtNoDossier)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAffDossierTransit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informations sur le dossier"
        CType(Me.VueDossierTransitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbfentelinDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuelstDossierTransitMarchandiseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFactures, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuelstDossierTransitFactureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuelstDossierTransitPrestationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeDossierTransitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatutDossierTransitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuelstDossierDeboursBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DbfentelinDataSet As CytaTra.dbfentelinDataSet
    Friend WithEvents VueDossierTransitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vue_DossierTransitTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.Vue_DossierTransitTableAdapter
    Friend WithEvents txtNoDossier As System.Windows.Forms.TextBox
    Friend WithEvents txtNumContrat As System.Windows.Forms.TextBox
    Friend WithEvents txtExpediteur As System.Windows.Forms.TextBox
    Friend WithEvents txtBL As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents dgvFactures As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents VuelstDossierTransitMarchandiseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vue_lstDossierTransit_MarchandiseTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.Vue_lstDossierTransit_MarchandiseTableAdapter
    Friend WithEvents VuelstDossierTransitPrestationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vue_lstDossierTransit_PrestationTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.Vue_lstDossierTransit_PrestationTableAdapter
    Friend WithEvents VuelstDossierTransitFactureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vue_lstDossierTransit_FactureTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.Vue_lstDossierTransit_FactureTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents dteDoc As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtBC As System.Windows.Forms.TextBox
    Friend WithEvents txtLTA As System.Windows.Forms.TextBox
    Friend WithEvents txtFDI As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents VuelstDossierDeboursBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vue_lstDossier_DeboursTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.Vue_lstDossier_DeboursTableAdapter
    Friend WithEvents NoDossierDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoSeqDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibelleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntDeboursDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TVADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoPieceDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QteDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdentifiantDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdfactureDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AfficheDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ARefacturerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PctCommissionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteContrConfDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContrConfDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteContrFinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContrFinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdPieceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BeneficiaireDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeDeviseDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDeviseDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DtePaiementDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntaRefacturerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdTypePieceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteCreationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibTypePieceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatutDossierTransitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatutDossierTransitTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.StatutDossierTransitTableAdapter
    Friend WithEvents ClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.ClientTableAdapter
    Friend WithEvents TypeDossierTransitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TypeDossierTransitTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.TypeDossierTransitTableAdapter
    Friend WithEvents NoDossierDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoSeqDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdTypeColisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibTypeColisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReferenceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantiteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesignationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PoidsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolumeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDFactureDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdTypeFactureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibTypeFactureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateFactureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObjetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoDossierDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntTotalHTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntTVADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntTotalTTCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDeviseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeDeviseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TVADataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TauxTVADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDStatutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntNonTaxableDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdcategFactDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoDossierDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoSeqDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeArticleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DtePrestationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoPieceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntGNFDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntUSDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntEURDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdfactureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdArticleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TVADataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LibArticleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
