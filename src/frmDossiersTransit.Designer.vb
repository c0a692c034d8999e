<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDossiersTransit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDossiersTransit))
        Me.dgvDossiersTransit = New System.Windows.Forms.DataGridView()
        Me.cms_DossiersTransit = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AfficherLesDétailsDuDossierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FactureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DéboursToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VueDossierTransitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbfentelinDataSet = New CytaTra.dbfentelinDataSet()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.VueDossierTransitTableAdapter = New CytaTra.dbfentelinDataSetTableAdapters.vueDossierTransitTableAdapter()
        Me.NoDossierDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateReceptionDocDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibStatutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibClientDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumContratDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DevisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DteSysDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvDossiersTransit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms_DossiersTransit.SuspendLayout()
        CType(Me.VueDossierTransitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbfentelinDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvDossiersTransit
        '
        Me.dgvDossiersTransit.AllowUserToAddRows = False
        Me.dgvDossiersTransit.AllowUserToDeleteRows = False
        Me.dgvDossiersTransit.AllowUserToOrderColumns = True
        Me.dgvDossiersTransit.AutoGenerateColumns = False
        Me.dgvDossiersTransit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDossiersTransit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossierDataGridViewTextBoxColumn, Me.DateReceptionDocDataGridViewTextBoxColumn, Me.LibTypeDataGridViewTextBoxColumn, Me.LibStatutDataGridViewTextBoxColumn, Me.LibClientDataGridViewTextBoxColumn, Me.NumContratDataGridViewTextBoxColumn, Me.DevisDataGridViewTextBoxColumn, Me.DteSysDataGridViewTextBoxColumn})
        Me.dgvDossiersTransit.ContextMenuStrip = Me.cms_DossiersTransit ' Mono shows the grid's menu on a right-click, never a column's
        Me.dgvDossiersTransit.DataSource = Me.VueDossierTransitBindingSource
        Me.dgvDossiersTransit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvDossiersTransit.Location = New System.Drawing.Point(0, 0)
        Me.dgvDossiersTransit.Name = "dgvDossiersTransit"
        Me.dgvDossiersTransit.ReadOnly = True
        Me.dgvDossiersTransit.Size = New System.Drawing.Size(793, 471)
        Me.dgvDossiersTransit.TabIndex = 0
        '
        'cms_DossiersTransit
        '
        Me.cms_DossiersTransit.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AfficherLesDétailsDuDossierToolStripMenuItem, Me.FactureToolStripMenuItem, Me.DéboursToolStripMenuItem})
        Me.cms_DossiersTransit.Name = "cms_DossiersTransit"
        Me.cms_DossiersTransit.Size = New System.Drawing.Size(228, 70)
        '
        'AfficherLesDétailsDuDossierToolStripMenuItem
        '
        Me.AfficherLesDétailsDuDossierToolStripMenuItem.Name = "AfficherLesDétailsDuDossierToolStripMenuItem"
        Me.AfficherLesDétailsDuDossierToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.AfficherLesDétailsDuDossierToolStripMenuItem.Text = "Afficher les détails du dossier"
        '
        'FactureToolStripMenuItem
        '
        Me.FactureToolStripMenuItem.Name = "FactureToolStripMenuItem"
        Me.FactureToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.FactureToolStripMenuItem.Text = "Afficher les factures"
        '
        'DéboursToolStripMenuItem
        '
        Me.DéboursToolStripMenuItem.Name = "DéboursToolStripMenuItem"
        Me.DéboursToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.DéboursToolStripMenuItem.Text = "Afficher les débours"
        '
        'VueDossierTransitBindingSource
        '
        Me.VueDossierTransitBindingSource.DataMember = "vueDossierTransit"
        Me.VueDossierTransitBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'DbfentelinDataSet
        '
        Me.DbfentelinDataSet.DataSetName = "dbfentelinDataSet"
        Me.DbfentelinDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.BindingSource = Me.VueDossierTransitBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.ToolStripSeparator1, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator2, Me.BindingNavigatorEnregistrer, Me.ToolStripSeparator6, Me.BindingNavigatorModifier, Me.ToolStripSeparator3, Me.BindingNavigatorAfficher, Me.ToolStripSeparator7, Me.BindingNavigatorRechercher, Me.ToolStripSeparator4, Me.BindingNavigatorImpJournal, Me.ToolStripSeparator5})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 434)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(793, 37)
        Me.BindingNavigator1.TabIndex = 20
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Enabled = False
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(34, 34)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter un nouveau dossier"
        Me.BindingNavigatorAddNewItem.Visible = False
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
        Me.BindingNavigatorDeleteItem.Text = "Supprimer le dossier courant"
        Me.BindingNavigatorDeleteItem.Visible = False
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
        Me.BindingNavigatorEnregistrer.Visible = False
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
        Me.BindingNavigatorAfficher.Enabled = False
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
        Me.BindingNavigatorRechercher.Enabled = False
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
        'VueDossierTransitTableAdapter
        '
        Me.VueDossierTransitTableAdapter.ClearBeforeFill = True
        '
        'NoDossierDataGridViewTextBoxColumn
        '
        Me.NoDossierDataGridViewTextBoxColumn.ContextMenuStrip = Me.cms_DossiersTransit
        Me.NoDossierDataGridViewTextBoxColumn.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn.HeaderText = "Dossier"
        Me.NoDossierDataGridViewTextBoxColumn.Name = "NoDossierDataGridViewTextBoxColumn"
        Me.NoDossierDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn.Width = 70
        '
        'DateReceptionDocDataGridViewTextBoxColumn
        '
        Me.DateReceptionDocDataGridViewTextBoxColumn.DataPropertyName = "DateReceptionDoc"
        Me.DateReceptionDocDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateReceptionDocDataGridViewTextBoxColumn.Name = "DateReceptionDocDataGridViewTextBoxColumn"
        Me.DateReceptionDocDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateReceptionDocDataGridViewTextBoxColumn.Width = 78
        '
        'LibTypeDataGridViewTextBoxColumn
        '
        Me.LibTypeDataGridViewTextBoxColumn.DataPropertyName = "libType"
        Me.LibTypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.LibTypeDataGridViewTextBoxColumn.Name = "LibTypeDataGridViewTextBoxColumn"
        Me.LibTypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibTypeDataGridViewTextBoxColumn.Width = 110
        '
        'LibStatutDataGridViewTextBoxColumn
        '
        Me.LibStatutDataGridViewTextBoxColumn.DataPropertyName = "libStatut"
        Me.LibStatutDataGridViewTextBoxColumn.HeaderText = "Statut"
        Me.LibStatutDataGridViewTextBoxColumn.Name = "LibStatutDataGridViewTextBoxColumn"
        Me.LibStatutDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibStatutDataGridViewTextBoxColumn.Width = 85
        '
        'LibClientDataGridViewTextBoxColumn
        '
        Me.LibClientDataGridViewTextBoxColumn.DataPropertyName = "libClient"
        Me.LibClientDataGridViewTextBoxColumn.HeaderText = "Client"
        Me.LibClientDataGridViewTextBoxColumn.Name = "LibClientDataGridViewTextBoxColumn"
        Me.LibClientDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibClientDataGridViewTextBoxColumn.Width = 180
        '
        'NumContratDataGridViewTextBoxColumn
        '
        Me.NumContratDataGridViewTextBoxColumn.DataPropertyName = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn.HeaderText = "Contrat"
        Me.NumContratDataGridViewTextBoxColumn.Name = "NumContratDataGridViewTextBoxColumn"
        Me.NumContratDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DevisDataGridViewTextBoxColumn
        '
        Me.DevisDataGridViewTextBoxColumn.DataPropertyName = "Devis"
        Me.DevisDataGridViewTextBoxColumn.HeaderText = "Devis"
        Me.DevisDataGridViewTextBoxColumn.Name = "DevisDataGridViewTextBoxColumn"
        Me.DevisDataGridViewTextBoxColumn.ReadOnly = True
        Me.DevisDataGridViewTextBoxColumn.Width = 45
        '
        'DteSysDataGridViewTextBoxColumn
        '
        Me.DteSysDataGridViewTextBoxColumn.DataPropertyName = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn.HeaderText = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn.Name = "DteSysDataGridViewTextBoxColumn"
        Me.DteSysDataGridViewTextBoxColumn.ReadOnly = True
        Me.DteSysDataGridViewTextBoxColumn.Visible = False
        '
        'frmDossiersTransit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(793, 471)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.dgvDossiersTransit)
        Me.Name = "frmDossiersTransit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Liste de Dossiers Transit"
        CType(Me.dgvDossiersTransit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_DossiersTransit.ResumeLayout(False)
        CType(Me.VueDossierTransitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbfentelinDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvDossiersTransit As System.Windows.Forms.DataGridView
    Friend WithEvents DbfentelinDataSet As CytaTra.dbfentelinDataSet
    Friend WithEvents VueDossierTransitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VueDossierTransitTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.vueDossierTransitTableAdapter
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
    Friend WithEvents cms_DossiersTransit As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FactureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DéboursToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AfficherLesDétailsDuDossierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoDossierDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateReceptionDocDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibStatutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibClientDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumContratDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DevisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteSysDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
