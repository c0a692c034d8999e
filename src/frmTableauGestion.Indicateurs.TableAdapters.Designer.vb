Partial Class frmTableauGestion
    Inherits System.Windows.Forms.Form


    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label3.Location = New System.Drawing.Point(31, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 26)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Délai de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "transformation"
        '
        'txtDelaiTransformation
        '
        Me.txtDelaiTransformation.Enabled = False
        Me.txtDelaiTransformation.Location = New System.Drawing.Point(124, 58)
        Me.txtDelaiTransformation.Name = "txtDelaiTransformation"
        Me.txtDelaiTransformation.Size = New System.Drawing.Size(43, 20)
        Me.txtDelaiTransformation.TabIndex = 35
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.txtNouveauxClients)
        Me.GroupBox6.Location = New System.Drawing.Point(2, 210)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(173, 44)
        Me.GroupBox6.TabIndex = 28
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Clients"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(54, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Nouveaux"
        '
        'txtNouveauxClients
        '
        Me.txtNouveauxClients.Enabled = False
        Me.txtNouveauxClients.Location = New System.Drawing.Point(124, 14)
        Me.txtNouveauxClients.Name = "txtNouveauxClients"
        Me.txtNouveauxClients.Size = New System.Drawing.Size(44, 20)
        Me.txtNouveauxClients.TabIndex = 22
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.txtNewDosTransport)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.txtEnTraitementTransport)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.txtDosTransportAnnules)
        Me.GroupBox5.Location = New System.Drawing.Point(2, 110)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(173, 96)
        Me.GroupBox5.TabIndex = 27
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Dossiers Transport"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label10.Location = New System.Drawing.Point(54, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 13)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Nouveaux"
        '
        'txtNewDosTransport
        '
        Me.txtNewDosTransport.Enabled = False
        Me.txtNewDosTransport.Location = New System.Drawing.Point(124, 17)
        Me.txtNewDosTransport.Name = "txtNewDosTransport"
        Me.txtNewDosTransport.Size = New System.Drawing.Size(44, 20)
        Me.txtNewDosTransport.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label5.Location = New System.Drawing.Point(36, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "En traitement"
        '
        'txtEnTraitementTransport
        '
        Me.txtEnTraitementTransport.Enabled = False
        Me.txtEnTraitementTransport.Location = New System.Drawing.Point(124, 67)
        Me.txtEnTraitementTransport.Name = "txtEnTraitementTransport"
        Me.txtEnTraitementTransport.Size = New System.Drawing.Size(44, 20)
        Me.txtEnTraitementTransport.TabIndex = 22
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label4.Location = New System.Drawing.Point(66, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Annulés"
        '
        'txtDosTransportAnnules
        '
        Me.txtDosTransportAnnules.Enabled = False
        Me.txtDosTransportAnnules.Location = New System.Drawing.Point(124, 42)
        Me.txtDosTransportAnnules.Name = "txtDosTransportAnnules"
        Me.txtDosTransportAnnules.Size = New System.Drawing.Size(44, 20)
        Me.txtDosTransportAnnules.TabIndex = 20
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.txtEnTraitementTransit)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.txtDosTransitAnnules)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.txtNewDosTransit)
        Me.GroupBox4.Location = New System.Drawing.Point(2, 13)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(173, 95)
        Me.GroupBox4.TabIndex = 26
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Dossiers Transit"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label13.Location = New System.Drawing.Point(36, 69)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 13)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "En traitement"
        '
        'txtEnTraitementTransit
        '
        Me.txtEnTraitementTransit.Enabled = False
        Me.txtEnTraitementTransit.Location = New System.Drawing.Point(124, 66)
        Me.txtEnTraitementTransit.Name = "txtEnTraitementTransit"
        Me.txtEnTraitementTransit.Size = New System.Drawing.Size(44, 20)
        Me.txtEnTraitementTransit.TabIndex = 30
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label12.Location = New System.Drawing.Point(66, 44)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Annulés"
        '
        'txtDosTransitAnnules
        '
        Me.txtDosTransitAnnules.Enabled = False
        Me.txtDosTransitAnnules.Location = New System.Drawing.Point(124, 41)
        Me.txtDosTransitAnnules.Name = "txtDosTransitAnnules"
        Me.txtDosTransitAnnules.Size = New System.Drawing.Size(44, 20)
        Me.txtDosTransitAnnules.TabIndex = 28
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label9.Location = New System.Drawing.Point(54, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 13)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Nouveaux"
        '
        'txtNewDosTransit
        '
        Me.txtNewDosTransit.Enabled = False
        Me.txtNewDosTransit.Location = New System.Drawing.Point(124, 17)
        Me.txtNewDosTransit.Name = "txtNewDosTransit"
        Me.txtNewDosTransit.Size = New System.Drawing.Size(44, 20)
        Me.txtNewDosTransit.TabIndex = 26
        '
        'bgIndParametres
        '
        Me.bgIndParametres.Controls.Add(Me.dgvIndParametres)
        Me.bgIndParametres.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bgIndParametres.Location = New System.Drawing.Point(0, 0)
        Me.bgIndParametres.Name = "bgIndParametres"
        Me.bgIndParametres.Size = New System.Drawing.Size(180, 125)
        Me.bgIndParametres.TabIndex = 0
        Me.bgIndParametres.TabStop = False
        Me.bgIndParametres.Text = "Paramètres"
        '
        'dgvIndParametres
        '
        Me.dgvIndParametres.AllowUserToAddRows = False
        Me.dgvIndParametres.AllowUserToDeleteRows = False
        Me.dgvIndParametres.AllowUserToOrderColumns = True
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvIndParametres.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvIndParametres.AutoGenerateColumns = False
        Me.dgvIndParametres.BackgroundColor = System.Drawing.Color.LightGray
        Me.dgvIndParametres.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIndParametres.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDParametreSysDataGridViewTextBoxColumn, Me.CodeParamDataGridViewTextBoxColumn, Me.DescParamDataGridViewTextBoxColumn, Me.ValeurParamDataGridViewTextBoxColumn})
        Me.dgvIndParametres.ContextMenuStrip = Me.cmsEditionParametre
        Me.dgvIndParametres.DataSource = Me.ParametresysBindingSource
        Me.dgvIndParametres.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvIndParametres.Location = New System.Drawing.Point(3, 16)
        Me.dgvIndParametres.Margin = New System.Windows.Forms.Padding(1)
        Me.dgvIndParametres.Name = "dgvIndParametres"
        Me.dgvIndParametres.RowHeadersWidth = 20
        Me.dgvIndParametres.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvIndParametres.RowTemplate.Height = 16
        Me.dgvIndParametres.Size = New System.Drawing.Size(174, 106)
        Me.dgvIndParametres.TabIndex = 4
        '
        'IDParametreSysDataGridViewTextBoxColumn
        '
        Me.IDParametreSysDataGridViewTextBoxColumn.DataPropertyName = "IDParametreSys"
        Me.IDParametreSysDataGridViewTextBoxColumn.HeaderText = "IDParametreSys"
        Me.IDParametreSysDataGridViewTextBoxColumn.Name = "IDParametreSysDataGridViewTextBoxColumn"
        Me.IDParametreSysDataGridViewTextBoxColumn.Visible = False
        Me.IDParametreSysDataGridViewTextBoxColumn.Width = 5
        '
        'CodeParamDataGridViewTextBoxColumn
        '
        Me.CodeParamDataGridViewTextBoxColumn.DataPropertyName = "CodeParam"
        Me.CodeParamDataGridViewTextBoxColumn.HeaderText = "CodeParam"
        Me.CodeParamDataGridViewTextBoxColumn.Name = "CodeParamDataGridViewTextBoxColumn"
        Me.CodeParamDataGridViewTextBoxColumn.Visible = False
        '
        'DescParamDataGridViewTextBoxColumn
        '
        Me.DescParamDataGridViewTextBoxColumn.DataPropertyName = "DescParam"
        Me.DescParamDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescParamDataGridViewTextBoxColumn.Name = "DescParamDataGridViewTextBoxColumn"
        Me.DescParamDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescParamDataGridViewTextBoxColumn.Width = 90
        '
        'ValeurParamDataGridViewTextBoxColumn
        '
        Me.ValeurParamDataGridViewTextBoxColumn.DataPropertyName = "ValeurParam"
        Me.ValeurParamDataGridViewTextBoxColumn.HeaderText = "Valeur"
        Me.ValeurParamDataGridViewTextBoxColumn.Name = "ValeurParamDataGridViewTextBoxColumn"
        Me.ValeurParamDataGridViewTextBoxColumn.Width = 40
        '
        'cmsEditionParametre
        '
        Me.cmsEditionParametre.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModifierLesParamètresToolStripMenuItem})
        Me.cmsEditionParametre.Name = "cmsEditionParametre"
        Me.cmsEditionParametre.Size = New System.Drawing.Size(199, 26)
        '
        'ModifierLesParamètresToolStripMenuItem
        '
        Me.ModifierLesParamètresToolStripMenuItem.Name = "ModifierLesParamètresToolStripMenuItem"
        Me.ModifierLesParamètresToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ModifierLesParamètresToolStripMenuItem.Text = "Modifier les paramètres"
        '
        'ParametresysBindingSource
        '
        Me.ParametresysBindingSource.DataMember = "Parametre_sys"
        Me.ParametresysBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'FactureBindingSource
        '
        Me.FactureBindingSource.DataMember = "Facture"
        Me.FactureBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'DossierTransportStatutBindingSource
        '
        Me.DossierTransportStatutBindingSource.DataMember = "DossierTransport_Statut"
        Me.DossierTransportStatutBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'VueDossierStatutBindingSource
        '
        Me.VueDossierStatutBindingSource.DataMember = "vue_Dossier_Statut"
        Me.VueDossierStatutBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'DossierConsManuBindingSource
        '
        Me.DossierConsManuBindingSource.DataMember = "DossierConsManu"
        Me.DossierConsManuBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'Vue_Dossier_StatutTableAdapter
        '
        Me.Vue_Dossier_StatutTableAdapter.ClearBeforeFill = True
        '
        'TypeDossierTransitTableAdapter
        '
        Me.TypeDossierTransitTableAdapter.ClearBeforeFill = True
        '
        'Vue_DossierTransit_AnneesTableAdapter
        '
        Me.Vue_DossierTransit_AnneesTableAdapter.ClearBeforeFill = True
        '
        'Vue_matrice_dossier_transportTableAdapter
        '
        Me.Vue_matrice_dossier_transportTableAdapter.ClearBeforeFill = True
        '
        'MatriceDossierTransportParTypeTableAdapter
        '
        Me.MatriceDossierTransportParTypeTableAdapter.ClearBeforeFill = True
        '
        'MatriceDossierTransitParTypeTableAdapter
        '
        Me.MatriceDossierTransitParTypeTableAdapter.ClearBeforeFill = True
        '
        'Matrice_Dossier_TransitTableAdapter
        '
        Me.Matrice_Dossier_TransitTableAdapter.ClearBeforeFill = True
        '
        'FactTransitTypeTableAdapter
        '
        Me.FactTransitTypeTableAdapter.ClearBeforeFill = True
        '
        'FactTransportTypeTableAdapter
        '
        Me.FactTransportTypeTableAdapter.ClearBeforeFill = True
        '
        'Piece_CaisseTableAdapter
        '
        Me.Piece_CaisseTableAdapter.ClearBeforeFill = True
        '
        'Dossier_Debours_AnneesTableAdapter
        '
        Me.Dossier_Debours_AnneesTableAdapter.ClearBeforeFill = True
        '
        'TypePieceCaisseTableAdapter
        '
        Me.TypePieceCaisseTableAdapter.ClearBeforeFill = True
        '
        'TblMoisTableAdapter
        '
        Me.TblMoisTableAdapter.ClearBeforeFill = True
        '
        'TypeDossierTransportTableAdapter
        '
        Me.TypeDossierTransportTableAdapter.ClearBeforeFill = True
        '
        'VuelstDossierTransitFactureBindingSource
        '
        Me.VuelstDossierTransitFactureBindingSource.DataMember = "Vue_lstDossierTransit_Facture"
        Me.VuelstDossierTransitFactureBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'Vue_lstDossierTransit_FactureTableAdapter
        '
        Me.Vue_lstDossierTransit_FactureTableAdapter.ClearBeforeFill = True
        '
        'FactureTableAdapter
        '
        Me.FactureTableAdapter.ClearBeforeFill = True
        '
        'DossierTransport_StatutTableAdapter
        '
        Me.DossierTransport_StatutTableAdapter.ClearBeforeFill = True
        '
        'Vue_DossierTransport_AnneesTableAdapter
        '
        Me.Vue_DossierTransport_AnneesTableAdapter.ClearBeforeFill = True
        '
        'StatutDossierTransitTableAdapter
        '
        Me.StatutDossierTransitTableAdapter.ClearBeforeFill = True
        '
        'AlerteDosTransitTableAdapter
        '
        Me.AlerteDosTransitTableAdapter.ClearBeforeFill = True
        '
        'AlerteDosTransportTableAdapter
        '
        Me.AlerteDosTransportTableAdapter.ClearBeforeFill = True
        '
        'AlerteDosTransitStatutTableAdapter
        '
        Me.AlerteDosTransitStatutTableAdapter.ClearBeforeFill = True
        '
        'Parametre_sysTableAdapter
        '
        Me.Parametre_sysTableAdapter.ClearBeforeFill = True
        '
        'AlerteDosTransportStatutTableAdapter
        '
        Me.AlerteDosTransportStatutTableAdapter.ClearBeforeFill = True
        '
        'DossierConsManuTableAdapter
        '
        Me.DossierConsManuTableAdapter.ClearBeforeFill = True
        '
        'VueDossierTransitTableAdapter
        '
        Me.VueDossierTransitTableAdapter.ClearBeforeFill = True
        '
        'StatutFactureTableAdapter
        '
        Me.StatutFactureTableAdapter.ClearBeforeFill = True
        '
        'TypeFactureTableAdapter
        '
        Me.TypeFactureTableAdapter.ClearBeforeFill = True
        '
        'Vue_FactureTableAdapter
        '
        Me.Vue_FactureTableAdapter.ClearBeforeFill = True
        '
        'VueDossierConsManuTableAdapter
        '
        Me.VueDossierConsManuTableAdapter.ClearBeforeFill = True
        '
        'TypeDossierConsManuTableAdapter
        '
        Me.TypeDossierConsManuTableAdapter.ClearBeforeFill = True
        '
        'StatutDossierTransportTableAdapter
        '
        Me.StatutDossierTransportTableAdapter.ClearBeforeFill = True
        '
        'VueDossierTransportTableAdapter
        '
        Me.VueDossierTransportTableAdapter.ClearBeforeFill = True
        '
        'AlerteDosTransitNonFacturesTableAdapter
        '
        Me.AlerteDosTransitNonFacturesTableAdapter.ClearBeforeFill = True
        '
        'AlerteDosTransportNonFacturesTableAdapter
        '
        Me.AlerteDosTransportNonFacturesTableAdapter.ClearBeforeFill = True
        '
        'Vue_DossiersClientsTableAdapter
        '
        Me.Vue_DossiersClientsTableAdapter.ClearBeforeFill = True
        '
        'Vue_ClientsTableAdapter
        '
        Me.Vue_ClientsTableAdapter.ClearBeforeFill = True
        '
        'Vue_ActivitesTableAdapter
        '
        Me.Vue_ActivitesTableAdapter.ClearBeforeFill = True
        '
        'Vue_StatutsDossiersTableAdapter
        '
        Me.Vue_StatutsDossiersTableAdapter.ClearBeforeFill = True
        '
        'Vue_TypesFacturesTableAdapter
        '
        Me.Vue_TypesFacturesTableAdapter.ClearBeforeFill = True
        '
        'Vue_StatutsFacturesTableAdapter
        '
        Me.Vue_StatutsFacturesTableAdapter.ClearBeforeFill = True
        '
        'Vue_FacturesClientsTableAdapter
        '
        Me.Vue_FacturesClientsTableAdapter.ClearBeforeFill = True
        '
        'Vue_MatriceMntFactureTableAdapter
        '
        Me.Vue_MatriceMntFactureTableAdapter.ClearBeforeFill = True
        '
        'CaVue_CaisseJournalTransTableAdapter
        '
        Me.CaVue_CaisseJournalTransTableAdapter.ClearBeforeFill = True
        '
        'CaCaisseTableAdapter
        '
        Me.CaCaisseTableAdapter.ClearBeforeFill = True
        '
        'DeviseTableAdapter
        '
        Me.DeviseTableAdapter.ClearBeforeFill = True
        '
        'IdCaisseDataGridViewTextBoxColumn
        '
        Me.IdCaisseDataGridViewTextBoxColumn.DataPropertyName = "idCaisse"
        Me.IdCaisseDataGridViewTextBoxColumn.HeaderText = "idCaisse"
        Me.IdCaisseDataGridViewTextBoxColumn.Name = "IdCaisseDataGridViewTextBoxColumn"
        Me.IdCaisseDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdCaisseDataGridViewTextBoxColumn.Visible = False
        '
        'DteJournalDataGridViewTextBoxColumn
        '
        Me.DteJournalDataGridViewTextBoxColumn.DataPropertyName = "dteJournal"
        DataGridViewCellStyle7.Format = "d"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DteJournalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.DteJournalDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DteJournalDataGridViewTextBoxColumn.Name = "DteJournalDataGridViewTextBoxColumn"
        Me.DteJournalDataGridViewTextBoxColumn.ReadOnly = True
        Me.DteJournalDataGridViewTextBoxColumn.Width = 80
        '
        'IdTransactionDataGridViewTextBoxColumn
        '
        Me.IdTransactionDataGridViewTextBoxColumn.DataPropertyName = "idTransaction"
        Me.IdTransactionDataGridViewTextBoxColumn.HeaderText = "N°Seq."
        Me.IdTransactionDataGridViewTextBoxColumn.Name = "IdTransactionDataGridViewTextBoxColumn"
        Me.IdTransactionDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdTransactionDataGridViewTextBoxColumn.Width = 55
        '
        'TypeTransactionDataGridViewTextBoxColumn
        '
        Me.TypeTransactionDataGridViewTextBoxColumn.DataPropertyName = "TypeTransaction"
        Me.TypeTransactionDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeTransactionDataGridViewTextBoxColumn.Name = "TypeTransactionDataGridViewTextBoxColumn"
        Me.TypeTransactionDataGridViewTextBoxColumn.ReadOnly = True
        Me.TypeTransactionDataGridViewTextBoxColumn.Width = 80
        '
        'OpIdentifiantDataGridViewTextBoxColumn
        '
        Me.OpIdentifiantDataGridViewTextBoxColumn.DataPropertyName = "op_Identifiant"
        Me.OpIdentifiantDataGridViewTextBoxColumn.HeaderText = "N° pièce"
        Me.OpIdentifiantDataGridViewTextBoxColumn.Name = "OpIdentifiantDataGridViewTextBoxColumn"
        Me.OpIdentifiantDataGridViewTextBoxColumn.ReadOnly = True
        Me.OpIdentifiantDataGridViewTextBoxColumn.Width = 85
        '
        'OpLibellesDataGridViewTextBoxColumn
        '
        Me.OpLibellesDataGridViewTextBoxColumn.DataPropertyName = "op_Libelles"
        Me.OpLibellesDataGridViewTextBoxColumn.HeaderText = "Libellé\Motif"
        Me.OpLibellesDataGridViewTextBoxColumn.Name = "OpLibellesDataGridViewTextBoxColumn"
        Me.OpLibellesDataGridViewTextBoxColumn.ReadOnly = True
        Me.OpLibellesDataGridViewTextBoxColumn.Width = 200
        '
        'OpBeneficiaireDataGridViewTextBoxColumn
        '
        Me.OpBeneficiaireDataGridViewTextBoxColumn.DataPropertyName = "op_Beneficiaire"
        Me.OpBeneficiaireDataGridViewTextBoxColumn.HeaderText = "Bénéficiaire"
        Me.OpBeneficiaireDataGridViewTextBoxColumn.Name = "OpBeneficiaireDataGridViewTextBoxColumn"
        Me.OpBeneficiaireDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OpNoDossierDataGridViewTextBoxColumn
        '
        Me.OpNoDossierDataGridViewTextBoxColumn.DataPropertyName = "op_NoDossier"
        Me.OpNoDossierDataGridViewTextBoxColumn.HeaderText = "N° dossier"
        Me.OpNoDossierDataGridViewTextBoxColumn.Name = "OpNoDossierDataGridViewTextBoxColumn"
        Me.OpNoDossierDataGridViewTextBoxColumn.ReadOnly = True
        Me.OpNoDossierDataGridViewTextBoxColumn.Width = 80
        '
        'OpMotifDataGridViewTextBoxColumn
        '
        Me.OpMotifDataGridViewTextBoxColumn.DataPropertyName = "op_Motif"
        Me.OpMotifDataGridViewTextBoxColumn.HeaderText = "op_Motif"
        Me.OpMotifDataGridViewTextBoxColumn.Name = "OpMotifDataGridViewTextBoxColumn"
        Me.OpMotifDataGridViewTextBoxColumn.ReadOnly = True
        Me.OpMotifDataGridViewTextBoxColumn.Visible = False
        '
        'RecetteDataGridViewTextBoxColumn
        '
        Me.RecetteDataGridViewTextBoxColumn.DataPropertyName = "Recette"
        DataGridViewCellStyle8.Format = "N1"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.RecetteDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.RecetteDataGridViewTextBoxColumn.HeaderText = "Recette"
        Me.RecetteDataGridViewTextBoxColumn.Name = "RecetteDataGridViewTextBoxColumn"
        Me.RecetteDataGridViewTextBoxColumn.ReadOnly = True
        Me.RecetteDataGridViewTextBoxColumn.Width = 90
        '
        'DepenseDataGridViewTextBoxColumn
        '
        Me.DepenseDataGridViewTextBoxColumn.DataPropertyName = "Depense"
        DataGridViewCellStyle9.Format = "N1"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DepenseDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.DepenseDataGridViewTextBoxColumn.HeaderText = "Dépense"
        Me.DepenseDataGridViewTextBoxColumn.Name = "DepenseDataGridViewTextBoxColumn"
        Me.DepenseDataGridViewTextBoxColumn.ReadOnly = True
        Me.DepenseDataGridViewTextBoxColumn.Width = 90
        '
        'CodeDeviseDataGridViewTextBoxColumn2
        '
        Me.CodeDeviseDataGridViewTextBoxColumn2.DataPropertyName = "codeDevise"
        Me.CodeDeviseDataGridViewTextBoxColumn2.HeaderText = "Devise"
        Me.CodeDeviseDataGridViewTextBoxColumn2.Name = "CodeDeviseDataGridViewTextBoxColumn2"
        Me.CodeDeviseDataGridViewTextBoxColumn2.ReadOnly = True
        Me.CodeDeviseDataGridViewTextBoxColumn2.Width = 60
        '
        'ContrConf
        '
        Me.ContrConf.DataPropertyName = "ContrConf"
        Me.ContrConf.HeaderText = "Conformité"
        Me.ContrConf.Name = "ContrConf"
        Me.ContrConf.ReadOnly = True
        '
        'ContrFin
        '
        Me.ContrFin.DataPropertyName = "ContrFin"
        Me.ContrFin.HeaderText = "Comptable"
        Me.ContrFin.Name = "ContrFin"
        Me.ContrFin.ReadOnly = True
        '
        'frmTableauGestion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1108, 619)
        Me.HelpButton = True
        Me.Name = "frmTableauGestion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tableau de Bord de Gesion"
        CType(Me.TblMoisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbfentelinDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbfentelinDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DossierDeboursAnneesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FactTransportTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeDossierTransportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuematricedossiertransportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatriceDossierTransportParTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FactTransitTypeBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsDossiersTransit.ResumeLayout(False)
        CType(Me.MatriceDossierTransitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatriceDossierTransitParTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypePieceCaisseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PieceCaisseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FactTransitTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Caisse.ResumeLayout(False)
        CType(Me.bnOpCaisse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnOpCaisse.ResumeLayout(False)
        Me.bnOpCaisse.PerformLayout()
        CType(Me.dgvDebours, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFiltre.ResumeLayout(False)
        Me.gbFiltre.PerformLayout()
        Me.tpFacturation.ResumeLayout(False)
        Me.tpFacturation.PerformLayout()
        CType(Me.dgvFactures, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vue_FactureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.StatutFactureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VueDossierTransitAnneesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeFactureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnFacturation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnFacturation.ResumeLayout(False)
        Me.bnFacturation.PerformLayout()
        Me.tpTransport.ResumeLayout(False)
        Me.tpTransport.PerformLayout()
        CType(Me.dgvDossiersTransport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VueDossierTransportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbfentelinDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFiltreT.ResumeLayout(False)
        Me.gbFiltreT.PerformLayout()
        CType(Me.StatutDossierTransportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VueDossierTransportAnneesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnTransport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnTransport.ResumeLayout(False)
        Me.bnTransport.PerformLayout()
        Me.tpTransit.ResumeLayout(False)
        Me.tpTransit.PerformLayout()
        CType(Me.dgvDossiersTransit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VueDossierTransitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnTransit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnTransit.ResumeLayout(False)
        Me.bnTransit.PerformLayout()
        Me.gb_ResultatRech.ResumeLayout(False)
        Me.gb_ResultatRech.PerformLayout()
        CType(Me.StatutDossierTransitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeDossierTransitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpResume.ResumeLayout(False)
        Me.gbTransport.ResumeLayout(False)
        Me.gbTransport.PerformLayout()
        Me.gbAlertesTransport.ResumeLayout(False)
        Me.gbAlertesTransport.PerformLayout()
        CType(Me.dgvDTpNF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlerteDosTransportNonFacturesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbfentelinDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDTpET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlerteDosTransportStatutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFactTransport.ResumeLayout(False)
        CType(Me.dgvFactTransport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTransportTypeStatut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmDossiersTransport.ResumeLayout(False)
        CType(Me.dgvTransportType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbTransit.ResumeLayout(False)
        Me.gbTransit.PerformLayout()
        Me.gbAlertesTransit.ResumeLayout(False)
        Me.gbAlertesTransit.PerformLayout()
        CType(Me.dgvDTET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlerteDosTransitStatutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDTNF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlerteDosTransitNonFacturesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFactTransit.ResumeLayout(False)
        CType(Me.dgvFactTransit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTransitTypeStatut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTransitType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlerteDosTransportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlerteDosTransitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcTBG.ResumeLayout(False)
        Me.cms_tcTBG.ResumeLayout(False)
        Me.tpConsManu.ResumeLayout(False)
        Me.tpConsManu.PerformLayout()
        CType(Me.bnConsManu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnConsManu.ResumeLayout(False)
        Me.bnConsManu.PerformLayout()
        CType(Me.VueDossierConsManuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDossiersConsManu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFiltreCM.ResumeLayout(False)
        Me.gbFiltreCM.PerformLayout()
        CType(Me.TypeDossierConsManuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpCompta.ResumeLayout(False)
        Me.scCompta.Panel1.ResumeLayout(False)
        Me.scCompta.Panel2.ResumeLayout(False)
        CType(Me.scCompta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scCompta.ResumeLayout(False)
        Me.scFiltreResultat.Panel1.ResumeLayout(False)
        Me.scFiltreResultat.Panel2.ResumeLayout(False)
        CType(Me.scFiltreResultat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scFiltreResultat.ResumeLayout(False)
        Me.gbClient.ResumeLayout(False)
        Me.gbClient.PerformLayout()
        CType(Me.VueClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbDossier.ResumeLayout(False)
        Me.gbDossier.PerformLayout()
        CType(Me.VueStatutsDossiersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VueActivitesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFacture.ResumeLayout(False)
        Me.gbFacture.PerformLayout()
        CType(Me.VueStatutsFacturesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VueTypesFacturesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPeriode.ResumeLayout(False)
        Me.gbPeriode.PerformLayout()
        Me.gbIndComptaFacture.ResumeLayout(False)
        Me.gbIndComptaFacture.PerformLayout()
        CType(Me.dgvMntFacturesDevise, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VueMatriceMntFactureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbIndComptaDossier.ResumeLayout(False)
        Me.gbIndComptaDossier.PerformLayout()
        Me.scDetail.Panel1.ResumeLayout(False)
        Me.scDetail.Panel1.PerformLayout()
        Me.scDetail.Panel2.ResumeLayout(False)
        Me.scDetail.Panel2.PerformLayout()
        CType(Me.scDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scDetail.ResumeLayout(False)
        CType(Me.dgvComptaDossiers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VueDossiersClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorDossiers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorDossiers.ResumeLayout(False)
        Me.BindingNavigatorDossiers.PerformLayout()
        CType(Me.dgvComptaFactures, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VueFacturesClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorFactures, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorFactures.ResumeLayout(False)
        Me.BindingNavigatorFactures.PerformLayout()
        Me.tpJrnCaisse.ResumeLayout(False)
        Me.scJrnCaisse.Panel1.ResumeLayout(False)
        Me.scJrnCaisse.Panel1.PerformLayout()
        Me.scJrnCaisse.Panel2.ResumeLayout(False)
        Me.scJrnCaisse.Panel2.PerformLayout()
        CType(Me.scJrnCaisse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scJrnCaisse.ResumeLayout(False)
        CType(Me.DeviseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaCaisseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.dgvJrnCaisse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CaVueCaisseJournalTransBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorJrn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorJrn.ResumeLayout(False)
        Me.BindingNavigatorJrn.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.spIndicateurs.Panel1.ResumeLayout(False)
        Me.spIndicateurs.Panel2.ResumeLayout(False)
        CType(Me.spIndicateurs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spIndicateurs.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.bgIndParametres.ResumeLayout(False)
        CType(Me.dgvIndParametres, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsEditionParametre.ResumeLayout(False)
        CType(Me.ParametresysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FactureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DossierTransportStatutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VueDossierStatutBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DossierConsManuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VuelstDossierTransitFactureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Controls.Add(Me.tcTBG)
        Me.Controls.Add(Me.GroupBox1)
        Me.ResumeLayout(False)

    End Sub


End Class
