<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLstPersonnel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLstPersonnel))
        Me.bnPersonnel = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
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
        Me.btnImporterExcel = New System.Windows.Forms.ToolStripButton()
        Me.dgvPersonnel = New System.Windows.Forms.DataGridView()
        Me.VuedockerpersonnelheuresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DockerDataSet = New CytaTra.DockerDataSet()
        Me.Vue_docker_personnel_heuresTableAdapter = New CytaTra.DockerDataSetTableAdapters.vue_docker_personnel_heuresTableAdapter()
        Me.NoDossier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdBordereauDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DteBordereauDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibNavDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdCategorieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibCategorieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatriculeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrenomsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H30DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H60DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H60plus20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H100DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H100plus20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.bnPersonnel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnPersonnel.SuspendLayout()
        CType(Me.dgvPersonnel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VuedockerpersonnelheuresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bnPersonnel
        '
        Me.bnPersonnel.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.bnPersonnel.BindingSource = Me.VuedockerpersonnelheuresBindingSource
        Me.bnPersonnel.CountItem = Me.BindingNavigatorCountItem
        Me.bnPersonnel.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.bnPersonnel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bnPersonnel.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.bnPersonnel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.ToolStripSeparator1, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator2, Me.BindingNavigatorEnregistrer, Me.ToolStripSeparator6, Me.BindingNavigatorModifier, Me.ToolStripSeparator3, Me.BindingNavigatorAfficher, Me.ToolStripSeparator7, Me.BindingNavigatorRechercher, Me.ToolStripSeparator4, Me.BindingNavigatorImpJournal, Me.ToolStripSeparator5, Me.btnImporterExcel})
        Me.bnPersonnel.Location = New System.Drawing.Point(0, 624)
        Me.bnPersonnel.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.bnPersonnel.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.bnPersonnel.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.bnPersonnel.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.bnPersonnel.Name = "bnPersonnel"
        Me.bnPersonnel.PositionItem = Me.BindingNavigatorPositionItem
        Me.bnPersonnel.Size = New System.Drawing.Size(1008, 37)
        Me.bnPersonnel.TabIndex = 24
        Me.bnPersonnel.Text = "BindingNavigator1"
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
        Me.BindingNavigatorModifier.Enabled = False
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
        'btnImporterExcel
        '
        Me.btnImporterExcel.Name = "btnImporterExcel"
        Me.btnImporterExcel.Text = "Importer dans Excel"
        Me.btnImporterExcel.Visible = False
        '
        'dgvPersonnel
        '
        Me.dgvPersonnel.AllowUserToAddRows = False
        Me.dgvPersonnel.AllowUserToDeleteRows = False
        Me.dgvPersonnel.AllowUserToOrderColumns = True
        Me.dgvPersonnel.AutoGenerateColumns = False
        Me.dgvPersonnel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPersonnel.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossier, Me.IdBordereauDataGridViewTextBoxColumn, Me.DteBordereauDataGridViewTextBoxColumn, Me.LibNavDataGridViewTextBoxColumn, Me.IdCategorieDataGridViewTextBoxColumn, Me.LibCategorieDataGridViewTextBoxColumn, Me.MatriculeDataGridViewTextBoxColumn, Me.NomDataGridViewTextBoxColumn, Me.PrenomsDataGridViewTextBoxColumn, Me.HNDataGridViewTextBoxColumn, Me.H30DataGridViewTextBoxColumn, Me.H60DataGridViewTextBoxColumn, Me.H60plus20, Me.H100DataGridViewTextBoxColumn, Me.H100plus20})
        Me.dgvPersonnel.DataSource = Me.VuedockerpersonnelheuresBindingSource
        Me.dgvPersonnel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPersonnel.Location = New System.Drawing.Point(0, 0)
        Me.dgvPersonnel.Name = "dgvPersonnel"
        Me.dgvPersonnel.ReadOnly = True
        Me.dgvPersonnel.Size = New System.Drawing.Size(1008, 624)
        Me.dgvPersonnel.TabIndex = 25
        '
        'VuedockerpersonnelheuresBindingSource
        '
        Me.VuedockerpersonnelheuresBindingSource.DataMember = "vue_docker_personnel_heures"
        Me.VuedockerpersonnelheuresBindingSource.DataSource = Me.DockerDataSet
        '
        'DockerDataSet
        '
        Me.DockerDataSet.DataSetName = "DockerDataSet"
        Me.DockerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Vue_docker_personnel_heuresTableAdapter
        '
        Me.Vue_docker_personnel_heuresTableAdapter.ClearBeforeFill = True
        '
        'NoDossier
        '
        Me.NoDossier.DataPropertyName = "NoDossier"
        Me.NoDossier.HeaderText = "NoDossier"
        Me.NoDossier.Name = "NoDossier"
        Me.NoDossier.ReadOnly = True
        Me.NoDossier.Width = 75
        '
        'IdBordereauDataGridViewTextBoxColumn
        '
        Me.IdBordereauDataGridViewTextBoxColumn.DataPropertyName = "idBordereau"
        Me.IdBordereauDataGridViewTextBoxColumn.HeaderText = "Bordereau"
        Me.IdBordereauDataGridViewTextBoxColumn.Name = "IdBordereauDataGridViewTextBoxColumn"
        Me.IdBordereauDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdBordereauDataGridViewTextBoxColumn.Width = 60
        '
        'DteBordereauDataGridViewTextBoxColumn
        '
        Me.DteBordereauDataGridViewTextBoxColumn.DataPropertyName = "dteBordereau"
        Me.DteBordereauDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DteBordereauDataGridViewTextBoxColumn.Name = "DteBordereauDataGridViewTextBoxColumn"
        Me.DteBordereauDataGridViewTextBoxColumn.ReadOnly = True
        Me.DteBordereauDataGridViewTextBoxColumn.Width = 50
        '
        'LibNavDataGridViewTextBoxColumn
        '
        Me.LibNavDataGridViewTextBoxColumn.DataPropertyName = "LibNav"
        Me.LibNavDataGridViewTextBoxColumn.HeaderText = "Navire/Poste"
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
        Me.LibCategorieDataGridViewTextBoxColumn.Width = 60
        '
        'MatriculeDataGridViewTextBoxColumn
        '
        Me.MatriculeDataGridViewTextBoxColumn.DataPropertyName = "Matricule"
        Me.MatriculeDataGridViewTextBoxColumn.HeaderText = "Matricule"
        Me.MatriculeDataGridViewTextBoxColumn.Name = "MatriculeDataGridViewTextBoxColumn"
        Me.MatriculeDataGridViewTextBoxColumn.ReadOnly = True
        Me.MatriculeDataGridViewTextBoxColumn.Width = 55
        '
        'NomDataGridViewTextBoxColumn
        '
        Me.NomDataGridViewTextBoxColumn.DataPropertyName = "Nom"
        Me.NomDataGridViewTextBoxColumn.HeaderText = "Nom"
        Me.NomDataGridViewTextBoxColumn.Name = "NomDataGridViewTextBoxColumn"
        Me.NomDataGridViewTextBoxColumn.ReadOnly = True
        Me.NomDataGridViewTextBoxColumn.Width = 75
        '
        'PrenomsDataGridViewTextBoxColumn
        '
        Me.PrenomsDataGridViewTextBoxColumn.DataPropertyName = "Prenoms"
        Me.PrenomsDataGridViewTextBoxColumn.HeaderText = "Prénoms"
        Me.PrenomsDataGridViewTextBoxColumn.Name = "PrenomsDataGridViewTextBoxColumn"
        Me.PrenomsDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrenomsDataGridViewTextBoxColumn.Width = 85
        '
        'HNDataGridViewTextBoxColumn
        '
        Me.HNDataGridViewTextBoxColumn.DataPropertyName = "HN"
        Me.HNDataGridViewTextBoxColumn.HeaderText = "HN"
        Me.HNDataGridViewTextBoxColumn.Name = "HNDataGridViewTextBoxColumn"
        Me.HNDataGridViewTextBoxColumn.ReadOnly = True
        Me.HNDataGridViewTextBoxColumn.Width = 45
        '
        'H30DataGridViewTextBoxColumn
        '
        Me.H30DataGridViewTextBoxColumn.DataPropertyName = "H30"
        Me.H30DataGridViewTextBoxColumn.HeaderText = "HS 30%"
        Me.H30DataGridViewTextBoxColumn.Name = "H30DataGridViewTextBoxColumn"
        Me.H30DataGridViewTextBoxColumn.ReadOnly = True
        Me.H30DataGridViewTextBoxColumn.Width = 45
        '
        'H60DataGridViewTextBoxColumn
        '
        Me.H60DataGridViewTextBoxColumn.DataPropertyName = "H60"
        Me.H60DataGridViewTextBoxColumn.HeaderText = "HS 60%"
        Me.H60DataGridViewTextBoxColumn.Name = "H60DataGridViewTextBoxColumn"
        Me.H60DataGridViewTextBoxColumn.ReadOnly = True
        Me.H60DataGridViewTextBoxColumn.Width = 45
        '
        'H60plus20
        '
        Me.H60plus20.DataPropertyName = "H60plus20"
        Me.H60plus20.HeaderText = "HS 60%+ 20%"
        Me.H60plus20.Name = "H60plus20"
        Me.H60plus20.ReadOnly = True
        '
        'H100DataGridViewTextBoxColumn
        '
        Me.H100DataGridViewTextBoxColumn.DataPropertyName = "H100"
        Me.H100DataGridViewTextBoxColumn.HeaderText = "HS 100%"
        Me.H100DataGridViewTextBoxColumn.Name = "H100DataGridViewTextBoxColumn"
        Me.H100DataGridViewTextBoxColumn.ReadOnly = True
        Me.H100DataGridViewTextBoxColumn.Width = 45
        '
        'H100plus20
        '
        Me.H100plus20.DataPropertyName = "H100plus20"
        Me.H100plus20.HeaderText = "HS 100% + 20%"
        Me.H100plus20.Name = "H100plus20"
        Me.H100plus20.ReadOnly = True
        '
        'frmLstPersonnel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.dgvPersonnel)
        Me.Controls.Add(Me.bnPersonnel)
        Me.Name = "frmLstPersonnel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Liste du personnel - Heures travaillées"
        CType(Me.bnPersonnel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnPersonnel.ResumeLayout(False)
        Me.bnPersonnel.PerformLayout()
        CType(Me.dgvPersonnel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuedockerpersonnelheuresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bnPersonnel As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents btnImporterExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvPersonnel As System.Windows.Forms.DataGridView
    Friend WithEvents DockerDataSet As CytaTra.DockerDataSet
    Friend WithEvents VuedockerpersonnelheuresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vue_docker_personnel_heuresTableAdapter As CytaTra.DockerDataSetTableAdapters.vue_docker_personnel_heuresTableAdapter
    Friend WithEvents NoDossier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdBordereauDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteBordereauDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibNavDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdCategorieDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibCategorieDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatriculeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrenomsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H30DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H60DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H60plus20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H100DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H100plus20 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
