Partial Class frmTableauGestion
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTableauGestion))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'dgvComptaDossiers
        '
        Me.dgvComptaDossiers.AllowUserToOrderColumns = True
        Me.dgvComptaDossiers.AutoGenerateColumns = False
        Me.dgvComptaDossiers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvComptaDossiers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LibClientDataGridViewTextBoxColumn8, Me.IdClientDataGridViewTextBoxColumn, Me.NoDossierDataGridViewTextBoxColumn8, Me.MntArefacturer, Me.MntNonFacturable, Me.MntPrestation, Me.NumContratDataGridViewTextBoxColumn7, Me.LibTypeDataGridViewTextBoxColumn9, Me.LibStatutDataGridViewTextBoxColumn9, Me.LibNavDataGridViewTextBoxColumn, Me.NoBLDataGridViewTextBoxColumn, Me.ExpediteurDataGridViewTextBoxColumn, Me.NoBonCommandeDataGridViewTextBoxColumn, Me.DevisDataGridViewTextBoxColumn7, Me.NoDossierDevisDataGridViewTextBoxColumn, Me.NoDossierTransitDataGridViewTextBoxColumn, Me.DateReceptionDocDataGridViewTextBoxColumn6, Me.DteSysDataGridViewTextBoxColumn7})
        Me.dgvComptaDossiers.Cursor = System.Windows.Forms.Cursors.Default
        Me.dgvComptaDossiers.DataSource = Me.VueDossiersClientsBindingSource
        Me.dgvComptaDossiers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvComptaDossiers.Location = New System.Drawing.Point(0, 0)
        Me.dgvComptaDossiers.Name = "dgvComptaDossiers"
        Me.dgvComptaDossiers.ReadOnly = True
        Me.dgvComptaDossiers.RowHeadersWidth = 20
        Me.dgvComptaDossiers.Size = New System.Drawing.Size(639, 268)
        Me.dgvComptaDossiers.TabIndex = 0
        '
        'LibClientDataGridViewTextBoxColumn8
        '
        Me.LibClientDataGridViewTextBoxColumn8.DataPropertyName = "libClient"
        Me.LibClientDataGridViewTextBoxColumn8.Frozen = True
        Me.LibClientDataGridViewTextBoxColumn8.HeaderText = "Client"
        Me.LibClientDataGridViewTextBoxColumn8.Name = "LibClientDataGridViewTextBoxColumn8"
        Me.LibClientDataGridViewTextBoxColumn8.ReadOnly = True
        Me.LibClientDataGridViewTextBoxColumn8.Width = 110
        '
        'IdClientDataGridViewTextBoxColumn
        '
        Me.IdClientDataGridViewTextBoxColumn.DataPropertyName = "idClient"
        Me.IdClientDataGridViewTextBoxColumn.Frozen = True
        Me.IdClientDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.IdClientDataGridViewTextBoxColumn.Name = "IdClientDataGridViewTextBoxColumn"
        Me.IdClientDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdClientDataGridViewTextBoxColumn.Width = 70
        '
        'NoDossierDataGridViewTextBoxColumn8
        '
        Me.NoDossierDataGridViewTextBoxColumn8.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn8.Frozen = True
        Me.NoDossierDataGridViewTextBoxColumn8.HeaderText = "Dossier"
        Me.NoDossierDataGridViewTextBoxColumn8.Name = "NoDossierDataGridViewTextBoxColumn8"
        Me.NoDossierDataGridViewTextBoxColumn8.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn8.Width = 70
        '
        'MntArefacturer
        '
        Me.MntArefacturer.DataPropertyName = "MntArefacturer"
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.MntArefacturer.DefaultCellStyle = DataGridViewCellStyle1
        Me.MntArefacturer.HeaderText = "A refacturer"
        Me.MntArefacturer.Name = "MntArefacturer"
        Me.MntArefacturer.ReadOnly = True
        Me.MntArefacturer.Width = 75
        '
        'MntNonFacturable
        '
        Me.MntNonFacturable.DataPropertyName = "MntNonFacturable"
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.MntNonFacturable.DefaultCellStyle = DataGridViewCellStyle2
        Me.MntNonFacturable.HeaderText = "Non facturable"
        Me.MntNonFacturable.Name = "MntNonFacturable"
        Me.MntNonFacturable.ReadOnly = True
        Me.MntNonFacturable.Width = 75
        '
        'MntPrestation
        '
        Me.MntPrestation.DataPropertyName = "MntPrestation"
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.MntPrestation.DefaultCellStyle = DataGridViewCellStyle3
        Me.MntPrestation.HeaderText = "Prestation"
        Me.MntPrestation.Name = "MntPrestation"
        Me.MntPrestation.ReadOnly = True
        Me.MntPrestation.Width = 75
        '
        'NumContratDataGridViewTextBoxColumn7
        '
        Me.NumContratDataGridViewTextBoxColumn7.DataPropertyName = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn7.HeaderText = "Contrat"
        Me.NumContratDataGridViewTextBoxColumn7.Name = "NumContratDataGridViewTextBoxColumn7"
        Me.NumContratDataGridViewTextBoxColumn7.ReadOnly = True
        Me.NumContratDataGridViewTextBoxColumn7.Width = 60
        '
        'LibTypeDataGridViewTextBoxColumn9
        '
        Me.LibTypeDataGridViewTextBoxColumn9.DataPropertyName = "libType"
        Me.LibTypeDataGridViewTextBoxColumn9.HeaderText = "Type"
        Me.LibTypeDataGridViewTextBoxColumn9.Name = "LibTypeDataGridViewTextBoxColumn9"
        Me.LibTypeDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'LibStatutDataGridViewTextBoxColumn9
        '
        Me.LibStatutDataGridViewTextBoxColumn9.DataPropertyName = "libStatut"
        Me.LibStatutDataGridViewTextBoxColumn9.HeaderText = "Statut"
        Me.LibStatutDataGridViewTextBoxColumn9.Name = "LibStatutDataGridViewTextBoxColumn9"
        Me.LibStatutDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'LibNavDataGridViewTextBoxColumn
        '
        Me.LibNavDataGridViewTextBoxColumn.DataPropertyName = "LibNav"
        Me.LibNavDataGridViewTextBoxColumn.HeaderText = "Navire"
        Me.LibNavDataGridViewTextBoxColumn.Name = "LibNavDataGridViewTextBoxColumn"
        Me.LibNavDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NoBLDataGridViewTextBoxColumn
        '
        Me.NoBLDataGridViewTextBoxColumn.DataPropertyName = "NoBL"
        Me.NoBLDataGridViewTextBoxColumn.HeaderText = "BL"
        Me.NoBLDataGridViewTextBoxColumn.Name = "NoBLDataGridViewTextBoxColumn"
        Me.NoBLDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ExpediteurDataGridViewTextBoxColumn
        '
        Me.ExpediteurDataGridViewTextBoxColumn.DataPropertyName = "Expediteur"
        Me.ExpediteurDataGridViewTextBoxColumn.HeaderText = "Expéditeur"
        Me.ExpediteurDataGridViewTextBoxColumn.Name = "ExpediteurDataGridViewTextBoxColumn"
        Me.ExpediteurDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NoBonCommandeDataGridViewTextBoxColumn
        '
        Me.NoBonCommandeDataGridViewTextBoxColumn.DataPropertyName = "NoBonCommande"
        Me.NoBonCommandeDataGridViewTextBoxColumn.HeaderText = "Bon de commande"
        Me.NoBonCommandeDataGridViewTextBoxColumn.Name = "NoBonCommandeDataGridViewTextBoxColumn"
        Me.NoBonCommandeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DevisDataGridViewTextBoxColumn7
        '
        Me.DevisDataGridViewTextBoxColumn7.DataPropertyName = "Devis"
        Me.DevisDataGridViewTextBoxColumn7.HeaderText = "Devis"
        Me.DevisDataGridViewTextBoxColumn7.Name = "DevisDataGridViewTextBoxColumn7"
        Me.DevisDataGridViewTextBoxColumn7.ReadOnly = True
        Me.DevisDataGridViewTextBoxColumn7.Visible = False
        '
        'NoDossierDevisDataGridViewTextBoxColumn
        '
        Me.NoDossierDevisDataGridViewTextBoxColumn.DataPropertyName = "NoDossierDevis"
        Me.NoDossierDevisDataGridViewTextBoxColumn.HeaderText = "NoDossierDevis"
        Me.NoDossierDevisDataGridViewTextBoxColumn.Name = "NoDossierDevisDataGridViewTextBoxColumn"
        Me.NoDossierDevisDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NoDossierTransitDataGridViewTextBoxColumn
        '
        Me.NoDossierTransitDataGridViewTextBoxColumn.DataPropertyName = "NoDossierTransit"
        Me.NoDossierTransitDataGridViewTextBoxColumn.HeaderText = "NoDossierTransit"
        Me.NoDossierTransitDataGridViewTextBoxColumn.Name = "NoDossierTransitDataGridViewTextBoxColumn"
        Me.NoDossierTransitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateReceptionDocDataGridViewTextBoxColumn6
        '
        Me.DateReceptionDocDataGridViewTextBoxColumn6.DataPropertyName = "DateReceptionDoc"
        Me.DateReceptionDocDataGridViewTextBoxColumn6.HeaderText = "Date Réception"
        Me.DateReceptionDocDataGridViewTextBoxColumn6.Name = "DateReceptionDocDataGridViewTextBoxColumn6"
        Me.DateReceptionDocDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DteSysDataGridViewTextBoxColumn7
        '
        Me.DteSysDataGridViewTextBoxColumn7.DataPropertyName = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn7.HeaderText = "Date création"
        Me.DteSysDataGridViewTextBoxColumn7.Name = "DteSysDataGridViewTextBoxColumn7"
        Me.DteSysDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'VueDossiersClientsBindingSource
        '
        Me.VueDossiersClientsBindingSource.DataMember = "vue_DossiersClients"
        Me.VueDossiersClientsBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'BindingNavigatorDossiers
        '
        Me.BindingNavigatorDossiers.AddNewItem = Nothing
        Me.BindingNavigatorDossiers.BindingSource = Me.VueDossiersClientsBindingSource
        Me.BindingNavigatorDossiers.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigatorDossiers.DeleteItem = Nothing
        Me.BindingNavigatorDossiers.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigatorDossiers.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.BindingNavigatorDossiers.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorFiltrerDossier, Me.BindingNavigatorFiltrerFacture, Me.BindingNavigatorImpDossiers, Me.BindingNavigatorRechDos, Me.BindingNavigatorBtnRechDos})
        Me.BindingNavigatorDossiers.Location = New System.Drawing.Point(0, 268)
        Me.BindingNavigatorDossiers.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigatorDossiers.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigatorDossiers.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigatorDossiers.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigatorDossiers.Name = "BindingNavigatorDossiers"
        Me.BindingNavigatorDossiers.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigatorDossiers.Size = New System.Drawing.Size(639, 39)
        Me.BindingNavigatorDossiers.TabIndex = 3
        Me.BindingNavigatorDossiers.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(35, 36)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem1.Text = "Aller au premier dossier"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMovePreviousItem1.Text = "Reculer"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem1.Text = "Avancer"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem1.Text = "Aller au dernier dossier"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorFiltrerDossier
        '
        Me.BindingNavigatorFiltrerDossier.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorFiltrerDossier.Image = CType(resources.GetObject("BindingNavigatorFiltrerDossier.Image"), System.Drawing.Image)
        Me.BindingNavigatorFiltrerDossier.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorFiltrerDossier.Name = "BindingNavigatorFiltrerDossier"
        Me.BindingNavigatorFiltrerDossier.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorFiltrerDossier.Text = "Filtrer pour le dossier courant"
        Me.BindingNavigatorFiltrerDossier.ToolTipText = "Filtrer par dossier"
        '
        'BindingNavigatorFiltrerFacture
        '
        Me.BindingNavigatorFiltrerFacture.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorFiltrerFacture.Image = CType(resources.GetObject("BindingNavigatorFiltrerFacture.Image"), System.Drawing.Image)
        Me.BindingNavigatorFiltrerFacture.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorFiltrerFacture.Name = "BindingNavigatorFiltrerFacture"
        Me.BindingNavigatorFiltrerFacture.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorFiltrerFacture.Text = "Afficher les factures du dossier courant"
        Me.BindingNavigatorFiltrerFacture.ToolTipText = "Afficher les factures associée au dossier filtré"
        '
        'BindingNavigatorImpDossiers
        '
        Me.BindingNavigatorImpDossiers.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorImpDossiers.Image = CType(resources.GetObject("BindingNavigatorImpDossiers.Image"), System.Drawing.Image)
        Me.BindingNavigatorImpDossiers.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorImpDossiers.Name = "BindingNavigatorImpDossiers"
        Me.BindingNavigatorImpDossiers.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorImpDossiers.Text = "Imprimer la liste de dossiers"
        Me.BindingNavigatorImpDossiers.ToolTipText = "Imprimer la liste de dossiers"
        '
        'BindingNavigatorRechDos
        '
        Me.BindingNavigatorRechDos.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BindingNavigatorRechDos.Name = "BindingNavigatorRechDos"
        Me.BindingNavigatorRechDos.Size = New System.Drawing.Size(90, 39)
        Me.BindingNavigatorRechDos.ToolTipText = "Recherche par N° Dossier"
        '
        'BindingNavigatorBtnRechDos
        '
        Me.BindingNavigatorBtnRechDos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorBtnRechDos.Image = CType(resources.GetObject("BindingNavigatorBtnRechDos.Image"), System.Drawing.Image)
        Me.BindingNavigatorBtnRechDos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorBtnRechDos.Name = "BindingNavigatorBtnRechDos"
        Me.BindingNavigatorBtnRechDos.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorBtnRechDos.Text = "Cliquez pour lancer la recherche par dossier"
        '
        'dgvComptaFactures
        '
        Me.dgvComptaFactures.AllowUserToAddRows = False
        Me.dgvComptaFactures.AllowUserToDeleteRows = False
        Me.dgvComptaFactures.AllowUserToOrderColumns = True
        Me.dgvComptaFactures.AutoGenerateColumns = False
        Me.dgvComptaFactures.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvComptaFactures.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.NoDossierDataGridViewTextBoxColumn9, Me.DateFactureDataGridViewTextBoxColumn1, Me.MntTotalTTCDataGridViewTextBoxColumn1, Me.codeDevise, Me.LibelleDataGridViewTextBoxColumn, Me.IdTypeFactureDataGridViewTextBoxColumn, Me.LibTypeFactureDataGridViewTextBoxColumn1, Me.IDClientDataGridViewTextBoxColumn1, Me.LibClientDataGridViewTextBoxColumn9, Me.LibDeviseDataGridViewTextBoxColumn, Me.MntTotalHTDataGridViewTextBoxColumn, Me.MntTVADataGridViewTextBoxColumn, Me.IDStatutDataGridViewTextBoxColumn})
        Me.dgvComptaFactures.Cursor = System.Windows.Forms.Cursors.Default
        Me.dgvComptaFactures.DataSource = Me.VueFacturesClientsBindingSource
        Me.dgvComptaFactures.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvComptaFactures.Location = New System.Drawing.Point(0, 13)
        Me.dgvComptaFactures.Name = "dgvComptaFactures"
        Me.dgvComptaFactures.ReadOnly = True
        Me.dgvComptaFactures.RowHeadersWidth = 20
        Me.dgvComptaFactures.Size = New System.Drawing.Size(639, 227)
        Me.dgvComptaFactures.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idFacture"
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "Facture"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'NoDossierDataGridViewTextBoxColumn9
        '
        Me.NoDossierDataGridViewTextBoxColumn9.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn9.HeaderText = "Dossier"
        Me.NoDossierDataGridViewTextBoxColumn9.Name = "NoDossierDataGridViewTextBoxColumn9"
        Me.NoDossierDataGridViewTextBoxColumn9.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn9.Width = 80
        '
        'DateFactureDataGridViewTextBoxColumn1
        '
        Me.DateFactureDataGridViewTextBoxColumn1.DataPropertyName = "DateFacture"
        Me.DateFactureDataGridViewTextBoxColumn1.HeaderText = "Date"
        Me.DateFactureDataGridViewTextBoxColumn1.Name = "DateFactureDataGridViewTextBoxColumn1"
        Me.DateFactureDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DateFactureDataGridViewTextBoxColumn1.Width = 75
        '
        'MntTotalTTCDataGridViewTextBoxColumn1
        '
        Me.MntTotalTTCDataGridViewTextBoxColumn1.DataPropertyName = "mntTotalTTC"
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.MntTotalTTCDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle4
        Me.MntTotalTTCDataGridViewTextBoxColumn1.HeaderText = "Tota lTTC"
        Me.MntTotalTTCDataGridViewTextBoxColumn1.Name = "MntTotalTTCDataGridViewTextBoxColumn1"
        Me.MntTotalTTCDataGridViewTextBoxColumn1.ReadOnly = True
        Me.MntTotalTTCDataGridViewTextBoxColumn1.Width = 85
        '
        'codeDevise
        '
        Me.codeDevise.DataPropertyName = "codeDevise"
        Me.codeDevise.HeaderText = "Devise"
        Me.codeDevise.Name = "codeDevise"
        Me.codeDevise.ReadOnly = True
        Me.codeDevise.Width = 50
        '
        'LibelleDataGridViewTextBoxColumn
        '
        Me.LibelleDataGridViewTextBoxColumn.DataPropertyName = "Libelle"
        Me.LibelleDataGridViewTextBoxColumn.HeaderText = "Statut"
        Me.LibelleDataGridViewTextBoxColumn.Name = "LibelleDataGridViewTextBoxColumn"
        Me.LibelleDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibelleDataGridViewTextBoxColumn.Width = 75
        '
        'IdTypeFactureDataGridViewTextBoxColumn
        '
        Me.IdTypeFactureDataGridViewTextBoxColumn.DataPropertyName = "idTypeFacture"
        Me.IdTypeFactureDataGridViewTextBoxColumn.HeaderText = "idTypeFacture"
        Me.IdTypeFactureDataGridViewTextBoxColumn.Name = "IdTypeFactureDataGridViewTextBoxColumn"
        Me.IdTypeFactureDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdTypeFactureDataGridViewTextBoxColumn.Visible = False
        '
        'LibTypeFactureDataGridViewTextBoxColumn1
        '
        Me.LibTypeFactureDataGridViewTextBoxColumn1.DataPropertyName = "libTypeFacture"
        Me.LibTypeFactureDataGridViewTextBoxColumn1.HeaderText = "Type facture"
        Me.LibTypeFactureDataGridViewTextBoxColumn1.Name = "LibTypeFactureDataGridViewTextBoxColumn1"
        Me.LibTypeFactureDataGridViewTextBoxColumn1.ReadOnly = True
        Me.LibTypeFactureDataGridViewTextBoxColumn1.Width = 80
        '
        'IDClientDataGridViewTextBoxColumn1
        '
        Me.IDClientDataGridViewTextBoxColumn1.DataPropertyName = "IDClient"
        Me.IDClientDataGridViewTextBoxColumn1.HeaderText = "IDClient"
        Me.IDClientDataGridViewTextBoxColumn1.Name = "IDClientDataGridViewTextBoxColumn1"
        Me.IDClientDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IDClientDataGridViewTextBoxColumn1.Visible = False
        '
        'LibClientDataGridViewTextBoxColumn9
        '
        Me.LibClientDataGridViewTextBoxColumn9.DataPropertyName = "libClient"
        Me.LibClientDataGridViewTextBoxColumn9.HeaderText = "Client"
        Me.LibClientDataGridViewTextBoxColumn9.Name = "LibClientDataGridViewTextBoxColumn9"
        Me.LibClientDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'LibDeviseDataGridViewTextBoxColumn
        '
        Me.LibDeviseDataGridViewTextBoxColumn.DataPropertyName = "libDevise"
        Me.LibDeviseDataGridViewTextBoxColumn.HeaderText = "libDevise"
        Me.LibDeviseDataGridViewTextBoxColumn.Name = "LibDeviseDataGridViewTextBoxColumn"
        Me.LibDeviseDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibDeviseDataGridViewTextBoxColumn.Visible = False
        '
        'MntTotalHTDataGridViewTextBoxColumn
        '
        Me.MntTotalHTDataGridViewTextBoxColumn.DataPropertyName = "mntTotalHT"
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.MntTotalHTDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.MntTotalHTDataGridViewTextBoxColumn.HeaderText = "Total HT"
        Me.MntTotalHTDataGridViewTextBoxColumn.Name = "MntTotalHTDataGridViewTextBoxColumn"
        Me.MntTotalHTDataGridViewTextBoxColumn.ReadOnly = True
        Me.MntTotalHTDataGridViewTextBoxColumn.Width = 75
        '
        'MntTVADataGridViewTextBoxColumn
        '
        Me.MntTVADataGridViewTextBoxColumn.DataPropertyName = "MntTVA"
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.MntTVADataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.MntTVADataGridViewTextBoxColumn.HeaderText = "TVA"
        Me.MntTVADataGridViewTextBoxColumn.Name = "MntTVADataGridViewTextBoxColumn"
        Me.MntTVADataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDStatutDataGridViewTextBoxColumn
        '
        Me.IDStatutDataGridViewTextBoxColumn.DataPropertyName = "IDStatut"
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.IDStatutDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.IDStatutDataGridViewTextBoxColumn.HeaderText = "IDStatut"
        Me.IDStatutDataGridViewTextBoxColumn.Name = "IDStatutDataGridViewTextBoxColumn"
        Me.IDStatutDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDStatutDataGridViewTextBoxColumn.Visible = False
        Me.IDStatutDataGridViewTextBoxColumn.Width = 60
        '
        'VueFacturesClientsBindingSource
        '
        Me.VueFacturesClientsBindingSource.DataMember = "vue_FacturesClients"
        Me.VueFacturesClientsBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'BindingNavigatorFactures
        '
        Me.BindingNavigatorFactures.AddNewItem = Nothing
        Me.BindingNavigatorFactures.BindingSource = Me.VueFacturesClientsBindingSource
        Me.BindingNavigatorFactures.CountItem = Me.ToolStripLabel5
        Me.BindingNavigatorFactures.DeleteItem = Nothing
        Me.BindingNavigatorFactures.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigatorFactures.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.BindingNavigatorFactures.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton59, Me.ToolStripButton60, Me.ToolStripSeparator58, Me.ToolStripTextBox5, Me.ToolStripLabel5, Me.ToolStripSeparator59, Me.ToolStripButton61, Me.ToolStripButton62, Me.ToolStripSeparator60, Me.BindingNavigatorFiltrerIndFacture, Me.BindingNavigatorImpFactures, Me.BindingNavigatorRechFact, Me.BindingNavigatorBtnRechFact})
        Me.BindingNavigatorFactures.Location = New System.Drawing.Point(0, 240)
        Me.BindingNavigatorFactures.MoveFirstItem = Me.ToolStripButton59
        Me.BindingNavigatorFactures.MoveLastItem = Me.ToolStripButton62
        Me.BindingNavigatorFactures.MoveNextItem = Me.ToolStripButton61
        Me.BindingNavigatorFactures.MovePreviousItem = Me.ToolStripButton60
        Me.BindingNavigatorFactures.Name = "BindingNavigatorFactures"
        Me.BindingNavigatorFactures.PositionItem = Me.ToolStripTextBox5
        Me.BindingNavigatorFactures.Size = New System.Drawing.Size(639, 39)
        Me.BindingNavigatorFactures.TabIndex = 4
        Me.BindingNavigatorFactures.Text = "BindingNavigator1"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(35, 36)
        Me.ToolStripLabel5.Text = "of {0}"
        Me.ToolStripLabel5.ToolTipText = "Total number of items"
        '
        'ToolStripButton59
        '
        Me.ToolStripButton59.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton59.Image = CType(resources.GetObject("ToolStripButton59.Image"), System.Drawing.Image)
        Me.ToolStripButton59.Name = "ToolStripButton59"
        Me.ToolStripButton59.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton59.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton59.Text = "Aller à la première facture"
        '
        'ToolStripButton60
        '
        Me.ToolStripButton60.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton60.Image = CType(resources.GetObject("ToolStripButton60.Image"), System.Drawing.Image)
        Me.ToolStripButton60.Name = "ToolStripButton60"
        Me.ToolStripButton60.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton60.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton60.Text = "Reculer"
        '
        'ToolStripSeparator58
        '
        Me.ToolStripSeparator58.Name = "ToolStripSeparator58"
        Me.ToolStripSeparator58.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripTextBox5
        '
        Me.ToolStripTextBox5.AccessibleName = "Position"
        Me.ToolStripTextBox5.AutoSize = False
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox5.Text = "0"
        Me.ToolStripTextBox5.ToolTipText = "Current position"
        '
        'ToolStripSeparator59
        '
        Me.ToolStripSeparator59.Name = "ToolStripSeparator59"
        Me.ToolStripSeparator59.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton61
        '
        Me.ToolStripButton61.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton61.Image = CType(resources.GetObject("ToolStripButton61.Image"), System.Drawing.Image)
        Me.ToolStripButton61.Name = "ToolStripButton61"
        Me.ToolStripButton61.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton61.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton61.Text = "Avancer"
        '
        'ToolStripButton62
        '
        Me.ToolStripButton62.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton62.Image = CType(resources.GetObject("ToolStripButton62.Image"), System.Drawing.Image)
        Me.ToolStripButton62.Name = "ToolStripButton62"
        Me.ToolStripButton62.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton62.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton62.Text = "Aller à la dernière facture"
        '
        'ToolStripSeparator60
        '
        Me.ToolStripSeparator60.Name = "ToolStripSeparator60"
        Me.ToolStripSeparator60.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorFiltrerIndFacture
        '
        Me.BindingNavigatorFiltrerIndFacture.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorFiltrerIndFacture.Image = CType(resources.GetObject("BindingNavigatorFiltrerIndFacture.Image"), System.Drawing.Image)
        Me.BindingNavigatorFiltrerIndFacture.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorFiltrerIndFacture.Name = "BindingNavigatorFiltrerIndFacture"
        Me.BindingNavigatorFiltrerIndFacture.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorFiltrerIndFacture.Text = "Filtrer"
        Me.BindingNavigatorFiltrerIndFacture.ToolTipText = "Filtrer les indicateurs de Facturation"
        '
        'BindingNavigatorImpFactures
        '
        Me.BindingNavigatorImpFactures.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorImpFactures.Image = CType(resources.GetObject("BindingNavigatorImpFactures.Image"), System.Drawing.Image)
        Me.BindingNavigatorImpFactures.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorImpFactures.Name = "BindingNavigatorImpFactures"
        Me.BindingNavigatorImpFactures.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorImpFactures.Text = "Imprimer la liste de factures"
        Me.BindingNavigatorImpFactures.ToolTipText = "Imprimer la liste de factures"
        '
        'BindingNavigatorRechFact
        '
        Me.BindingNavigatorRechFact.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BindingNavigatorRechFact.Name = "BindingNavigatorRechFact"
        Me.BindingNavigatorRechFact.Size = New System.Drawing.Size(90, 39)
        Me.BindingNavigatorRechFact.ToolTipText = "Recherche par N° Facture"
        '
        'BindingNavigatorBtnRechFact
        '
        Me.BindingNavigatorBtnRechFact.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorBtnRechFact.Image = CType(resources.GetObject("BindingNavigatorBtnRechFact.Image"), System.Drawing.Image)
        Me.BindingNavigatorBtnRechFact.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorBtnRechFact.Name = "BindingNavigatorBtnRechFact"
        Me.BindingNavigatorBtnRechFact.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorBtnRechFact.Text = "Cliquez pour lancer la recherche par facture"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Factures"
        '
        'tpJrnCaisse
        '
        Me.tpJrnCaisse.Controls.Add(Me.scJrnCaisse)
        Me.tpJrnCaisse.Location = New System.Drawing.Point(4, 25)
        Me.tpJrnCaisse.Name = "tpJrnCaisse"
        Me.tpJrnCaisse.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.tpJrnCaisse.Size = New System.Drawing.Size(912, 590)
        Me.tpJrnCaisse.TabIndex = 7
        Me.tpJrnCaisse.Text = "Journal de Caisse"
        Me.tpJrnCaisse.UseVisualStyleBackColor = True
        '
        'scJrnCaisse
        '
        Me.scJrnCaisse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scJrnCaisse.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.scJrnCaisse.Location = New System.Drawing.Point(3, 3)
        Me.scJrnCaisse.Name = "scJrnCaisse"
        Me.scJrnCaisse.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scJrnCaisse.Panel1
        '
        Me.scJrnCaisse.Panel1.Controls.Add(Me.btnAfficherJrn)
        Me.scJrnCaisse.Panel1.Controls.Add(Me.lblDevise)
        Me.scJrnCaisse.Panel1.Controls.Add(Me.cbDeviseJrn)
        Me.scJrnCaisse.Panel1.Controls.Add(Me.lblCaisse)
        Me.scJrnCaisse.Panel1.Controls.Add(Me.cbCaisseJrn)
        Me.scJrnCaisse.Panel1.Controls.Add(Me.GroupBox9)
        '
        'scJrnCaisse.Panel2
        '
        Me.scJrnCaisse.Panel2.Controls.Add(Me.dgvJrnCaisse)
        Me.scJrnCaisse.Panel2.Controls.Add(Me.BindingNavigatorJrn)
        Me.scJrnCaisse.Size = New System.Drawing.Size(906, 584)
        Me.scJrnCaisse.SplitterDistance = 46
        Me.scJrnCaisse.TabIndex = 0
        '
        'btnAfficherJrn
        '
        Me.btnAfficherJrn.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnAfficherJrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAfficherJrn.Location = New System.Drawing.Point(739, 19)
        Me.btnAfficherJrn.Name = "btnAfficherJrn"
        Me.btnAfficherJrn.Size = New System.Drawing.Size(93, 23)
        Me.btnAfficherJrn.TabIndex = 110
        Me.btnAfficherJrn.Text = "&Afficher"
        Me.btnAfficherJrn.UseVisualStyleBackColor = False
        '
        'lblDevise
        '
        Me.lblDevise.AutoSize = True
        Me.lblDevise.Location = New System.Drawing.Point(509, 21)
        Me.lblDevise.Name = "lblDevise"
        Me.lblDevise.Size = New System.Drawing.Size(46, 13)
        Me.lblDevise.TabIndex = 107
        Me.lblDevise.Text = "Devise"
        '
        'cbDeviseJrn
        '
        Me.cbDeviseJrn.DataSource = Me.DeviseBindingSource
        Me.cbDeviseJrn.DisplayMember = "libDevise"
        Me.cbDeviseJrn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDeviseJrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDeviseJrn.FormattingEnabled = True
        Me.cbDeviseJrn.Location = New System.Drawing.Point(561, 19)
        Me.cbDeviseJrn.Name = "cbDeviseJrn"
        Me.cbDeviseJrn.Size = New System.Drawing.Size(172, 21)
        Me.cbDeviseJrn.TabIndex = 109
        Me.cbDeviseJrn.ValueMember = "IDDevise"
        '
        'DeviseBindingSource
        '
        Me.DeviseBindingSource.DataMember = "Devise"
        Me.DeviseBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'lblCaisse
        '
        Me.lblCaisse.AutoSize = True
        Me.lblCaisse.Location = New System.Drawing.Point(265, 21)
        Me.lblCaisse.Name = "lblCaisse"
        Me.lblCaisse.Size = New System.Drawing.Size(44, 13)
        Me.lblCaisse.TabIndex = 106
        Me.lblCaisse.Text = "Caisse"
        '
        'cbCaisseJrn
        '
        Me.cbCaisseJrn.DataSource = Me.CaCaisseBindingSource
        Me.cbCaisseJrn.DisplayMember = "LibCaisse"
        Me.cbCaisseJrn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCaisseJrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCaisseJrn.FormattingEnabled = True
        Me.cbCaisseJrn.Location = New System.Drawing.Point(320, 18)
        Me.cbCaisseJrn.Name = "cbCaisseJrn"
        Me.cbCaisseJrn.Size = New System.Drawing.Size(172, 21)
        Me.cbCaisseJrn.TabIndex = 108
        Me.cbCaisseJrn.ValueMember = "idCaisse"
        '
        'CaCaisseBindingSource
        '
        Me.CaCaisseBindingSource.DataMember = "caCaisse"
        Me.CaCaisseBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label32)
        Me.GroupBox9.Controls.Add(Me.dteFinJrn)
        Me.GroupBox9.Controls.Add(Me.Label33)
        Me.GroupBox9.Controls.Add(Me.dteDebutJrn)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(250, 42)
        Me.GroupBox9.TabIndex = 88
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Période"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(125, 18)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 13)
        Me.Label32.TabIndex = 81
        Me.Label32.Text = "Au"
        '
        'dteFinJrn
        '
        Me.dteFinJrn.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteFinJrn.Location = New System.Drawing.Point(150, 16)
        Me.dteFinJrn.Name = "dteFinJrn"
        Me.dteFinJrn.Size = New System.Drawing.Size(88, 20)
        Me.dteFinJrn.TabIndex = 103
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(10, 18)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(23, 13)
        Me.Label33.TabIndex = 79
        Me.Label33.Text = "Du"
        '
        'dteDebutJrn
        '
        Me.dteDebutJrn.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteDebutJrn.Location = New System.Drawing.Point(36, 16)
        Me.dteDebutJrn.Name = "dteDebutJrn"
        Me.dteDebutJrn.Size = New System.Drawing.Size(88, 20)
        Me.dteDebutJrn.TabIndex = 102
        '
        'dgvJrnCaisse
        '
        Me.dgvJrnCaisse.AllowUserToAddRows = False
        Me.dgvJrnCaisse.AllowUserToDeleteRows = False
        Me.dgvJrnCaisse.AllowUserToOrderColumns = True
        Me.dgvJrnCaisse.AutoGenerateColumns = False
        Me.dgvJrnCaisse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJrnCaisse.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdCaisseDataGridViewTextBoxColumn, Me.DteJournalDataGridViewTextBoxColumn, Me.IdTransactionDataGridViewTextBoxColumn, Me.TypeTransactionDataGridViewTextBoxColumn, Me.OpIdentifiantDataGridViewTextBoxColumn, Me.OpLibellesDataGridViewTextBoxColumn, Me.OpBeneficiaireDataGridViewTextBoxColumn, Me.OpNoDossierDataGridViewTextBoxColumn, Me.OpMotifDataGridViewTextBoxColumn, Me.RecetteDataGridViewTextBoxColumn, Me.DepenseDataGridViewTextBoxColumn, Me.CodeDeviseDataGridViewTextBoxColumn2, Me.ContrConf, Me.ContrFin})
        Me.dgvJrnCaisse.DataSource = Me.CaVueCaisseJournalTransBindingSource
        Me.dgvJrnCaisse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvJrnCaisse.Location = New System.Drawing.Point(0, 0)
        Me.dgvJrnCaisse.Name = "dgvJrnCaisse"
        Me.dgvJrnCaisse.ReadOnly = True
        Me.dgvJrnCaisse.Size = New System.Drawing.Size(906, 495)
        Me.dgvJrnCaisse.TabIndex = 0
        '
        'CaVueCaisseJournalTransBindingSource
        '
        Me.CaVueCaisseJournalTransBindingSource.DataMember = "caVue_CaisseJournalTrans"
        Me.CaVueCaisseJournalTransBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'BindingNavigatorJrn
        '
        Me.BindingNavigatorJrn.AddNewItem = Nothing
        Me.BindingNavigatorJrn.BindingSource = Me.CaVueCaisseJournalTransBindingSource
        Me.BindingNavigatorJrn.CountItem = Me.ToolStripLabel6
        Me.BindingNavigatorJrn.DeleteItem = Nothing
        Me.BindingNavigatorJrn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigatorJrn.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.BindingNavigatorJrn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton57, Me.ToolStripButton58, Me.ToolStripSeparator61, Me.ToolStripTextBox6, Me.ToolStripLabel6, Me.ToolStripSeparator62, Me.ToolStripButton63, Me.ToolStripButton64, Me.ToolStripSeparator63, Me.tsbtnImpJrn})
        Me.BindingNavigatorJrn.Location = New System.Drawing.Point(0, 495)
        Me.BindingNavigatorJrn.MoveFirstItem = Me.ToolStripButton57
        Me.BindingNavigatorJrn.MoveLastItem = Me.ToolStripButton64
        Me.BindingNavigatorJrn.MoveNextItem = Me.ToolStripButton63
        Me.BindingNavigatorJrn.MovePreviousItem = Me.ToolStripButton58
        Me.BindingNavigatorJrn.Name = "BindingNavigatorJrn"
        Me.BindingNavigatorJrn.PositionItem = Me.ToolStripTextBox6
        Me.BindingNavigatorJrn.Size = New System.Drawing.Size(906, 39)
        Me.BindingNavigatorJrn.TabIndex = 4
        Me.BindingNavigatorJrn.Text = "BindingNavigator1"
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(35, 36)
        Me.ToolStripLabel6.Text = "of {0}"
        Me.ToolStripLabel6.ToolTipText = "Total number of items"
        '
        'ToolStripButton57
        '
        Me.ToolStripButton57.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton57.Image = CType(resources.GetObject("ToolStripButton57.Image"), System.Drawing.Image)
        Me.ToolStripButton57.Name = "ToolStripButton57"
        Me.ToolStripButton57.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton57.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton57.Text = "Aller à la première transaction"
        '
        'ToolStripButton58
        '
        Me.ToolStripButton58.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton58.Image = CType(resources.GetObject("ToolStripButton58.Image"), System.Drawing.Image)
        Me.ToolStripButton58.Name = "ToolStripButton58"
        Me.ToolStripButton58.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton58.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton58.Text = "Reculer"
        '
        'ToolStripSeparator61
        '
        Me.ToolStripSeparator61.Name = "ToolStripSeparator61"
        Me.ToolStripSeparator61.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripTextBox6
        '
        Me.ToolStripTextBox6.AccessibleName = "Position"
        Me.ToolStripTextBox6.AutoSize = False
        Me.ToolStripTextBox6.Name = "ToolStripTextBox6"
        Me.ToolStripTextBox6.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox6.Text = "0"
        Me.ToolStripTextBox6.ToolTipText = "Current position"
        '
        'ToolStripSeparator62
        '
        Me.ToolStripSeparator62.Name = "ToolStripSeparator62"
        Me.ToolStripSeparator62.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton63
        '
        Me.ToolStripButton63.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton63.Image = CType(resources.GetObject("ToolStripButton63.Image"), System.Drawing.Image)
        Me.ToolStripButton63.Name = "ToolStripButton63"
        Me.ToolStripButton63.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton63.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton63.Text = "Avancer"
        '
        'ToolStripButton64
        '
        Me.ToolStripButton64.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton64.Image = CType(resources.GetObject("ToolStripButton64.Image"), System.Drawing.Image)
        Me.ToolStripButton64.Name = "ToolStripButton64"
        Me.ToolStripButton64.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton64.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton64.Text = "Aller à la dernière transaction"
        '
        'ToolStripSeparator63
        '
        Me.ToolStripSeparator63.Name = "ToolStripSeparator63"
        Me.ToolStripSeparator63.Size = New System.Drawing.Size(6, 39)
        '
        'tsbtnImpJrn
        '
        Me.tsbtnImpJrn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbtnImpJrn.Image = CType(resources.GetObject("tsbtnImpJrn.Image"), System.Drawing.Image)
        Me.tsbtnImpJrn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnImpJrn.Name = "tsbtnImpJrn"
        Me.tsbtnImpJrn.Size = New System.Drawing.Size(36, 36)
        Me.tsbtnImpJrn.Text = "Imprimer le journal de caisse"
        Me.tsbtnImpJrn.ToolTipText = "Imprimer le journal de caisse"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Info
        Me.GroupBox1.Controls.Add(Me.spIndicateurs)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(920, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(188, 619)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        '
        'spIndicateurs
        '
        Me.spIndicateurs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spIndicateurs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spIndicateurs.Location = New System.Drawing.Point(3, 16)
        Me.spIndicateurs.Name = "spIndicateurs"
        Me.spIndicateurs.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'spIndicateurs.Panel1
        '
        Me.spIndicateurs.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.spIndicateurs.Panel1.Controls.Add(Me.GroupBox2)
        '
        'spIndicateurs.Panel2
        '
        Me.spIndicateurs.Panel2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.spIndicateurs.Panel2.Controls.Add(Me.bgIndParametres)
        Me.spIndicateurs.Size = New System.Drawing.Size(182, 600)
        Me.spIndicateurs.SplitterDistance = 469
        Me.spIndicateurs.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Info
        Me.GroupBox2.Controls.Add(Me.btnActualiser)
        Me.GroupBox2.Controls.Add(Me.GroupBox8)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(180, 467)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Indicateurs clés"
        '
        'btnActualiser
        '
        Me.btnActualiser.Location = New System.Drawing.Point(100, 440)
        Me.btnActualiser.Name = "btnActualiser"
        Me.btnActualiser.Size = New System.Drawing.Size(75, 23)
        Me.btnActualiser.TabIndex = 31
        Me.btnActualiser.Text = "&Actualiser"
        Me.btnActualiser.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.txtDelaiPaiement)
        Me.GroupBox8.Controls.Add(Me.Label7)
        Me.GroupBox8.Controls.Add(Me.txtFacturesPayees)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.txtNbFactures)
        Me.GroupBox8.Location = New System.Drawing.Point(2, 347)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(173, 87)
        Me.GroupBox8.TabIndex = 30
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Factures"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label6.Location = New System.Drawing.Point(9, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Délai de paiement"
        '
        'txtDelaiPaiement
        '
        Me.txtDelaiPaiement.Enabled = False
        Me.txtDelaiPaiement.Location = New System.Drawing.Point(124, 61)
        Me.txtDelaiPaiement.Name = "txtDelaiPaiement"
        Me.txtDelaiPaiement.Size = New System.Drawing.Size(44, 20)
        Me.txtDelaiPaiement.TabIndex = 30
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label7.Location = New System.Drawing.Point(70, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Payées"
        '
        'txtFacturesPayees
        '
        Me.txtFacturesPayees.Enabled = False
        Me.txtFacturesPayees.Location = New System.Drawing.Point(124, 37)
        Me.txtFacturesPayees.Name = "txtFacturesPayees"
        Me.txtFacturesPayees.Size = New System.Drawing.Size(44, 20)
        Me.txtFacturesPayees.TabIndex = 28
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.Location = New System.Drawing.Point(68, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Nombre"
        '
        'txtNbFactures
        '
        Me.txtNbFactures.Enabled = False
        Me.txtNbFactures.Location = New System.Drawing.Point(124, 12)
        Me.txtNbFactures.Name = "txtNbFactures"
        Me.txtNbFactures.Size = New System.Drawing.Size(44, 20)
        Me.txtNbFactures.TabIndex = 26
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.txtNbDevis)
        Me.GroupBox7.Controls.Add(Me.Label2)
        Me.GroupBox7.Controls.Add(Me.txtDevisTransformes)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.txtDelaiTransformation)
        Me.GroupBox7.Location = New System.Drawing.Point(2, 256)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(173, 89)
        Me.GroupBox7.TabIndex = 29
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Devis"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label11.Location = New System.Drawing.Point(67, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 40
        Me.Label11.Text = "Nombre"
        '
        'txtNbDevis
        '
        Me.txtNbDevis.Enabled = False
        Me.txtNbDevis.Location = New System.Drawing.Point(124, 10)
        Me.txtNbDevis.Name = "txtNbDevis"
        Me.txtNbDevis.Size = New System.Drawing.Size(43, 20)
        Me.txtNbDevis.TabIndex = 39
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(42, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Transformés"
        '
        'txtDevisTransformes
        '
        Me.txtDevisTransformes.Enabled = False
        Me.txtDevisTransformes.Location = New System.Drawing.Point(124, 34)
        Me.txtDevisTransformes.Name = "txtDevisTransformes"
        Me.txtDevisTransformes.Size = New System.Drawing.Size(43, 20)
        Me.txtDevisTransformes.TabIndex = 37
        '
        'Label3
        '
        Me.Label3.AutoSize = True
    End Sub

End Class
