<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocker_Personnel_Liste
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocker_Personnel_Liste))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.bnPersonnel = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.VuedockerPersonnelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DockerDataSet = New CytaTra.DockerDataSet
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
        Me.dgvPersonnel_Liste = New System.Windows.Forms.DataGridView
        Me.Vue_docker_PersonnelTableAdapter = New CytaTra.DockerDataSetTableAdapters.vue_docker_PersonnelTableAdapter
        Me.MatriculeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NomDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrenomsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DteNaissanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SexeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdFonctionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LibFonctionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TAUX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dteEmb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EmpPermanentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Remarques = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.bnPersonnel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnPersonnel.SuspendLayout()
        CType(Me.VuedockerPersonnelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPersonnel_Liste, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bnPersonnel
        '
        Me.bnPersonnel.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.bnPersonnel.BindingSource = Me.VuedockerPersonnelBindingSource
        Me.bnPersonnel.CountItem = Me.BindingNavigatorCountItem
        Me.bnPersonnel.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.bnPersonnel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bnPersonnel.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.bnPersonnel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.ToolStripSeparator1, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator2, Me.BindingNavigatorEnregistrer, Me.ToolStripSeparator6, Me.BindingNavigatorModifier, Me.ToolStripSeparator3, Me.BindingNavigatorAfficher, Me.ToolStripSeparator7, Me.BindingNavigatorRechercher, Me.ToolStripSeparator4, Me.BindingNavigatorImpJournal, Me.ToolStripSeparator5})
        Me.bnPersonnel.Location = New System.Drawing.Point(0, 411)
        Me.bnPersonnel.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.bnPersonnel.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.bnPersonnel.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.bnPersonnel.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.bnPersonnel.Name = "bnPersonnel"
        Me.bnPersonnel.PositionItem = Me.BindingNavigatorPositionItem
        Me.bnPersonnel.Size = New System.Drawing.Size(879, 37)
        Me.bnPersonnel.TabIndex = 25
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
        'VuedockerPersonnelBindingSource
        '
        Me.VuedockerPersonnelBindingSource.DataMember = "vue_docker_Personnel"
        Me.VuedockerPersonnelBindingSource.DataSource = Me.DockerDataSet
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
        'dgvPersonnel_Liste
        '
        Me.dgvPersonnel_Liste.AllowUserToAddRows = False
        Me.dgvPersonnel_Liste.AllowUserToDeleteRows = False
        Me.dgvPersonnel_Liste.AllowUserToOrderColumns = True
        Me.dgvPersonnel_Liste.AutoGenerateColumns = False
        Me.dgvPersonnel_Liste.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPersonnel_Liste.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MatriculeDataGridViewTextBoxColumn, Me.NomDataGridViewTextBoxColumn, Me.PrenomsDataGridViewTextBoxColumn, Me.DteNaissanceDataGridViewTextBoxColumn, Me.SexeDataGridViewTextBoxColumn, Me.IdFonctionDataGridViewTextBoxColumn, Me.LibFonctionDataGridViewTextBoxColumn, Me.TAUX, Me.dteEmb, Me.EmpPermanentDataGridViewTextBoxColumn, Me.Remarques})
        Me.dgvPersonnel_Liste.DataSource = Me.VuedockerPersonnelBindingSource
        Me.dgvPersonnel_Liste.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPersonnel_Liste.Location = New System.Drawing.Point(0, 0)
        Me.dgvPersonnel_Liste.Name = "dgvPersonnel_Liste"
        Me.dgvPersonnel_Liste.ReadOnly = True
        Me.dgvPersonnel_Liste.Size = New System.Drawing.Size(879, 411)
        Me.dgvPersonnel_Liste.TabIndex = 26
        '
        'Vue_docker_PersonnelTableAdapter
        '
        Me.Vue_docker_PersonnelTableAdapter.ClearBeforeFill = True
        '
        'MatriculeDataGridViewTextBoxColumn
        '
        Me.MatriculeDataGridViewTextBoxColumn.DataPropertyName = "Matricule"
        Me.MatriculeDataGridViewTextBoxColumn.HeaderText = "Matricule"
        Me.MatriculeDataGridViewTextBoxColumn.Name = "MatriculeDataGridViewTextBoxColumn"
        Me.MatriculeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NomDataGridViewTextBoxColumn
        '
        Me.NomDataGridViewTextBoxColumn.DataPropertyName = "Nom"
        Me.NomDataGridViewTextBoxColumn.HeaderText = "Nom"
        Me.NomDataGridViewTextBoxColumn.Name = "NomDataGridViewTextBoxColumn"
        Me.NomDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PrenomsDataGridViewTextBoxColumn
        '
        Me.PrenomsDataGridViewTextBoxColumn.DataPropertyName = "Prenoms"
        Me.PrenomsDataGridViewTextBoxColumn.HeaderText = "Prénoms"
        Me.PrenomsDataGridViewTextBoxColumn.Name = "PrenomsDataGridViewTextBoxColumn"
        Me.PrenomsDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrenomsDataGridViewTextBoxColumn.Width = 160
        '
        'DteNaissanceDataGridViewTextBoxColumn
        '
        Me.DteNaissanceDataGridViewTextBoxColumn.DataPropertyName = "dteNaissance"
        Me.DteNaissanceDataGridViewTextBoxColumn.HeaderText = "Date Naissance"
        Me.DteNaissanceDataGridViewTextBoxColumn.Name = "DteNaissanceDataGridViewTextBoxColumn"
        Me.DteNaissanceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SexeDataGridViewTextBoxColumn
        '
        Me.SexeDataGridViewTextBoxColumn.DataPropertyName = "Sexe"
        Me.SexeDataGridViewTextBoxColumn.HeaderText = "Sexe"
        Me.SexeDataGridViewTextBoxColumn.Name = "SexeDataGridViewTextBoxColumn"
        Me.SexeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IdFonctionDataGridViewTextBoxColumn
        '
        Me.IdFonctionDataGridViewTextBoxColumn.DataPropertyName = "idFonction"
        Me.IdFonctionDataGridViewTextBoxColumn.HeaderText = "idFonction"
        Me.IdFonctionDataGridViewTextBoxColumn.Name = "IdFonctionDataGridViewTextBoxColumn"
        Me.IdFonctionDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdFonctionDataGridViewTextBoxColumn.Visible = False
        '
        'LibFonctionDataGridViewTextBoxColumn
        '
        Me.LibFonctionDataGridViewTextBoxColumn.DataPropertyName = "libFonction"
        Me.LibFonctionDataGridViewTextBoxColumn.HeaderText = "Fonction"
        Me.LibFonctionDataGridViewTextBoxColumn.Name = "LibFonctionDataGridViewTextBoxColumn"
        Me.LibFonctionDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibFonctionDataGridViewTextBoxColumn.Width = 150
        '
        'TAUX
        '
        Me.TAUX.DataPropertyName = "TAUX"
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = "0"
        Me.TAUX.DefaultCellStyle = DataGridViewCellStyle1
        Me.TAUX.HeaderText = "TAUX"
        Me.TAUX.Name = "TAUX"
        Me.TAUX.ReadOnly = True
        Me.TAUX.Width = 60
        '
        'dteEmb
        '
        Me.dteEmb.DataPropertyName = "dteEmb"
        Me.dteEmb.HeaderText = "Date d'embauche"
        Me.dteEmb.Name = "dteEmb"
        Me.dteEmb.ReadOnly = True
        '
        'EmpPermanentDataGridViewTextBoxColumn
        '
        Me.EmpPermanentDataGridViewTextBoxColumn.DataPropertyName = "EmpPermanent"
        Me.EmpPermanentDataGridViewTextBoxColumn.HeaderText = "Permanent"
        Me.EmpPermanentDataGridViewTextBoxColumn.Name = "EmpPermanentDataGridViewTextBoxColumn"
        Me.EmpPermanentDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Remarques
        '
        Me.Remarques.DataPropertyName = "Remarques"
        Me.Remarques.HeaderText = "Remarques"
        Me.Remarques.Name = "Remarques"
        Me.Remarques.ReadOnly = True
        '
        'frmDocker_Personnel_Liste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(879, 448)
        Me.Controls.Add(Me.dgvPersonnel_Liste)
        Me.Controls.Add(Me.bnPersonnel)
        Me.Name = "frmDocker_Personnel_Liste"
        Me.Text = "Docker - Personnel"
        CType(Me.bnPersonnel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnPersonnel.ResumeLayout(False)
        Me.bnPersonnel.PerformLayout()
        CType(Me.VuedockerPersonnelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPersonnel_Liste, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents dgvPersonnel_Liste As System.Windows.Forms.DataGridView
    Friend WithEvents DockerDataSet As CytaTra.DockerDataSet
    Friend WithEvents VuedockerPersonnelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vue_docker_PersonnelTableAdapter As CytaTra.DockerDataSetTableAdapters.vue_docker_PersonnelTableAdapter
    Friend WithEvents MatriculeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrenomsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteNaissanceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SexeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdFonctionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibFonctionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAUX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dteEmb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmpPermanentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Remarques As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
