Partial Class frmDocker_Bordereau
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocker_Bordereau))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DockerBordereauBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DockerDataSet = New CytaTra.DockerDataSet
        Me.DockerEntrepriseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Docker_EntrepriseTableAdapter = New CytaTra.DockerDataSetTableAdapters.docker_EntrepriseTableAdapter
        Me.Docker_BordereauTableAdapter = New CytaTra.DockerDataSetTableAdapters.docker_BordereauTableAdapter
        Me.DockerCategorieBordereauBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Docker_CategorieBordereauTableAdapter = New CytaTra.DockerDataSetTableAdapters.docker_CategorieBordereauTableAdapter
        Me.NaviresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NaviresTableAdapter = New CytaTra.DockerDataSetTableAdapters.naviresTableAdapter
        Me.bnBordereau = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorEnregistrer = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorModifier = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAfficher = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorRechercher = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorImpJournal = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.LstBordereau = New System.Windows.Forms.ToolStripButton
        Me.lstPersonnel = New System.Windows.Forms.ToolStripButton
        Me.gbInfo = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtNoDossier = New System.Windows.Forms.TextBox
        Me.cbFerie = New System.Windows.Forms.ComboBox
        Me.btnNavire = New System.Windows.Forms.Button
        Me.dteBordereau = New System.Windows.Forms.DateTimePicker
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtHreFin = New System.Windows.Forms.MaskedTextBox
        Me.txtHreDebut = New System.Windows.Forms.MaskedTextBox
        Me.cbSignataire = New System.Windows.Forms.ComboBox
        Me.AdmUtilisateurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label
        Me.cbNavire = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cbCategorie = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbEntreprise = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNoBordereau = New System.Windows.Forms.TextBox
        Me.gbPersonnel = New System.Windows.Forms.GroupBox
        Me.bnPersonnel = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.bnPersonnelAjout = New System.Windows.Forms.ToolStripButton
        Me.DockerBordereauDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DockerDataSet1 = New CytaTra.DockerDataSet
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.bnPersonnelSupp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.bnPersonnelEnreg = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.bnPersonnelModif = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.bnPersonnelActu = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.dgvPersonnel = New System.Windows.Forms.DataGridView
        Me.IdBordereauDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NoSequenceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CMS_Personnel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AjouterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ModifierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SupprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NoMatriculeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdFonctionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IndPermanentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NbHeuresNormalesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NbHeures30DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NbHeures60DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nbHeures60plus20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NbHeures100DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.nbHeures100plus20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObsDebutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ObsFinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DockerBordereauEquipeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Docker_BordereauEquipeTableAdapter = New CytaTra.DockerDataSetTableAdapters.docker_BordereauEquipeTableAdapter
        Me.dgvEquipes = New System.Windows.Forms.DataGridView
        Me.IdBordereauDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdEquipeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gbEquipes = New System.Windows.Forms.GroupBox
        Me.bnEquipe = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.Docker_BordereauDetailTableAdapter = New CytaTra.DockerDataSetTableAdapters.docker_BordereauDetailTableAdapter
        Me.gbPrimes = New System.Windows.Forms.GroupBox
        Me.txtPoidsLourds = New System.Windows.Forms.Label
        Me.txtPrimePoidsLourds = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtPrimeSalissure = New System.Windows.Forms.TextBox
        Me.gbHoraire = New System.Windows.Forms.GroupBox
        Me.indSoir = New System.Windows.Forms.CheckBox
        Me.indMatin = New System.Windows.Forms.CheckBox
        Me.indMardi = New System.Windows.Forms.CheckBox
        Me.indMercredi = New System.Windows.Forms.CheckBox
        Me.indLundi = New System.Windows.Forms.CheckBox
        Me.indVendredi = New System.Windows.Forms.CheckBox
        Me.indSamedi = New System.Windows.Forms.CheckBox
        Me.indDimanche = New System.Windows.Forms.CheckBox
        Me.indJeudi = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cbMatin = New System.Windows.Forms.ComboBox
        Me.AdmUtilisateurTableAdapter = New CytaTra.DockerDataSetTableAdapters.admUtilisateurTableAdapter
        CType(Me.DockerBordereauBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockerEntrepriseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockerCategorieBordereauBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NaviresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnBordereau, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnBordereau.SuspendLayout()
        Me.gbInfo.SuspendLayout()
        CType(Me.AdmUtilisateurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPersonnel.SuspendLayout()
        CType(Me.bnPersonnel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnPersonnel.SuspendLayout()
        CType(Me.DockerBordereauDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockerDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPersonnel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMS_Personnel.SuspendLayout()
        CType(Me.DockerBordereauEquipeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvEquipes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbEquipes.SuspendLayout()
        CType(Me.bnEquipe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnEquipe.SuspendLayout()
        Me.gbPrimes.SuspendLayout()
        Me.gbHoraire.SuspendLayout()
        Me.SuspendLayout()
        '
        'DockerBordereauBindingSource
        '
        Me.DockerBordereauBindingSource.DataMember = "docker_Bordereau"
        Me.DockerBordereauBindingSource.DataSource = Me.DockerDataSet
        '
        'DockerDataSet
        '
        Me.DockerDataSet.DataSetName = "DockerDataSet"
        Me.DockerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DockerEntrepriseBindingSource
        '
        Me.DockerEntrepriseBindingSource.DataMember = "docker_Entreprise"
        Me.DockerEntrepriseBindingSource.DataSource = Me.DockerDataSet
        '
        'Docker_EntrepriseTableAdapter
        '
        Me.Docker_EntrepriseTableAdapter.ClearBeforeFill = True
        '
        'Docker_BordereauTableAdapter
        '
        Me.Docker_BordereauTableAdapter.ClearBeforeFill = True
        '
        'DockerCategorieBordereauBindingSource
        '
        Me.DockerCategorieBordereauBindingSource.DataMember = "docker_CategorieBordereau"
        Me.DockerCategorieBordereauBindingSource.DataSource = Me.DockerDataSet
        '
        'Docker_CategorieBordereauTableAdapter
        '
        Me.Docker_CategorieBordereauTableAdapter.ClearBeforeFill = True
        '
        'NaviresBindingSource
        '
        Me.NaviresBindingSource.DataMember = "navires"
        Me.NaviresBindingSource.DataSource = Me.DockerDataSet
        '
        'NaviresTableAdapter
        '
        Me.NaviresTableAdapter.ClearBeforeFill = True
        '
        'bnBordereau
        '
        Me.bnBordereau.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.bnBordereau.BindingSource = Me.DockerBordereauBindingSource
        Me.bnBordereau.CountItem = Me.BindingNavigatorCountItem
        Me.bnBordereau.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.bnBordereau.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bnBordereau.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.bnBordereau.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.ToolStripSeparator1, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator2, Me.BindingNavigatorEnregistrer, Me.ToolStripSeparator6, Me.BindingNavigatorModifier, Me.ToolStripSeparator3, Me.BindingNavigatorAfficher, Me.ToolStripSeparator7, Me.BindingNavigatorRechercher, Me.ToolStripSeparator4, Me.BindingNavigatorImpJournal, Me.ToolStripSeparator5, Me.LstBordereau, Me.lstPersonnel})
        Me.bnBordereau.Location = New System.Drawing.Point(0, 556)
        Me.bnBordereau.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.bnBordereau.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.bnBordereau.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.bnBordereau.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.bnBordereau.Name = "bnBordereau"
        Me.bnBordereau.PositionItem = Me.BindingNavigatorPositionItem
        Me.bnBordereau.Size = New System.Drawing.Size(972, 37)
        Me.bnBordereau.TabIndex = 22
        Me.bnBordereau.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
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
        'LstBordereau
        '
        Me.LstBordereau.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LstBordereau.Image = CType(resources.GetObject("LstBordereau.Image"), System.Drawing.Image)
        Me.LstBordereau.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.LstBordereau.Name = "LstBordereau"
        Me.LstBordereau.Size = New System.Drawing.Size(34, 34)
        Me.LstBordereau.Text = "Liste de bordereaux"
        '
        'lstPersonnel
        '
        Me.lstPersonnel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.lstPersonnel.Image = CType(resources.GetObject("lstPersonnel.Image"), System.Drawing.Image)
        Me.lstPersonnel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.lstPersonnel.Name = "lstPersonnel"
        Me.lstPersonnel.Size = New System.Drawing.Size(34, 34)
        Me.lstPersonnel.Text = "Liste du personnel"
        '
        'gbInfo
        '
        Me.gbInfo.Controls.Add(Me.Label12)
        Me.gbInfo.Controls.Add(Me.Label11)
        Me.gbInfo.Controls.Add(Me.txtNoDossier)
        Me.gbInfo.Controls.Add(Me.cbFerie)
        Me.gbInfo.Controls.Add(Me.btnNavire)
        Me.gbInfo.Controls.Add(Me.dteBordereau)
        Me.gbInfo.Controls.Add(Me.Label9)
        Me.gbInfo.Controls.Add(Me.Label8)
        Me.gbInfo.Controls.Add(Me.txtHreFin)
        Me.gbInfo.Controls.Add(Me.txtHreDebut)
        Me.gbInfo.Controls.Add(Me.cbSignataire)
        Me.gbInfo.Controls.Add(Me.Label7)
        Me.gbInfo.Controls.Add(Me.cbNavire)
        Me.gbInfo.Controls.Add(Me.Label5)
        Me.gbInfo.Controls.Add(Me.Label3)
        Me.gbInfo.Controls.Add(Me.cbCategorie)
        Me.gbInfo.Controls.Add(Me.Label4)
        Me.gbInfo.Controls.Add(Me.Label2)
        Me.gbInfo.Controls.Add(Me.cbEntreprise)
        Me.gbInfo.Controls.Add(Me.Label1)
        Me.gbInfo.Controls.Add(Me.txtNoBordereau)
        Me.gbInfo.Enabled = False
        Me.gbInfo.Location = New System.Drawing.Point(12, 6)
        Me.gbInfo.Name = "gbInfo"
        Me.gbInfo.Size = New System.Drawing.Size(467, 163)
        Me.gbInfo.TabIndex = 46
        Me.gbInfo.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(296, 93)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 15)
        Me.Label12.TabIndex = 65
        Me.Label12.Text = "Férié?"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(270, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 15)
        Me.Label11.TabIndex = 64
        Me.Label11.Text = "N° Dossier"
        '
        'txtNoDossier
        '
        Me.txtNoDossier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauBindingSource, "NoDossier", True))
        Me.txtNoDossier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoDossier.Location = New System.Drawing.Point(342, 12)
        Me.txtNoDossier.Name = "txtNoDossier"
        Me.txtNoDossier.Size = New System.Drawing.Size(113, 21)
        Me.txtNoDossier.TabIndex = 3
        Me.txtNoDossier.Tag = "10"
        '
        'cbFerie
        '
        Me.cbFerie.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DockerBordereauBindingSource, "Ferie", True))
        Me.cbFerie.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.DockerBordereauBindingSource, "Ferie", True))
        Me.cbFerie.FormattingEnabled = True
        Me.cbFerie.Items.AddRange(New Object() {"Non", "Oui"})
        Me.cbFerie.Location = New System.Drawing.Point(342, 90)
        Me.cbFerie.Name = "cbFerie"
        Me.cbFerie.Size = New System.Drawing.Size(85, 21)
        Me.cbFerie.TabIndex = 8
        '
        'btnNavire
        '
        Me.btnNavire.Location = New System.Drawing.Point(431, 64)
        Me.btnNavire.Name = "btnNavire"
        Me.btnNavire.Size = New System.Drawing.Size(24, 23)
        Me.btnNavire.TabIndex = 6
        Me.btnNavire.Text = "..."
        Me.btnNavire.UseVisualStyleBackColor = True
        '
        'dteBordereau
        '
        Me.dteBordereau.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauBindingSource, "dteBordereau", True))
        Me.dteBordereau.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteBordereau.Location = New System.Drawing.Point(143, 91)
        Me.dteBordereau.Name = "dteBordereau"
        Me.dteBordereau.ShowCheckBox = True
        Me.dteBordereau.Size = New System.Drawing.Size(102, 20)
        Me.dteBordereau.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(313, 116)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 15)
        Me.Label9.TabIndex = 62
        Me.Label9.Text = "Fin"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(97, 116)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 15)
        Me.Label8.TabIndex = 61
        Me.Label8.Text = "Début"
        '
        'txtHreFin
        '
        Me.txtHreFin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauBindingSource, "HeureFin", True))
        Me.txtHreFin.Location = New System.Drawing.Point(342, 114)
        Me.txtHreFin.Mask = "99:99"
        Me.txtHreFin.Name = "txtHreFin"
        Me.txtHreFin.Size = New System.Drawing.Size(38, 20)
        Me.txtHreFin.TabIndex = 10
        Me.txtHreFin.Tag = "10"
        '
        'txtHreDebut
        '
        Me.txtHreDebut.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauBindingSource, "HeureDebut", True))
        Me.txtHreDebut.Location = New System.Drawing.Point(143, 114)
        Me.txtHreDebut.Mask = "99:99"
        Me.txtHreDebut.Name = "txtHreDebut"
        Me.txtHreDebut.Size = New System.Drawing.Size(36, 20)
        Me.txtHreDebut.TabIndex = 9
        Me.txtHreDebut.Tag = "10"
        '
        'cbSignataire
        '
        Me.cbSignataire.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DockerBordereauBindingSource, "idSignataire", True))
        Me.cbSignataire.DataSource = Me.AdmUtilisateurBindingSource
        Me.cbSignataire.DisplayMember = "nomP"
        Me.cbSignataire.FormattingEnabled = True
        Me.cbSignataire.Location = New System.Drawing.Point(143, 137)
        Me.cbSignataire.Name = "cbSignataire"
        Me.cbSignataire.Size = New System.Drawing.Size(312, 21)
        Me.cbSignataire.TabIndex = 11
        Me.cbSignataire.ValueMember = "IDEmp"
        '
        'AdmUtilisateurBindingSource
        '
        Me.AdmUtilisateurBindingSource.DataMember = "admUtilisateur"
        Me.AdmUtilisateurBindingSource.DataSource = Me.DockerDataSet
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(74, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 15)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Signataire"
        '
        'cbNavire
        '
        Me.cbNavire.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DockerBordereauBindingSource, "idNavire", True))
        Me.cbNavire.DataSource = Me.NaviresBindingSource
        Me.cbNavire.DisplayMember = "LibNav"
        Me.cbNavire.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNavire.FormattingEnabled = True
        Me.cbNavire.Location = New System.Drawing.Point(143, 64)
        Me.cbNavire.Name = "cbNavire"
        Me.cbNavire.Size = New System.Drawing.Size(284, 23)
        Me.cbNavire.TabIndex = 5
        Me.cbNavire.ValueMember = "idNav"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 15)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Navire/Poste de travail"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(68, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 15)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Journée du"
        '
        'cbCategorie
        '
        Me.cbCategorie.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DockerBordereauBindingSource, "idCategorie", True))
        Me.cbCategorie.DataSource = Me.DockerCategorieBordereauBindingSource
        Me.cbCategorie.DisplayMember = "libCategorie"
        Me.cbCategorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCategorie.FormattingEnabled = True
        Me.cbCategorie.Location = New System.Drawing.Point(342, 37)
        Me.cbCategorie.Name = "cbCategorie"
        Me.cbCategorie.Size = New System.Drawing.Size(113, 23)
        Me.cbCategorie.TabIndex = 4
        Me.cbCategorie.Tag = "10"
        Me.cbCategorie.ValueMember = "idCategorie"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(276, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 15)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Catégorie"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(56, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 15)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "N° Bordereau"
        '
        'cbEntreprise
        '
        Me.cbEntreprise.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DockerBordereauBindingSource, "idEntreprise", True))
        Me.cbEntreprise.DataSource = Me.DockerEntrepriseBindingSource
        Me.cbEntreprise.DisplayMember = "libEntreprise"
        Me.cbEntreprise.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEntreprise.FormattingEnabled = True
        Me.cbEntreprise.Location = New System.Drawing.Point(143, 12)
        Me.cbEntreprise.Name = "cbEntreprise"
        Me.cbEntreprise.Size = New System.Drawing.Size(104, 23)
        Me.cbEntreprise.TabIndex = 1
        Me.cbEntreprise.Tag = "10"
        Me.cbEntreprise.ValueMember = "idEntreprise"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(25, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 15)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Entreprise / Service"
        '
        'txtNoBordereau
        '
        Me.txtNoBordereau.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauBindingSource, "idBordereau", True))
        Me.txtNoBordereau.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoBordereau.Location = New System.Drawing.Point(143, 39)
        Me.txtNoBordereau.Name = "txtNoBordereau"
        Me.txtNoBordereau.Size = New System.Drawing.Size(104, 21)
        Me.txtNoBordereau.TabIndex = 2
        Me.txtNoBordereau.Tag = "10"
        '
        'gbPersonnel
        '
        Me.gbPersonnel.Controls.Add(Me.bnPersonnel)
        Me.gbPersonnel.Controls.Add(Me.dgvPersonnel)
        Me.gbPersonnel.Enabled = False
        Me.gbPersonnel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPersonnel.Location = New System.Drawing.Point(485, 6)
        Me.gbPersonnel.Name = "gbPersonnel"
        Me.gbPersonnel.Size = New System.Drawing.Size(475, 547)
        Me.gbPersonnel.TabIndex = 48
        Me.gbPersonnel.TabStop = False
        Me.gbPersonnel.Text = "Personnel"
        '
        'bnPersonnel
        '
        Me.bnPersonnel.AddNewItem = Me.bnPersonnelAjout
        Me.bnPersonnel.BindingSource = Me.DockerBordereauDetailBindingSource
        Me.bnPersonnel.CountItem = Me.ToolStripLabel1
        Me.bnPersonnel.DeleteItem = Me.bnPersonnelSupp
        Me.bnPersonnel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bnPersonnel.GripMargin = New System.Windows.Forms.Padding(1)
        Me.bnPersonnel.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.bnPersonnel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator8, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator9, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator10, Me.bnPersonnelAjout, Me.ToolStripSeparator11, Me.bnPersonnelSupp, Me.ToolStripSeparator12, Me.bnPersonnelEnreg, Me.ToolStripSeparator13, Me.bnPersonnelModif, Me.ToolStripSeparator14, Me.bnPersonnelActu, Me.ToolStripSeparator15})
        Me.bnPersonnel.Location = New System.Drawing.Point(3, 517)
        Me.bnPersonnel.MoveFirstItem = Me.ToolStripButton3
        Me.bnPersonnel.MoveLastItem = Me.ToolStripButton6
        Me.bnPersonnel.MoveNextItem = Me.ToolStripButton5
        Me.bnPersonnel.MovePreviousItem = Me.ToolStripButton4
        Me.bnPersonnel.Name = "bnPersonnel"
        Me.bnPersonnel.PositionItem = Me.ToolStripTextBox1
        Me.bnPersonnel.Size = New System.Drawing.Size(469, 27)
        Me.bnPersonnel.TabIndex = 23
        Me.bnPersonnel.Text = "personnelBindingNavigator"
        '
        'bnPersonnelAjout
        '
        Me.bnPersonnelAjout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnPersonnelAjout.Image = CType(resources.GetObject("bnPersonnelAjout.Image"), System.Drawing.Image)
        Me.bnPersonnelAjout.Name = "bnPersonnelAjout"
        Me.bnPersonnelAjout.RightToLeftAutoMirrorImage = True
        Me.bnPersonnelAjout.Size = New System.Drawing.Size(24, 24)
        Me.bnPersonnelAjout.Text = "Ajouter un nouveau matricule"
        '
        'DockerBordereauDetailBindingSource
        '
        Me.DockerBordereauDetailBindingSource.DataMember = "docker_BordereauDetail"
        Me.DockerBordereauDetailBindingSource.DataSource = Me.DockerDataSet1
        '
        'DockerDataSet1
        '
        Me.DockerDataSet1.DataSetName = "DockerDataSet"
        Me.DockerDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 24)
        Me.ToolStripLabel1.Text = "of {0}"
        Me.ToolStripLabel1.ToolTipText = "Nombre total d'éléments"
        '
        'bnPersonnelSupp
        '
        Me.bnPersonnelSupp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnPersonnelSupp.Image = CType(resources.GetObject("bnPersonnelSupp.Image"), System.Drawing.Image)
        Me.bnPersonnelSupp.Name = "bnPersonnelSupp"
        Me.bnPersonnelSupp.RightToLeftAutoMirrorImage = True
        Me.bnPersonnelSupp.Size = New System.Drawing.Size(24, 24)
        Me.bnPersonnelSupp.Text = "Supprimer l'enregistrement courant"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton3.Text = "Aller au premier enregistrement"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton4.Text = "Aller à l'enregistrement précédent"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(30, 21)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Position actuelle"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton5.Text = "Aller à l'enregistrement suivant"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton6.Text = "Aller au dernier enregistrement"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 27)
        '
        'bnPersonnelEnreg
        '
        Me.bnPersonnelEnreg.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnPersonnelEnreg.Image = CType(resources.GetObject("bnPersonnelEnreg.Image"), System.Drawing.Image)
        Me.bnPersonnelEnreg.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnPersonnelEnreg.Name = "bnPersonnelEnreg"
        Me.bnPersonnelEnreg.Size = New System.Drawing.Size(24, 24)
        Me.bnPersonnelEnreg.Text = "Enregistrer"
        Me.bnPersonnelEnreg.ToolTipText = "Enregistrer les modifications"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 27)
        Me.ToolStripSeparator13.Visible = False
        '
        'bnPersonnelModif
        '
        Me.bnPersonnelModif.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnPersonnelModif.Image = CType(resources.GetObject("bnPersonnelModif.Image"), System.Drawing.Image)
        Me.bnPersonnelModif.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnPersonnelModif.Name = "bnPersonnelModif"
        Me.bnPersonnelModif.Size = New System.Drawing.Size(24, 24)
        Me.bnPersonnelModif.Text = "Modifier"
        Me.bnPersonnelModif.ToolTipText = "Modifier l'enregistrement"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 27)
        '
        'bnPersonnelActu
        '
        Me.bnPersonnelActu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bnPersonnelActu.Image = CType(resources.GetObject("bnPersonnelActu.Image"), System.Drawing.Image)
        Me.bnPersonnelActu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bnPersonnelActu.Name = "bnPersonnelActu"
        Me.bnPersonnelActu.Size = New System.Drawing.Size(24, 24)
        Me.bnPersonnelActu.Text = "Actualiser"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 27)
        '
        'dgvPersonnel
        '
        Me.dgvPersonnel.AllowUserToAddRows = False
        Me.dgvPersonnel.AllowUserToDeleteRows = False
        Me.dgvPersonnel.AllowUserToOrderColumns = True
        Me.dgvPersonnel.AutoGenerateColumns = False
        Me.dgvPersonnel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPersonnel.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdBordereauDataGridViewTextBoxColumn1, Me.NoSequenceDataGridViewTextBoxColumn, Me.NoMatriculeDataGridViewTextBoxColumn, Me.IdFonctionDataGridViewTextBoxColumn, Me.IndPermanentDataGridViewTextBoxColumn, Me.NbHeuresNormalesDataGridViewTextBoxColumn, Me.NbHeures30DataGridViewTextBoxColumn, Me.NbHeures60DataGridViewTextBoxColumn, Me.nbHeures60plus20, Me.NbHeures100DataGridViewTextBoxColumn, Me.nbHeures100plus20, Me.ObsDebutDataGridViewTextBoxColumn, Me.ObsFinDataGridViewTextBoxColumn})
        Me.dgvPersonnel.DataSource = Me.DockerBordereauDetailBindingSource
        Me.dgvPersonnel.Location = New System.Drawing.Point(3, 17)
        Me.dgvPersonnel.Name = "dgvPersonnel"
        Me.dgvPersonnel.ReadOnly = True
        Me.dgvPersonnel.Size = New System.Drawing.Size(469, 497)
        Me.dgvPersonnel.TabIndex = 11
        '
        'IdBordereauDataGridViewTextBoxColumn1
        '
        Me.IdBordereauDataGridViewTextBoxColumn1.DataPropertyName = "idBordereau"
        Me.IdBordereauDataGridViewTextBoxColumn1.HeaderText = "idBordereau"
        Me.IdBordereauDataGridViewTextBoxColumn1.Name = "IdBordereauDataGridViewTextBoxColumn1"
        Me.IdBordereauDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IdBordereauDataGridViewTextBoxColumn1.Visible = False
        Me.IdBordereauDataGridViewTextBoxColumn1.Width = 5
        '
        'NoSequenceDataGridViewTextBoxColumn
        '
        Me.NoSequenceDataGridViewTextBoxColumn.ContextMenuStrip = Me.CMS_Personnel
        Me.NoSequenceDataGridViewTextBoxColumn.DataPropertyName = "NoSequence"
        Me.NoSequenceDataGridViewTextBoxColumn.HeaderText = "N°"
        Me.NoSequenceDataGridViewTextBoxColumn.Name = "NoSequenceDataGridViewTextBoxColumn"
        Me.NoSequenceDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoSequenceDataGridViewTextBoxColumn.Width = 30
        '
        'CMS_Personnel
        '
        Me.CMS_Personnel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AjouterToolStripMenuItem, Me.ModifierToolStripMenuItem, Me.SupprimerToolStripMenuItem})
        Me.CMS_Personnel.Name = "CMS_Personnel"
        Me.CMS_Personnel.Size = New System.Drawing.Size(130, 70)
        '
        'AjouterToolStripMenuItem
        '
        Me.AjouterToolStripMenuItem.Name = "AjouterToolStripMenuItem"
        Me.AjouterToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.AjouterToolStripMenuItem.Text = "Ajouter"
        '
        'ModifierToolStripMenuItem
        '
        Me.ModifierToolStripMenuItem.Name = "ModifierToolStripMenuItem"
        Me.ModifierToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ModifierToolStripMenuItem.Text = "Modifier"
        '
        'SupprimerToolStripMenuItem
        '
        Me.SupprimerToolStripMenuItem.Name = "SupprimerToolStripMenuItem"
        Me.SupprimerToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.SupprimerToolStripMenuItem.Text = "Supprimer"
        '
        'NoMatriculeDataGridViewTextBoxColumn
        '
        Me.NoMatriculeDataGridViewTextBoxColumn.ContextMenuStrip = Me.CMS_Personnel
        Me.NoMatriculeDataGridViewTextBoxColumn.DataPropertyName = "NoMatricule"
        Me.NoMatriculeDataGridViewTextBoxColumn.HeaderText = "Mat."
        Me.NoMatriculeDataGridViewTextBoxColumn.Name = "NoMatriculeDataGridViewTextBoxColumn"
        Me.NoMatriculeDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoMatriculeDataGridViewTextBoxColumn.Width = 50
        '
        'IdFonctionDataGridViewTextBoxColumn
        '
        Me.IdFonctionDataGridViewTextBoxColumn.ContextMenuStrip = Me.CMS_Personnel
        Me.IdFonctionDataGridViewTextBoxColumn.DataPropertyName = "idFonction"
        Me.IdFonctionDataGridViewTextBoxColumn.HeaderText = "idFonction"
        Me.IdFonctionDataGridViewTextBoxColumn.Name = "IdFonctionDataGridViewTextBoxColumn"
        Me.IdFonctionDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdFonctionDataGridViewTextBoxColumn.Visible = False
        Me.IdFonctionDataGridViewTextBoxColumn.Width = 40
        '
        'IndPermanentDataGridViewTextBoxColumn
        '
        Me.IndPermanentDataGridViewTextBoxColumn.ContextMenuStrip = Me.CMS_Personnel
        Me.IndPermanentDataGridViewTextBoxColumn.DataPropertyName = "indPermanent"
        Me.IndPermanentDataGridViewTextBoxColumn.HeaderText = "indPermanent"
        Me.IndPermanentDataGridViewTextBoxColumn.Name = "IndPermanentDataGridViewTextBoxColumn"
        Me.IndPermanentDataGridViewTextBoxColumn.ReadOnly = True
        Me.IndPermanentDataGridViewTextBoxColumn.Visible = False
        Me.IndPermanentDataGridViewTextBoxColumn.Width = 40
        '
        'NbHeuresNormalesDataGridViewTextBoxColumn
        '
        Me.NbHeuresNormalesDataGridViewTextBoxColumn.ContextMenuStrip = Me.CMS_Personnel
        Me.NbHeuresNormalesDataGridViewTextBoxColumn.DataPropertyName = "nbHeuresNormales"
        Me.NbHeuresNormalesDataGridViewTextBoxColumn.HeaderText = "HN"
        Me.NbHeuresNormalesDataGridViewTextBoxColumn.Name = "NbHeuresNormalesDataGridViewTextBoxColumn"
        Me.NbHeuresNormalesDataGridViewTextBoxColumn.ReadOnly = True
        Me.NbHeuresNormalesDataGridViewTextBoxColumn.Width = 40
        '
        'NbHeures30DataGridViewTextBoxColumn
        '
        Me.NbHeures30DataGridViewTextBoxColumn.ContextMenuStrip = Me.CMS_Personnel
        Me.NbHeures30DataGridViewTextBoxColumn.DataPropertyName = "nbHeures30"
        Me.NbHeures30DataGridViewTextBoxColumn.HeaderText = "30%"
        Me.NbHeures30DataGridViewTextBoxColumn.Name = "NbHeures30DataGridViewTextBoxColumn"
        Me.NbHeures30DataGridViewTextBoxColumn.ReadOnly = True
        Me.NbHeures30DataGridViewTextBoxColumn.Width = 40
        '
        'NbHeures60DataGridViewTextBoxColumn
        '
        Me.NbHeures60DataGridViewTextBoxColumn.ContextMenuStrip = Me.CMS_Personnel
        Me.NbHeures60DataGridViewTextBoxColumn.DataPropertyName = "nbHeures60"
        Me.NbHeures60DataGridViewTextBoxColumn.HeaderText = "60%"
        Me.NbHeures60DataGridViewTextBoxColumn.Name = "NbHeures60DataGridViewTextBoxColumn"
        Me.NbHeures60DataGridViewTextBoxColumn.ReadOnly = True
        Me.NbHeures60DataGridViewTextBoxColumn.Width = 40
        '
        'nbHeures60plus20
        '
        Me.nbHeures60plus20.DataPropertyName = "nbHeures60plus20"
        Me.nbHeures60plus20.HeaderText = "60%+20%"
        Me.nbHeures60plus20.Name = "nbHeures60plus20"
        Me.nbHeures60plus20.ReadOnly = True
        Me.nbHeures60plus20.Width = 40
        '
        'NbHeures100DataGridViewTextBoxColumn
        '
        Me.NbHeures100DataGridViewTextBoxColumn.ContextMenuStrip = Me.CMS_Personnel
        Me.NbHeures100DataGridViewTextBoxColumn.DataPropertyName = "nbHeures100"
        Me.NbHeures100DataGridViewTextBoxColumn.HeaderText = "100%"
        Me.NbHeures100DataGridViewTextBoxColumn.Name = "NbHeures100DataGridViewTextBoxColumn"
        Me.NbHeures100DataGridViewTextBoxColumn.ReadOnly = True
        Me.NbHeures100DataGridViewTextBoxColumn.Width = 40
        '
        'nbHeures100plus20
        '
        Me.nbHeures100plus20.DataPropertyName = "nbHeures100plus20"
        Me.nbHeures100plus20.HeaderText = "100%+20%"
        Me.nbHeures100plus20.Name = "nbHeures100plus20"
        Me.nbHeures100plus20.ReadOnly = True
        Me.nbHeures100plus20.Width = 45
        '
        'ObsDebutDataGridViewTextBoxColumn
        '
        Me.ObsDebutDataGridViewTextBoxColumn.ContextMenuStrip = Me.CMS_Personnel
        Me.ObsDebutDataGridViewTextBoxColumn.DataPropertyName = "Obs_Debut"
        DataGridViewCellStyle1.Format = "t"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.ObsDebutDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.ObsDebutDataGridViewTextBoxColumn.HeaderText = "Début"
        Me.ObsDebutDataGridViewTextBoxColumn.Name = "ObsDebutDataGridViewTextBoxColumn"
        Me.ObsDebutDataGridViewTextBoxColumn.ReadOnly = True
        Me.ObsDebutDataGridViewTextBoxColumn.Width = 40
        '
        'ObsFinDataGridViewTextBoxColumn
        '
        Me.ObsFinDataGridViewTextBoxColumn.ContextMenuStrip = Me.CMS_Personnel
        Me.ObsFinDataGridViewTextBoxColumn.DataPropertyName = "Obs_Fin"
        Me.ObsFinDataGridViewTextBoxColumn.HeaderText = "Fin"
        Me.ObsFinDataGridViewTextBoxColumn.Name = "ObsFinDataGridViewTextBoxColumn"
        Me.ObsFinDataGridViewTextBoxColumn.ReadOnly = True
        Me.ObsFinDataGridViewTextBoxColumn.Width = 40
        '
        'DockerBordereauEquipeBindingSource
        '
        Me.DockerBordereauEquipeBindingSource.DataMember = "docker_BordereauEquipe"
        Me.DockerBordereauEquipeBindingSource.DataSource = Me.DockerDataSet
        '
        'Docker_BordereauEquipeTableAdapter
        '
        Me.Docker_BordereauEquipeTableAdapter.ClearBeforeFill = True
        '
        'dgvEquipes
        '
        Me.dgvEquipes.AllowUserToAddRows = False
        Me.dgvEquipes.AllowUserToResizeRows = False
        Me.dgvEquipes.AutoGenerateColumns = False
        Me.dgvEquipes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEquipes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdBordereauDataGridViewTextBoxColumn, Me.IdEquipeDataGridViewTextBoxColumn})
        Me.dgvEquipes.DataSource = Me.DockerBordereauEquipeBindingSource
        Me.dgvEquipes.Location = New System.Drawing.Point(3, 17)
        Me.dgvEquipes.Name = "dgvEquipes"
        Me.dgvEquipes.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvEquipes.Size = New System.Drawing.Size(353, 281)
        Me.dgvEquipes.TabIndex = 10
        '
        'IdBordereauDataGridViewTextBoxColumn
        '
        Me.IdBordereauDataGridViewTextBoxColumn.DataPropertyName = "idBordereau"
        Me.IdBordereauDataGridViewTextBoxColumn.HeaderText = "idBordereau"
        Me.IdBordereauDataGridViewTextBoxColumn.Name = "IdBordereauDataGridViewTextBoxColumn"
        Me.IdBordereauDataGridViewTextBoxColumn.Visible = False
        Me.IdBordereauDataGridViewTextBoxColumn.Width = 5
        '
        'IdEquipeDataGridViewTextBoxColumn
        '
        Me.IdEquipeDataGridViewTextBoxColumn.DataPropertyName = "idEquipe"
        Me.IdEquipeDataGridViewTextBoxColumn.HeaderText = "N° Equipe"
        Me.IdEquipeDataGridViewTextBoxColumn.Name = "IdEquipeDataGridViewTextBoxColumn"
        Me.IdEquipeDataGridViewTextBoxColumn.Width = 70
        '
        'gbEquipes
        '
        Me.gbEquipes.Controls.Add(Me.bnEquipe)
        Me.gbEquipes.Controls.Add(Me.dgvEquipes)
        Me.gbEquipes.Enabled = False
        Me.gbEquipes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbEquipes.Location = New System.Drawing.Point(120, 169)
        Me.gbEquipes.Name = "gbEquipes"
        Me.gbEquipes.Size = New System.Drawing.Size(359, 331)
        Me.gbEquipes.TabIndex = 47
        Me.gbEquipes.TabStop = False
        Me.gbEquipes.Text = "Equipes"
        '
        'bnEquipe
        '
        Me.bnEquipe.AddNewItem = Me.ToolStripButton10
        Me.bnEquipe.BindingSource = Me.DockerBordereauEquipeBindingSource
        Me.bnEquipe.CountItem = Me.ToolStripLabel2
        Me.bnEquipe.DeleteItem = Me.ToolStripButton11
        Me.bnEquipe.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bnEquipe.GripMargin = New System.Windows.Forms.Padding(1)
        Me.bnEquipe.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.bnEquipe.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton12, Me.ToolStripButton13, Me.ToolStripSeparator16, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator17, Me.ToolStripButton14, Me.ToolStripButton15, Me.ToolStripSeparator18, Me.ToolStripButton10, Me.ToolStripSeparator19, Me.ToolStripButton11, Me.ToolStripSeparator20, Me.ToolStripButton16, Me.ToolStripSeparator21, Me.ToolStripButton17, Me.ToolStripSeparator22, Me.ToolStripButton18, Me.ToolStripSeparator23})
        Me.bnEquipe.Location = New System.Drawing.Point(3, 301)
        Me.bnEquipe.MoveFirstItem = Me.ToolStripButton12
        Me.bnEquipe.MoveLastItem = Me.ToolStripButton15
        Me.bnEquipe.MoveNextItem = Me.ToolStripButton14
        Me.bnEquipe.MovePreviousItem = Me.ToolStripButton13
        Me.bnEquipe.Name = "bnEquipe"
        Me.bnEquipe.PositionItem = Me.ToolStripTextBox2
        Me.bnEquipe.Size = New System.Drawing.Size(353, 27)
        Me.bnEquipe.TabIndex = 24
        Me.bnEquipe.Text = "personnelBindingNavigator"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton10.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton10.Text = "Ajouter une équipe"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(35, 24)
        Me.ToolStripLabel2.Text = "of {0}"
        Me.ToolStripLabel2.ToolTipText = "Nombre total d'éléments"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton11.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton11.Text = "Supprimer l'enregistrement courant"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton12.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton12.Text = "Aller au premier enregistrement"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton13.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton13.Text = "Aller à l'enregistrement précédent"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.AccessibleName = "Position"
        Me.ToolStripTextBox2.AutoSize = False
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(30, 21)
        Me.ToolStripTextBox2.Text = "0"
        Me.ToolStripTextBox2.ToolTipText = "Position actuelle"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton14.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton14.Text = "Aller à l'enregistrement suivant"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton15.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton15.Text = "Aller au dernier enregistrement"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton16.Text = "Enregistrer"
        Me.ToolStripButton16.ToolTipText = "Enregistrer les modifications"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 27)
        Me.ToolStripSeparator21.Visible = False
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"), System.Drawing.Image)
        Me.ToolStripButton17.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton17.Text = "Modifier"
        Me.ToolStripButton17.ToolTipText = "Modifier l'enregistrement"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.Image = CType(resources.GetObject("ToolStripButton18.Image"), System.Drawing.Image)
        Me.ToolStripButton18.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Size = New System.Drawing.Size(24, 24)
        Me.ToolStripButton18.Text = "Actualiser"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(6, 27)
        '
        'Docker_BordereauDetailTableAdapter
        '
        Me.Docker_BordereauDetailTableAdapter.ClearBeforeFill = True
        '
        'gbPrimes
        '
        Me.gbPrimes.Controls.Add(Me.txtPoidsLourds)
        Me.gbPrimes.Controls.Add(Me.txtPrimePoidsLourds)
        Me.gbPrimes.Controls.Add(Me.Label6)
        Me.gbPrimes.Controls.Add(Me.txtPrimeSalissure)
        Me.gbPrimes.Enabled = False
        Me.gbPrimes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPrimes.Location = New System.Drawing.Point(12, 496)
        Me.gbPrimes.Name = "gbPrimes"
        Me.gbPrimes.Size = New System.Drawing.Size(467, 54)
        Me.gbPrimes.TabIndex = 50
        Me.gbPrimes.TabStop = False
        Me.gbPrimes.Text = "Primes"
        '
        'txtPoidsLourds
        '
        Me.txtPoidsLourds.AutoSize = True
        Me.txtPoidsLourds.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPoidsLourds.Location = New System.Drawing.Point(248, 23)
        Me.txtPoidsLourds.Name = "txtPoidsLourds"
        Me.txtPoidsLourds.Size = New System.Drawing.Size(75, 15)
        Me.txtPoidsLourds.TabIndex = 16
        Me.txtPoidsLourds.Text = "Poids lourds"
        '
        'txtPrimePoidsLourds
        '
        Me.txtPrimePoidsLourds.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauBindingSource, "PrimePoidsLourds", True))
        Me.txtPrimePoidsLourds.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrimePoidsLourds.Location = New System.Drawing.Point(329, 20)
        Me.txtPrimePoidsLourds.Name = "txtPrimePoidsLourds"
        Me.txtPrimePoidsLourds.Size = New System.Drawing.Size(132, 21)
        Me.txtPrimePoidsLourds.TabIndex = 13
        Me.txtPrimePoidsLourds.Tag = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(22, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 15)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Salissure"
        '
        'txtPrimeSalissure
        '
        Me.txtPrimeSalissure.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauBindingSource, "PrimeSalissure", True))
        Me.txtPrimeSalissure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrimeSalissure.Location = New System.Drawing.Point(86, 20)
        Me.txtPrimeSalissure.Name = "txtPrimeSalissure"
        Me.txtPrimeSalissure.Size = New System.Drawing.Size(134, 21)
        Me.txtPrimeSalissure.TabIndex = 12
        Me.txtPrimeSalissure.Tag = "0"
        '
        'gbHoraire
        '
        Me.gbHoraire.Controls.Add(Me.indSoir)
        Me.gbHoraire.Controls.Add(Me.indMatin)
        Me.gbHoraire.Controls.Add(Me.indMardi)
        Me.gbHoraire.Controls.Add(Me.indMercredi)
        Me.gbHoraire.Controls.Add(Me.indLundi)
        Me.gbHoraire.Controls.Add(Me.indVendredi)
        Me.gbHoraire.Controls.Add(Me.indSamedi)
        Me.gbHoraire.Controls.Add(Me.indDimanche)
        Me.gbHoraire.Controls.Add(Me.indJeudi)
        Me.gbHoraire.Location = New System.Drawing.Point(12, 169)
        Me.gbHoraire.Name = "gbHoraire"
        Me.gbHoraire.Size = New System.Drawing.Size(105, 328)
        Me.gbHoraire.TabIndex = 56
        Me.gbHoraire.TabStop = False
        '
        'indSoir
        '
        Me.indSoir.AutoSize = True
        Me.indSoir.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DockerBordereauBindingSource, "indSoir", True))
        Me.indSoir.Enabled = False
        Me.indSoir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indSoir.Location = New System.Drawing.Point(44, 40)
        Me.indSoir.Name = "indSoir"
        Me.indSoir.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.indSoir.Size = New System.Drawing.Size(48, 19)
        Me.indSoir.TabIndex = 71
        Me.indSoir.Text = "Soir"
        Me.indSoir.UseVisualStyleBackColor = True
        '
        'indMatin
        '
        Me.indMatin.AutoSize = True
        Me.indMatin.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DockerBordereauBindingSource, "indMatin", True))
        Me.indMatin.Enabled = False
        Me.indMatin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indMatin.Location = New System.Drawing.Point(35, 17)
        Me.indMatin.Name = "indMatin"
        Me.indMatin.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.indMatin.Size = New System.Drawing.Size(57, 19)
        Me.indMatin.TabIndex = 70
        Me.indMatin.Text = "Matin"
        Me.indMatin.UseVisualStyleBackColor = True
        '
        'indMardi
        '
        Me.indMardi.AutoSize = True
        Me.indMardi.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DockerBordereauBindingSource, "indMardi", True))
        Me.indMardi.Enabled = False
        Me.indMardi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indMardi.Location = New System.Drawing.Point(35, 114)
        Me.indMardi.Name = "indMardi"
        Me.indMardi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.indMardi.Size = New System.Drawing.Size(58, 19)
        Me.indMardi.TabIndex = 67
        Me.indMardi.Text = "Mardi"
        Me.indMardi.UseVisualStyleBackColor = True
        '
        'indMercredi
        '
        Me.indMercredi.AutoSize = True
        Me.indMercredi.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DockerBordereauBindingSource, "indMercredi", True))
        Me.indMercredi.Enabled = False
        Me.indMercredi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indMercredi.Location = New System.Drawing.Point(18, 136)
        Me.indMercredi.Name = "indMercredi"
        Me.indMercredi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.indMercredi.Size = New System.Drawing.Size(75, 19)
        Me.indMercredi.TabIndex = 66
        Me.indMercredi.Text = "Mercredi"
        Me.indMercredi.UseVisualStyleBackColor = True
        '
        'indLundi
        '
        Me.indLundi.AutoSize = True
        Me.indLundi.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DockerBordereauBindingSource, "indLundi", True))
        Me.indLundi.Enabled = False
        Me.indLundi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indLundi.Location = New System.Drawing.Point(36, 89)
        Me.indLundi.Name = "indLundi"
        Me.indLundi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.indLundi.Size = New System.Drawing.Size(57, 19)
        Me.indLundi.TabIndex = 65
        Me.indLundi.Text = "Lundi"
        Me.indLundi.UseVisualStyleBackColor = True
        '
        'indVendredi
        '
        Me.indVendredi.AutoSize = True
        Me.indVendredi.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DockerBordereauBindingSource, "indVendredi", True))
        Me.indVendredi.Enabled = False
        Me.indVendredi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indVendredi.Location = New System.Drawing.Point(18, 186)
        Me.indVendredi.Name = "indVendredi"
        Me.indVendredi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.indVendredi.Size = New System.Drawing.Size(75, 19)
        Me.indVendredi.TabIndex = 62
        Me.indVendredi.Text = "Vendredi"
        Me.indVendredi.UseVisualStyleBackColor = True
        '
        'indSamedi
        '
        Me.indSamedi.AutoSize = True
        Me.indSamedi.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DockerBordereauBindingSource, "indSamedi", True))
        Me.indSamedi.Enabled = False
        Me.indSamedi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indSamedi.Location = New System.Drawing.Point(24, 212)
        Me.indSamedi.Name = "indSamedi"
        Me.indSamedi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.indSamedi.Size = New System.Drawing.Size(69, 19)
        Me.indSamedi.TabIndex = 61
        Me.indSamedi.Text = "Samedi"
        Me.indSamedi.UseVisualStyleBackColor = True
        '
        'indDimanche
        '
        Me.indDimanche.AutoSize = True
        Me.indDimanche.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DockerBordereauBindingSource, "indDimanche", True))
        Me.indDimanche.Enabled = False
        Me.indDimanche.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indDimanche.Location = New System.Drawing.Point(10, 237)
        Me.indDimanche.Name = "indDimanche"
        Me.indDimanche.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.indDimanche.Size = New System.Drawing.Size(83, 19)
        Me.indDimanche.TabIndex = 58
        Me.indDimanche.Text = "Dimanche"
        Me.indDimanche.UseVisualStyleBackColor = True
        '
        'indJeudi
        '
        Me.indJeudi.AutoSize = True
        Me.indJeudi.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DockerBordereauBindingSource, "indJeudi", True))
        Me.indJeudi.Enabled = False
        Me.indJeudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indJeudi.Location = New System.Drawing.Point(37, 161)
        Me.indJeudi.Name = "indJeudi"
        Me.indJeudi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.indJeudi.Size = New System.Drawing.Size(56, 19)
        Me.indJeudi.TabIndex = 56
        Me.indJeudi.Text = "Jeudi"
        Me.indJeudi.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Enabled = False
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(1008, 124)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 15)
        Me.Label10.TabIndex = 69
        Me.Label10.Text = "Matin"
        Me.Label10.Visible = False
        '
        'cbMatin
        '
        Me.cbMatin.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DockerBordereauBindingSource, "Matin", True))
        Me.cbMatin.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.DockerBordereauBindingSource, "Matin", True))
        Me.cbMatin.Enabled = False
        Me.cbMatin.FormattingEnabled = True
        Me.cbMatin.Items.AddRange(New Object() {"Oui", "Non"})
        Me.cbMatin.Location = New System.Drawing.Point(1006, 142)
        Me.cbMatin.Name = "cbMatin"
        Me.cbMatin.Size = New System.Drawing.Size(40, 21)
        Me.cbMatin.TabIndex = 68
        '
        'AdmUtilisateurTableAdapter
        '
        Me.AdmUtilisateurTableAdapter.ClearBeforeFill = True
        '
        'frmDocker_Bordereau
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 593)
        Me.Controls.Add(Me.gbHoraire)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.gbPrimes)
        Me.Controls.Add(Me.cbMatin)
        Me.Controls.Add(Me.gbPersonnel)
        Me.Controls.Add(Me.gbEquipes)
        Me.Controls.Add(Me.gbInfo)
        Me.Controls.Add(Me.bnBordereau)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmDocker_Bordereau"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gesion des bordereaux SOLVITOR/QUAREVIO"
        CType(Me.DockerBordereauBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockerEntrepriseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockerCategorieBordereauBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NaviresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnBordereau, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnBordereau.ResumeLayout(False)
        Me.bnBordereau.PerformLayout()
        Me.gbInfo.ResumeLayout(False)
        Me.gbInfo.PerformLayout()
        CType(Me.AdmUtilisateurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPersonnel.ResumeLayout(False)
        Me.gbPersonnel.PerformLayout()
        CType(Me.bnPersonnel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnPersonnel.ResumeLayout(False)
        Me.bnPersonnel.PerformLayout()
        CType(Me.DockerBordereauDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockerDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPersonnel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMS_Personnel.ResumeLayout(False)
        CType(Me.DockerBordereauEquipeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvEquipes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbEquipes.ResumeLayout(False)
        Me.gbEquipes.PerformLayout()
        CType(Me.bnEquipe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnEquipe.ResumeLayout(False)
        Me.bnEquipe.PerformLayout()
        Me.gbPrimes.ResumeLayout(False)
        Me.gbPrimes.PerformLayout()
        Me.gbHoraire.ResumeLayout(False)
        Me.gbHoraire.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
