<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLstBordereau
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLstBordereau))
        Me.bnBordereau = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.VuedockerbordereauBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DockerDataSet = New CytaTra.DockerDataSet()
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
        Me.dgvBordereau = New System.Windows.Forms.DataGridView()
        Me.NoDossier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdBordereauDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nbMatricule = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdEntrepriseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibEntrepriseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DteBordereauDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibNavDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdCategorieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibCategorieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndFerieDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IndMatinDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IndSoirDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NomPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrimeSalissureDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrimePoidsLourdsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeureDebutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeureFinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndLundiDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IndMardiDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IndMercrediDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IndJeudiDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IndVendrediDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IndSamediDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IndDimancheDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Vue_docker_bordereauTableAdapter = New CytaTra.DockerDataSetTableAdapters.vue_docker_bordereauTableAdapter()
        Me.BindingNavigatorImprimer = New System.Windows.Forms.ToolStripButton()
        CType(Me.bnBordereau, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnBordereau.SuspendLayout()
        CType(Me.VuedockerbordereauBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvBordereau, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bnBordereau
        '
        Me.bnBordereau.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.bnBordereau.BindingSource = Me.VuedockerbordereauBindingSource
        Me.bnBordereau.CountItem = Me.BindingNavigatorCountItem
        Me.bnBordereau.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.bnBordereau.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bnBordereau.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.bnBordereau.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.ToolStripSeparator1, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator2, Me.BindingNavigatorEnregistrer, Me.ToolStripSeparator6, Me.BindingNavigatorModifier, Me.ToolStripSeparator3, Me.BindingNavigatorAfficher, Me.ToolStripSeparator7, Me.BindingNavigatorRechercher, Me.ToolStripSeparator4, Me.BindingNavigatorImpJournal, Me.ToolStripSeparator5, Me.BindingNavigatorImprimer})
        Me.bnBordereau.Location = New System.Drawing.Point(0, 365)
        Me.bnBordereau.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.bnBordereau.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.bnBordereau.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.bnBordereau.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.bnBordereau.Name = "bnBordereau"
        Me.bnBordereau.PositionItem = Me.BindingNavigatorPositionItem
        Me.bnBordereau.Size = New System.Drawing.Size(849, 37)
        Me.bnBordereau.TabIndex = 23
        Me.bnBordereau.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Enabled = False
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter un nouveau bordereau"
        '
        'VuedockerbordereauBindingSource
        '
        Me.VuedockerbordereauBindingSource.DataMember = "vue_docker_bordereau"
        Me.VuedockerbordereauBindingSource.DataSource = Me.DockerDataSet
        '
        'DockerDataSet
        '
        Me.DockerDataSet.DataSetName = "DockerDataSet"
        Me.DockerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer le bordereau courant"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorMoveFirstItem.Text = "Aller au premier bordereau"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorMovePreviousItem.Text = "Aller au bordereau précédent"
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
        Me.BindingNavigatorMoveNextItem.Text = "Aller au bordereau suivant"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorMoveLastItem.Text = "Aller au dernier bordereau"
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
        Me.ToolStripSeparator6.Visible = False
        '
        'BindingNavigatorModifier
        '
        Me.BindingNavigatorModifier.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorModifier.Image = CType(resources.GetObject("BindingNavigatorModifier.Image"), System.Drawing.Image)
        Me.BindingNavigatorModifier.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorModifier.Name = "BindingNavigatorModifier"
        Me.BindingNavigatorModifier.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorModifier.Text = "Modifier"
        Me.BindingNavigatorModifier.ToolTipText = "Modifier l'enregistrement"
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
        Me.BindingNavigatorRechercher.ToolTipText = "Rechercher"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 37)
        '
        'BindingNavigatorImpJournal
        '
        Me.BindingNavigatorImpJournal.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorImpJournal.Enabled = False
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
        'dgvBordereau
        '
        Me.dgvBordereau.AllowUserToAddRows = False
        Me.dgvBordereau.AllowUserToDeleteRows = False
        Me.dgvBordereau.AllowUserToOrderColumns = True
        Me.dgvBordereau.AutoGenerateColumns = False
        Me.dgvBordereau.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBordereau.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossier, Me.IdBordereauDataGridViewTextBoxColumn, Me.nbMatricule, Me.IdEntrepriseDataGridViewTextBoxColumn, Me.LibEntrepriseDataGridViewTextBoxColumn, Me.DteBordereauDataGridViewTextBoxColumn, Me.LibNavDataGridViewTextBoxColumn, Me.IdCategorieDataGridViewTextBoxColumn, Me.LibCategorieDataGridViewTextBoxColumn, Me.IndFerieDataGridViewCheckBoxColumn, Me.IndMatinDataGridViewCheckBoxColumn, Me.IndSoirDataGridViewCheckBoxColumn, Me.NomPDataGridViewTextBoxColumn, Me.PrimeSalissureDataGridViewTextBoxColumn, Me.PrimePoidsLourdsDataGridViewTextBoxColumn, Me.HeureDebutDataGridViewTextBoxColumn, Me.HeureFinDataGridViewTextBoxColumn, Me.IndLundiDataGridViewCheckBoxColumn, Me.IndMardiDataGridViewCheckBoxColumn, Me.IndMercrediDataGridViewCheckBoxColumn, Me.IndJeudiDataGridViewCheckBoxColumn, Me.IndVendrediDataGridViewCheckBoxColumn, Me.IndSamediDataGridViewCheckBoxColumn, Me.IndDimancheDataGridViewCheckBoxColumn})
        Me.dgvBordereau.DataSource = Me.VuedockerbordereauBindingSource
        Me.dgvBordereau.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvBordereau.Location = New System.Drawing.Point(0, 0)
        Me.dgvBordereau.Name = "dgvBordereau"
        Me.dgvBordereau.ReadOnly = True
        Me.dgvBordereau.Size = New System.Drawing.Size(849, 365)
        Me.dgvBordereau.TabIndex = 24
        '
        'NoDossier
        '
        Me.NoDossier.DataPropertyName = "NoDossier"
        Me.NoDossier.HeaderText = "N°Dossier"
        Me.NoDossier.Name = "NoDossier"
        Me.NoDossier.ReadOnly = True
        Me.NoDossier.Width = 75
        '
        'IdBordereauDataGridViewTextBoxColumn
        '
        Me.IdBordereauDataGridViewTextBoxColumn.DataPropertyName = "idBordereau"
        Me.IdBordereauDataGridViewTextBoxColumn.HeaderText = "N° Bordereau"
        Me.IdBordereauDataGridViewTextBoxColumn.Name = "IdBordereauDataGridViewTextBoxColumn"
        Me.IdBordereauDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdBordereauDataGridViewTextBoxColumn.Width = 60
        '
        'nbMatricule
        '
        Me.nbMatricule.DataPropertyName = "nbMatricule"
        Me.nbMatricule.HeaderText = "Nb. matricule"
        Me.nbMatricule.Name = "nbMatricule"
        Me.nbMatricule.ReadOnly = True
        Me.nbMatricule.Width = 60
        '
        'IdEntrepriseDataGridViewTextBoxColumn
        '
        Me.IdEntrepriseDataGridViewTextBoxColumn.DataPropertyName = "idEntreprise"
        Me.IdEntrepriseDataGridViewTextBoxColumn.HeaderText = "idEntreprise"
        Me.IdEntrepriseDataGridViewTextBoxColumn.Name = "IdEntrepriseDataGridViewTextBoxColumn"
        Me.IdEntrepriseDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdEntrepriseDataGridViewTextBoxColumn.Visible = False
        '
        'LibEntrepriseDataGridViewTextBoxColumn
        '
        Me.LibEntrepriseDataGridViewTextBoxColumn.DataPropertyName = "libEntreprise"
        Me.LibEntrepriseDataGridViewTextBoxColumn.HeaderText = "libEntreprise"
        Me.LibEntrepriseDataGridViewTextBoxColumn.Name = "LibEntrepriseDataGridViewTextBoxColumn"
        Me.LibEntrepriseDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibEntrepriseDataGridViewTextBoxColumn.Visible = False
        '
        'DteBordereauDataGridViewTextBoxColumn
        '
        Me.DteBordereauDataGridViewTextBoxColumn.DataPropertyName = "dteBordereau"
        Me.DteBordereauDataGridViewTextBoxColumn.HeaderText = "Date Bordereau"
        Me.DteBordereauDataGridViewTextBoxColumn.Name = "DteBordereauDataGridViewTextBoxColumn"
        Me.DteBordereauDataGridViewTextBoxColumn.ReadOnly = True
        Me.DteBordereauDataGridViewTextBoxColumn.Width = 75
        '
        'LibNavDataGridViewTextBoxColumn
        '
        Me.LibNavDataGridViewTextBoxColumn.DataPropertyName = "LibNav"
        Me.LibNavDataGridViewTextBoxColumn.HeaderText = "Navire"
        Me.LibNavDataGridViewTextBoxColumn.Name = "LibNavDataGridViewTextBoxColumn"
        Me.LibNavDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IdCategorieDataGridViewTextBoxColumn
        '
        Me.IdCategorieDataGridViewTextBoxColumn.DataPropertyName = "idCategorie"
        Me.IdCategorieDataGridViewTextBoxColumn.HeaderText = "idCategorie"
        Me.IdCategorieDataGridViewTextBoxColumn.Name = "IdCategorieDataGridViewTextBoxColumn"
        Me.IdCategorieDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdCategorieDataGridViewTextBoxColumn.Visible = False
        '
        'LibCategorieDataGridViewTextBoxColumn
        '
        Me.LibCategorieDataGridViewTextBoxColumn.DataPropertyName = "libCategorie"
        Me.LibCategorieDataGridViewTextBoxColumn.HeaderText = "Catégorie"
        Me.LibCategorieDataGridViewTextBoxColumn.Name = "LibCategorieDataGridViewTextBoxColumn"
        Me.LibCategorieDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IndFerieDataGridViewCheckBoxColumn
        '
        Me.IndFerieDataGridViewCheckBoxColumn.DataPropertyName = "indFerie"
        Me.IndFerieDataGridViewCheckBoxColumn.HeaderText = "Férié"
        Me.IndFerieDataGridViewCheckBoxColumn.Name = "IndFerieDataGridViewCheckBoxColumn"
        Me.IndFerieDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IndFerieDataGridViewCheckBoxColumn.Width = 60
        '
        'IndMatinDataGridViewCheckBoxColumn
        '
        Me.IndMatinDataGridViewCheckBoxColumn.DataPropertyName = "indMatin"
        Me.IndMatinDataGridViewCheckBoxColumn.HeaderText = "Matin"
        Me.IndMatinDataGridViewCheckBoxColumn.Name = "IndMatinDataGridViewCheckBoxColumn"
        Me.IndMatinDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IndMatinDataGridViewCheckBoxColumn.Visible = False
        '
        'IndSoirDataGridViewCheckBoxColumn
        '
        Me.IndSoirDataGridViewCheckBoxColumn.DataPropertyName = "indSoir"
        Me.IndSoirDataGridViewCheckBoxColumn.HeaderText = "Soir"
        Me.IndSoirDataGridViewCheckBoxColumn.Name = "IndSoirDataGridViewCheckBoxColumn"
        Me.IndSoirDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IndSoirDataGridViewCheckBoxColumn.Visible = False
        '
        'NomPDataGridViewTextBoxColumn
        '
        Me.NomPDataGridViewTextBoxColumn.DataPropertyName = "nomP"
        Me.NomPDataGridViewTextBoxColumn.HeaderText = "Nom"
        Me.NomPDataGridViewTextBoxColumn.Name = "NomPDataGridViewTextBoxColumn"
        Me.NomPDataGridViewTextBoxColumn.ReadOnly = True
        Me.NomPDataGridViewTextBoxColumn.Visible = False
        '
        'PrimeSalissureDataGridViewTextBoxColumn
        '
        Me.PrimeSalissureDataGridViewTextBoxColumn.DataPropertyName = "PrimeSalissure"
        Me.PrimeSalissureDataGridViewTextBoxColumn.HeaderText = "PrimeSalissure"
        Me.PrimeSalissureDataGridViewTextBoxColumn.Name = "PrimeSalissureDataGridViewTextBoxColumn"
        Me.PrimeSalissureDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrimeSalissureDataGridViewTextBoxColumn.Visible = False
        '
        'PrimePoidsLourdsDataGridViewTextBoxColumn
        '
        Me.PrimePoidsLourdsDataGridViewTextBoxColumn.DataPropertyName = "PrimePoidsLourds"
        Me.PrimePoidsLourdsDataGridViewTextBoxColumn.HeaderText = "PrimePoidsLourds"
        Me.PrimePoidsLourdsDataGridViewTextBoxColumn.Name = "PrimePoidsLourdsDataGridViewTextBoxColumn"
        Me.PrimePoidsLourdsDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrimePoidsLourdsDataGridViewTextBoxColumn.Visible = False
        '
        'HeureDebutDataGridViewTextBoxColumn
        '
        Me.HeureDebutDataGridViewTextBoxColumn.DataPropertyName = "HeureDebut"
        Me.HeureDebutDataGridViewTextBoxColumn.HeaderText = "HeureDebut"
        Me.HeureDebutDataGridViewTextBoxColumn.Name = "HeureDebutDataGridViewTextBoxColumn"
        Me.HeureDebutDataGridViewTextBoxColumn.ReadOnly = True
        Me.HeureDebutDataGridViewTextBoxColumn.Width = 60
        '
        'HeureFinDataGridViewTextBoxColumn
        '
        Me.HeureFinDataGridViewTextBoxColumn.DataPropertyName = "HeureFin"
        Me.HeureFinDataGridViewTextBoxColumn.HeaderText = "HeureFin"
        Me.HeureFinDataGridViewTextBoxColumn.Name = "HeureFinDataGridViewTextBoxColumn"
        Me.HeureFinDataGridViewTextBoxColumn.ReadOnly = True
        Me.HeureFinDataGridViewTextBoxColumn.Width = 60
        '
        'IndLundiDataGridViewCheckBoxColumn
        '
        Me.IndLundiDataGridViewCheckBoxColumn.DataPropertyName = "indLundi"
        Me.IndLundiDataGridViewCheckBoxColumn.HeaderText = "Lundi"
        Me.IndLundiDataGridViewCheckBoxColumn.Name = "IndLundiDataGridViewCheckBoxColumn"
        Me.IndLundiDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IndLundiDataGridViewCheckBoxColumn.Width = 60
        '
        'IndMardiDataGridViewCheckBoxColumn
        '
        Me.IndMardiDataGridViewCheckBoxColumn.DataPropertyName = "indMardi"
        Me.IndMardiDataGridViewCheckBoxColumn.HeaderText = "Mardi"
        Me.IndMardiDataGridViewCheckBoxColumn.Name = "IndMardiDataGridViewCheckBoxColumn"
        Me.IndMardiDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IndMardiDataGridViewCheckBoxColumn.Width = 60
        '
        'IndMercrediDataGridViewCheckBoxColumn
        '
        Me.IndMercrediDataGridViewCheckBoxColumn.DataPropertyName = "indMercredi"
        Me.IndMercrediDataGridViewCheckBoxColumn.HeaderText = "Mercredi"
        Me.IndMercrediDataGridViewCheckBoxColumn.Name = "IndMercrediDataGridViewCheckBoxColumn"
        Me.IndMercrediDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IndMercrediDataGridViewCheckBoxColumn.Width = 60
        '
        'IndJeudiDataGridViewCheckBoxColumn
        '
        Me.IndJeudiDataGridViewCheckBoxColumn.DataPropertyName = "indJeudi"
        Me.IndJeudiDataGridViewCheckBoxColumn.HeaderText = "Jeudi"
        Me.IndJeudiDataGridViewCheckBoxColumn.Name = "IndJeudiDataGridViewCheckBoxColumn"
        Me.IndJeudiDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IndJeudiDataGridViewCheckBoxColumn.Width = 60
        '
        'IndVendrediDataGridViewCheckBoxColumn
        '
        Me.IndVendrediDataGridViewCheckBoxColumn.DataPropertyName = "indVendredi"
        Me.IndVendrediDataGridViewCheckBoxColumn.HeaderText = "Vendredi"
        Me.IndVendrediDataGridViewCheckBoxColumn.Name = "IndVendrediDataGridViewCheckBoxColumn"
        Me.IndVendrediDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IndVendrediDataGridViewCheckBoxColumn.Width = 60
        '
        'IndSamediDataGridViewCheckBoxColumn
        '
        Me.IndSamediDataGridViewCheckBoxColumn.DataPropertyName = "indSamedi"
        Me.IndSamediDataGridViewCheckBoxColumn.HeaderText = "Samedi"
        Me.IndSamediDataGridViewCheckBoxColumn.Name = "IndSamediDataGridViewCheckBoxColumn"
        Me.IndSamediDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IndSamediDataGridViewCheckBoxColumn.Width = 60
        '
        'IndDimancheDataGridViewCheckBoxColumn
        '
        Me.IndDimancheDataGridViewCheckBoxColumn.DataPropertyName = "indDimanche"
        Me.IndDimancheDataGridViewCheckBoxColumn.HeaderText = "Dimanche"
        Me.IndDimancheDataGridViewCheckBoxColumn.Name = "IndDimancheDataGridViewCheckBoxColumn"
        Me.IndDimancheDataGridViewCheckBoxColumn.ReadOnly = True
        Me.IndDimancheDataGridViewCheckBoxColumn.Width = 60
        '
        'Vue_docker_bordereauTableAdapter
        '
        Me.Vue_docker_bordereauTableAdapter.ClearBeforeFill = True
        '
        'BindingNavigatorImprimer
        '
        Me.BindingNavigatorImprimer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorImprimer.Image = CType(resources.GetObject("BindingNavigatorImprimer.Image"), System.Drawing.Image)
        Me.BindingNavigatorImprimer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorImprimer.Name = "BindingNavigatorImprimer"
        Me.BindingNavigatorImprimer.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorImprimer.Text = "Modifier"
        Me.BindingNavigatorImprimer.ToolTipText = "Modifier l'enregistrement"
        '
        'frmLstBordereau
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(849, 402)
        Me.Controls.Add(Me.dgvBordereau)
        Me.Controls.Add(Me.bnBordereau)
        Me.Name = "frmLstBordereau"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Liste de bordereaux"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.bnBordereau, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnBordereau.ResumeLayout(False)
        Me.bnBordereau.PerformLayout()
        CType(Me.VuedockerbordereauBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvBordereau, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bnBordereau As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents DockerDataSet As CytaTra.DockerDataSet
    Friend WithEvents VuedockerbordereauBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vue_docker_bordereauTableAdapter As CytaTra.DockerDataSetTableAdapters.vue_docker_bordereauTableAdapter
    Friend WithEvents dgvBordereau As System.Windows.Forms.DataGridView
    Friend WithEvents NoDossier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdBordereauDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nbMatricule As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdEntrepriseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibEntrepriseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteBordereauDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibNavDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdCategorieDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibCategorieDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndFerieDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IndMatinDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IndSoirDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NomPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrimeSalissureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrimePoidsLourdsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HeureDebutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HeureFinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndLundiDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IndMardiDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IndMercrediDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IndJeudiDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IndVendrediDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IndSamediDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IndDimancheDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BindingNavigatorImprimer As System.Windows.Forms.ToolStripButton
End Class
