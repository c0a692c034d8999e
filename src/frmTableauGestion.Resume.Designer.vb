Partial Class frmTableauGestion
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'peut être modifiée à l'aide du Concepteur Windows Form. 
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gbAlertesTransport.ForeColor = System.Drawing.Color.Red
        Me.gbAlertesTransport.Location = New System.Drawing.Point(3, 180)
        Me.gbAlertesTransport.Name = "gbAlertesTransport"
        Me.gbAlertesTransport.Size = New System.Drawing.Size(796, 89)
        Me.gbAlertesTransport.TabIndex = 66
        Me.gbAlertesTransport.TabStop = False
        Me.gbAlertesTransport.Text = "Alertes"
        '
        'libDTpET
        '
        Me.libDTpET.AutoSize = True
        Me.libDTpET.ForeColor = System.Drawing.Color.ForestGreen
        Me.libDTpET.Location = New System.Drawing.Point(402, 6)
        Me.libDTpET.Name = "libDTpET"
        Me.libDTpET.Size = New System.Drawing.Size(133, 13)
        Me.libDTpET.TabIndex = 7
        Me.libDTpET.Text = "Dossiers en traitement"
        '
        'libDTpNF
        '
        Me.libDTpNF.AutoSize = True
        Me.libDTpNF.ForeColor = System.Drawing.Color.ForestGreen
        Me.libDTpNF.Location = New System.Drawing.Point(54, 6)
        Me.libDTpNF.Name = "libDTpNF"
        Me.libDTpNF.Size = New System.Drawing.Size(130, 13)
        Me.libDTpNF.TabIndex = 6
        Me.libDTpNF.Text = "Dossiers non facturés"
        '
        'dgvDTpNF
        '
        Me.dgvDTpNF.AllowUserToAddRows = False
        Me.dgvDTpNF.AllowUserToDeleteRows = False
        Me.dgvDTpNF.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDTpNF.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvDTpNF.AutoGenerateColumns = False
        Me.dgvDTpNF.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDTpNF.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossierDataGridViewTextBoxColumn7, Me.LibClientDataGridViewTextBoxColumn7, Me.LibTypeDataGridViewTextBoxColumn8, Me.NumContratDataGridViewTextBoxColumn6, Me.LibStatutDataGridViewTextBoxColumn8, Me.DateReceptionDocDataGridViewTextBoxColumn5, Me.DteSysDataGridViewTextBoxColumn6, Me.DevisDataGridViewTextBoxColumn6})
        Me.dgvDTpNF.DataSource = Me.AlerteDosTransportNonFacturesBindingSource
        Me.dgvDTpNF.Location = New System.Drawing.Point(7, 20)
        Me.dgvDTpNF.Margin = New System.Windows.Forms.Padding(1)
        Me.dgvDTpNF.Name = "dgvDTpNF"
        Me.dgvDTpNF.ReadOnly = True
        Me.dgvDTpNF.RowHeadersWidth = 35
        Me.dgvDTpNF.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDTpNF.RowTemplate.Height = 16
        Me.dgvDTpNF.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvDTpNF.Size = New System.Drawing.Size(382, 64)
        Me.dgvDTpNF.TabIndex = 3
        '
        'NoDossierDataGridViewTextBoxColumn7
        '
        Me.NoDossierDataGridViewTextBoxColumn7.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn7.HeaderText = "Dossier"
        Me.NoDossierDataGridViewTextBoxColumn7.Name = "NoDossierDataGridViewTextBoxColumn7"
        Me.NoDossierDataGridViewTextBoxColumn7.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn7.Width = 70
        '
        'LibClientDataGridViewTextBoxColumn7
        '
        Me.LibClientDataGridViewTextBoxColumn7.DataPropertyName = "libClient"
        Me.LibClientDataGridViewTextBoxColumn7.HeaderText = "Client"
        Me.LibClientDataGridViewTextBoxColumn7.Name = "LibClientDataGridViewTextBoxColumn7"
        Me.LibClientDataGridViewTextBoxColumn7.ReadOnly = True
        Me.LibClientDataGridViewTextBoxColumn7.Width = 150
        '
        'LibTypeDataGridViewTextBoxColumn8
        '
        Me.LibTypeDataGridViewTextBoxColumn8.DataPropertyName = "libType"
        Me.LibTypeDataGridViewTextBoxColumn8.HeaderText = "Type"
        Me.LibTypeDataGridViewTextBoxColumn8.Name = "LibTypeDataGridViewTextBoxColumn8"
        Me.LibTypeDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'NumContratDataGridViewTextBoxColumn6
        '
        Me.NumContratDataGridViewTextBoxColumn6.DataPropertyName = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn6.HeaderText = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn6.Name = "NumContratDataGridViewTextBoxColumn6"
        Me.NumContratDataGridViewTextBoxColumn6.ReadOnly = True
        Me.NumContratDataGridViewTextBoxColumn6.Visible = False
        '
        'LibStatutDataGridViewTextBoxColumn8
        '
        Me.LibStatutDataGridViewTextBoxColumn8.DataPropertyName = "libStatut"
        Me.LibStatutDataGridViewTextBoxColumn8.HeaderText = "libStatut"
        Me.LibStatutDataGridViewTextBoxColumn8.Name = "LibStatutDataGridViewTextBoxColumn8"
        Me.LibStatutDataGridViewTextBoxColumn8.ReadOnly = True
        Me.LibStatutDataGridViewTextBoxColumn8.Visible = False
        '
        'DateReceptionDocDataGridViewTextBoxColumn5
        '
        Me.DateReceptionDocDataGridViewTextBoxColumn5.DataPropertyName = "DateReceptionDoc"
        Me.DateReceptionDocDataGridViewTextBoxColumn5.HeaderText = "DateReceptionDoc"
        Me.DateReceptionDocDataGridViewTextBoxColumn5.Name = "DateReceptionDocDataGridViewTextBoxColumn5"
        Me.DateReceptionDocDataGridViewTextBoxColumn5.ReadOnly = True
        Me.DateReceptionDocDataGridViewTextBoxColumn5.Visible = False
        '
        'DteSysDataGridViewTextBoxColumn6
        '
        Me.DteSysDataGridViewTextBoxColumn6.DataPropertyName = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn6.HeaderText = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn6.Name = "DteSysDataGridViewTextBoxColumn6"
        Me.DteSysDataGridViewTextBoxColumn6.ReadOnly = True
        Me.DteSysDataGridViewTextBoxColumn6.Visible = False
        '
        'DevisDataGridViewTextBoxColumn6
        '
        Me.DevisDataGridViewTextBoxColumn6.DataPropertyName = "Devis"
        Me.DevisDataGridViewTextBoxColumn6.HeaderText = "Devis"
        Me.DevisDataGridViewTextBoxColumn6.Name = "DevisDataGridViewTextBoxColumn6"
        Me.DevisDataGridViewTextBoxColumn6.ReadOnly = True
        Me.DevisDataGridViewTextBoxColumn6.Visible = False
        '
        'AlerteDosTransportNonFacturesBindingSource
        '
        Me.AlerteDosTransportNonFacturesBindingSource.DataMember = "AlerteDosTransportNonFactures"
        Me.AlerteDosTransportNonFacturesBindingSource.DataSource = Me.DbfentelinDataSet2
        '
        'DbfentelinDataSet2
        '
        Me.DbfentelinDataSet2.DataSetName = "dbfentelinDataSet"
        Me.DbfentelinDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dgvDTpET
        '
        Me.dgvDTpET.AllowUserToAddRows = False
        Me.dgvDTpET.AllowUserToDeleteRows = False
        Me.dgvDTpET.AllowUserToOrderColumns = True
        Me.dgvDTpET.AutoGenerateColumns = False
        Me.dgvDTpET.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDTpET.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossierDataGridViewTextBoxColumn3, Me.LibClientDataGridViewTextBoxColumn2, Me.LibTypeDataGridViewTextBoxColumn5, Me.NumContratDataGridViewTextBoxColumn2, Me.LibStatutDataGridViewTextBoxColumn4, Me.DateReceptionDocDataGridViewTextBoxColumn2, Me.DteSysDataGridViewTextBoxColumn2, Me.DevisDataGridViewTextBoxColumn2})
        Me.dgvDTpET.DataSource = Me.AlerteDosTransportStatutBindingSource
        Me.dgvDTpET.Location = New System.Drawing.Point(405, 20)
        Me.dgvDTpET.Margin = New System.Windows.Forms.Padding(1)
        Me.dgvDTpET.Name = "dgvDTpET"
        Me.dgvDTpET.ReadOnly = True
        Me.dgvDTpET.RowHeadersWidth = 35
        Me.dgvDTpET.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvDTpET.Size = New System.Drawing.Size(382, 64)
        Me.dgvDTpET.TabIndex = 1
        '
        'NoDossierDataGridViewTextBoxColumn3
        '
        Me.NoDossierDataGridViewTextBoxColumn3.DataPropertyName = "NoDossier"
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoDossierDataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle11
        Me.NoDossierDataGridViewTextBoxColumn3.HeaderText = "Dossier"
        Me.NoDossierDataGridViewTextBoxColumn3.Name = "NoDossierDataGridViewTextBoxColumn3"
        Me.NoDossierDataGridViewTextBoxColumn3.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn3.Width = 65
        '
        'LibClientDataGridViewTextBoxColumn2
        '
        Me.LibClientDataGridViewTextBoxColumn2.DataPropertyName = "libClient"
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibClientDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle5
        Me.LibClientDataGridViewTextBoxColumn2.HeaderText = "Client"
        Me.LibClientDataGridViewTextBoxColumn2.Name = "LibClientDataGridViewTextBoxColumn2"
        Me.LibClientDataGridViewTextBoxColumn2.ReadOnly = True
        Me.LibClientDataGridViewTextBoxColumn2.Width = 150
        '
        'LibTypeDataGridViewTextBoxColumn5
        '
        Me.LibTypeDataGridViewTextBoxColumn5.DataPropertyName = "libType"
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibTypeDataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle21
        Me.LibTypeDataGridViewTextBoxColumn5.HeaderText = "Type"
        Me.LibTypeDataGridViewTextBoxColumn5.Name = "LibTypeDataGridViewTextBoxColumn5"
        Me.LibTypeDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'NumContratDataGridViewTextBoxColumn2
        '
        Me.NumContratDataGridViewTextBoxColumn2.DataPropertyName = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn2.HeaderText = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn2.Name = "NumContratDataGridViewTextBoxColumn2"
        Me.NumContratDataGridViewTextBoxColumn2.ReadOnly = True
        Me.NumContratDataGridViewTextBoxColumn2.Visible = False
        '
        'LibStatutDataGridViewTextBoxColumn4
        '
        Me.LibStatutDataGridViewTextBoxColumn4.DataPropertyName = "libStatut"
        Me.LibStatutDataGridViewTextBoxColumn4.HeaderText = "libStatut"
        Me.LibStatutDataGridViewTextBoxColumn4.Name = "LibStatutDataGridViewTextBoxColumn4"
        Me.LibStatutDataGridViewTextBoxColumn4.ReadOnly = True
        Me.LibStatutDataGridViewTextBoxColumn4.Visible = False
        '
        'DateReceptionDocDataGridViewTextBoxColumn2
        '
        Me.DateReceptionDocDataGridViewTextBoxColumn2.DataPropertyName = "DateReceptionDoc"
        Me.DateReceptionDocDataGridViewTextBoxColumn2.HeaderText = "DateReceptionDoc"
        Me.DateReceptionDocDataGridViewTextBoxColumn2.Name = "DateReceptionDocDataGridViewTextBoxColumn2"
        Me.DateReceptionDocDataGridViewTextBoxColumn2.ReadOnly = True
        Me.DateReceptionDocDataGridViewTextBoxColumn2.Visible = False
        '
        'DteSysDataGridViewTextBoxColumn2
        '
        Me.DteSysDataGridViewTextBoxColumn2.DataPropertyName = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn2.HeaderText = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn2.Name = "DteSysDataGridViewTextBoxColumn2"
        Me.DteSysDataGridViewTextBoxColumn2.ReadOnly = True
        Me.DteSysDataGridViewTextBoxColumn2.Visible = False
        '
        'DevisDataGridViewTextBoxColumn2
        '
        Me.DevisDataGridViewTextBoxColumn2.DataPropertyName = "Devis"
        Me.DevisDataGridViewTextBoxColumn2.HeaderText = "Devis"
        Me.DevisDataGridViewTextBoxColumn2.Name = "DevisDataGridViewTextBoxColumn2"
        Me.DevisDataGridViewTextBoxColumn2.ReadOnly = True
        Me.DevisDataGridViewTextBoxColumn2.Visible = False
        '
        'AlerteDosTransportStatutBindingSource
        '
        Me.AlerteDosTransportStatutBindingSource.DataMember = "AlerteDosTransportStatut"
        Me.AlerteDosTransportStatutBindingSource.DataSource = Me.DbfentelinDataSetBindingSource
        '
        'cbMoisResumeT
        '
        Me.cbMoisResumeT.DataSource = Me.TblMoisBindingSource
        Me.cbMoisResumeT.DisplayMember = "libMois"
        Me.cbMoisResumeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMoisResumeT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMoisResumeT.FormattingEnabled = True
        Me.cbMoisResumeT.Location = New System.Drawing.Point(638, 13)
        Me.cbMoisResumeT.Name = "cbMoisResumeT"
        Me.cbMoisResumeT.Size = New System.Drawing.Size(105, 21)
        Me.cbMoisResumeT.TabIndex = 63
        Me.cbMoisResumeT.ValueMember = "idMois"
        '
        'cbAnneeResumeT
        '
        Me.cbAnneeResumeT.DataSource = Me.DossierDeboursAnneesBindingSource
        Me.cbAnneeResumeT.DisplayMember = "Annee"
        Me.cbAnneeResumeT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAnneeResumeT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAnneeResumeT.FormattingEnabled = True
        Me.cbAnneeResumeT.Location = New System.Drawing.Point(463, 13)
        Me.cbAnneeResumeT.Name = "cbAnneeResumeT"
        Me.cbAnneeResumeT.Size = New System.Drawing.Size(60, 21)
        Me.cbAnneeResumeT.TabIndex = 62
        Me.cbAnneeResumeT.ValueMember = "Annee"
        '
        'FiltreMoisResumeT
        '
        Me.FiltreMoisResumeT.AutoSize = True
        Me.FiltreMoisResumeT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreMoisResumeT.Location = New System.Drawing.Point(580, 15)
        Me.FiltreMoisResumeT.Name = "FiltreMoisResumeT"
        Me.FiltreMoisResumeT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreMoisResumeT.Size = New System.Drawing.Size(52, 17)
        Me.FiltreMoisResumeT.TabIndex = 61
        Me.FiltreMoisResumeT.Text = "Mois"
        Me.FiltreMoisResumeT.UseVisualStyleBackColor = True
        '
        'FiltreAnneeResumeT
        '
        Me.FiltreAnneeResumeT.AutoSize = True
        Me.FiltreAnneeResumeT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreAnneeResumeT.Location = New System.Drawing.Point(395, 15)
        Me.FiltreAnneeResumeT.Name = "FiltreAnneeResumeT"
        Me.FiltreAnneeResumeT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreAnneeResumeT.Size = New System.Drawing.Size(62, 17)
        Me.FiltreAnneeResumeT.TabIndex = 60
        Me.FiltreAnneeResumeT.Text = "Année"
        Me.FiltreAnneeResumeT.UseVisualStyleBackColor = True
        '
        'gbFactTransport
        '
        Me.gbFactTransport.Controls.Add(Me.dgvFactTransport)
        Me.gbFactTransport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFactTransport.Location = New System.Drawing.Point(572, 42)
        Me.gbFactTransport.Name = "gbFactTransport"
        Me.gbFactTransport.Size = New System.Drawing.Size(224, 156)
        Me.gbFactTransport.TabIndex = 55
        Me.gbFactTransport.TabStop = False
        Me.gbFactTransport.Text = "Factures"
        '
        'dgvFactTransport
        '
        Me.dgvFactTransport.AllowUserToAddRows = False
        Me.dgvFactTransport.AllowUserToDeleteRows = False
        Me.dgvFactTransport.AllowUserToOrderColumns = True
        Me.dgvFactTransport.AutoGenerateColumns = False
        Me.dgvFactTransport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFactTransport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TypeDataGridViewTextBoxColumn3, Me.NombreDataGridViewTextBoxColumn6})
        Me.dgvFactTransport.DataSource = Me.FactTransportTypeBindingSource
        Me.dgvFactTransport.Location = New System.Drawing.Point(7, 19)
        Me.dgvFactTransport.Name = "dgvFactTransport"
        Me.dgvFactTransport.ReadOnly = True
        Me.dgvFactTransport.Size = New System.Drawing.Size(211, 130)
        Me.dgvFactTransport.TabIndex = 0
        '
        'TypeDataGridViewTextBoxColumn3
        '
        Me.TypeDataGridViewTextBoxColumn3.DataPropertyName = "Type"
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeDataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle6
        Me.TypeDataGridViewTextBoxColumn3.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn3.Name = "TypeDataGridViewTextBoxColumn3"
        Me.TypeDataGridViewTextBoxColumn3.ReadOnly = True
        Me.TypeDataGridViewTextBoxColumn3.Width = 90
        '
        'NombreDataGridViewTextBoxColumn6
        '
        Me.NombreDataGridViewTextBoxColumn6.DataPropertyName = "Nombre"
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.NombreDataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle8
        Me.NombreDataGridViewTextBoxColumn6.HeaderText = "Nombre"
        Me.NombreDataGridViewTextBoxColumn6.Name = "NombreDataGridViewTextBoxColumn6"
        Me.NombreDataGridViewTextBoxColumn6.ReadOnly = True
        Me.NombreDataGridViewTextBoxColumn6.Width = 60
        '
        'cbTypeTransport
        '
        Me.cbTypeTransport.DataSource = Me.TypeDossierTransportBindingSource
        Me.cbTypeTransport.DisplayMember = "libType"
        Me.cbTypeTransport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTypeTransport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTypeTransport.FormattingEnabled = True
        Me.cbTypeTransport.Location = New System.Drawing.Point(184, 13)
        Me.cbTypeTransport.Name = "cbTypeTransport"
        Me.cbTypeTransport.Size = New System.Drawing.Size(181, 21)
        Me.cbTypeTransport.TabIndex = 54
        Me.cbTypeTransport.ValueMember = "idType"
        '
        'FiltreTypeResumeT
        '
        Me.FiltreTypeResumeT.AutoSize = True
        Me.FiltreTypeResumeT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreTypeResumeT.Location = New System.Drawing.Point(124, 15)
        Me.FiltreTypeResumeT.Name = "FiltreTypeResumeT"
        Me.FiltreTypeResumeT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreTypeResumeT.Size = New System.Drawing.Size(54, 17)
        Me.FiltreTypeResumeT.TabIndex = 53
        Me.FiltreTypeResumeT.Text = "Type"
        Me.FiltreTypeResumeT.UseVisualStyleBackColor = True
        '
        'dgvTransportTypeStatut
        '
        Me.dgvTransportTypeStatut.AllowUserToAddRows = False
        Me.dgvTransportTypeStatut.AllowUserToDeleteRows = False
        Me.dgvTransportTypeStatut.AllowUserToOrderColumns = True
        Me.dgvTransportTypeStatut.AutoGenerateColumns = False
        Me.dgvTransportTypeStatut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTransportTypeStatut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdTypeDataGridViewTextBoxColumn1, Me.LibTypeDataGridViewTextBoxColumn1, Me.LibStatutDataGridViewTextBoxColumn, Me.idStatut, Me.NombreDataGridViewTextBoxColumn1})
        Me.dgvTransportTypeStatut.ContextMenuStrip = Me.cmDossiersTransport ' Mono shows the grid's menu on a right-click, never a column's
        Me.dgvTransportTypeStatut.DataSource = Me.VuematricedossiertransportBindingSource
        Me.dgvTransportTypeStatut.Location = New System.Drawing.Point(252, 42)
        Me.dgvTransportTypeStatut.Name = "dgvTransportTypeStatut"
        Me.dgvTransportTypeStatut.ReadOnly = True
        Me.dgvTransportTypeStatut.Size = New System.Drawing.Size(312, 150)
        Me.dgvTransportTypeStatut.TabIndex = 2
        '
        'IdTypeDataGridViewTextBoxColumn1
        '
        Me.IdTypeDataGridViewTextBoxColumn1.DataPropertyName = "idType"
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdTypeDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle24
        Me.IdTypeDataGridViewTextBoxColumn1.HeaderText = "idType"
        Me.IdTypeDataGridViewTextBoxColumn1.Name = "IdTypeDataGridViewTextBoxColumn1"
        Me.IdTypeDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IdTypeDataGridViewTextBoxColumn1.Visible = False
        Me.IdTypeDataGridViewTextBoxColumn1.Width = 5
        '
        'LibTypeDataGridViewTextBoxColumn1
        '
        Me.LibTypeDataGridViewTextBoxColumn1.ContextMenuStrip = Me.cmDossiersTransport
        Me.LibTypeDataGridViewTextBoxColumn1.DataPropertyName = "libType"
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibTypeDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle19
        Me.LibTypeDataGridViewTextBoxColumn1.HeaderText = "Type"
        Me.LibTypeDataGridViewTextBoxColumn1.Name = "LibTypeDataGridViewTextBoxColumn1"
        Me.LibTypeDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'cmDossiersTransport
        '
        Me.cmDossiersTransport.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AfficherLesDossiersToolStripMenuItem1})
        Me.cmDossiersTransport.Name = "cmsDossiersTransit"
        Me.cmDossiersTransport.Size = New System.Drawing.Size(179, 26)
        '
        'AfficherLesDossiersToolStripMenuItem1
        '
        Me.AfficherLesDossiersToolStripMenuItem1.Name = "AfficherLesDossiersToolStripMenuItem1"
        Me.AfficherLesDossiersToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.AfficherLesDossiersToolStripMenuItem1.Text = "Afficher les dossiers"
        '
        'LibStatutDataGridViewTextBoxColumn
        '
        Me.LibStatutDataGridViewTextBoxColumn.ContextMenuStrip = Me.cmDossiersTransport
        Me.LibStatutDataGridViewTextBoxColumn.DataPropertyName = "libStatut"
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibStatutDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.LibStatutDataGridViewTextBoxColumn.HeaderText = "Statut"
        Me.LibStatutDataGridViewTextBoxColumn.Name = "LibStatutDataGridViewTextBoxColumn"
        Me.LibStatutDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibStatutDataGridViewTextBoxColumn.Width = 80
        '
        'idStatut
        '
        Me.idStatut.DataPropertyName = "idStatut"
        Me.idStatut.HeaderText = "idStatut"
        Me.idStatut.Name = "idStatut"
        Me.idStatut.ReadOnly = True
        Me.idStatut.Visible = False
        '
        'NombreDataGridViewTextBoxColumn1
        '
        Me.NombreDataGridViewTextBoxColumn1.DataPropertyName = "Nombre"
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = "0"
        Me.NombreDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle9
        Me.NombreDataGridViewTextBoxColumn1.HeaderText = "Nombre"
        Me.NombreDataGridViewTextBoxColumn1.Name = "NombreDataGridViewTextBoxColumn1"
        Me.NombreDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NombreDataGridViewTextBoxColumn1.Width = 60
        '
        'dgvTransportType
        '
        Me.dgvTransportType.AllowUserToAddRows = False
        Me.dgvTransportType.AllowUserToDeleteRows = False
        Me.dgvTransportType.AllowUserToOrderColumns = True
        Me.dgvTransportType.AutoGenerateColumns = False
        Me.dgvTransportType.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTransportType.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.TypeDataGridViewTextBoxColumn, Me.NombreDataGridViewTextBoxColumn2})
        Me.dgvTransportType.ContextMenuStrip = Me.cmDossiersTransport ' Mono shows the grid's menu on a right-click, never a column's
        Me.dgvTransportType.DataSource = Me.MatriceDossierTransportParTypeBindingSource
        Me.dgvTransportType.Location = New System.Drawing.Point(6, 42)
        Me.dgvTransportType.Name = "dgvTransportType"
        Me.dgvTransportType.ReadOnly = True
        Me.dgvTransportType.Size = New System.Drawing.Size(240, 150)
        Me.dgvTransportType.TabIndex = 0
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "idType"
        Me.DataGridViewTextBoxColumn6.HeaderText = "idType"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.ContextMenuStrip = Me.cmDossiersTransport
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TypeDataGridViewTextBoxColumn.Width = 110
        '
        'NombreDataGridViewTextBoxColumn2
        '
        Me.NombreDataGridViewTextBoxColumn2.DataPropertyName = "Nombre"
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.Format = "N0"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.NombreDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle23
        Me.NombreDataGridViewTextBoxColumn2.HeaderText = "Nombre"
        Me.NombreDataGridViewTextBoxColumn2.Name = "NombreDataGridViewTextBoxColumn2"
        Me.NombreDataGridViewTextBoxColumn2.ReadOnly = True
        Me.NombreDataGridViewTextBoxColumn2.Width = 75
        '
        'gbTransit
        '
        Me.gbTransit.Controls.Add(Me.gbAlertesTransit)
        Me.gbTransit.Controls.Add(Me.gbFactTransit)
        Me.gbTransit.Controls.Add(Me.cbTypeTransitResume)
        Me.gbTransit.Controls.Add(Me.FiltreTypeTransitResume)
        Me.gbTransit.Controls.Add(Me.cbMoisResume)
        Me.gbTransit.Controls.Add(Me.cbAnneeResume)
        Me.gbTransit.Controls.Add(Me.FiltreMoisResume)
        Me.gbTransit.Controls.Add(Me.FiltreAnneeResume)
        Me.gbTransit.Controls.Add(Me.dgvTransitTypeStatut)
        Me.gbTransit.Controls.Add(Me.dgvTransitType)
        Me.gbTransit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTransit.Location = New System.Drawing.Point(8, 6)
        Me.gbTransit.Name = "gbTransit"
        Me.gbTransit.Size = New System.Drawing.Size(802, 298)
        Me.gbTransit.TabIndex = 0
        Me.gbTransit.TabStop = False
        Me.gbTransit.Text = "Dossiers Transit"
        '
        'gbAlertesTransit
        '
        Me.gbAlertesTransit.BackColor = System.Drawing.SystemColors.Info
        Me.gbAlertesTransit.Controls.Add(Me.libDTET)
        Me.gbAlertesTransit.Controls.Add(Me.libDTNF)
        Me.gbAlertesTransit.Controls.Add(Me.dgvDTET)
        Me.gbAlertesTransit.Controls.Add(Me.dgvDTNF)
        Me.gbAlertesTransit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbAlertesTransit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAlertesTransit.ForeColor = System.Drawing.Color.Red
        Me.gbAlertesTransit.Location = New System.Drawing.Point(3, 206)
        Me.gbAlertesTransit.Name = "gbAlertesTransit"
        Me.gbAlertesTransit.Size = New System.Drawing.Size(796, 89)
        Me.gbAlertesTransit.TabIndex = 65
        Me.gbAlertesTransit.TabStop = False
        Me.gbAlertesTransit.Text = "Alertes"
        '
        'libDTET
        '
        Me.libDTET.AutoSize = True
        Me.libDTET.ForeColor = System.Drawing.Color.ForestGreen
        Me.libDTET.Location = New System.Drawing.Point(402, 6)
        Me.libDTET.Name = "libDTET"
        Me.libDTET.Size = New System.Drawing.Size(133, 13)
        Me.libDTET.TabIndex = 6
        Me.libDTET.Text = "Dossiers en traitement"
        '
        'libDTNF
        '
        Me.libDTNF.AutoSize = True
        Me.libDTNF.ForeColor = System.Drawing.Color.ForestGreen
        Me.libDTNF.Location = New System.Drawing.Point(54, 6)
        Me.libDTNF.Name = "libDTNF"
        Me.libDTNF.Size = New System.Drawing.Size(130, 13)
        Me.libDTNF.TabIndex = 5
        Me.libDTNF.Text = "Dossiers non facturés"
        '
        'dgvDTET
        '
        Me.dgvDTET.AllowUserToAddRows = False
        Me.dgvDTET.AllowUserToDeleteRows = False
        Me.dgvDTET.AllowUserToOrderColumns = True
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDTET.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvDTET.AutoGenerateColumns = False
        Me.dgvDTET.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDTET.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossierDataGridViewTextBoxColumn2, Me.LibClientDataGridViewTextBoxColumn1, Me.LibTypeDataGridViewTextBoxColumn4, Me.NumContratDataGridViewTextBoxColumn1, Me.LibStatutDataGridViewTextBoxColumn3, Me.DateReceptionDocDataGridViewTextBoxColumn1, Me.DteSysDataGridViewTextBoxColumn1, Me.DevisDataGridViewTextBoxColumn1})
        Me.dgvDTET.DataSource = Me.AlerteDosTransitStatutBindingSource
        Me.dgvDTET.Location = New System.Drawing.Point(405, 19)
        Me.dgvDTET.Margin = New System.Windows.Forms.Padding(1)
        Me.dgvDTET.Name = "dgvDTET"
        Me.dgvDTET.ReadOnly = True
        Me.dgvDTET.RowHeadersWidth = 35
        Me.dgvDTET.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDTET.RowTemplate.Height = 16
        Me.dgvDTET.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvDTET.Size = New System.Drawing.Size(382, 64)
        Me.dgvDTET.TabIndex = 3
        '
        'NoDossierDataGridViewTextBoxColumn2
        '
        Me.NoDossierDataGridViewTextBoxColumn2.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn2.HeaderText = "Dossier"
        Me.NoDossierDataGridViewTextBoxColumn2.Name = "NoDossierDataGridViewTextBoxColumn2"
        Me.NoDossierDataGridViewTextBoxColumn2.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn2.Width = 65
        '
        'LibClientDataGridViewTextBoxColumn1
        '
        Me.LibClientDataGridViewTextBoxColumn1.DataPropertyName = "libClient"
        Me.LibClientDataGridViewTextBoxColumn1.HeaderText = "Client"
        Me.LibClientDataGridViewTextBoxColumn1.Name = "LibClientDataGridViewTextBoxColumn1"
        Me.LibClientDataGridViewTextBoxColumn1.ReadOnly = True
        Me.LibClientDataGridViewTextBoxColumn1.Width = 150
        '
        'LibTypeDataGridViewTextBoxColumn4
        '
        Me.LibTypeDataGridViewTextBoxColumn4.DataPropertyName = "libType"
        Me.LibTypeDataGridViewTextBoxColumn4.HeaderText = "Type"
        Me.LibTypeDataGridViewTextBoxColumn4.Name = "LibTypeDataGridViewTextBoxColumn4"
        Me.LibTypeDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'NumContratDataGridViewTextBoxColumn1
        '
        Me.NumContratDataGridViewTextBoxColumn1.DataPropertyName = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn1.HeaderText = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn1.Name = "NumContratDataGridViewTextBoxColumn1"
        Me.NumContratDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NumContratDataGridViewTextBoxColumn1.Visible = False
        '
        'LibStatutDataGridViewTextBoxColumn3
        '
        Me.LibStatutDataGridViewTextBoxColumn3.DataPropertyName = "libStatut"
        Me.LibStatutDataGridViewTextBoxColumn3.HeaderText = "libStatut"
        Me.LibStatutDataGridViewTextBoxColumn3.Name = "LibStatutDataGridViewTextBoxColumn3"
        Me.LibStatutDataGridViewTextBoxColumn3.ReadOnly = True
        Me.LibStatutDataGridViewTextBoxColumn3.Visible = False
        '
        'DateReceptionDocDataGridViewTextBoxColumn1
        '
        Me.DateReceptionDocDataGridViewTextBoxColumn1.DataPropertyName = "DateReceptionDoc"
        Me.DateReceptionDocDataGridViewTextBoxColumn1.HeaderText = "DateReceptionDoc"
        Me.DateReceptionDocDataGridViewTextBoxColumn1.Name = "DateReceptionDocDataGridViewTextBoxColumn1"
        Me.DateReceptionDocDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DateReceptionDocDataGridViewTextBoxColumn1.Visible = False
        '
        'DteSysDataGridViewTextBoxColumn1
        '
        Me.DteSysDataGridViewTextBoxColumn1.DataPropertyName = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn1.HeaderText = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn1.Name = "DteSysDataGridViewTextBoxColumn1"
        Me.DteSysDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DteSysDataGridViewTextBoxColumn1.Visible = False
        '
        'DevisDataGridViewTextBoxColumn1
        '
        Me.DevisDataGridViewTextBoxColumn1.DataPropertyName = "Devis"
        Me.DevisDataGridViewTextBoxColumn1.HeaderText = "Devis"
        Me.DevisDataGridViewTextBoxColumn1.Name = "DevisDataGridViewTextBoxColumn1"
        Me.DevisDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DevisDataGridViewTextBoxColumn1.Visible = False
        '
        'AlerteDosTransitStatutBindingSource
        '
        Me.AlerteDosTransitStatutBindingSource.DataMember = "AlerteDosTransitStatut"
        Me.AlerteDosTransitStatutBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'dgvDTNF
        '
        Me.dgvDTNF.AllowUserToAddRows = False
        Me.dgvDTNF.AllowUserToDeleteRows = False
        Me.dgvDTNF.AllowUserToOrderColumns = True
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDTNF.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.dgvDTNF.AutoGenerateColumns = False
        Me.dgvDTNF.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDTNF.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossierDataGridViewTextBoxColumn1, Me.LibClientDataGridViewTextBoxColumn, Me.LibTypeDataGridViewTextBoxColumn3, Me.NumContratDataGridViewTextBoxColumn, Me.LibStatutDataGridViewTextBoxColumn2, Me.DateReceptionDocDataGridViewTextBoxColumn, Me.DteSysDataGridViewTextBoxColumn, Me.DevisDataGridViewTextBoxColumn})
        Me.dgvDTNF.DataSource = Me.AlerteDosTransitNonFacturesBindingSource
        Me.dgvDTNF.Location = New System.Drawing.Point(7, 19)
        Me.dgvDTNF.Margin = New System.Windows.Forms.Padding(1)
        Me.dgvDTNF.Name = "dgvDTNF"
        Me.dgvDTNF.ReadOnly = True
        Me.dgvDTNF.RowHeadersWidth = 35
        Me.dgvDTNF.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDTNF.RowTemplate.Height = 16
        Me.dgvDTNF.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvDTNF.Size = New System.Drawing.Size(382, 64)
        Me.dgvDTNF.TabIndex = 0
        '
        'NoDossierDataGridViewTextBoxColumn1
        '
        Me.NoDossierDataGridViewTextBoxColumn1.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn1.HeaderText = "Dossier"
        Me.NoDossierDataGridViewTextBoxColumn1.Name = "NoDossierDataGridViewTextBoxColumn1"
        Me.NoDossierDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn1.Width = 70
        '
        'LibClientDataGridViewTextBoxColumn
        '
        Me.LibClientDataGridViewTextBoxColumn.DataPropertyName = "libClient"
        Me.LibClientDataGridViewTextBoxColumn.HeaderText = "Client"
        Me.LibClientDataGridViewTextBoxColumn.Name = "LibClientDataGridViewTextBoxColumn"
        Me.LibClientDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibClientDataGridViewTextBoxColumn.Width = 150
        '
        'LibTypeDataGridViewTextBoxColumn3
        '
        Me.LibTypeDataGridViewTextBoxColumn3.DataPropertyName = "libType"
        Me.LibTypeDataGridViewTextBoxColumn3.HeaderText = "Type"
        Me.LibTypeDataGridViewTextBoxColumn3.Name = "LibTypeDataGridViewTextBoxColumn3"
        Me.LibTypeDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'NumContratDataGridViewTextBoxColumn
        '
        Me.NumContratDataGridViewTextBoxColumn.DataPropertyName = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn.HeaderText = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn.Name = "NumContratDataGridViewTextBoxColumn"
        Me.NumContratDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumContratDataGridViewTextBoxColumn.Visible = False
        '
        'LibStatutDataGridViewTextBoxColumn2
        '
        Me.LibStatutDataGridViewTextBoxColumn2.DataPropertyName = "libStatut"
        Me.LibStatutDataGridViewTextBoxColumn2.HeaderText = "libStatut"
        Me.LibStatutDataGridViewTextBoxColumn2.Name = "LibStatutDataGridViewTextBoxColumn2"
        Me.LibStatutDataGridViewTextBoxColumn2.ReadOnly = True
        Me.LibStatutDataGridViewTextBoxColumn2.Visible = False
        '
        'DateReceptionDocDataGridViewTextBoxColumn
        '
        Me.DateReceptionDocDataGridViewTextBoxColumn.DataPropertyName = "DateReceptionDoc"
        Me.DateReceptionDocDataGridViewTextBoxColumn.HeaderText = "DateReceptionDoc"
        Me.DateReceptionDocDataGridViewTextBoxColumn.Name = "DateReceptionDocDataGridViewTextBoxColumn"
        Me.DateReceptionDocDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateReceptionDocDataGridViewTextBoxColumn.Visible = False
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
        Me.DevisDataGridViewTextBoxColumn.Visible = False
        '
        'AlerteDosTransitNonFacturesBindingSource
        '
        Me.AlerteDosTransitNonFacturesBindingSource.DataMember = "AlerteDosTransitNonFactures"
        Me.AlerteDosTransitNonFacturesBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'gbFactTransit
        '
        Me.gbFactTransit.Controls.Add(Me.dgvFactTransit)
        Me.gbFactTransit.Location = New System.Drawing.Point(572, 49)
        Me.gbFactTransit.Name = "gbFactTransit"
        Me.gbFactTransit.Size = New System.Drawing.Size(224, 157)
        Me.gbFactTransit.TabIndex = 62
        Me.gbFactTransit.TabStop = False
        Me.gbFactTransit.Text = "Factures"
        '
        'dgvFactTransit
        '
        Me.dgvFactTransit.AllowUserToAddRows = False
        Me.dgvFactTransit.AllowUserToDeleteRows = False
        Me.dgvFactTransit.AllowUserToOrderColumns = True
        Me.dgvFactTransit.AutoGenerateColumns = False
        Me.dgvFactTransit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFactTransit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TypeDataGridViewTextBoxColumn2, Me.NombreDataGridViewTextBoxColumn5})
        Me.dgvFactTransit.DataSource = Me.FactTransitTypeBindingSource1
        Me.dgvFactTransit.Location = New System.Drawing.Point(7, 19)
        Me.dgvFactTransit.Name = "dgvFactTransit"
        Me.dgvFactTransit.Size = New System.Drawing.Size(211, 131)
        Me.dgvFactTransit.TabIndex = 0
        '
        'TypeDataGridViewTextBoxColumn2
        '
        Me.TypeDataGridViewTextBoxColumn2.DataPropertyName = "Type"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle3
        Me.TypeDataGridViewTextBoxColumn2.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn2.Name = "TypeDataGridViewTextBoxColumn2"
        Me.TypeDataGridViewTextBoxColumn2.ReadOnly = True
        Me.TypeDataGridViewTextBoxColumn2.Width = 90
        '
        'NombreDataGridViewTextBoxColumn5
        '
        Me.NombreDataGridViewTextBoxColumn5.DataPropertyName = "Nombre"
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.Format = "N0"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.NombreDataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle18
        Me.NombreDataGridViewTextBoxColumn5.HeaderText = "Nombre"
        Me.NombreDataGridViewTextBoxColumn5.Name = "NombreDataGridViewTextBoxColumn5"
        Me.NombreDataGridViewTextBoxColumn5.ReadOnly = True
        Me.NombreDataGridViewTextBoxColumn5.Width = 60
        '
        'cbTypeTransitResume
        '
        Me.cbTypeTransitResume.DataSource = Me.TypeDossierTransitBindingSource
        Me.cbTypeTransitResume.DisplayMember = "libType"
        Me.cbTypeTransitResume.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTypeTransitResume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTypeTransitResume.FormattingEnabled = True
        Me.cbTypeTransitResume.Location = New System.Drawing.Point(112, 12)
        Me.cbTypeTransitResume.Name = "cbTypeTransitResume"
        Me.cbTypeTransitResume.Size = New System.Drawing.Size(164, 21)
        Me.cbTypeTransitResume.TabIndex = 61
        Me.cbTypeTransitResume.ValueMember = "idType"
        '
        'FiltreTypeTransitResume
        '
        Me.FiltreTypeTransitResume.AutoSize = True
        Me.FiltreTypeTransitResume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreTypeTransitResume.Location = New System.Drawing.Point(52, 14)
        Me.FiltreTypeTransitResume.Name = "FiltreTypeTransitResume"
        Me.FiltreTypeTransitResume.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreTypeTransitResume.Size = New System.Drawing.Size(54, 17)
        Me.FiltreTypeTransitResume.TabIndex = 60
        Me.FiltreTypeTransitResume.Text = "Type"
        Me.FiltreTypeTransitResume.UseVisualStyleBackColor = True
        '
        'cbMoisResume
        '
        Me.cbMoisResume.DataSource = Me.TblMoisBindingSource
        Me.cbMoisResume.DisplayMember = "libMois"
        Me.cbMoisResume.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMoisResume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMoisResume.FormattingEnabled = True
        Me.cbMoisResume.Location = New System.Drawing.Point(497, 12)
        Me.cbMoisResume.Name = "cbMoisResume"
        Me.cbMoisResume.Size = New System.Drawing.Size(105, 21)
        Me.cbMoisResume.TabIndex = 59
        Me.cbMoisResume.ValueMember = "idMois"
        '
        'cbAnneeResume
        '
        Me.cbAnneeResume.DataSource = Me.DossierDeboursAnneesBindingSource
        Me.cbAnneeResume.DisplayMember = "Annee"
        Me.cbAnneeResume.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAnneeResume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAnneeResume.FormattingEnabled = True
        Me.cbAnneeResume.Location = New System.Drawing.Point(371, 12)
        Me.cbAnneeResume.Name = "cbAnneeResume"
        Me.cbAnneeResume.Size = New System.Drawing.Size(60, 21)
        Me.cbAnneeResume.TabIndex = 58
        Me.cbAnneeResume.ValueMember = "Annee"
        '
        'FiltreMoisResume
        '
        Me.FiltreMoisResume.AutoSize = True
        Me.FiltreMoisResume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreMoisResume.Location = New System.Drawing.Point(439, 14)
        Me.FiltreMoisResume.Name = "FiltreMoisResume"
        Me.FiltreMoisResume.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreMoisResume.Size = New System.Drawing.Size(52, 17)
        Me.FiltreMoisResume.TabIndex = 57
        Me.FiltreMoisResume.Text = "Mois"
        Me.FiltreMoisResume.UseVisualStyleBackColor = True
        '
        'FiltreAnneeResume
        '
        Me.FiltreAnneeResume.AutoSize = True
        Me.FiltreAnneeResume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreAnneeResume.Location = New System.Drawing.Point(303, 14)
        Me.FiltreAnneeResume.Name = "FiltreAnneeResume"
        Me.FiltreAnneeResume.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreAnneeResume.Size = New System.Drawing.Size(62, 17)
        Me.FiltreAnneeResume.TabIndex = 56
        Me.FiltreAnneeResume.Text = "Année"
        Me.FiltreAnneeResume.UseVisualStyleBackColor = True
        '
        'dgvTransitTypeStatut
        '
        Me.dgvTransitTypeStatut.AllowUserToAddRows = False
        Me.dgvTransitTypeStatut.AllowUserToDeleteRows = False
        Me.dgvTransitTypeStatut.AllowUserToOrderColumns = True
        Me.dgvTransitTypeStatut.AutoGenerateColumns = False
        Me.dgvTransitTypeStatut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTransitTypeStatut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdTypeDataGridViewTextBoxColumn2, Me.LibTypeDataGridViewTextBoxColumn2, Me.LibStatutDataGridViewTextBoxColumn1, Me.idStatutDossier, Me.NombreDataGridViewTextBoxColumn4})
        Me.dgvTransitTypeStatut.ContextMenuStrip = Me.cmsDossiersTransit ' Mono shows the grid's menu on a right-click, never a column's
        Me.dgvTransitTypeStatut.DataSource = Me.MatriceDossierTransitBindingSource
        Me.dgvTransitTypeStatut.Location = New System.Drawing.Point(252, 49)
        Me.dgvTransitTypeStatut.Name = "dgvTransitTypeStatut"
        Me.dgvTransitTypeStatut.ReadOnly = True
        Me.dgvTransitTypeStatut.Size = New System.Drawing.Size(311, 150)
        Me.dgvTransitTypeStatut.TabIndex = 1
        '
        'IdTypeDataGridViewTextBoxColumn2
        '
        Me.IdTypeDataGridViewTextBoxColumn2.DataPropertyName = "idType"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdTypeDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.IdTypeDataGridViewTextBoxColumn2.HeaderText = "idType"
        Me.IdTypeDataGridViewTextBoxColumn2.Name = "IdTypeDataGridViewTextBoxColumn2"
        Me.IdTypeDataGridViewTextBoxColumn2.ReadOnly = True
        Me.IdTypeDataGridViewTextBoxColumn2.Visible = False
        '
        'LibTypeDataGridViewTextBoxColumn2
        '
        Me.LibTypeDataGridViewTextBoxColumn2.ContextMenuStrip = Me.cmsDossiersTransit
        Me.LibTypeDataGridViewTextBoxColumn2.DataPropertyName = "libType"
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibTypeDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle15
        Me.LibTypeDataGridViewTextBoxColumn2.HeaderText = "Type"
        Me.LibTypeDataGridViewTextBoxColumn2.Name = "LibTypeDataGridViewTextBoxColumn2"
        Me.LibTypeDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'LibStatutDataGridViewTextBoxColumn1
        '
        Me.LibStatutDataGridViewTextBoxColumn1.ContextMenuStrip = Me.cmsDossiersTransit
        Me.LibStatutDataGridViewTextBoxColumn1.DataPropertyName = "libStatut"
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibStatutDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle14
        Me.LibStatutDataGridViewTextBoxColumn1.HeaderText = "Statut"
        Me.LibStatutDataGridViewTextBoxColumn1.Name = "LibStatutDataGridViewTextBoxColumn1"
        Me.LibStatutDataGridViewTextBoxColumn1.ReadOnly = True
        Me.LibStatutDataGridViewTextBoxColumn1.Width = 80
        '
        'idStatutDossier
        '
        Me.idStatutDossier.DataPropertyName = "idStatutDossier"
        Me.idStatutDossier.HeaderText = "idStatutDossier"
        Me.idStatutDossier.Name = "idStatutDossier"
        Me.idStatutDossier.ReadOnly = True
        Me.idStatutDossier.Visible = False
        '
        'NombreDataGridViewTextBoxColumn4
        '
        Me.NombreDataGridViewTextBoxColumn4.ContextMenuStrip = Me.cmsDossiersTransit
        Me.NombreDataGridViewTextBoxColumn4.DataPropertyName = "Nombre"
        DataGridViewCellStyle13.Format = "N0"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.NombreDataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle13
        Me.NombreDataGridViewTextBoxColumn4.HeaderText = "Nombre"
        Me.NombreDataGridViewTextBoxColumn4.Name = "NombreDataGridViewTextBoxColumn4"
        Me.NombreDataGridViewTextBoxColumn4.ReadOnly = True
        Me.NombreDataGridViewTextBoxColumn4.Width = 60
        '
        'dgvTransitType
        '
        Me.dgvTransitType.AllowUserToAddRows = False
        Me.dgvTransitType.AllowUserToDeleteRows = False
        Me.dgvTransitType.AllowUserToOrderColumns = True
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvTransitType.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.dgvTransitType.AutoGenerateColumns = False
        Me.dgvTransitType.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvTransitType.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvTransitType.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTransitType.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.idType, Me.TypeDataGridViewTextBoxColumn1, Me.NombreDataGridViewTextBoxColumn3})
        Me.dgvTransitType.ContextMenuStrip = Me.cmsDossiersTransit ' Mono shows the grid's menu on a right-click, never a column's
        Me.dgvTransitType.DataSource = Me.MatriceDossierTransitParTypeBindingSource
        Me.dgvTransitType.Location = New System.Drawing.Point(6, 49)
        Me.dgvTransitType.Name = "dgvTransitType"
        Me.dgvTransitType.ReadOnly = True
        Me.dgvTransitType.Size = New System.Drawing.Size(240, 150)
        Me.dgvTransitType.TabIndex = 0
        '
        'idType
        '
        Me.idType.DataPropertyName = "idType"
        Me.idType.HeaderText = "idType"
        Me.idType.Name = "idType"
        Me.idType.ReadOnly = True
        Me.idType.Visible = False
        Me.idType.Width = 70
        '
        'TypeDataGridViewTextBoxColumn1
        '
        Me.TypeDataGridViewTextBoxColumn1.ContextMenuStrip = Me.cmsDossiersTransit
        Me.TypeDataGridViewTextBoxColumn1.DataPropertyName = "Type"
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle22
        Me.TypeDataGridViewTextBoxColumn1.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn1.Name = "TypeDataGridViewTextBoxColumn1"
        Me.TypeDataGridViewTextBoxColumn1.ReadOnly = True
        Me.TypeDataGridViewTextBoxColumn1.Width = 60
        '
        'NombreDataGridViewTextBoxColumn3
        '
        Me.NombreDataGridViewTextBoxColumn3.DataPropertyName = "Nombre"
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.NombreDataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle12
        Me.NombreDataGridViewTextBoxColumn3.HeaderText = "Nombre"
        Me.NombreDataGridViewTextBoxColumn3.Name = "NombreDataGridViewTextBoxColumn3"
        Me.NombreDataGridViewTextBoxColumn3.ReadOnly = True
        Me.NombreDataGridViewTextBoxColumn3.Width = 75
        '
        'AlerteDosTransportBindingSource
        '
        Me.AlerteDosTransportBindingSource.DataMember = "AlerteDosTransport"
        Me.AlerteDosTransportBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'AlerteDosTransitBindingSource
        '
        Me.AlerteDosTransitBindingSource.DataMember = "AlerteDosTransit"
        Me.AlerteDosTransitBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'tcTBG
        '
        Me.tcTBG.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tcTBG.ContextMenuStrip = Me.cms_tcTBG
        Me.tcTBG.Controls.Add(Me.tpResume)
        Me.tcTBG.Controls.Add(Me.tpTransit)
        Me.tcTBG.Controls.Add(Me.tpTransport)
        Me.tcTBG.Controls.Add(Me.tpConsManu)
        Me.tcTBG.Controls.Add(Me.tpFacturation)
        Me.tcTBG.Controls.Add(Me.Caisse)
        Me.tcTBG.Controls.Add(Me.tpCompta)
        Me.tcTBG.Controls.Add(Me.tpJrnCaisse)
        Me.tcTBG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcTBG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcTBG.Location = New System.Drawing.Point(0, 0)
        Me.tcTBG.Name = "tcTBG"
        Me.tcTBG.SelectedIndex = 0
        Me.tcTBG.ShowToolTips = True
        Me.tcTBG.Size = New System.Drawing.Size(920, 619)
        Me.tcTBG.TabIndex = 36
        '
        'cms_tcTBG
        '
        Me.cms_tcTBG.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActualiserToolStripMenuItem})
        Me.cms_tcTBG.Name = "cms_tcTBG"
        Me.cms_tcTBG.Size = New System.Drawing.Size(165, 26)
        '
        'ActualiserToolStripMenuItem
        '
        Me.ActualiserToolStripMenuItem.Name = "ActualiserToolStripMenuItem"
        Me.ActualiserToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
    End Sub

End Class
