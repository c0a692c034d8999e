Partial Class frmTableauGestion
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTableauGestion))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.tpTransport.Location = New System.Drawing.Point(4, 25)
        Me.tpTransport.Name = "tpTransport"
        Me.tpTransport.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.tpTransport.Size = New System.Drawing.Size(912, 590)
        Me.tpTransport.TabIndex = 2
        Me.tpTransport.Text = "Transport"
        Me.tpTransport.UseVisualStyleBackColor = True
        '
        'dgvDossiersTransport
        '
        Me.dgvDossiersTransport.AllowUserToAddRows = False
        Me.dgvDossiersTransport.AllowUserToDeleteRows = False
        Me.dgvDossiersTransport.AllowUserToOrderColumns = True
        Me.dgvDossiersTransport.AutoGenerateColumns = False
        Me.dgvDossiersTransport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDossiersTransport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossierDataGridViewTextBoxColumn6, Me.DateReceptionDocDataGridViewTextBoxColumn4, Me.LibTypeDataGridViewTextBoxColumn7, Me.LibStatutDataGridViewTextBoxColumn7, Me.LibClientDataGridViewTextBoxColumn5, Me.NumContratDataGridViewTextBoxColumn5, Me.DteSysDataGridViewTextBoxColumn5, Me.DevisDataGridViewTextBoxColumn5})
        Me.dgvDossiersTransport.DataSource = Me.VueDossierTransportBindingSource
        Me.dgvDossiersTransport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvDossiersTransport.Location = New System.Drawing.Point(3, 45)
        Me.dgvDossiersTransport.Name = "dgvDossiersTransport"
        Me.dgvDossiersTransport.ReadOnly = True
        Me.dgvDossiersTransport.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDossiersTransport.Size = New System.Drawing.Size(906, 505)
        Me.dgvDossiersTransport.TabIndex = 43
        '
        'NoDossierDataGridViewTextBoxColumn6
        '
        Me.NoDossierDataGridViewTextBoxColumn6.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn6.HeaderText = "Dossier"
        Me.NoDossierDataGridViewTextBoxColumn6.Name = "NoDossierDataGridViewTextBoxColumn6"
        Me.NoDossierDataGridViewTextBoxColumn6.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn6.Width = 70
        '
        'DateReceptionDocDataGridViewTextBoxColumn4
        '
        Me.DateReceptionDocDataGridViewTextBoxColumn4.DataPropertyName = "DateReceptionDoc"
        Me.DateReceptionDocDataGridViewTextBoxColumn4.HeaderText = "Date"
        Me.DateReceptionDocDataGridViewTextBoxColumn4.Name = "DateReceptionDocDataGridViewTextBoxColumn4"
        Me.DateReceptionDocDataGridViewTextBoxColumn4.ReadOnly = True
        Me.DateReceptionDocDataGridViewTextBoxColumn4.Width = 78
        '
        'LibTypeDataGridViewTextBoxColumn7
        '
        Me.LibTypeDataGridViewTextBoxColumn7.DataPropertyName = "libType"
        Me.LibTypeDataGridViewTextBoxColumn7.HeaderText = "Type"
        Me.LibTypeDataGridViewTextBoxColumn7.Name = "LibTypeDataGridViewTextBoxColumn7"
        Me.LibTypeDataGridViewTextBoxColumn7.ReadOnly = True
        Me.LibTypeDataGridViewTextBoxColumn7.Width = 110
        '
        'LibStatutDataGridViewTextBoxColumn7
        '
        Me.LibStatutDataGridViewTextBoxColumn7.DataPropertyName = "libStatut"
        Me.LibStatutDataGridViewTextBoxColumn7.HeaderText = "Statut"
        Me.LibStatutDataGridViewTextBoxColumn7.Name = "LibStatutDataGridViewTextBoxColumn7"
        Me.LibStatutDataGridViewTextBoxColumn7.ReadOnly = True
        Me.LibStatutDataGridViewTextBoxColumn7.Width = 85
        '
        'LibClientDataGridViewTextBoxColumn5
        '
        Me.LibClientDataGridViewTextBoxColumn5.DataPropertyName = "libClient"
        Me.LibClientDataGridViewTextBoxColumn5.HeaderText = "Client"
        Me.LibClientDataGridViewTextBoxColumn5.Name = "LibClientDataGridViewTextBoxColumn5"
        Me.LibClientDataGridViewTextBoxColumn5.ReadOnly = True
        Me.LibClientDataGridViewTextBoxColumn5.Width = 180
        '
        'NumContratDataGridViewTextBoxColumn5
        '
        Me.NumContratDataGridViewTextBoxColumn5.DataPropertyName = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn5.HeaderText = "Contrat"
        Me.NumContratDataGridViewTextBoxColumn5.Name = "NumContratDataGridViewTextBoxColumn5"
        Me.NumContratDataGridViewTextBoxColumn5.ReadOnly = True
        Me.NumContratDataGridViewTextBoxColumn5.Width = 80
        '
        'DteSysDataGridViewTextBoxColumn5
        '
        Me.DteSysDataGridViewTextBoxColumn5.DataPropertyName = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn5.HeaderText = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn5.Name = "DteSysDataGridViewTextBoxColumn5"
        Me.DteSysDataGridViewTextBoxColumn5.ReadOnly = True
        Me.DteSysDataGridViewTextBoxColumn5.Visible = False
        '
        'DevisDataGridViewTextBoxColumn5
        '
        Me.DevisDataGridViewTextBoxColumn5.DataPropertyName = "Devis"
        Me.DevisDataGridViewTextBoxColumn5.HeaderText = "Devis"
        Me.DevisDataGridViewTextBoxColumn5.Name = "DevisDataGridViewTextBoxColumn5"
        Me.DevisDataGridViewTextBoxColumn5.ReadOnly = True
        Me.DevisDataGridViewTextBoxColumn5.Width = 45
        '
        'VueDossierTransportBindingSource
        '
        Me.VueDossierTransportBindingSource.DataMember = "vueDossierTransport"
        Me.VueDossierTransportBindingSource.DataSource = Me.DbfentelinDataSet1
        '
        'DbfentelinDataSet1
        '
        Me.DbfentelinDataSet1.DataSetName = "dbfentelinDataSet"
        Me.DbfentelinDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gbFiltreT
        '
        Me.gbFiltreT.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gbFiltreT.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.gbFiltreT.Controls.Add(Me.FiltreTransportStatut)
        Me.gbFiltreT.Controls.Add(Me.cbTransportStatut)
        Me.gbFiltreT.Controls.Add(Me.cbTransportMois)
        Me.gbFiltreT.Controls.Add(Me.FiltreTransportType)
        Me.gbFiltreT.Controls.Add(Me.FiltreTransportMois)
        Me.gbFiltreT.Controls.Add(Me.FiltreTransportAnnee)
        Me.gbFiltreT.Controls.Add(Me.cbTransportAnnee)
        Me.gbFiltreT.Controls.Add(Me.cbTransportType)
        Me.gbFiltreT.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbFiltreT.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.gbFiltreT.Location = New System.Drawing.Point(3, 3)
        Me.gbFiltreT.Name = "gbFiltreT"
        Me.gbFiltreT.Size = New System.Drawing.Size(906, 42)
        Me.gbFiltreT.TabIndex = 42
        Me.gbFiltreT.TabStop = False
        Me.gbFiltreT.Text = "Filtre"
        '
        'FiltreTransportStatut
        '
        Me.FiltreTransportStatut.AutoSize = True
        Me.FiltreTransportStatut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreTransportStatut.Location = New System.Drawing.Point(270, 14)
        Me.FiltreTransportStatut.Name = "FiltreTransportStatut"
        Me.FiltreTransportStatut.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreTransportStatut.Size = New System.Drawing.Size(60, 17)
        Me.FiltreTransportStatut.TabIndex = 67
        Me.FiltreTransportStatut.Text = "Statut"
        Me.FiltreTransportStatut.UseVisualStyleBackColor = True
        '
        'cbTransportStatut
        '
        Me.cbTransportStatut.DataSource = Me.StatutDossierTransportBindingSource
        Me.cbTransportStatut.DisplayMember = "libStatut"
        Me.cbTransportStatut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTransportStatut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTransportStatut.FormattingEnabled = True
        Me.cbTransportStatut.Location = New System.Drawing.Point(336, 12)
        Me.cbTransportStatut.Name = "cbTransportStatut"
        Me.cbTransportStatut.Size = New System.Drawing.Size(125, 21)
        Me.cbTransportStatut.TabIndex = 66
        Me.cbTransportStatut.ValueMember = "idStatut"
        '
        'StatutDossierTransportBindingSource
        '
        Me.StatutDossierTransportBindingSource.DataMember = "StatutDossierTransport"
        Me.StatutDossierTransportBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'cbTransportMois
        '
        Me.cbTransportMois.DataSource = Me.TblMoisBindingSource
        Me.cbTransportMois.DisplayMember = "libMois"
        Me.cbTransportMois.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTransportMois.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTransportMois.FormattingEnabled = True
        Me.cbTransportMois.Location = New System.Drawing.Point(662, 12)
        Me.cbTransportMois.Name = "cbTransportMois"
        Me.cbTransportMois.Size = New System.Drawing.Size(105, 21)
        Me.cbTransportMois.TabIndex = 65
        Me.cbTransportMois.ValueMember = "idMois"
        '
        'FiltreTransportType
        '
        Me.FiltreTransportType.AutoSize = True
        Me.FiltreTransportType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreTransportType.Location = New System.Drawing.Point(40, 14)
        Me.FiltreTransportType.Name = "FiltreTransportType"
        Me.FiltreTransportType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreTransportType.Size = New System.Drawing.Size(54, 17)
        Me.FiltreTransportType.TabIndex = 64
        Me.FiltreTransportType.Text = "Type"
        Me.FiltreTransportType.UseVisualStyleBackColor = True
        '
        'FiltreTransportMois
        '
        Me.FiltreTransportMois.AutoSize = True
        Me.FiltreTransportMois.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreTransportMois.Location = New System.Drawing.Point(604, 14)
        Me.FiltreTransportMois.Name = "FiltreTransportMois"
        Me.FiltreTransportMois.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreTransportMois.Size = New System.Drawing.Size(52, 17)
        Me.FiltreTransportMois.TabIndex = 63
        Me.FiltreTransportMois.Text = "Mois"
        Me.FiltreTransportMois.UseVisualStyleBackColor = True
        '
        'FiltreTransportAnnee
        '
        Me.FiltreTransportAnnee.AutoSize = True
        Me.FiltreTransportAnnee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreTransportAnnee.Location = New System.Drawing.Point(471, 14)
        Me.FiltreTransportAnnee.Name = "FiltreTransportAnnee"
        Me.FiltreTransportAnnee.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreTransportAnnee.Size = New System.Drawing.Size(62, 17)
        Me.FiltreTransportAnnee.TabIndex = 62
        Me.FiltreTransportAnnee.Text = "Année"
        Me.FiltreTransportAnnee.UseVisualStyleBackColor = True
        '
        'cbTransportAnnee
        '
        Me.cbTransportAnnee.DataSource = Me.VueDossierTransportAnneesBindingSource
        Me.cbTransportAnnee.DisplayMember = "Annee"
        Me.cbTransportAnnee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTransportAnnee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTransportAnnee.FormattingEnabled = True
        Me.cbTransportAnnee.Location = New System.Drawing.Point(539, 12)
        Me.cbTransportAnnee.Name = "cbTransportAnnee"
        Me.cbTransportAnnee.Size = New System.Drawing.Size(60, 21)
        Me.cbTransportAnnee.TabIndex = 42
        Me.cbTransportAnnee.ValueMember = "Annee"
        '
        'VueDossierTransportAnneesBindingSource
        '
        Me.VueDossierTransportAnneesBindingSource.DataMember = "vue_DossierTransport_Annees"
        Me.VueDossierTransportAnneesBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'cbTransportType
        '
        Me.cbTransportType.DataSource = Me.TypeDossierTransportBindingSource
        Me.cbTransportType.DisplayMember = "libType"
        Me.cbTransportType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTransportType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTransportType.FormattingEnabled = True
        Me.cbTransportType.Location = New System.Drawing.Point(100, 12)
        Me.cbTransportType.Name = "cbTransportType"
        Me.cbTransportType.Size = New System.Drawing.Size(164, 21)
        Me.cbTransportType.TabIndex = 41
        Me.cbTransportType.ValueMember = "idType"
        '
        'bnTransport
        '
        Me.bnTransport.AddNewItem = Me.ToolStripButton29
        Me.bnTransport.BindingSource = Me.VueDossierTransportBindingSource
        Me.bnTransport.CountItem = Me.ToolStripLabel3
        Me.bnTransport.DeleteItem = Me.ToolStripButton30
        Me.bnTransport.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bnTransport.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.bnTransport.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton31, Me.ToolStripButton32, Me.ToolStripSeparator1, Me.ToolStripTextBox3, Me.ToolStripLabel3, Me.ToolStripSeparator2, Me.ToolStripButton33, Me.ToolStripButton34, Me.ToolStripSeparator3, Me.ToolStripButton29, Me.ToolStripSeparator4, Me.ToolStripButton30, Me.ToolStripSeparator5, Me.ToolStripButton35, Me.ToolStripSeparator6, Me.ToolStripButton36, Me.ToolStripSeparator7, Me.ToolStripButton37, Me.ToolStripSeparator8, Me.ToolStripButton38, Me.ToolStripSeparator9, Me.ToolStripButton39, Me.ToolStripSeparator34, Me.ToolStripButton40, Me.ToolStripSeparator35, Me.ToolStripButton41, Me.ToolStripSeparator36, Me.ToolStripButton42})
        Me.bnTransport.Location = New System.Drawing.Point(3, 550)
        Me.bnTransport.MoveFirstItem = Me.ToolStripButton31
        Me.bnTransport.MoveLastItem = Me.ToolStripButton34
        Me.bnTransport.MoveNextItem = Me.ToolStripButton33
        Me.bnTransport.MovePreviousItem = Me.ToolStripButton32
        Me.bnTransport.Name = "bnTransport"
        Me.bnTransport.PositionItem = Me.ToolStripTextBox3
        Me.bnTransport.Size = New System.Drawing.Size(906, 37)
        Me.bnTransport.TabIndex = 21
        Me.bnTransport.Text = "BindingNavigator1"
        '
        'ToolStripButton29
        '
        Me.ToolStripButton29.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton29.Enabled = False
        Me.ToolStripButton29.Image = CType(resources.GetObject("ToolStripButton29.Image"), System.Drawing.Image)
        Me.ToolStripButton29.Name = "ToolStripButton29"
        Me.ToolStripButton29.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton29.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton29.Text = "Ajouter un nouveau dossier"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(35, 34)
        Me.ToolStripLabel3.Text = "of {0}"
        Me.ToolStripLabel3.ToolTipText = "Nombre total d'éléments"
        '
        'ToolStripButton30
        '
        Me.ToolStripButton30.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton30.Enabled = False
        Me.ToolStripButton30.Image = CType(resources.GetObject("ToolStripButton30.Image"), System.Drawing.Image)
        Me.ToolStripButton30.Name = "ToolStripButton30"
        Me.ToolStripButton30.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton30.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton30.Text = "Supprimer le dossier courant"
        '
        'ToolStripButton31
        '
        Me.ToolStripButton31.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton31.Image = CType(resources.GetObject("ToolStripButton31.Image"), System.Drawing.Image)
        Me.ToolStripButton31.Name = "ToolStripButton31"
        Me.ToolStripButton31.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton31.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton31.Text = "Aller au premier dossier"
        '
        'ToolStripButton32
        '
        Me.ToolStripButton32.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton32.Image = CType(resources.GetObject("ToolStripButton32.Image"), System.Drawing.Image)
        Me.ToolStripButton32.Name = "ToolStripButton32"
        Me.ToolStripButton32.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton32.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton32.Text = "Aller au dossier précédent"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.AccessibleName = "Position"
        Me.ToolStripTextBox3.AutoSize = False
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox3.Text = "0"
        Me.ToolStripTextBox3.ToolTipText = "Position actuelle"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton33
        '
        Me.ToolStripButton33.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton33.Image = CType(resources.GetObject("ToolStripButton33.Image"), System.Drawing.Image)
        Me.ToolStripButton33.Name = "ToolStripButton33"
        Me.ToolStripButton33.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton33.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton33.Text = "Aller au dossier suivant"
        '
        'ToolStripButton34
        '
        Me.ToolStripButton34.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton34.Image = CType(resources.GetObject("ToolStripButton34.Image"), System.Drawing.Image)
        Me.ToolStripButton34.Name = "ToolStripButton34"
        Me.ToolStripButton34.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton34.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton34.Text = "Aller au dernier dossier"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton35
        '
        Me.ToolStripButton35.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton35.Enabled = False
        Me.ToolStripButton35.Image = CType(resources.GetObject("ToolStripButton35.Image"), System.Drawing.Image)
        Me.ToolStripButton35.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton35.Name = "ToolStripButton35"
        Me.ToolStripButton35.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton35.Text = "Enregistrer"
        Me.ToolStripButton35.ToolTipText = "Enregistrer les modifications"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton36
        '
        Me.ToolStripButton36.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton36.Enabled = False
        Me.ToolStripButton36.Image = CType(resources.GetObject("ToolStripButton36.Image"), System.Drawing.Image)
        Me.ToolStripButton36.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton36.Name = "ToolStripButton36"
        Me.ToolStripButton36.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton36.Text = "Modifier"
        Me.ToolStripButton36.ToolTipText = "Modifier l'enregistrement sélectionné"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton37
        '
        Me.ToolStripButton37.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton37.Enabled = False
        Me.ToolStripButton37.Image = CType(resources.GetObject("ToolStripButton37.Image"), System.Drawing.Image)
        Me.ToolStripButton37.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton37.Name = "ToolStripButton37"
        Me.ToolStripButton37.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton37.Text = "Actualiser"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton38
        '
        Me.ToolStripButton38.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton38.Image = CType(resources.GetObject("ToolStripButton38.Image"), System.Drawing.Image)
        Me.ToolStripButton38.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton38.Name = "ToolStripButton38"
        Me.ToolStripButton38.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton38.Text = "Rechercher"
        Me.ToolStripButton38.ToolTipText = "Rechercher "
        Me.ToolStripButton38.Visible = False
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton39
        '
        Me.ToolStripButton39.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton39.Enabled = False
        Me.ToolStripButton39.Image = CType(resources.GetObject("ToolStripButton39.Image"), System.Drawing.Image)
        Me.ToolStripButton39.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton39.Name = "ToolStripButton39"
        Me.ToolStripButton39.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton39.Text = "Imprimer le journal"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton40
        '
        Me.ToolStripButton40.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton40.Enabled = False
        Me.ToolStripButton40.Image = CType(resources.GetObject("ToolStripButton40.Image"), System.Drawing.Image)
        Me.ToolStripButton40.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton40.Name = "ToolStripButton40"
        Me.ToolStripButton40.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton40.Text = "Activer la promotion"
        Me.ToolStripButton40.Visible = False
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton41
        '
        Me.ToolStripButton41.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton41.Enabled = False
        Me.ToolStripButton41.Image = CType(resources.GetObject("ToolStripButton41.Image"), System.Drawing.Image)
        Me.ToolStripButton41.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton41.Name = "ToolStripButton41"
        Me.ToolStripButton41.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton41.Text = "Désactiver la promotion"
        Me.ToolStripButton41.Visible = False
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton42
        '
        Me.ToolStripButton42.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton42.Image = CType(resources.GetObject("ToolStripButton42.Image"), System.Drawing.Image)
        Me.ToolStripButton42.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton42.Name = "ToolStripButton42"
        Me.ToolStripButton42.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton42.Text = "Fermer"
        '
        'tpTransit
        '
        Me.tpTransit.Controls.Add(Me.dgvDossiersTransit)
        Me.tpTransit.Controls.Add(Me.bnTransit)
        Me.tpTransit.Controls.Add(Me.gb_ResultatRech)
        Me.tpTransit.Location = New System.Drawing.Point(4, 25)
        Me.tpTransit.Name = "tpTransit"
        Me.tpTransit.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.tpTransit.Size = New System.Drawing.Size(912, 590)
        Me.tpTransit.TabIndex = 1
        Me.tpTransit.Text = "Transit"
        Me.tpTransit.UseVisualStyleBackColor = True
        '
        'dgvDossiersTransit
        '
        Me.dgvDossiersTransit.AllowUserToAddRows = False
        Me.dgvDossiersTransit.AllowUserToDeleteRows = False
        Me.dgvDossiersTransit.AllowUserToOrderColumns = True
        Me.dgvDossiersTransit.AutoGenerateColumns = False
        Me.dgvDossiersTransit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDossiersTransit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DateReceptionDoc, Me.libType, Me.libStatut, Me.libClient, Me.DataGridViewTextBoxColumn16, Me.Devis, Me.NoDossierDataGridViewTextBoxColumn5, Me.LibClientDataGridViewTextBoxColumn4, Me.NumContratDataGridViewTextBoxColumn4, Me.LibStatutDataGridViewTextBoxColumn6, Me.DateReceptionDocDataGridViewTextBoxColumn3, Me.DteSysDataGridViewTextBoxColumn4, Me.DevisDataGridViewTextBoxColumn4, Me.LibTypeDataGridViewTextBoxColumn6})
        Me.dgvDossiersTransit.DataSource = Me.VueDossierTransitBindingSource
        Me.dgvDossiersTransit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvDossiersTransit.Location = New System.Drawing.Point(3, 45)
        Me.dgvDossiersTransit.Name = "dgvDossiersTransit"
        Me.dgvDossiersTransit.ReadOnly = True
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDossiersTransit.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvDossiersTransit.Size = New System.Drawing.Size(906, 505)
        Me.dgvDossiersTransit.TabIndex = 37
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "NoDossier"
        Me.DataGridViewTextBoxColumn15.Frozen = True
        Me.DataGridViewTextBoxColumn15.HeaderText = "Dossier"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 70
        '
        'DateReceptionDoc
        '
        Me.DateReceptionDoc.DataPropertyName = "DateReceptionDoc"
        Me.DateReceptionDoc.Frozen = True
        Me.DateReceptionDoc.HeaderText = "Date"
        Me.DateReceptionDoc.Name = "DateReceptionDoc"
        Me.DateReceptionDoc.ReadOnly = True
        Me.DateReceptionDoc.Width = 78
        '
        'libType
        '
        Me.libType.DataPropertyName = "libType"
        Me.libType.HeaderText = "Type"
        Me.libType.Name = "libType"
        Me.libType.ReadOnly = True
        Me.libType.Width = 110
        '
        'libStatut
        '
        Me.libStatut.DataPropertyName = "libStatut"
        Me.libStatut.HeaderText = "Statut"
        Me.libStatut.Name = "libStatut"
        Me.libStatut.ReadOnly = True
        Me.libStatut.Width = 85
        '
        'libClient
        '
        Me.libClient.DataPropertyName = "libClient"
        Me.libClient.HeaderText = "Client"
        Me.libClient.Name = "libClient"
        Me.libClient.ReadOnly = True
        Me.libClient.Width = 180
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "numContrat"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Contrat"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'Devis
        '
        Me.Devis.DataPropertyName = "Devis"
        Me.Devis.HeaderText = "Devis"
        Me.Devis.Name = "Devis"
        Me.Devis.ReadOnly = True
        Me.Devis.Width = 45
        '
        'NoDossierDataGridViewTextBoxColumn5
        '
        Me.NoDossierDataGridViewTextBoxColumn5.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn5.HeaderText = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn5.Name = "NoDossierDataGridViewTextBoxColumn5"
        Me.NoDossierDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'LibClientDataGridViewTextBoxColumn4
        '
        Me.LibClientDataGridViewTextBoxColumn4.DataPropertyName = "libClient"
        Me.LibClientDataGridViewTextBoxColumn4.HeaderText = "libClient"
        Me.LibClientDataGridViewTextBoxColumn4.Name = "LibClientDataGridViewTextBoxColumn4"
        Me.LibClientDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'NumContratDataGridViewTextBoxColumn4
        '
        Me.NumContratDataGridViewTextBoxColumn4.DataPropertyName = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn4.HeaderText = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn4.Name = "NumContratDataGridViewTextBoxColumn4"
        Me.NumContratDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'LibStatutDataGridViewTextBoxColumn6
        '
        Me.LibStatutDataGridViewTextBoxColumn6.DataPropertyName = "libStatut"
        Me.LibStatutDataGridViewTextBoxColumn6.HeaderText = "libStatut"
        Me.LibStatutDataGridViewTextBoxColumn6.Name = "LibStatutDataGridViewTextBoxColumn6"
        Me.LibStatutDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DateReceptionDocDataGridViewTextBoxColumn3
        '
        Me.DateReceptionDocDataGridViewTextBoxColumn3.DataPropertyName = "DateReceptionDoc"
        Me.DateReceptionDocDataGridViewTextBoxColumn3.HeaderText = "DateReceptionDoc"
        Me.DateReceptionDocDataGridViewTextBoxColumn3.Name = "DateReceptionDocDataGridViewTextBoxColumn3"
        Me.DateReceptionDocDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DteSysDataGridViewTextBoxColumn4
        '
        Me.DteSysDataGridViewTextBoxColumn4.DataPropertyName = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn4.HeaderText = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn4.Name = "DteSysDataGridViewTextBoxColumn4"
        Me.DteSysDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DevisDataGridViewTextBoxColumn4
        '
        Me.DevisDataGridViewTextBoxColumn4.DataPropertyName = "Devis"
        Me.DevisDataGridViewTextBoxColumn4.HeaderText = "Devis"
        Me.DevisDataGridViewTextBoxColumn4.Name = "DevisDataGridViewTextBoxColumn4"
        Me.DevisDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'LibTypeDataGridViewTextBoxColumn6
        '
        Me.LibTypeDataGridViewTextBoxColumn6.DataPropertyName = "libType"
        Me.LibTypeDataGridViewTextBoxColumn6.HeaderText = "libType"
        Me.LibTypeDataGridViewTextBoxColumn6.Name = "LibTypeDataGridViewTextBoxColumn6"
        Me.LibTypeDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'VueDossierTransitBindingSource
        '
        Me.VueDossierTransitBindingSource.DataMember = "vueDossierTransit"
        Me.VueDossierTransitBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'bnTransit
        '
        Me.bnTransit.AddNewItem = Me.ToolStripButton1
        Me.bnTransit.BindingSource = Me.VueDossierTransitBindingSource
        Me.bnTransit.CountItem = Me.ToolStripLabel1
        Me.bnTransit.DeleteItem = Me.ToolStripButton2
        Me.bnTransit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bnTransit.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.bnTransit.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator10, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator11, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator12, Me.ToolStripButton1, Me.ToolStripSeparator13, Me.ToolStripButton2, Me.ToolStripSeparator14, Me.ToolStripButton7, Me.ToolStripSeparator15, Me.ToolStripButton8, Me.ToolStripSeparator16, Me.ToolStripButton9, Me.ToolStripSeparator17, Me.ToolStripButton10, Me.ToolStripSeparator18, Me.ToolStripButton11, Me.ToolStripSeparator19, Me.ToolStripButton12, Me.ToolStripSeparator20, Me.ToolStripButton13, Me.ToolStripSeparator21, Me.ToolStripButton14})
        Me.bnTransit.Location = New System.Drawing.Point(3, 550)
        Me.bnTransit.MoveFirstItem = Me.ToolStripButton3
        Me.bnTransit.MoveLastItem = Me.ToolStripButton6
        Me.bnTransit.MoveNextItem = Me.ToolStripButton5
        Me.bnTransit.MovePreviousItem = Me.ToolStripButton4
        Me.bnTransit.Name = "bnTransit"
        Me.bnTransit.PositionItem = Me.ToolStripTextBox1
        Me.bnTransit.Size = New System.Drawing.Size(906, 37)
        Me.bnTransit.TabIndex = 36
        Me.bnTransit.Text = "BindingNavigator2"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton1.Text = "Ajouter un nouveau dossier"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 34)
        Me.ToolStripLabel1.Text = "of {0}"
        Me.ToolStripLabel1.ToolTipText = "Nombre total d'éléments"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton2.Text = "Supprimer le dossier courant"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton3.Text = "Aller au premier dossier"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton4.Text = "Aller au dossier précédent"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Position actuelle"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton5.Text = "Aller au dossier suivant"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton6.Text = "Aller au dernier dossier"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Enabled = False
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton7.Text = "Enregistrer"
        Me.ToolStripButton7.ToolTipText = "Enregistrer les modifications"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Enabled = False
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton8.Text = "Modifier"
        Me.ToolStripButton8.ToolTipText = "Modifier l'enregistrement sélectionné"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Enabled = False
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton9.Text = "Actualiser"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Enabled = False
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton10.Text = "Rechercher"
        Me.ToolStripButton10.ToolTipText = "Rechercher "
        Me.ToolStripButton10.Visible = False
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Enabled = False
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton11.Text = "Imprimer le journal"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Enabled = False
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton12.Text = "Activer la promotion"
        Me.ToolStripButton12.Visible = False
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Enabled = False
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton13.Text = "Désactiver la promotion"
        Me.ToolStripButton13.Visible = False
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton14.Text = "Fermer"
        '
        'gb_ResultatRech
        '
        Me.gb_ResultatRech.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gb_ResultatRech.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.gb_ResultatRech.Controls.Add(Me.FiltreTransitStatut)
        Me.gb_ResultatRech.Controls.Add(Me.cbTransitStatut)
        Me.gb_ResultatRech.Controls.Add(Me.FiltreTransitType)
        Me.gb_ResultatRech.Controls.Add(Me.FiltreTransitMois)
        Me.gb_ResultatRech.Controls.Add(Me.FiltreTransitAnnee)
        Me.gb_ResultatRech.Controls.Add(Me.cbTransitMois)
        Me.gb_ResultatRech.Controls.Add(Me.cbTransitAnnee)
        Me.gb_ResultatRech.Controls.Add(Me.cbTransitType)
        Me.gb_ResultatRech.Cursor = System.Windows.Forms.Cursors.Default
        Me.gb_ResultatRech.Dock = System.Windows.Forms.DockStyle.Top
        Me.gb_ResultatRech.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gb_ResultatRech.Location = New System.Drawing.Point(3, 3)
        Me.gb_ResultatRech.Name = "gb_ResultatRech"
        Me.gb_ResultatRech.Size = New System.Drawing.Size(906, 42)
        Me.gb_ResultatRech.TabIndex = 35
        Me.gb_ResultatRech.TabStop = False
        Me.gb_ResultatRech.Text = "Filtre"
        '
        'FiltreTransitStatut
        '
        Me.FiltreTransitStatut.AutoSize = True
        Me.FiltreTransitStatut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreTransitStatut.Location = New System.Drawing.Point(270, 14)
        Me.FiltreTransitStatut.Name = "FiltreTransitStatut"
        Me.FiltreTransitStatut.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreTransitStatut.Size = New System.Drawing.Size(60, 17)
        Me.FiltreTransitStatut.TabIndex = 63
        Me.FiltreTransitStatut.Text = "Statut"
        Me.FiltreTransitStatut.UseVisualStyleBackColor = True
        '
        'cbTransitStatut
        '
        Me.cbTransitStatut.DataSource = Me.StatutDossierTransitBindingSource
        Me.cbTransitStatut.DisplayMember = "libStatut"
        Me.cbTransitStatut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTransitStatut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTransitStatut.FormattingEnabled = True
        Me.cbTransitStatut.Location = New System.Drawing.Point(336, 12)
        Me.cbTransitStatut.Name = "cbTransitStatut"
        Me.cbTransitStatut.Size = New System.Drawing.Size(125, 21)
        Me.cbTransitStatut.TabIndex = 62
        Me.cbTransitStatut.ValueMember = "idStatut"
        '
        'StatutDossierTransitBindingSource
        '
        Me.StatutDossierTransitBindingSource.DataMember = "StatutDossierTransit"
        Me.StatutDossierTransitBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'FiltreTransitType
        '
        Me.FiltreTransitType.AutoSize = True
        Me.FiltreTransitType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreTransitType.Location = New System.Drawing.Point(40, 14)
        Me.FiltreTransitType.Name = "FiltreTransitType"
        Me.FiltreTransitType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreTransitType.Size = New System.Drawing.Size(54, 17)
        Me.FiltreTransitType.TabIndex = 61
        Me.FiltreTransitType.Text = "Type"
        Me.FiltreTransitType.UseVisualStyleBackColor = True
        '
        'FiltreTransitMois
        '
        Me.FiltreTransitMois.AutoSize = True
        Me.FiltreTransitMois.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreTransitMois.Location = New System.Drawing.Point(604, 14)
        Me.FiltreTransitMois.Name = "FiltreTransitMois"
        Me.FiltreTransitMois.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreTransitMois.Size = New System.Drawing.Size(52, 17)
        Me.FiltreTransitMois.TabIndex = 51
        Me.FiltreTransitMois.Text = "Mois"
        Me.FiltreTransitMois.UseVisualStyleBackColor = True
        '
        'FiltreTransitAnnee
        '
        Me.FiltreTransitAnnee.AutoSize = True
        Me.FiltreTransitAnnee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreTransitAnnee.Location = New System.Drawing.Point(471, 14)
        Me.FiltreTransitAnnee.Name = "FiltreTransitAnnee"
        Me.FiltreTransitAnnee.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreTransitAnnee.Size = New System.Drawing.Size(62, 17)
        Me.FiltreTransitAnnee.TabIndex = 50
        Me.FiltreTransitAnnee.Text = "Année"
        Me.FiltreTransitAnnee.UseVisualStyleBackColor = True
        '
        'cbTransitMois
        '
        Me.cbTransitMois.DataSource = Me.TblMoisBindingSource
        Me.cbTransitMois.DisplayMember = "libMois"
        Me.cbTransitMois.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTransitMois.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTransitMois.FormattingEnabled = True
        Me.cbTransitMois.Location = New System.Drawing.Point(662, 12)
        Me.cbTransitMois.Name = "cbTransitMois"
        Me.cbTransitMois.Size = New System.Drawing.Size(105, 21)
        Me.cbTransitMois.TabIndex = 49
        Me.cbTransitMois.ValueMember = "idMois"
        '
        'cbTransitAnnee
        '
        Me.cbTransitAnnee.DataSource = Me.VueDossierTransitAnneesBindingSource
        Me.cbTransitAnnee.DisplayMember = "Annee"
        Me.cbTransitAnnee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTransitAnnee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTransitAnnee.FormattingEnabled = True
        Me.cbTransitAnnee.Location = New System.Drawing.Point(539, 12)
        Me.cbTransitAnnee.Name = "cbTransitAnnee"
        Me.cbTransitAnnee.Size = New System.Drawing.Size(60, 21)
        Me.cbTransitAnnee.TabIndex = 39
        Me.cbTransitAnnee.ValueMember = "Annee"
        '
        'cbTransitType
        '
        Me.cbTransitType.DataSource = Me.TypeDossierTransitBindingSource
        Me.cbTransitType.DisplayMember = "libType"
        Me.cbTransitType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTransitType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTransitType.FormattingEnabled = True
        Me.cbTransitType.Location = New System.Drawing.Point(100, 12)
        Me.cbTransitType.Name = "cbTransitType"
        Me.cbTransitType.Size = New System.Drawing.Size(164, 21)
        Me.cbTransitType.TabIndex = 38
        Me.cbTransitType.ValueMember = "idType"
        '
        'TypeDossierTransitBindingSource
        '
        Me.TypeDossierTransitBindingSource.DataMember = "TypeDossierTransit"
        Me.TypeDossierTransitBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'tpResume
        '
        Me.tpResume.Controls.Add(Me.gbTransport)
        Me.tpResume.Controls.Add(Me.gbTransit)
        Me.tpResume.Location = New System.Drawing.Point(4, 25)
        Me.tpResume.Name = "tpResume"
        Me.tpResume.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.tpResume.Size = New System.Drawing.Size(912, 590)
        Me.tpResume.TabIndex = 0
        Me.tpResume.Text = "Résumé"
        Me.tpResume.UseVisualStyleBackColor = True
        '
        'gbTransport
        '
        Me.gbTransport.Controls.Add(Me.gbAlertesTransport)
        Me.gbTransport.Controls.Add(Me.cbMoisResumeT)
        Me.gbTransport.Controls.Add(Me.cbAnneeResumeT)
        Me.gbTransport.Controls.Add(Me.FiltreMoisResumeT)
        Me.gbTransport.Controls.Add(Me.FiltreAnneeResumeT)
        Me.gbTransport.Controls.Add(Me.gbFactTransport)
        Me.gbTransport.Controls.Add(Me.cbTypeTransport)
        Me.gbTransport.Controls.Add(Me.FiltreTypeResumeT)
        Me.gbTransport.Controls.Add(Me.dgvTransportTypeStatut)
        Me.gbTransport.Controls.Add(Me.dgvTransportType)
        Me.gbTransport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTransport.Location = New System.Drawing.Point(8, 310)
        Me.gbTransport.Name = "gbTransport"
        Me.gbTransport.Size = New System.Drawing.Size(802, 272)
        Me.gbTransport.TabIndex = 1
        Me.gbTransport.TabStop = False
        Me.gbTransport.Text = "Dossiers Transport"
        '
        'gbAlertesTransport
        '
        Me.gbAlertesTransport.BackColor = System.Drawing.SystemColors.Info
        Me.gbAlertesTransport.Controls.Add(Me.libDTpET)
        Me.gbAlertesTransport.Controls.Add(Me.libDTpNF)
        Me.gbAlertesTransport.Controls.Add(Me.dgvDTpNF)
        Me.gbAlertesTransport.Controls.Add(Me.dgvDTpET)
        Me.gbAlertesTransport.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbAlertesTransport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
