<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLstDebours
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLstDebours))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.VuelstDossierDeboursBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbfentelinDataSet = New CytaTra.dbfentelinDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorEnregistrer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorModifier = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAfficher = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorRechercher = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorImpJournal = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorActiver = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorDesactiver = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorFermer = New System.Windows.Forms.ToolStripButton()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NoDossierDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.libTypePiece = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoSeqDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibelleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MntDeboursDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TVADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoPieceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdentifiantDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdfactureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfficheDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ARefacturerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PctCommissionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DteContrConfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContrConfDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DteContrFinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContrFinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdPieceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeneficiaireDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodeDeviseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdDeviseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DtePaiementDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MntaRefacturerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdTypePieceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DteCreationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vue_lstDossier_DeboursTableAdapter = New CytaTra.dbfentelinDataSetTableAdapters.Vue_lstDossier_DeboursTableAdapter()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.VuelstDossierDeboursBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbfentelinDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.BindingSource = Me.VuelstDossierDeboursBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.ToolStripSeparator1, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator2, Me.BindingNavigatorEnregistrer, Me.ToolStripSeparator6, Me.BindingNavigatorModifier, Me.ToolStripSeparator3, Me.BindingNavigatorAfficher, Me.ToolStripSeparator7, Me.BindingNavigatorRechercher, Me.ToolStripSeparator4, Me.BindingNavigatorImpJournal, Me.ToolStripSeparator5, Me.BindingNavigatorActiver, Me.ToolStripSeparator8, Me.BindingNavigatorDesactiver, Me.ToolStripSeparator9, Me.BindingNavigatorFermer})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 369)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(1027, 37)
        Me.BindingNavigator1.TabIndex = 20
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter un nouveau dossier"
        '
        'VuelstDossierDeboursBindingSource
        '
        Me.VuelstDossierDeboursBindingSource.DataMember = "Vue_lstDossier_Debours"
        Me.VuelstDossierDeboursBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'DbfentelinDataSet
        '
        Me.DbfentelinDataSet.DataSetName = "dbfentelinDataSet"
        Me.DbfentelinDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 34)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer le dossier courant"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorMoveFirstItem.Text = "Aller au premier dossier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorMovePreviousItem.Text = "Aller au dossier précédent"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 37)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 37)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorMoveNextItem.Text = "Aller au dossier suivant"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorMoveLastItem.Text = "Aller au dernier dossier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 37)
        '
        'BindingNavigatorEnregistrer
        '
        Me.BindingNavigatorEnregistrer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorEnregistrer.Enabled = False
        Me.BindingNavigatorEnregistrer.Image = CType(resources.GetObject("BindingNavigatorEnregistrer.Image"), System.Drawing.Image)
        Me.BindingNavigatorEnregistrer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorEnregistrer.Name = "BindingNavigatorEnregistrer"
        Me.BindingNavigatorEnregistrer.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorEnregistrer.Text = "Enregistrer"
        Me.BindingNavigatorEnregistrer.ToolTipText = "Enregistrer les modifications"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 37)
        '
        'BindingNavigatorModifier
        '
        Me.BindingNavigatorModifier.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorModifier.Image = CType(resources.GetObject("BindingNavigatorModifier.Image"), System.Drawing.Image)
        Me.BindingNavigatorModifier.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorModifier.Name = "BindingNavigatorModifier"
        Me.BindingNavigatorModifier.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorModifier.Text = "Modifier"
        Me.BindingNavigatorModifier.ToolTipText = "Modifier la demande d'intervention"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 37)
        '
        'BindingNavigatorAfficher
        '
        Me.BindingNavigatorAfficher.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAfficher.Image = CType(resources.GetObject("BindingNavigatorAfficher.Image"), System.Drawing.Image)
        Me.BindingNavigatorAfficher.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorAfficher.Name = "BindingNavigatorAfficher"
        Me.BindingNavigatorAfficher.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorAfficher.Text = "Actualiser"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 37)
        '
        'BindingNavigatorRechercher
        '
        Me.BindingNavigatorRechercher.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorRechercher.Image = CType(resources.GetObject("BindingNavigatorRechercher.Image"), System.Drawing.Image)
        Me.BindingNavigatorRechercher.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorRechercher.Name = "BindingNavigatorRechercher"
        Me.BindingNavigatorRechercher.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorRechercher.Text = "Rechercher"
        Me.BindingNavigatorRechercher.ToolTipText = "Rechercher par décodeur"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 37)
        '
        'BindingNavigatorImpJournal
        '
        Me.BindingNavigatorImpJournal.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorImpJournal.Image = CType(resources.GetObject("BindingNavigatorImpJournal.Image"), System.Drawing.Image)
        Me.BindingNavigatorImpJournal.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorImpJournal.Name = "BindingNavigatorImpJournal"
        Me.BindingNavigatorImpJournal.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorImpJournal.Text = "Imprimer le journal"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 37)
        '
        'BindingNavigatorActiver
        '
        Me.BindingNavigatorActiver.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorActiver.Image = CType(resources.GetObject("BindingNavigatorActiver.Image"), System.Drawing.Image)
        Me.BindingNavigatorActiver.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorActiver.Name = "BindingNavigatorActiver"
        Me.BindingNavigatorActiver.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorActiver.Text = "Activer la promotion"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 37)
        '
        'BindingNavigatorDesactiver
        '
        Me.BindingNavigatorDesactiver.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDesactiver.Image = CType(resources.GetObject("BindingNavigatorDesactiver.Image"), System.Drawing.Image)
        Me.BindingNavigatorDesactiver.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorDesactiver.Name = "BindingNavigatorDesactiver"
        Me.BindingNavigatorDesactiver.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorDesactiver.Text = "Désactiver la promotion"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 37)
        '
        'BindingNavigatorFermer
        '
        Me.BindingNavigatorFermer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorFermer.Image = CType(resources.GetObject("BindingNavigatorFermer.Image"), System.Drawing.Image)
        Me.BindingNavigatorFermer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorFermer.Name = "BindingNavigatorFermer"
        Me.BindingNavigatorFermer.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorFermer.Text = "Fermer"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossierDataGridViewTextBoxColumn, Me.libTypePiece, Me.NoSeqDataGridViewTextBoxColumn, Me.CodeDataGridViewTextBoxColumn, Me.LibelleDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn, Me.MntDeboursDataGridViewTextBoxColumn, Me.TVADataGridViewTextBoxColumn, Me.NoPieceDataGridViewTextBoxColumn, Me.QteDataGridViewTextBoxColumn, Me.IdentifiantDataGridViewTextBoxColumn, Me.IdfactureDataGridViewTextBoxColumn, Me.AfficheDataGridViewTextBoxColumn, Me.ARefacturerDataGridViewTextBoxColumn, Me.PctCommissionDataGridViewTextBoxColumn, Me.DteContrConfDataGridViewTextBoxColumn, Me.ContrConfDataGridViewTextBoxColumn, Me.DteContrFinDataGridViewTextBoxColumn, Me.ContrFinDataGridViewTextBoxColumn, Me.IdPieceDataGridViewTextBoxColumn, Me.BeneficiaireDataGridViewTextBoxColumn, Me.CodeDeviseDataGridViewTextBoxColumn, Me.IdDeviseDataGridViewTextBoxColumn, Me.DtePaiementDataGridViewTextBoxColumn, Me.MntaRefacturerDataGridViewTextBoxColumn, Me.IdTypePieceDataGridViewTextBoxColumn, Me.DteCreationDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.VuelstDossierDeboursBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1027, 369)
        Me.DataGridView1.TabIndex = 21
        '
        'NoDossierDataGridViewTextBoxColumn
        '
        Me.NoDossierDataGridViewTextBoxColumn.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn.HeaderText = "N° Dossier"
        Me.NoDossierDataGridViewTextBoxColumn.Name = "NoDossierDataGridViewTextBoxColumn"
        Me.NoDossierDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn.Width = 70
        '
        'libTypePiece
        '
        Me.libTypePiece.DataPropertyName = "libTypePiece"
        Me.libTypePiece.HeaderText = "Type Pièce"
        Me.libTypePiece.Name = "libTypePiece"
        Me.libTypePiece.ReadOnly = True
        '
        'NoSeqDataGridViewTextBoxColumn
        '
        Me.NoSeqDataGridViewTextBoxColumn.DataPropertyName = "NoSeq"
        Me.NoSeqDataGridViewTextBoxColumn.HeaderText = "NoSeq"
        Me.NoSeqDataGridViewTextBoxColumn.Name = "NoSeqDataGridViewTextBoxColumn"
        Me.NoSeqDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoSeqDataGridViewTextBoxColumn.Visible = False
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "Code"
        Me.CodeDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        Me.CodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodeDataGridViewTextBoxColumn.Width = 70
        '
        'LibelleDataGridViewTextBoxColumn
        '
        Me.LibelleDataGridViewTextBoxColumn.DataPropertyName = "Libelle"
        Me.LibelleDataGridViewTextBoxColumn.HeaderText = "Désignation"
        Me.LibelleDataGridViewTextBoxColumn.Name = "LibelleDataGridViewTextBoxColumn"
        Me.LibelleDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibelleDataGridViewTextBoxColumn.Width = 150
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "Date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateDataGridViewTextBoxColumn.Width = 70
        '
        'MntDeboursDataGridViewTextBoxColumn
        '
        Me.MntDeboursDataGridViewTextBoxColumn.DataPropertyName = "mntDebours"
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.MntDeboursDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.MntDeboursDataGridViewTextBoxColumn.HeaderText = "Montant"
        Me.MntDeboursDataGridViewTextBoxColumn.Name = "MntDeboursDataGridViewTextBoxColumn"
        Me.MntDeboursDataGridViewTextBoxColumn.ReadOnly = True
        Me.MntDeboursDataGridViewTextBoxColumn.Width = 75
        '
        'TVADataGridViewTextBoxColumn
        '
        Me.TVADataGridViewTextBoxColumn.DataPropertyName = "TVA"
        Me.TVADataGridViewTextBoxColumn.HeaderText = "TVA"
        Me.TVADataGridViewTextBoxColumn.Name = "TVADataGridViewTextBoxColumn"
        Me.TVADataGridViewTextBoxColumn.ReadOnly = True
        Me.TVADataGridViewTextBoxColumn.Visible = False
        '
        'NoPieceDataGridViewTextBoxColumn
        '
        Me.NoPieceDataGridViewTextBoxColumn.DataPropertyName = "NoPiece"
        Me.NoPieceDataGridViewTextBoxColumn.HeaderText = "N° Pièce"
        Me.NoPieceDataGridViewTextBoxColumn.Name = "NoPieceDataGridViewTextBoxColumn"
        Me.NoPieceDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoPieceDataGridViewTextBoxColumn.Width = 90
        '
        'QteDataGridViewTextBoxColumn
        '
        Me.QteDataGridViewTextBoxColumn.DataPropertyName = "Qte"
        Me.QteDataGridViewTextBoxColumn.HeaderText = "Qte"
        Me.QteDataGridViewTextBoxColumn.Name = "QteDataGridViewTextBoxColumn"
        Me.QteDataGridViewTextBoxColumn.ReadOnly = True
        Me.QteDataGridViewTextBoxColumn.Visible = False
        '
        'IdentifiantDataGridViewTextBoxColumn
        '
        Me.IdentifiantDataGridViewTextBoxColumn.DataPropertyName = "Identifiant"
        Me.IdentifiantDataGridViewTextBoxColumn.HeaderText = "Identifiant"
        Me.IdentifiantDataGridViewTextBoxColumn.Name = "IdentifiantDataGridViewTextBoxColumn"
        Me.IdentifiantDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdentifiantDataGridViewTextBoxColumn.Visible = False
        '
        'IdfactureDataGridViewTextBoxColumn
        '
        Me.IdfactureDataGridViewTextBoxColumn.DataPropertyName = "idfacture"
        Me.IdfactureDataGridViewTextBoxColumn.HeaderText = "idfacture"
        Me.IdfactureDataGridViewTextBoxColumn.Name = "IdfactureDataGridViewTextBoxColumn"
        Me.IdfactureDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdfactureDataGridViewTextBoxColumn.Visible = False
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
        Me.ContrConfDataGridViewTextBoxColumn.Visible = False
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
        Me.BeneficiaireDataGridViewTextBoxColumn.HeaderText = "Bénéficiaire"
        Me.BeneficiaireDataGridViewTextBoxColumn.Name = "BeneficiaireDataGridViewTextBoxColumn"
        Me.BeneficiaireDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CodeDeviseDataGridViewTextBoxColumn
        '
        Me.CodeDeviseDataGridViewTextBoxColumn.DataPropertyName = "codeDevise"
        Me.CodeDeviseDataGridViewTextBoxColumn.HeaderText = "Devise"
        Me.CodeDeviseDataGridViewTextBoxColumn.Name = "CodeDeviseDataGridViewTextBoxColumn"
        Me.CodeDeviseDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodeDeviseDataGridViewTextBoxColumn.Width = 40
        '
        'IdDeviseDataGridViewTextBoxColumn
        '
        Me.IdDeviseDataGridViewTextBoxColumn.DataPropertyName = "idDevise"
        Me.IdDeviseDataGridViewTextBoxColumn.HeaderText = "idDevise"
        Me.IdDeviseDataGridViewTextBoxColumn.Name = "IdDeviseDataGridViewTextBoxColumn"
        Me.IdDeviseDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdDeviseDataGridViewTextBoxColumn.Visible = False
        '
        'DtePaiementDataGridViewTextBoxColumn
        '
        Me.DtePaiementDataGridViewTextBoxColumn.DataPropertyName = "dtePaiement"
        Me.DtePaiementDataGridViewTextBoxColumn.HeaderText = "Paiement"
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
        Me.DteCreationDataGridViewTextBoxColumn.HeaderText = "Création"
        Me.DteCreationDataGridViewTextBoxColumn.Name = "DteCreationDataGridViewTextBoxColumn"
        Me.DteCreationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Vue_lstDossier_DeboursTableAdapter
        '
        Me.Vue_lstDossier_DeboursTableAdapter.ClearBeforeFill = True
        '
        'frmLstDebours
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1027, 406)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Name = "frmLstDebours"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Liste de débours"
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.VuelstDossierDeboursBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbfentelinDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorEnregistrer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorModifier As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAfficher As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorRechercher As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorImpJournal As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorActiver As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorDesactiver As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorFermer As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DbfentelinDataSet As CytaTra.dbfentelinDataSet
    Friend WithEvents VuelstDossierDeboursBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vue_lstDossier_DeboursTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.Vue_lstDossier_DeboursTableAdapter
    Friend WithEvents NoDossierDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents libTypePiece As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoSeqDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibelleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntDeboursDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TVADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoPieceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdentifiantDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdfactureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AfficheDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ARefacturerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PctCommissionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteContrConfDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContrConfDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteContrFinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContrFinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdPieceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BeneficiaireDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeDeviseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdDeviseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DtePaiementDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntaRefacturerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdTypePieceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteCreationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
