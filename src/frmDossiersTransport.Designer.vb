<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDossiersTransport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDossiersTransport))
        Me.dgvDossiersTransport = New System.Windows.Forms.DataGridView()
        Me.VueDossierTransportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbfentelinDataSet = New CytaTra.dbfentelinDataSet()
        Me.bnDossierTransport = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.VueDossierTransportTableAdapter = New CytaTra.dbfentelinDataSetTableAdapters.vueDossierTransportTableAdapter()
        Me.NoDossierDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateReceptionDocDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibStatutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibClientDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumContratDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DteSysDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DevisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NoDossierTransit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Depart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Destination = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvDossiersTransport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VueDossierTransportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbfentelinDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnDossierTransport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnDossierTransport.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvDossiersTransport
        '
        Me.dgvDossiersTransport.AllowUserToAddRows = False
        Me.dgvDossiersTransport.AllowUserToDeleteRows = False
        Me.dgvDossiersTransport.AllowUserToOrderColumns = True
        Me.dgvDossiersTransport.AutoGenerateColumns = False
        Me.dgvDossiersTransport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDossiersTransport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossierDataGridViewTextBoxColumn, Me.DateReceptionDocDataGridViewTextBoxColumn, Me.LibTypeDataGridViewTextBoxColumn, Me.LibStatutDataGridViewTextBoxColumn, Me.LibClientDataGridViewTextBoxColumn, Me.NumContratDataGridViewTextBoxColumn, Me.DteSysDataGridViewTextBoxColumn, Me.DevisDataGridViewTextBoxColumn, Me.NoDossierTransit, Me.Depart, Me.Destination})
        Me.dgvDossiersTransport.DataSource = Me.VueDossierTransportBindingSource
        Me.dgvDossiersTransport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvDossiersTransport.Location = New System.Drawing.Point(0, 0)
        Me.dgvDossiersTransport.Name = "dgvDossiersTransport"
        Me.dgvDossiersTransport.ReadOnly = True
        Me.dgvDossiersTransport.Size = New System.Drawing.Size(777, 467)
        Me.dgvDossiersTransport.TabIndex = 0
        '
        'VueDossierTransportBindingSource
        '
        Me.VueDossierTransportBindingSource.DataMember = "vueDossierTransport"
        Me.VueDossierTransportBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'DbfentelinDataSet
        '
        Me.DbfentelinDataSet.DataSetName = "dbfentelinDataSet"
        Me.DbfentelinDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bnDossierTransport
        '
        Me.bnDossierTransport.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.bnDossierTransport.BindingSource = Me.VueDossierTransportBindingSource
        Me.bnDossierTransport.CountItem = Me.BindingNavigatorCountItem
        Me.bnDossierTransport.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.bnDossierTransport.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bnDossierTransport.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.bnDossierTransport.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.ToolStripSeparator1, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator2, Me.BindingNavigatorEnregistrer, Me.ToolStripSeparator6, Me.BindingNavigatorModifier, Me.ToolStripSeparator3, Me.BindingNavigatorAfficher, Me.ToolStripSeparator7, Me.BindingNavigatorRechercher, Me.ToolStripSeparator4, Me.BindingNavigatorImpJournal, Me.ToolStripSeparator5})
        Me.bnDossierTransport.Location = New System.Drawing.Point(0, 430)
        Me.bnDossierTransport.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.bnDossierTransport.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.bnDossierTransport.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.bnDossierTransport.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.bnDossierTransport.Name = "bnDossierTransport"
        Me.bnDossierTransport.PositionItem = Me.BindingNavigatorPositionItem
        Me.bnDossierTransport.Size = New System.Drawing.Size(777, 37)
        Me.bnDossierTransport.TabIndex = 21
        Me.bnDossierTransport.Text = "BindingNavigator1"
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
        'VueDossierTransportTableAdapter
        '
        Me.VueDossierTransportTableAdapter.ClearBeforeFill = True
        '
        'NoDossierDataGridViewTextBoxColumn
        '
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
        Me.LibClientDataGridViewTextBoxColumn.Width = 150
        '
        'NumContratDataGridViewTextBoxColumn
        '
        Me.NumContratDataGridViewTextBoxColumn.DataPropertyName = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn.HeaderText = "Contrat"
        Me.NumContratDataGridViewTextBoxColumn.Name = "NumContratDataGridViewTextBoxColumn"
        Me.NumContratDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumContratDataGridViewTextBoxColumn.Width = 60
        '
        'DteSysDataGridViewTextBoxColumn
        '
        Me.DteSysDataGridViewTextBoxColumn.DataPropertyName = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn.HeaderText = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn.Name = "DteSysDataGridViewTextBoxColumn"
        Me.DteSysDataGridViewTextBoxColumn.ReadOnly = True
        Me.DteSysDataGridViewTextBoxColumn.Visible = False
        '
        'DevisDataGridViewTextBoxColumn
        '
        Me.DevisDataGridViewTextBoxColumn.DataPropertyName = "Devis"
        Me.DevisDataGridViewTextBoxColumn.HeaderText = "Devis"
        Me.DevisDataGridViewTextBoxColumn.Name = "DevisDataGridViewTextBoxColumn"
        Me.DevisDataGridViewTextBoxColumn.ReadOnly = True
        Me.DevisDataGridViewTextBoxColumn.Width = 45
        '
        'NoDossierTransit
        '
        Me.NoDossierTransit.DataPropertyName = "NoDossierTransit"
        Me.NoDossierTransit.HeaderText = "Dossier Transit"
        Me.NoDossierTransit.Name = "NoDossierTransit"
        Me.NoDossierTransit.ReadOnly = True
        Me.NoDossierTransit.Width = 70
        '
        'Depart
        '
        Me.Depart.DataPropertyName = "Depart"
        Me.Depart.HeaderText = "Départ"
        Me.Depart.Name = "Depart"
        Me.Depart.ReadOnly = True
        Me.Depart.Width = 80
        '
        'Destination
        '
        Me.Destination.DataPropertyName = "Destination"
        Me.Destination.HeaderText = "Destination"
        Me.Destination.Name = "Destination"
        Me.Destination.ReadOnly = True
        Me.Destination.Width = 80
        '
        'frmDossiersTransport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(777, 467)
        Me.Controls.Add(Me.bnDossierTransport)
        Me.Controls.Add(Me.dgvDossiersTransport)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDossiersTransport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Liste de dossiers Transport"
        CType(Me.dgvDossiersTransport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VueDossierTransportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbfentelinDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnDossierTransport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnDossierTransport.ResumeLayout(False)
        Me.bnDossierTransport.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvDossiersTransport As System.Windows.Forms.DataGridView
    Friend WithEvents bnDossierTransport As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents DbfentelinDataSet As CytaTra.dbfentelinDataSet
    Friend WithEvents VueDossierTransportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VueDossierTransportTableAdapter As CytaTra.dbfentelinDataSetTableAdapters.vueDossierTransportTableAdapter
    Friend WithEvents NoDossierDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateReceptionDocDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibStatutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibClientDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumContratDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DteSysDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DevisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoDossierTransit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Depart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Destination As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
