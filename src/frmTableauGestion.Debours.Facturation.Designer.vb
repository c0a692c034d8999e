Partial Class frmTableauGestion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTableauGestion))
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        CType(Me.spIndicateurs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spIndicateurs.Panel1.SuspendLayout()
        Me.spIndicateurs.Panel2.SuspendLayout()
        Me.spIndicateurs.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.bgIndParametres.SuspendLayout()
        CType(Me.dgvIndParametres, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsEditionParametre.SuspendLayout()
        CType(Me.ParametresysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FactureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DossierTransportStatutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VueDossierStatutBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DossierConsManuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VuelstDossierTransitFactureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DbfentelinDataSetBindingSource
        '
        Me.DbfentelinDataSetBindingSource.DataSource = Me.DbfentelinDataSet
        Me.DbfentelinDataSetBindingSource.Position = 0
        '
        'TblMoisBindingSource
        '
        Me.TblMoisBindingSource.DataMember = "tblMois"
        Me.TblMoisBindingSource.DataSource = Me.DbfentelinDataSetBindingSource
        '
        'DbfentelinDataSet
        '
        Me.DbfentelinDataSet.DataSetName = "dbfentelinDataSet"
        Me.DbfentelinDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DossierDeboursAnneesBindingSource
        '
        Me.DossierDeboursAnneesBindingSource.DataMember = "Dossier_Debours_Annees"
        Me.DossierDeboursAnneesBindingSource.DataSource = Me.DbfentelinDataSetBindingSource
        '
        'FactTransportTypeBindingSource
        '
        Me.FactTransportTypeBindingSource.DataMember = "FactTransportType"
        Me.FactTransportTypeBindingSource.DataSource = Me.DbfentelinDataSetBindingSource
        '
        'TypeDossierTransportBindingSource
        '
        Me.TypeDossierTransportBindingSource.DataMember = "TypeDossierTransport"
        Me.TypeDossierTransportBindingSource.DataSource = Me.DbfentelinDataSetBindingSource
        '
        'VuematricedossiertransportBindingSource
        '
        Me.VuematricedossiertransportBindingSource.DataMember = "vue_matrice_dossier_transport"
        Me.VuematricedossiertransportBindingSource.DataSource = Me.DbfentelinDataSetBindingSource
        '
        'MatriceDossierTransportParTypeBindingSource
        '
        Me.MatriceDossierTransportParTypeBindingSource.DataMember = "MatriceDossierTransportParType"
        Me.MatriceDossierTransportParTypeBindingSource.DataSource = Me.DbfentelinDataSetBindingSource
        '
        'FactTransitTypeBindingSource1
        '
        Me.FactTransitTypeBindingSource1.DataMember = "FactTransitType"
        Me.FactTransitTypeBindingSource1.DataSource = Me.DbfentelinDataSetBindingSource
        '
        'cmsDossiersTransit
        '
        Me.cmsDossiersTransit.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AfficherLesDossiersToolStripMenuItem})
        Me.cmsDossiersTransit.Name = "cmsDossiersTransit"
        Me.cmsDossiersTransit.Size = New System.Drawing.Size(179, 26)
        '
        'AfficherLesDossiersToolStripMenuItem
        '
        Me.AfficherLesDossiersToolStripMenuItem.Name = "AfficherLesDossiersToolStripMenuItem"
        Me.AfficherLesDossiersToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.AfficherLesDossiersToolStripMenuItem.Text = "Afficher les dossiers"
        '
        'MatriceDossierTransitBindingSource
        '
        Me.MatriceDossierTransitBindingSource.DataMember = "Matrice_Dossier_Transit"
        Me.MatriceDossierTransitBindingSource.DataSource = Me.DbfentelinDataSetBindingSource
        '
        'MatriceDossierTransitParTypeBindingSource
        '
        Me.MatriceDossierTransitParTypeBindingSource.DataMember = "MatriceDossierTransitParType"
        Me.MatriceDossierTransitParTypeBindingSource.DataSource = Me.DbfentelinDataSetBindingSource
        '
        'TypePieceCaisseBindingSource
        '
        Me.TypePieceCaisseBindingSource.DataMember = "TypePieceCaisse"
        Me.TypePieceCaisseBindingSource.DataSource = Me.DbfentelinDataSetBindingSource
        '
        'PieceCaisseBindingSource
        '
        Me.PieceCaisseBindingSource.DataMember = "Piece_Caisse"
        Me.PieceCaisseBindingSource.DataSource = Me.DbfentelinDataSetBindingSource
        '
        'FactTransitTypeBindingSource
        '
        Me.FactTransitTypeBindingSource.DataMember = "FactTransitType"
        Me.FactTransitTypeBindingSource.DataSource = Me.DbfentelinDataSetBindingSource
        '
        'Caisse
        '
        Me.Caisse.Controls.Add(Me.bnOpCaisse)
        Me.Caisse.Controls.Add(Me.dgvDebours)
        Me.Caisse.Controls.Add(Me.gbFiltre)
        Me.Caisse.Location = New System.Drawing.Point(4, 25)
        Me.Caisse.Name = "Caisse"
        Me.Caisse.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.Caisse.Size = New System.Drawing.Size(912, 590)
        Me.Caisse.TabIndex = 4
        Me.Caisse.Text = "Débours"
        Me.Caisse.UseVisualStyleBackColor = True
        '
        'bnOpCaisse
        '
        Me.bnOpCaisse.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.bnOpCaisse.AutoSize = False
        Me.bnOpCaisse.BindingSource = Me.PieceCaisseBindingSource
        Me.bnOpCaisse.CountItem = Me.BindingNavigatorCountItem
        Me.bnOpCaisse.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.bnOpCaisse.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bnOpCaisse.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.bnOpCaisse.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.ToolStripSeparator37, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator38, Me.BindingNavigatorEnregistrer, Me.ToolStripSeparator39, Me.BindingNavigatorModifier, Me.ToolStripSeparator40, Me.BindingNavigatorAfficher, Me.ToolStripSeparator41, Me.BindingNavigatorRechercher, Me.ToolStripSeparator42, Me.BindingNavigatorImpJournal, Me.ToolStripSeparator43, Me.BindingNavigatorActiver, Me.ToolStripSeparator44, Me.BindingNavigatorDesactiver, Me.ToolStripSeparator45, Me.BindingNavigatorFermer})
        Me.bnOpCaisse.Location = New System.Drawing.Point(3, 560)
        Me.bnOpCaisse.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.bnOpCaisse.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.bnOpCaisse.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.bnOpCaisse.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.bnOpCaisse.Name = "bnOpCaisse"
        Me.bnOpCaisse.PositionItem = Me.BindingNavigatorPositionItem
        Me.bnOpCaisse.Size = New System.Drawing.Size(906, 27)
        Me.bnOpCaisse.TabIndex = 48
        Me.bnOpCaisse.Text = "BindingNavigator4"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(34, 24)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter un nouveau dossier"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 24)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(34, 24)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer le dossier courant"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(34, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "Aller au premier dossier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(34, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "Aller au dossier précédent"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(34, 24)
        Me.BindingNavigatorMoveNextItem.Text = "Aller au dossier suivant"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(34, 24)
        Me.BindingNavigatorMoveLastItem.Text = "Aller au dernier dossier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorEnregistrer
        '
        Me.BindingNavigatorEnregistrer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorEnregistrer.Enabled = False
        Me.BindingNavigatorEnregistrer.Image = CType(resources.GetObject("BindingNavigatorEnregistrer.Image"), System.Drawing.Image)
        Me.BindingNavigatorEnregistrer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorEnregistrer.Name = "BindingNavigatorEnregistrer"
        Me.BindingNavigatorEnregistrer.Size = New System.Drawing.Size(34, 24)
        Me.BindingNavigatorEnregistrer.Text = "Enregistrer"
        Me.BindingNavigatorEnregistrer.ToolTipText = "Enregistrer les modifications"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorModifier
        '
        Me.BindingNavigatorModifier.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorModifier.Image = CType(resources.GetObject("BindingNavigatorModifier.Image"), System.Drawing.Image)
        Me.BindingNavigatorModifier.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorModifier.Name = "BindingNavigatorModifier"
        Me.BindingNavigatorModifier.Size = New System.Drawing.Size(34, 24)
        Me.BindingNavigatorModifier.Text = "Modifier"
        Me.BindingNavigatorModifier.ToolTipText = "Modifier la demande d'intervention"
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        Me.ToolStripSeparator40.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorAfficher
        '
        Me.BindingNavigatorAfficher.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAfficher.Image = CType(resources.GetObject("BindingNavigatorAfficher.Image"), System.Drawing.Image)
        Me.BindingNavigatorAfficher.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorAfficher.Name = "BindingNavigatorAfficher"
        Me.BindingNavigatorAfficher.Size = New System.Drawing.Size(34, 24)
        Me.BindingNavigatorAfficher.Text = "Actualiser"
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        Me.ToolStripSeparator41.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorRechercher
        '
        Me.BindingNavigatorRechercher.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorRechercher.Image = CType(resources.GetObject("BindingNavigatorRechercher.Image"), System.Drawing.Image)
        Me.BindingNavigatorRechercher.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorRechercher.Name = "BindingNavigatorRechercher"
        Me.BindingNavigatorRechercher.Size = New System.Drawing.Size(34, 24)
        Me.BindingNavigatorRechercher.Text = "Rechercher"
        Me.BindingNavigatorRechercher.ToolTipText = "Rechercher par décodeur"
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        Me.ToolStripSeparator42.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorImpJournal
        '
        Me.BindingNavigatorImpJournal.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorImpJournal.Image = CType(resources.GetObject("BindingNavigatorImpJournal.Image"), System.Drawing.Image)
        Me.BindingNavigatorImpJournal.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorImpJournal.Name = "BindingNavigatorImpJournal"
        Me.BindingNavigatorImpJournal.Size = New System.Drawing.Size(34, 24)
        Me.BindingNavigatorImpJournal.Text = "Imprimer le journal"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorActiver
        '
        Me.BindingNavigatorActiver.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorActiver.Image = CType(resources.GetObject("BindingNavigatorActiver.Image"), System.Drawing.Image)
        Me.BindingNavigatorActiver.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorActiver.Name = "BindingNavigatorActiver"
        Me.BindingNavigatorActiver.Size = New System.Drawing.Size(34, 24)
        Me.BindingNavigatorActiver.Text = "Activer la promotion"
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        Me.ToolStripSeparator44.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorDesactiver
        '
        Me.BindingNavigatorDesactiver.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDesactiver.Image = CType(resources.GetObject("BindingNavigatorDesactiver.Image"), System.Drawing.Image)
        Me.BindingNavigatorDesactiver.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorDesactiver.Name = "BindingNavigatorDesactiver"
        Me.BindingNavigatorDesactiver.Size = New System.Drawing.Size(34, 24)
        Me.BindingNavigatorDesactiver.Text = "Désactiver la promotion"
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        Me.ToolStripSeparator45.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorFermer
        '
        Me.BindingNavigatorFermer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorFermer.Image = CType(resources.GetObject("BindingNavigatorFermer.Image"), System.Drawing.Image)
        Me.BindingNavigatorFermer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorFermer.Name = "BindingNavigatorFermer"
        Me.BindingNavigatorFermer.Size = New System.Drawing.Size(34, 24)
        Me.BindingNavigatorFermer.Text = "Fermer"
        '
        'dgvDebours
        '
        Me.dgvDebours.AllowUserToAddRows = False
        Me.dgvDebours.AllowUserToDeleteRows = False
        Me.dgvDebours.AllowUserToOrderColumns = True
        Me.dgvDebours.AutoGenerateColumns = False
        Me.dgvDebours.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.dgvDebours.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDebours.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdTypePieceDataGridViewTextBoxColumn, Me.TypePieceDataGridViewTextBoxColumn, Me.AnneeDataGridViewTextBoxColumn1, Me.MoisDataGridViewTextBoxColumn1, Me.MontantDataGridViewTextBoxColumn})
        Me.dgvDebours.DataSource = Me.PieceCaisseBindingSource
        Me.dgvDebours.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvDebours.Location = New System.Drawing.Point(3, 45)
        Me.dgvDebours.Name = "dgvDebours"
        Me.dgvDebours.ReadOnly = True
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDebours.RowsDefaultCellStyle = DataGridViewCellStyle23
        Me.dgvDebours.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDebours.Size = New System.Drawing.Size(906, 542)
        Me.dgvDebours.TabIndex = 46
        '
        'IdTypePieceDataGridViewTextBoxColumn
        '
        Me.IdTypePieceDataGridViewTextBoxColumn.DataPropertyName = "idTypePiece"
        Me.IdTypePieceDataGridViewTextBoxColumn.HeaderText = "idTypePiece"
        Me.IdTypePieceDataGridViewTextBoxColumn.Name = "IdTypePieceDataGridViewTextBoxColumn"
        Me.IdTypePieceDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdTypePieceDataGridViewTextBoxColumn.Visible = False
        Me.IdTypePieceDataGridViewTextBoxColumn.Width = 5
        '
        'TypePieceDataGridViewTextBoxColumn
        '
        Me.TypePieceDataGridViewTextBoxColumn.DataPropertyName = "TypePiece"
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypePieceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.TypePieceDataGridViewTextBoxColumn.HeaderText = "Pièce"
        Me.TypePieceDataGridViewTextBoxColumn.Name = "TypePieceDataGridViewTextBoxColumn"
        Me.TypePieceDataGridViewTextBoxColumn.ReadOnly = True
        Me.TypePieceDataGridViewTextBoxColumn.Width = 300
        '
        'AnneeDataGridViewTextBoxColumn1
        '
        Me.AnneeDataGridViewTextBoxColumn1.DataPropertyName = "Annee"
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnneeDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle8
        Me.AnneeDataGridViewTextBoxColumn1.HeaderText = "Année"
        Me.AnneeDataGridViewTextBoxColumn1.Name = "AnneeDataGridViewTextBoxColumn1"
        Me.AnneeDataGridViewTextBoxColumn1.ReadOnly = True
        Me.AnneeDataGridViewTextBoxColumn1.Width = 60
        '
        'MoisDataGridViewTextBoxColumn1
        '
        Me.MoisDataGridViewTextBoxColumn1.DataPropertyName = "Mois"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoisDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle3
        Me.MoisDataGridViewTextBoxColumn1.HeaderText = "Mois"
        Me.MoisDataGridViewTextBoxColumn1.Name = "MoisDataGridViewTextBoxColumn1"
        Me.MoisDataGridViewTextBoxColumn1.ReadOnly = True
        Me.MoisDataGridViewTextBoxColumn1.Width = 50
        '
        'MontantDataGridViewTextBoxColumn
        '
        Me.MontantDataGridViewTextBoxColumn.DataPropertyName = "Montant"
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.MontantDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.MontantDataGridViewTextBoxColumn.HeaderText = "Montant"
        Me.MontantDataGridViewTextBoxColumn.Name = "MontantDataGridViewTextBoxColumn"
        Me.MontantDataGridViewTextBoxColumn.ReadOnly = True
        Me.MontantDataGridViewTextBoxColumn.Width = 120
        '
        'gbFiltre
        '
        Me.gbFiltre.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.gbFiltre.Controls.Add(Me.lblMntDebours)
        Me.gbFiltre.Controls.Add(Me.FiltreOpCaisseMois)
        Me.gbFiltre.Controls.Add(Me.FiltreOpCaisseAnnee)
        Me.gbFiltre.Controls.Add(Me.FiltreOpCaisseType)
        Me.gbFiltre.Controls.Add(Me.cbOpCaisseMois)
        Me.gbFiltre.Controls.Add(Me.cbOpCaisseType)
        Me.gbFiltre.Controls.Add(Me.cbOpCaisseAnnee)
        Me.gbFiltre.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbFiltre.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.gbFiltre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFiltre.Location = New System.Drawing.Point(3, 3)
        Me.gbFiltre.Name = "gbFiltre"
        Me.gbFiltre.Size = New System.Drawing.Size(906, 42)
        Me.gbFiltre.TabIndex = 43
        Me.gbFiltre.TabStop = False
        Me.gbFiltre.Text = "Filtre"
        '
        'lblMntDebours
        '
        Me.lblMntDebours.AutoSize = True
        Me.lblMntDebours.Location = New System.Drawing.Point(573, 15)
        Me.lblMntDebours.Name = "lblMntDebours"
        Me.lblMntDebours.Size = New System.Drawing.Size(52, 13)
        Me.lblMntDebours.TabIndex = 48
        Me.lblMntDebours.Text = "Label14"
        '
        'FiltreOpCaisseMois
        '
        Me.FiltreOpCaisseMois.AutoSize = True
        Me.FiltreOpCaisseMois.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreOpCaisseMois.Location = New System.Drawing.Point(404, 14)
        Me.FiltreOpCaisseMois.Name = "FiltreOpCaisseMois"
        Me.FiltreOpCaisseMois.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreOpCaisseMois.Size = New System.Drawing.Size(52, 17)
        Me.FiltreOpCaisseMois.TabIndex = 47
        Me.FiltreOpCaisseMois.Text = "Mois"
        Me.FiltreOpCaisseMois.UseVisualStyleBackColor = True
        '
        'FiltreOpCaisseAnnee
        '
        Me.FiltreOpCaisseAnnee.AutoSize = True
        Me.FiltreOpCaisseAnnee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreOpCaisseAnnee.Location = New System.Drawing.Point(270, 14)
        Me.FiltreOpCaisseAnnee.Name = "FiltreOpCaisseAnnee"
        Me.FiltreOpCaisseAnnee.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreOpCaisseAnnee.Size = New System.Drawing.Size(62, 17)
        Me.FiltreOpCaisseAnnee.TabIndex = 46
        Me.FiltreOpCaisseAnnee.Text = "Année"
        Me.FiltreOpCaisseAnnee.UseVisualStyleBackColor = True
        '
        'FiltreOpCaisseType
        '
        Me.FiltreOpCaisseType.AutoSize = True
        Me.FiltreOpCaisseType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreOpCaisseType.Location = New System.Drawing.Point(40, 14)
        Me.FiltreOpCaisseType.Name = "FiltreOpCaisseType"
        Me.FiltreOpCaisseType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreOpCaisseType.Size = New System.Drawing.Size(54, 17)
        Me.FiltreOpCaisseType.TabIndex = 45
        Me.FiltreOpCaisseType.Text = "Type"
        Me.FiltreOpCaisseType.UseVisualStyleBackColor = True
        '
        'cbOpCaisseMois
        '
        Me.cbOpCaisseMois.DataSource = Me.TblMoisBindingSource
        Me.cbOpCaisseMois.DisplayMember = "libMois"
        Me.cbOpCaisseMois.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOpCaisseMois.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOpCaisseMois.FormattingEnabled = True
        Me.cbOpCaisseMois.Location = New System.Drawing.Point(462, 12)
        Me.cbOpCaisseMois.Name = "cbOpCaisseMois"
        Me.cbOpCaisseMois.Size = New System.Drawing.Size(105, 21)
        Me.cbOpCaisseMois.TabIndex = 44
        Me.cbOpCaisseMois.ValueMember = "idMois"
        '
        'cbOpCaisseType
        '
        Me.cbOpCaisseType.DataSource = Me.TypePieceCaisseBindingSource
        Me.cbOpCaisseType.DisplayMember = "libTypePiece"
        Me.cbOpCaisseType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOpCaisseType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOpCaisseType.FormattingEnabled = True
        Me.cbOpCaisseType.Location = New System.Drawing.Point(100, 12)
        Me.cbOpCaisseType.Name = "cbOpCaisseType"
        Me.cbOpCaisseType.Size = New System.Drawing.Size(164, 21)
        Me.cbOpCaisseType.TabIndex = 43
        Me.cbOpCaisseType.ValueMember = "idTypePiece"
        '
        'cbOpCaisseAnnee
        '
        Me.cbOpCaisseAnnee.DataSource = Me.DossierDeboursAnneesBindingSource
        Me.cbOpCaisseAnnee.DisplayMember = "Annee"
        Me.cbOpCaisseAnnee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOpCaisseAnnee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOpCaisseAnnee.FormattingEnabled = True
        Me.cbOpCaisseAnnee.Location = New System.Drawing.Point(336, 12)
        Me.cbOpCaisseAnnee.Name = "cbOpCaisseAnnee"
        Me.cbOpCaisseAnnee.Size = New System.Drawing.Size(60, 21)
        Me.cbOpCaisseAnnee.TabIndex = 42
        Me.cbOpCaisseAnnee.ValueMember = "Annee"
        '
        'tpFacturation
        '
        Me.tpFacturation.Controls.Add(Me.dgvFactures)
        Me.tpFacturation.Controls.Add(Me.GroupBox3)
        Me.tpFacturation.Controls.Add(Me.bnFacturation)
        Me.tpFacturation.Location = New System.Drawing.Point(4, 25)
        Me.tpFacturation.Name = "tpFacturation"
        Me.tpFacturation.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.tpFacturation.Size = New System.Drawing.Size(912, 590)
        Me.tpFacturation.TabIndex = 3
        Me.tpFacturation.Text = "Facturation"
        Me.tpFacturation.UseVisualStyleBackColor = True
        '
        'dgvFactures
        '
        Me.dgvFactures.AllowUserToAddRows = False
        Me.dgvFactures.AllowUserToDeleteRows = False
        Me.dgvFactures.AllowUserToOrderColumns = True
        Me.dgvFactures.AutoGenerateColumns = False
        Me.dgvFactures.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvFactures.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFactures.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossierDataGridViewTextBoxColumn, Me.DateFactureDataGridViewTextBoxColumn, Me.LibTypeFactureDataGridViewTextBoxColumn, Me.StatutDataGridViewTextBoxColumn, Me.LibClientDataGridViewTextBoxColumn3, Me.MntTotalTTCDataGridViewTextBoxColumn, Me.CodeDeviseDataGridViewTextBoxColumn})
        Me.dgvFactures.DataSource = Me.Vue_FactureBindingSource
        Me.dgvFactures.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvFactures.Location = New System.Drawing.Point(3, 45)
        Me.dgvFactures.Name = "dgvFactures"
        Me.dgvFactures.ReadOnly = True
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvFactures.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvFactures.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvFactures.Size = New System.Drawing.Size(906, 505)
        Me.dgvFactures.TabIndex = 37
        '
        'NoDossierDataGridViewTextBoxColumn
        '
        Me.NoDossierDataGridViewTextBoxColumn.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn.HeaderText = "Dossier"
        Me.NoDossierDataGridViewTextBoxColumn.Name = "NoDossierDataGridViewTextBoxColumn"
        Me.NoDossierDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn.Width = 70
        '
        'DateFactureDataGridViewTextBoxColumn
        '
        Me.DateFactureDataGridViewTextBoxColumn.DataPropertyName = "DateFacture"
        Me.DateFactureDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateFactureDataGridViewTextBoxColumn.Name = "DateFactureDataGridViewTextBoxColumn"
        Me.DateFactureDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateFactureDataGridViewTextBoxColumn.Width = 78
        '
        'LibTypeFactureDataGridViewTextBoxColumn
        '
        Me.LibTypeFactureDataGridViewTextBoxColumn.DataPropertyName = "libTypeFacture"
        Me.LibTypeFactureDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.LibTypeFactureDataGridViewTextBoxColumn.Name = "LibTypeFactureDataGridViewTextBoxColumn"
        Me.LibTypeFactureDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibTypeFactureDataGridViewTextBoxColumn.Width = 110
        '
        'StatutDataGridViewTextBoxColumn
        '
        Me.StatutDataGridViewTextBoxColumn.DataPropertyName = "Statut"
        Me.StatutDataGridViewTextBoxColumn.HeaderText = "Statut"
        Me.StatutDataGridViewTextBoxColumn.Name = "StatutDataGridViewTextBoxColumn"
        Me.StatutDataGridViewTextBoxColumn.ReadOnly = True
        Me.StatutDataGridViewTextBoxColumn.Width = 85
        '
        'LibClientDataGridViewTextBoxColumn3
        '
        Me.LibClientDataGridViewTextBoxColumn3.DataPropertyName = "libClient"
        Me.LibClientDataGridViewTextBoxColumn3.HeaderText = "Client"
        Me.LibClientDataGridViewTextBoxColumn3.Name = "LibClientDataGridViewTextBoxColumn3"
        Me.LibClientDataGridViewTextBoxColumn3.ReadOnly = True
        Me.LibClientDataGridViewTextBoxColumn3.Width = 180
        '
        'MntTotalTTCDataGridViewTextBoxColumn
        '
        Me.MntTotalTTCDataGridViewTextBoxColumn.DataPropertyName = "mntTotalTTC"
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.MntTotalTTCDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.MntTotalTTCDataGridViewTextBoxColumn.HeaderText = "Total TTC"
        Me.MntTotalTTCDataGridViewTextBoxColumn.Name = "MntTotalTTCDataGridViewTextBoxColumn"
        Me.MntTotalTTCDataGridViewTextBoxColumn.ReadOnly = True
        Me.MntTotalTTCDataGridViewTextBoxColumn.Width = 90
        '
        'CodeDeviseDataGridViewTextBoxColumn
        '
        Me.CodeDeviseDataGridViewTextBoxColumn.DataPropertyName = "codeDevise"
        Me.CodeDeviseDataGridViewTextBoxColumn.HeaderText = "Devise"
        Me.CodeDeviseDataGridViewTextBoxColumn.Name = "CodeDeviseDataGridViewTextBoxColumn"
        Me.CodeDeviseDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodeDeviseDataGridViewTextBoxColumn.Width = 60
        '
        'Vue_FactureBindingSource
        '
        Me.Vue_FactureBindingSource.DataMember = "Vue_Facture"
        Me.Vue_FactureBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'GroupBox3
        '
        Me.GroupBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox3.Controls.Add(Me.FiltreFactStatut)
        Me.GroupBox3.Controls.Add(Me.cbFactStatut)
        Me.GroupBox3.Controls.Add(Me.FiltreFactType)
        Me.GroupBox3.Controls.Add(Me.FiltreFactMois)
        Me.GroupBox3.Controls.Add(Me.FiltreFactAnnee)
        Me.GroupBox3.Controls.Add(Me.cbFactMois)
        Me.GroupBox3.Controls.Add(Me.cbFactAnnee)
        Me.GroupBox3.Controls.Add(Me.cbFactType)
        Me.GroupBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(906, 42)
        Me.GroupBox3.TabIndex = 42
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Filtre"
        '
        'FiltreFactStatut
        '
        Me.FiltreFactStatut.AutoSize = True
        Me.FiltreFactStatut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreFactStatut.Location = New System.Drawing.Point(270, 14)
        Me.FiltreFactStatut.Name = "FiltreFactStatut"
        Me.FiltreFactStatut.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreFactStatut.Size = New System.Drawing.Size(60, 17)
        Me.FiltreFactStatut.TabIndex = 65
        Me.FiltreFactStatut.Text = "Statut"
        Me.FiltreFactStatut.UseVisualStyleBackColor = True
        '
        'cbFactStatut
        '
        Me.cbFactStatut.DataSource = Me.StatutFactureBindingSource
        Me.cbFactStatut.DisplayMember = "Libelle"
        Me.cbFactStatut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFactStatut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFactStatut.FormattingEnabled = True
        Me.cbFactStatut.Location = New System.Drawing.Point(336, 12)
        Me.cbFactStatut.Name = "cbFactStatut"
        Me.cbFactStatut.Size = New System.Drawing.Size(125, 21)
        Me.cbFactStatut.TabIndex = 64
        Me.cbFactStatut.ValueMember = "IDStatFacture"
        '
        'StatutFactureBindingSource
        '
        Me.StatutFactureBindingSource.DataMember = "StatutFacture"
        Me.StatutFactureBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'FiltreFactType
        '
        Me.FiltreFactType.AutoSize = True
        Me.FiltreFactType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreFactType.Location = New System.Drawing.Point(40, 14)
        Me.FiltreFactType.Name = "FiltreFactType"
        Me.FiltreFactType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreFactType.Size = New System.Drawing.Size(54, 17)
        Me.FiltreFactType.TabIndex = 61
        Me.FiltreFactType.Text = "Type"
        Me.FiltreFactType.UseVisualStyleBackColor = True
        '
        'FiltreFactMois
        '
        Me.FiltreFactMois.AutoSize = True
        Me.FiltreFactMois.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreFactMois.Location = New System.Drawing.Point(604, 14)
        Me.FiltreFactMois.Name = "FiltreFactMois"
        Me.FiltreFactMois.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreFactMois.Size = New System.Drawing.Size(52, 17)
        Me.FiltreFactMois.TabIndex = 51
        Me.FiltreFactMois.Text = "Mois"
        Me.FiltreFactMois.UseVisualStyleBackColor = True
        '
        'FiltreFactAnnee
        '
        Me.FiltreFactAnnee.AutoSize = True
        Me.FiltreFactAnnee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreFactAnnee.Location = New System.Drawing.Point(471, 14)
        Me.FiltreFactAnnee.Name = "FiltreFactAnnee"
        Me.FiltreFactAnnee.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreFactAnnee.Size = New System.Drawing.Size(62, 17)
        Me.FiltreFactAnnee.TabIndex = 50
        Me.FiltreFactAnnee.Text = "Année"
        Me.FiltreFactAnnee.UseVisualStyleBackColor = True
        '
        'cbFactMois
        '
        Me.cbFactMois.DataSource = Me.TblMoisBindingSource
        Me.cbFactMois.DisplayMember = "libMois"
        Me.cbFactMois.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFactMois.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFactMois.FormattingEnabled = True
        Me.cbFactMois.Location = New System.Drawing.Point(662, 12)
        Me.cbFactMois.Name = "cbFactMois"
        Me.cbFactMois.Size = New System.Drawing.Size(105, 21)
        Me.cbFactMois.TabIndex = 49
        Me.cbFactMois.ValueMember = "idMois"
        '
        'cbFactAnnee
        '
        Me.cbFactAnnee.DataSource = Me.VueDossierTransitAnneesBindingSource
        Me.cbFactAnnee.DisplayMember = "Annee"
        Me.cbFactAnnee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFactAnnee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFactAnnee.FormattingEnabled = True
        Me.cbFactAnnee.Location = New System.Drawing.Point(539, 12)
        Me.cbFactAnnee.Name = "cbFactAnnee"
        Me.cbFactAnnee.Size = New System.Drawing.Size(60, 21)
        Me.cbFactAnnee.TabIndex = 39
        Me.cbFactAnnee.ValueMember = "Annee"
        '
        'VueDossierTransitAnneesBindingSource
        '
        Me.VueDossierTransitAnneesBindingSource.DataMember = "vue_DossierTransit_Annees"
        Me.VueDossierTransitAnneesBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'cbFactType
        '
        Me.cbFactType.DataSource = Me.TypeFactureBindingSource
        Me.cbFactType.DisplayMember = "libTypeFacture"
        Me.cbFactType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFactType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFactType.FormattingEnabled = True
        Me.cbFactType.Location = New System.Drawing.Point(100, 12)
        Me.cbFactType.Name = "cbFactType"
        Me.cbFactType.Size = New System.Drawing.Size(164, 21)
        Me.cbFactType.TabIndex = 38
        Me.cbFactType.ValueMember = "idTypeFacture"
        '
        'TypeFactureBindingSource
        '
        Me.TypeFactureBindingSource.DataMember = "TypeFacture"
        Me.TypeFactureBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'bnFacturation
        '
        Me.bnFacturation.AddNewItem = Me.ToolStripButton15
        Me.bnFacturation.BindingSource = Me.Vue_FactureBindingSource
        Me.bnFacturation.CountItem = Me.ToolStripLabel2
        Me.bnFacturation.DeleteItem = Me.ToolStripButton16
        Me.bnFacturation.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bnFacturation.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.bnFacturation.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripSeparator22, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator23, Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripSeparator24, Me.ToolStripButton15, Me.ToolStripSeparator25, Me.ToolStripButton16, Me.ToolStripSeparator26, Me.ToolStripButton21, Me.ToolStripSeparator27, Me.ToolStripButton22, Me.ToolStripSeparator28, Me.ToolStripButton23, Me.ToolStripSeparator29, Me.ToolStripButton25, Me.ToolStripButton24, Me.ToolStripSeparator30, Me.ToolStripSeparator31, Me.ToolStripButton26, Me.ToolStripSeparator32, Me.ToolStripButton27, Me.ToolStripSeparator33, Me.ToolStripButton28})
        Me.bnFacturation.Location = New System.Drawing.Point(3, 550)
        Me.bnFacturation.MoveFirstItem = Me.ToolStripButton17
        Me.bnFacturation.MoveLastItem = Me.ToolStripButton20
        Me.bnFacturation.MoveNextItem = Me.ToolStripButton19
        Me.bnFacturation.MovePreviousItem = Me.ToolStripButton18
        Me.bnFacturation.Name = "bnFacturation"
        Me.bnFacturation.PositionItem = Me.ToolStripTextBox2
        Me.bnFacturation.Size = New System.Drawing.Size(906, 37)
        Me.bnFacturation.TabIndex = 20
        Me.bnFacturation.Text = "BindingNavigator3"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Enabled = False
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton15.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton15.Text = "Ajouter un nouveau dossier"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(35, 34)
        Me.ToolStripLabel2.Text = "of {0}"
        Me.ToolStripLabel2.ToolTipText = "Nombre total d'éléments"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Enabled = False
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton16.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton16.Text = "Supprimer le dossier courant"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"), System.Drawing.Image)
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton17.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton17.Text = "Aller au premier dossier"
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.Image = CType(resources.GetObject("ToolStripButton18.Image"), System.Drawing.Image)
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton18.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton18.Text = "Aller au dossier précédent"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.AccessibleName = "Position"
        Me.ToolStripTextBox2.AutoSize = False
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox2.Text = "0"
        Me.ToolStripTextBox2.ToolTipText = "Position actuelle"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton19.Image = CType(resources.GetObject("ToolStripButton19.Image"), System.Drawing.Image)
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton19.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton19.Text = "Aller au dossier suivant"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton20.Image = CType(resources.GetObject("ToolStripButton20.Image"), System.Drawing.Image)
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton20.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton20.Text = "Aller au dernier dossier"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton21.Enabled = False
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton21.Text = "Enregistrer"
        Me.ToolStripButton21.ToolTipText = "Enregistrer les modifications"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton22.Enabled = False
        Me.ToolStripButton22.Image = CType(resources.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton22.Text = "Modifier"
        Me.ToolStripButton22.ToolTipText = "Modifier l'enregistrement sélectionné"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton23.Enabled = False
        Me.ToolStripButton23.Image = CType(resources.GetObject("ToolStripButton23.Image"), System.Drawing.Image)
        Me.ToolStripButton23.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton23.Text = "Actualiser"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton25
        '
        Me.ToolStripButton25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton25.Enabled = False
        Me.ToolStripButton25.Image = CType(resources.GetObject("ToolStripButton25.Image"), System.Drawing.Image)
        Me.ToolStripButton25.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton25.Text = "Imprimer le journal"
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton24.Enabled = False
        Me.ToolStripButton24.Image = CType(resources.GetObject("ToolStripButton24.Image"), System.Drawing.Image)
        Me.ToolStripButton24.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton24.Text = "Rechercher"
        Me.ToolStripButton24.ToolTipText = "Rechercher "
        Me.ToolStripButton24.Visible = False
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton26.Enabled = False
        Me.ToolStripButton26.Image = CType(resources.GetObject("ToolStripButton26.Image"), System.Drawing.Image)
        Me.ToolStripButton26.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton26.Text = "Activer la promotion"
        Me.ToolStripButton26.Visible = False
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton27.Enabled = False
        Me.ToolStripButton27.Image = CType(resources.GetObject("ToolStripButton27.Image"), System.Drawing.Image)
        Me.ToolStripButton27.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton27.Text = "Désactiver la promotion"
        Me.ToolStripButton27.Visible = False
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton28
        '
        Me.ToolStripButton28.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton28.Image = CType(resources.GetObject("ToolStripButton28.Image"), System.Drawing.Image)
        Me.ToolStripButton28.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton28.Name = "ToolStripButton28"
        Me.ToolStripButton28.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton28.Text = "Fermer"
        '
        'tpTransport
        '
        Me.tpTransport.Controls.Add(Me.dgvDossiersTransport)
        Me.tpTransport.Controls.Add(Me.gbFiltreT)
        Me.tpTransport.Controls.Add(Me.bnTransport)
        Me.tpTransport.ForeColor = System.Drawing.SystemColors.ActiveCaption
    End Sub

End Class
