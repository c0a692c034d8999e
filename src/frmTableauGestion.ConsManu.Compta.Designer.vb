Partial Class frmTableauGestion
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTableauGestion))
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ActualiserToolStripMenuItem.Text = "Actualiser l'écran"
        Me.tpConsManu.Controls.Add(Me.bnConsManu)
        Me.tpConsManu.Controls.Add(Me.dgvDossiersConsManu)
        Me.tpConsManu.Controls.Add(Me.gbFiltreCM)
        Me.tpConsManu.Location = New System.Drawing.Point(4, 25)
        Me.tpConsManu.Name = "tpConsManu"
        Me.tpConsManu.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.tpConsManu.Size = New System.Drawing.Size(912, 590)
        Me.tpConsManu.TabIndex = 5
        Me.tpConsManu.Text = "Consignation/Manutention"
        Me.tpConsManu.UseVisualStyleBackColor = True
        '
        'bnConsManu
        '
        Me.bnConsManu.AddNewItem = Me.ToolStripButton43
        Me.bnConsManu.BindingSource = Me.VueDossierConsManuBindingSource
        Me.bnConsManu.CountItem = Me.ToolStripLabel4
        Me.bnConsManu.DeleteItem = Me.ToolStripButton44
        Me.bnConsManu.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bnConsManu.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.bnConsManu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton45, Me.ToolStripButton46, Me.ToolStripSeparator46, Me.ToolStripTextBox4, Me.ToolStripLabel4, Me.ToolStripSeparator47, Me.ToolStripButton47, Me.ToolStripButton48, Me.ToolStripSeparator48, Me.ToolStripButton43, Me.ToolStripSeparator49, Me.ToolStripButton44, Me.ToolStripSeparator50, Me.ToolStripButton49, Me.ToolStripSeparator51, Me.ToolStripButton50, Me.ToolStripSeparator52, Me.ToolStripButton51, Me.ToolStripSeparator53, Me.ToolStripButton52, Me.ToolStripSeparator54, Me.ToolStripButton53, Me.ToolStripSeparator55, Me.ToolStripButton54, Me.ToolStripSeparator56, Me.ToolStripButton55, Me.ToolStripSeparator57, Me.ToolStripButton56})
        Me.bnConsManu.Location = New System.Drawing.Point(3, 550)
        Me.bnConsManu.MoveFirstItem = Me.ToolStripButton45
        Me.bnConsManu.MoveLastItem = Me.ToolStripButton48
        Me.bnConsManu.MoveNextItem = Me.ToolStripButton47
        Me.bnConsManu.MovePreviousItem = Me.ToolStripButton46
        Me.bnConsManu.Name = "bnConsManu"
        Me.bnConsManu.PositionItem = Me.ToolStripTextBox4
        Me.bnConsManu.Size = New System.Drawing.Size(906, 37)
        Me.bnConsManu.TabIndex = 39
        Me.bnConsManu.Text = "BindingNavigator5"
        '
        'ToolStripButton43
        '
        Me.ToolStripButton43.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton43.Enabled = False
        Me.ToolStripButton43.Image = CType(resources.GetObject("ToolStripButton43.Image"), System.Drawing.Image)
        Me.ToolStripButton43.Name = "ToolStripButton43"
        Me.ToolStripButton43.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton43.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton43.Text = "Ajouter un nouveau dossier"
        '
        'VueDossierConsManuBindingSource
        '
        Me.VueDossierConsManuBindingSource.DataMember = "vueDossierConsManu"
        Me.VueDossierConsManuBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(35, 34)
        Me.ToolStripLabel4.Text = "of {0}"
        Me.ToolStripLabel4.ToolTipText = "Nombre total d'éléments"
        '
        'ToolStripButton44
        '
        Me.ToolStripButton44.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton44.Enabled = False
        Me.ToolStripButton44.Image = CType(resources.GetObject("ToolStripButton44.Image"), System.Drawing.Image)
        Me.ToolStripButton44.Name = "ToolStripButton44"
        Me.ToolStripButton44.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton44.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton44.Text = "Supprimer le dossier courant"
        '
        'ToolStripButton45
        '
        Me.ToolStripButton45.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton45.Image = CType(resources.GetObject("ToolStripButton45.Image"), System.Drawing.Image)
        Me.ToolStripButton45.Name = "ToolStripButton45"
        Me.ToolStripButton45.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton45.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton45.Text = "Aller au premier dossier"
        '
        'ToolStripButton46
        '
        Me.ToolStripButton46.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton46.Image = CType(resources.GetObject("ToolStripButton46.Image"), System.Drawing.Image)
        Me.ToolStripButton46.Name = "ToolStripButton46"
        Me.ToolStripButton46.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton46.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton46.Text = "Aller au dossier précédent"
        '
        'ToolStripSeparator46
        '
        Me.ToolStripSeparator46.Name = "ToolStripSeparator46"
        Me.ToolStripSeparator46.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.AccessibleName = "Position"
        Me.ToolStripTextBox4.AutoSize = False
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox4.Text = "0"
        Me.ToolStripTextBox4.ToolTipText = "Position actuelle"
        '
        'ToolStripSeparator47
        '
        Me.ToolStripSeparator47.Name = "ToolStripSeparator47"
        Me.ToolStripSeparator47.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton47
        '
        Me.ToolStripButton47.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton47.Image = CType(resources.GetObject("ToolStripButton47.Image"), System.Drawing.Image)
        Me.ToolStripButton47.Name = "ToolStripButton47"
        Me.ToolStripButton47.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton47.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton47.Text = "Aller au dossier suivant"
        '
        'ToolStripButton48
        '
        Me.ToolStripButton48.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton48.Image = CType(resources.GetObject("ToolStripButton48.Image"), System.Drawing.Image)
        Me.ToolStripButton48.Name = "ToolStripButton48"
        Me.ToolStripButton48.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton48.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton48.Text = "Aller au dernier dossier"
        '
        'ToolStripSeparator48
        '
        Me.ToolStripSeparator48.Name = "ToolStripSeparator48"
        Me.ToolStripSeparator48.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripSeparator49
        '
        Me.ToolStripSeparator49.Name = "ToolStripSeparator49"
        Me.ToolStripSeparator49.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripSeparator50
        '
        Me.ToolStripSeparator50.Name = "ToolStripSeparator50"
        Me.ToolStripSeparator50.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton49
        '
        Me.ToolStripButton49.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton49.Enabled = False
        Me.ToolStripButton49.Image = CType(resources.GetObject("ToolStripButton49.Image"), System.Drawing.Image)
        Me.ToolStripButton49.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton49.Name = "ToolStripButton49"
        Me.ToolStripButton49.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton49.Text = "Enregistrer"
        Me.ToolStripButton49.ToolTipText = "Enregistrer les modifications"
        '
        'ToolStripSeparator51
        '
        Me.ToolStripSeparator51.Name = "ToolStripSeparator51"
        Me.ToolStripSeparator51.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton50
        '
        Me.ToolStripButton50.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton50.Enabled = False
        Me.ToolStripButton50.Image = CType(resources.GetObject("ToolStripButton50.Image"), System.Drawing.Image)
        Me.ToolStripButton50.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton50.Name = "ToolStripButton50"
        Me.ToolStripButton50.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton50.Text = "Modifier"
        Me.ToolStripButton50.ToolTipText = "Modifier l'enregistrement sélectionné"
        '
        'ToolStripSeparator52
        '
        Me.ToolStripSeparator52.Name = "ToolStripSeparator52"
        Me.ToolStripSeparator52.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton51
        '
        Me.ToolStripButton51.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton51.Enabled = False
        Me.ToolStripButton51.Image = CType(resources.GetObject("ToolStripButton51.Image"), System.Drawing.Image)
        Me.ToolStripButton51.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton51.Name = "ToolStripButton51"
        Me.ToolStripButton51.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton51.Text = "Actualiser"
        '
        'ToolStripSeparator53
        '
        Me.ToolStripSeparator53.Name = "ToolStripSeparator53"
        Me.ToolStripSeparator53.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton52
        '
        Me.ToolStripButton52.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton52.Enabled = False
        Me.ToolStripButton52.Image = CType(resources.GetObject("ToolStripButton52.Image"), System.Drawing.Image)
        Me.ToolStripButton52.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton52.Name = "ToolStripButton52"
        Me.ToolStripButton52.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton52.Text = "Rechercher"
        Me.ToolStripButton52.ToolTipText = "Rechercher "
        Me.ToolStripButton52.Visible = False
        '
        'ToolStripSeparator54
        '
        Me.ToolStripSeparator54.Name = "ToolStripSeparator54"
        Me.ToolStripSeparator54.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton53
        '
        Me.ToolStripButton53.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton53.Enabled = False
        Me.ToolStripButton53.Image = CType(resources.GetObject("ToolStripButton53.Image"), System.Drawing.Image)
        Me.ToolStripButton53.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton53.Name = "ToolStripButton53"
        Me.ToolStripButton53.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton53.Text = "Imprimer le journal"
        '
        'ToolStripSeparator55
        '
        Me.ToolStripSeparator55.Name = "ToolStripSeparator55"
        Me.ToolStripSeparator55.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton54
        '
        Me.ToolStripButton54.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton54.Enabled = False
        Me.ToolStripButton54.Image = CType(resources.GetObject("ToolStripButton54.Image"), System.Drawing.Image)
        Me.ToolStripButton54.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton54.Name = "ToolStripButton54"
        Me.ToolStripButton54.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton54.Text = "Activer la promotion"
        Me.ToolStripButton54.Visible = False
        '
        'ToolStripSeparator56
        '
        Me.ToolStripSeparator56.Name = "ToolStripSeparator56"
        Me.ToolStripSeparator56.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton55
        '
        Me.ToolStripButton55.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton55.Enabled = False
        Me.ToolStripButton55.Image = CType(resources.GetObject("ToolStripButton55.Image"), System.Drawing.Image)
        Me.ToolStripButton55.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton55.Name = "ToolStripButton55"
        Me.ToolStripButton55.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton55.Text = "Désactiver la promotion"
        Me.ToolStripButton55.Visible = False
        '
        'ToolStripSeparator57
        '
        Me.ToolStripSeparator57.Name = "ToolStripSeparator57"
        Me.ToolStripSeparator57.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripButton56
        '
        Me.ToolStripButton56.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton56.Image = CType(resources.GetObject("ToolStripButton56.Image"), System.Drawing.Image)
        Me.ToolStripButton56.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton56.Name = "ToolStripButton56"
        Me.ToolStripButton56.Size = New System.Drawing.Size(34, 34)
        Me.ToolStripButton56.Text = "Fermer"
        '
        'dgvDossiersConsManu
        '
        Me.dgvDossiersConsManu.AllowUserToAddRows = False
        Me.dgvDossiersConsManu.AllowUserToDeleteRows = False
        Me.dgvDossiersConsManu.AllowUserToOrderColumns = True
        Me.dgvDossiersConsManu.AutoGenerateColumns = False
        Me.dgvDossiersConsManu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDossiersConsManu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDossierDataGridViewTextBoxColumn4, Me.DteSysDataGridViewTextBoxColumn3, Me.LibTypeDataGridViewTextBoxColumn, Me.LibStatutDataGridViewTextBoxColumn5, Me.LibClientDataGridViewTextBoxColumn6, Me.NumContratDataGridViewTextBoxColumn3, Me.DevisDataGridViewTextBoxColumn3})
        Me.dgvDossiersConsManu.DataSource = Me.VueDossierConsManuBindingSource
        Me.dgvDossiersConsManu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvDossiersConsManu.Location = New System.Drawing.Point(3, 45)
        Me.dgvDossiersConsManu.Name = "dgvDossiersConsManu"
        Me.dgvDossiersConsManu.ReadOnly = True
        DataGridViewCellStyle65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDossiersConsManu.RowsDefaultCellStyle = DataGridViewCellStyle65
        Me.dgvDossiersConsManu.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDossiersConsManu.Size = New System.Drawing.Size(906, 542)
        Me.dgvDossiersConsManu.TabIndex = 38
        '
        'NoDossierDataGridViewTextBoxColumn4
        '
        Me.NoDossierDataGridViewTextBoxColumn4.DataPropertyName = "NoDossier"
        Me.NoDossierDataGridViewTextBoxColumn4.Frozen = True
        Me.NoDossierDataGridViewTextBoxColumn4.HeaderText = "Dossier"
        Me.NoDossierDataGridViewTextBoxColumn4.Name = "NoDossierDataGridViewTextBoxColumn4"
        Me.NoDossierDataGridViewTextBoxColumn4.ReadOnly = True
        Me.NoDossierDataGridViewTextBoxColumn4.Width = 70
        '
        'DteSysDataGridViewTextBoxColumn3
        '
        Me.DteSysDataGridViewTextBoxColumn3.DataPropertyName = "dteSys"
        Me.DteSysDataGridViewTextBoxColumn3.HeaderText = "Date"
        Me.DteSysDataGridViewTextBoxColumn3.Name = "DteSysDataGridViewTextBoxColumn3"
        Me.DteSysDataGridViewTextBoxColumn3.ReadOnly = True
        Me.DteSysDataGridViewTextBoxColumn3.Width = 78
        '
        'LibTypeDataGridViewTextBoxColumn
        '
        Me.LibTypeDataGridViewTextBoxColumn.DataPropertyName = "libType"
        Me.LibTypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.LibTypeDataGridViewTextBoxColumn.Name = "LibTypeDataGridViewTextBoxColumn"
        Me.LibTypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibTypeDataGridViewTextBoxColumn.Width = 110
        '
        'LibStatutDataGridViewTextBoxColumn5
        '
        Me.LibStatutDataGridViewTextBoxColumn5.DataPropertyName = "libStatut"
        Me.LibStatutDataGridViewTextBoxColumn5.HeaderText = "Statut"
        Me.LibStatutDataGridViewTextBoxColumn5.Name = "LibStatutDataGridViewTextBoxColumn5"
        Me.LibStatutDataGridViewTextBoxColumn5.ReadOnly = True
        Me.LibStatutDataGridViewTextBoxColumn5.Width = 85
        '
        'LibClientDataGridViewTextBoxColumn6
        '
        Me.LibClientDataGridViewTextBoxColumn6.DataPropertyName = "libClient"
        Me.LibClientDataGridViewTextBoxColumn6.HeaderText = "Client"
        Me.LibClientDataGridViewTextBoxColumn6.Name = "LibClientDataGridViewTextBoxColumn6"
        Me.LibClientDataGridViewTextBoxColumn6.ReadOnly = True
        Me.LibClientDataGridViewTextBoxColumn6.Width = 180
        '
        'NumContratDataGridViewTextBoxColumn3
        '
        Me.NumContratDataGridViewTextBoxColumn3.DataPropertyName = "numContrat"
        Me.NumContratDataGridViewTextBoxColumn3.HeaderText = "Contrat"
        Me.NumContratDataGridViewTextBoxColumn3.Name = "NumContratDataGridViewTextBoxColumn3"
        Me.NumContratDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DevisDataGridViewTextBoxColumn3
        '
        Me.DevisDataGridViewTextBoxColumn3.DataPropertyName = "Devis"
        Me.DevisDataGridViewTextBoxColumn3.HeaderText = "Devis"
        Me.DevisDataGridViewTextBoxColumn3.Name = "DevisDataGridViewTextBoxColumn3"
        Me.DevisDataGridViewTextBoxColumn3.ReadOnly = True
        Me.DevisDataGridViewTextBoxColumn3.Width = 45
        '
        'gbFiltreCM
        '
        Me.gbFiltreCM.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gbFiltreCM.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.gbFiltreCM.Controls.Add(Me.FiltreCMStatut)
        Me.gbFiltreCM.Controls.Add(Me.cbCMStatut)
        Me.gbFiltreCM.Controls.Add(Me.FiltreCMType)
        Me.gbFiltreCM.Controls.Add(Me.FiltreCMMois)
        Me.gbFiltreCM.Controls.Add(Me.FiltreCMAnnee)
        Me.gbFiltreCM.Controls.Add(Me.cbCMMois)
        Me.gbFiltreCM.Controls.Add(Me.cbCMAnnee)
        Me.gbFiltreCM.Controls.Add(Me.cbCMType)
        Me.gbFiltreCM.Cursor = System.Windows.Forms.Cursors.Default
        Me.gbFiltreCM.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbFiltreCM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbFiltreCM.Location = New System.Drawing.Point(3, 3)
        Me.gbFiltreCM.Name = "gbFiltreCM"
        Me.gbFiltreCM.Size = New System.Drawing.Size(906, 42)
        Me.gbFiltreCM.TabIndex = 36
        Me.gbFiltreCM.TabStop = False
        Me.gbFiltreCM.Text = "Filtre"
        '
        'FiltreCMStatut
        '
        Me.FiltreCMStatut.AutoSize = True
        Me.FiltreCMStatut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreCMStatut.Location = New System.Drawing.Point(270, 14)
        Me.FiltreCMStatut.Name = "FiltreCMStatut"
        Me.FiltreCMStatut.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreCMStatut.Size = New System.Drawing.Size(60, 17)
        Me.FiltreCMStatut.TabIndex = 65
        Me.FiltreCMStatut.Text = "Statut"
        Me.FiltreCMStatut.UseVisualStyleBackColor = True
        '
        'cbCMStatut
        '
        Me.cbCMStatut.DataSource = Me.StatutDossierTransitBindingSource
        Me.cbCMStatut.DisplayMember = "libStatut"
        Me.cbCMStatut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCMStatut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCMStatut.FormattingEnabled = True
        Me.cbCMStatut.Location = New System.Drawing.Point(336, 12)
        Me.cbCMStatut.Name = "cbCMStatut"
        Me.cbCMStatut.Size = New System.Drawing.Size(125, 21)
        Me.cbCMStatut.TabIndex = 64
        Me.cbCMStatut.ValueMember = "idStatut"
        '
        'FiltreCMType
        '
        Me.FiltreCMType.AutoSize = True
        Me.FiltreCMType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreCMType.Location = New System.Drawing.Point(40, 14)
        Me.FiltreCMType.Name = "FiltreCMType"
        Me.FiltreCMType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreCMType.Size = New System.Drawing.Size(54, 17)
        Me.FiltreCMType.TabIndex = 61
        Me.FiltreCMType.Text = "Type"
        Me.FiltreCMType.UseVisualStyleBackColor = True
        '
        'FiltreCMMois
        '
        Me.FiltreCMMois.AutoSize = True
        Me.FiltreCMMois.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreCMMois.Location = New System.Drawing.Point(604, 14)
        Me.FiltreCMMois.Name = "FiltreCMMois"
        Me.FiltreCMMois.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreCMMois.Size = New System.Drawing.Size(52, 17)
        Me.FiltreCMMois.TabIndex = 51
        Me.FiltreCMMois.Text = "Mois"
        Me.FiltreCMMois.UseVisualStyleBackColor = True
        '
        'FiltreCMAnnee
        '
        Me.FiltreCMAnnee.AutoSize = True
        Me.FiltreCMAnnee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiltreCMAnnee.Location = New System.Drawing.Point(471, 14)
        Me.FiltreCMAnnee.Name = "FiltreCMAnnee"
        Me.FiltreCMAnnee.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FiltreCMAnnee.Size = New System.Drawing.Size(62, 17)
        Me.FiltreCMAnnee.TabIndex = 50
        Me.FiltreCMAnnee.Text = "Année"
        Me.FiltreCMAnnee.UseVisualStyleBackColor = True
        '
        'cbCMMois
        '
        Me.cbCMMois.DataSource = Me.TblMoisBindingSource
        Me.cbCMMois.DisplayMember = "libMois"
        Me.cbCMMois.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCMMois.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCMMois.FormattingEnabled = True
        Me.cbCMMois.Location = New System.Drawing.Point(662, 12)
        Me.cbCMMois.Name = "cbCMMois"
        Me.cbCMMois.Size = New System.Drawing.Size(105, 21)
        Me.cbCMMois.TabIndex = 49
        Me.cbCMMois.ValueMember = "idMois"
        '
        'cbCMAnnee
        '
        Me.cbCMAnnee.DataSource = Me.VueDossierTransitAnneesBindingSource
        Me.cbCMAnnee.DisplayMember = "Annee"
        Me.cbCMAnnee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCMAnnee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCMAnnee.FormattingEnabled = True
        Me.cbCMAnnee.Location = New System.Drawing.Point(539, 12)
        Me.cbCMAnnee.Name = "cbCMAnnee"
        Me.cbCMAnnee.Size = New System.Drawing.Size(60, 21)
        Me.cbCMAnnee.TabIndex = 39
        Me.cbCMAnnee.ValueMember = "Annee"
        '
        'cbCMType
        '
        Me.cbCMType.DataSource = Me.TypeDossierConsManuBindingSource
        Me.cbCMType.DisplayMember = "libType"
        Me.cbCMType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCMType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCMType.FormattingEnabled = True
        Me.cbCMType.Location = New System.Drawing.Point(100, 12)
        Me.cbCMType.Name = "cbCMType"
        Me.cbCMType.Size = New System.Drawing.Size(164, 21)
        Me.cbCMType.TabIndex = 38
        Me.cbCMType.ValueMember = "idType"
        '
        'TypeDossierConsManuBindingSource
        '
        Me.TypeDossierConsManuBindingSource.DataMember = "TypeDossierConsManu"
        Me.TypeDossierConsManuBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'tpCompta
        '
        Me.tpCompta.Controls.Add(Me.scCompta)
        Me.tpCompta.Location = New System.Drawing.Point(4, 25)
        Me.tpCompta.Name = "tpCompta"
        Me.tpCompta.Size = New System.Drawing.Size(912, 590)
        Me.tpCompta.TabIndex = 6
        Me.tpCompta.Text = "Compta"
        Me.tpCompta.UseVisualStyleBackColor = True
        '
        'scCompta
        '
        Me.scCompta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scCompta.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.scCompta.Location = New System.Drawing.Point(0, 0)
        Me.scCompta.Name = "scCompta"
        '
        'scCompta.Panel1
        '
        Me.scCompta.Panel1.Controls.Add(Me.scFiltreResultat)
        '
        'scCompta.Panel2
        '
        Me.scCompta.Panel2.Controls.Add(Me.scDetail)
        Me.scCompta.Size = New System.Drawing.Size(912, 590)
        Me.scCompta.SplitterDistance = 269
        Me.scCompta.TabIndex = 44
        '
        'scFiltreResultat
        '
        Me.scFiltreResultat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scFiltreResultat.Location = New System.Drawing.Point(0, 0)
        Me.scFiltreResultat.Name = "scFiltreResultat"
        Me.scFiltreResultat.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scFiltreResultat.Panel1
        '
        Me.scFiltreResultat.Panel1.Controls.Add(Me.gbClient)
        Me.scFiltreResultat.Panel1.Controls.Add(Me.btnAfficher)
        Me.scFiltreResultat.Panel1.Controls.Add(Me.gbDossier)
        Me.scFiltreResultat.Panel1.Controls.Add(Me.gbFacture)
        Me.scFiltreResultat.Panel1.Controls.Add(Me.gbPeriode)
        '
        'scFiltreResultat.Panel2
        '
        Me.scFiltreResultat.Panel2.BackColor = System.Drawing.SystemColors.Info
        Me.scFiltreResultat.Panel2.Controls.Add(Me.gbIndComptaFacture)
        Me.scFiltreResultat.Panel2.Controls.Add(Me.gbIndComptaDossier)
        Me.scFiltreResultat.Size = New System.Drawing.Size(269, 590)
        Me.scFiltreResultat.SplitterDistance = 263
        Me.scFiltreResultat.TabIndex = 0
        '
        'gbClient
        '
        Me.gbClient.Controls.Add(Me.Label21)
        Me.gbClient.Controls.Add(Me.txtCodeClient)
        Me.gbClient.Controls.Add(Me.Label14)
        Me.gbClient.Controls.Add(Me.cbClient)
        Me.gbClient.Location = New System.Drawing.Point(9, 3)
        Me.gbClient.Name = "gbClient"
        Me.gbClient.Size = New System.Drawing.Size(249, 60)
        Me.gbClient.TabIndex = 91
        Me.gbClient.TabStop = False
        Me.gbClient.Text = "Client"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(24, 38)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 13)
        Me.Label21.TabIndex = 90
        Me.Label21.Text = "Code"
        '
        'txtCodeClient
        '
        Me.txtCodeClient.Location = New System.Drawing.Point(65, 35)
        Me.txtCodeClient.Name = "txtCodeClient"
        Me.txtCodeClient.Size = New System.Drawing.Size(172, 20)
        Me.txtCodeClient.TabIndex = 101
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(22, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(39, 13)
        Me.Label14.TabIndex = 88
        Me.Label14.Text = "Client"
        '
        'cbClient
        '
        Me.cbClient.DataSource = Me.VueClientsBindingSource
        Me.cbClient.DisplayMember = "libClient"
        Me.cbClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbClient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbClient.FormattingEnabled = True
        Me.cbClient.Location = New System.Drawing.Point(65, 12)
        Me.cbClient.Name = "cbClient"
        Me.cbClient.Size = New System.Drawing.Size(172, 21)
        Me.cbClient.TabIndex = 100
        Me.cbClient.ValueMember = "idClient"
        '
        'VueClientsBindingSource
        '
        Me.VueClientsBindingSource.DataMember = "vue_Clients"
        Me.VueClientsBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'btnAfficher
        '
        Me.btnAfficher.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnAfficher.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAfficher.Location = New System.Drawing.Point(8, 238)
        Me.btnAfficher.Name = "btnAfficher"
        Me.btnAfficher.Size = New System.Drawing.Size(250, 23)
        Me.btnAfficher.TabIndex = 90
        Me.btnAfficher.Text = "&Afficher"
        Me.btnAfficher.UseVisualStyleBackColor = False
        '
        'gbDossier
        '
        Me.gbDossier.Controls.Add(Me.Label18)
        Me.gbDossier.Controls.Add(Me.cbStatutDossier)
        Me.gbDossier.Controls.Add(Me.Label19)
        Me.gbDossier.Controls.Add(Me.cbTypeDossier)
        Me.gbDossier.Location = New System.Drawing.Point(8, 109)
        Me.gbDossier.Name = "gbDossier"
        Me.gbDossier.Size = New System.Drawing.Size(250, 61)
        Me.gbDossier.TabIndex = 89
        Me.gbDossier.TabStop = False
        Me.gbDossier.Text = "Dossier"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(19, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 13)
        Me.Label18.TabIndex = 86
        Me.Label18.Text = "Statut"
        '
        'cbStatutDossier
        '
        Me.cbStatutDossier.DataSource = Me.VueStatutsDossiersBindingSource
        Me.cbStatutDossier.DisplayMember = "libStatut"
        Me.cbStatutDossier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbStatutDossier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStatutDossier.FormattingEnabled = True
        Me.cbStatutDossier.Location = New System.Drawing.Point(66, 37)
        Me.cbStatutDossier.Name = "cbStatutDossier"
        Me.cbStatutDossier.Size = New System.Drawing.Size(172, 21)
        Me.cbStatutDossier.TabIndex = 105
        Me.cbStatutDossier.ValueMember = "idStatut"
        '
        'VueStatutsDossiersBindingSource
        '
        Me.VueStatutsDossiersBindingSource.DataMember = "vue_StatutsDossiers"
        Me.VueStatutsDossiersBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(25, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 13)
        Me.Label19.TabIndex = 84
        Me.Label19.Text = "Type"
        '
        'cbTypeDossier
        '
        Me.cbTypeDossier.DataSource = Me.VueActivitesBindingSource
        Me.cbTypeDossier.DisplayMember = "libType"
        Me.cbTypeDossier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTypeDossier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTypeDossier.FormattingEnabled = True
        Me.cbTypeDossier.Location = New System.Drawing.Point(66, 13)
        Me.cbTypeDossier.Name = "cbTypeDossier"
        Me.cbTypeDossier.Size = New System.Drawing.Size(172, 21)
        Me.cbTypeDossier.TabIndex = 104
        Me.cbTypeDossier.ValueMember = "libType"
        '
        'VueActivitesBindingSource
        '
        Me.VueActivitesBindingSource.DataMember = "vue_Activites"
        Me.VueActivitesBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'gbFacture
        '
        Me.gbFacture.Controls.Add(Me.Label23)
        Me.gbFacture.Controls.Add(Me.cbStatutFacture)
        Me.gbFacture.Controls.Add(Me.Label22)
        Me.gbFacture.Controls.Add(Me.cbTypeFacture)
        Me.gbFacture.Location = New System.Drawing.Point(8, 172)
        Me.gbFacture.Name = "gbFacture"
        Me.gbFacture.Size = New System.Drawing.Size(250, 63)
        Me.gbFacture.TabIndex = 88
        Me.gbFacture.TabStop = False
        Me.gbFacture.Text = "Facture"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(19, 38)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 13)
        Me.Label23.TabIndex = 86
        Me.Label23.Text = "Statut"
        '
        'cbStatutFacture
        '
        Me.cbStatutFacture.DataSource = Me.VueStatutsFacturesBindingSource
        Me.cbStatutFacture.DisplayMember = "Libelle"
        Me.cbStatutFacture.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbStatutFacture.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStatutFacture.FormattingEnabled = True
        Me.cbStatutFacture.Location = New System.Drawing.Point(66, 35)
        Me.cbStatutFacture.Name = "cbStatutFacture"
        Me.cbStatutFacture.Size = New System.Drawing.Size(172, 21)
        Me.cbStatutFacture.TabIndex = 107
        Me.cbStatutFacture.ValueMember = "IDStatFacture"
        '
        'VueStatutsFacturesBindingSource
        '
        Me.VueStatutsFacturesBindingSource.DataMember = "vue_StatutsFactures"
        Me.VueStatutsFacturesBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(25, 15)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 13)
        Me.Label22.TabIndex = 84
        Me.Label22.Text = "Type"
        '
        'cbTypeFacture
        '
        Me.cbTypeFacture.DataSource = Me.VueTypesFacturesBindingSource
        Me.cbTypeFacture.DisplayMember = "libTypeFacture"
        Me.cbTypeFacture.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTypeFacture.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTypeFacture.FormattingEnabled = True
        Me.cbTypeFacture.Location = New System.Drawing.Point(66, 12)
        Me.cbTypeFacture.Name = "cbTypeFacture"
        Me.cbTypeFacture.Size = New System.Drawing.Size(172, 21)
        Me.cbTypeFacture.TabIndex = 106
        Me.cbTypeFacture.ValueMember = "idTypeFacture"
        '
        'VueTypesFacturesBindingSource
        '
        Me.VueTypesFacturesBindingSource.DataMember = "vue_TypesFactures"
        Me.VueTypesFacturesBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'gbPeriode
        '
        Me.gbPeriode.Controls.Add(Me.Label16)
        Me.gbPeriode.Controls.Add(Me.dteFin)
        Me.gbPeriode.Controls.Add(Me.Label15)
        Me.gbPeriode.Controls.Add(Me.dteDebut)
        Me.gbPeriode.Location = New System.Drawing.Point(8, 65)
        Me.gbPeriode.Name = "gbPeriode"
        Me.gbPeriode.Size = New System.Drawing.Size(250, 42)
        Me.gbPeriode.TabIndex = 87
        Me.gbPeriode.TabStop = False
        Me.gbPeriode.Text = "Période"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(125, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(22, 13)
        Me.Label16.TabIndex = 81
        Me.Label16.Text = "Au"
        '
        'dteFin
        '
        Me.dteFin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteFin.Location = New System.Drawing.Point(150, 16)
        Me.dteFin.Name = "dteFin"
        Me.dteFin.Size = New System.Drawing.Size(88, 20)
        Me.dteFin.TabIndex = 103
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 79
        Me.Label15.Text = "Du"
        '
        'dteDebut
        '
        Me.dteDebut.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteDebut.Location = New System.Drawing.Point(36, 16)
        Me.dteDebut.Name = "dteDebut"
        Me.dteDebut.Size = New System.Drawing.Size(88, 20)
        Me.dteDebut.TabIndex = 102
        '
        'gbIndComptaFacture
        '
        Me.gbIndComptaFacture.Controls.Add(Me.dgvMntFacturesDevise)
        Me.gbIndComptaFacture.Controls.Add(Me.Label25)
        Me.gbIndComptaFacture.Controls.Add(Me.txtNbFactureCompta)
        Me.gbIndComptaFacture.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbIndComptaFacture.Location = New System.Drawing.Point(0, 172)
        Me.gbIndComptaFacture.Name = "gbIndComptaFacture"
        Me.gbIndComptaFacture.Size = New System.Drawing.Size(269, 151)
        Me.gbIndComptaFacture.TabIndex = 49
        Me.gbIndComptaFacture.TabStop = False
        Me.gbIndComptaFacture.Text = "Indicateurs - Factures"
        '
        'dgvMntFacturesDevise
        '
        Me.dgvMntFacturesDevise.AllowUserToAddRows = False
        Me.dgvMntFacturesDevise.AllowUserToDeleteRows = False
        Me.dgvMntFacturesDevise.AllowUserToOrderColumns = True
        Me.dgvMntFacturesDevise.AutoGenerateColumns = False
        Me.dgvMntFacturesDevise.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMntFacturesDevise.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodeDeviseDataGridViewTextBoxColumn1, Me.MntTTCDataGridViewTextBoxColumn, Me.MntTVADataGridViewTextBoxColumn1})
        Me.dgvMntFacturesDevise.DataSource = Me.VueMatriceMntFactureBindingSource
        Me.dgvMntFacturesDevise.Location = New System.Drawing.Point(3, 34)
        Me.dgvMntFacturesDevise.Name = "dgvMntFacturesDevise"
        Me.dgvMntFacturesDevise.ReadOnly = True
        Me.dgvMntFacturesDevise.RowHeadersVisible = False
        Me.dgvMntFacturesDevise.Size = New System.Drawing.Size(263, 111)
        Me.dgvMntFacturesDevise.TabIndex = 54
        '
        'CodeDeviseDataGridViewTextBoxColumn1
        '
        Me.CodeDeviseDataGridViewTextBoxColumn1.DataPropertyName = "codeDevise"
        Me.CodeDeviseDataGridViewTextBoxColumn1.HeaderText = "Devise"
        Me.CodeDeviseDataGridViewTextBoxColumn1.Name = "CodeDeviseDataGridViewTextBoxColumn1"
        Me.CodeDeviseDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CodeDeviseDataGridViewTextBoxColumn1.Width = 50
        '
        'MntTTCDataGridViewTextBoxColumn
        '
        Me.MntTTCDataGridViewTextBoxColumn.DataPropertyName = "MntTTC"
        DataGridViewCellStyle66.Format = "N2"
        DataGridViewCellStyle66.NullValue = Nothing
        Me.MntTTCDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle66
        Me.MntTTCDataGridViewTextBoxColumn.HeaderText = "MntTTC"
        Me.MntTTCDataGridViewTextBoxColumn.Name = "MntTTCDataGridViewTextBoxColumn"
        Me.MntTTCDataGridViewTextBoxColumn.ReadOnly = True
        Me.MntTTCDataGridViewTextBoxColumn.Width = 110
        '
        'MntTVADataGridViewTextBoxColumn1
        '
        Me.MntTVADataGridViewTextBoxColumn1.DataPropertyName = "MntTVA"
        DataGridViewCellStyle67.Format = "N2"
        DataGridViewCellStyle67.NullValue = Nothing
        Me.MntTVADataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle67
        Me.MntTVADataGridViewTextBoxColumn1.HeaderText = "MntTVA"
        Me.MntTVADataGridViewTextBoxColumn1.Name = "MntTVADataGridViewTextBoxColumn1"
        Me.MntTVADataGridViewTextBoxColumn1.ReadOnly = True
        Me.MntTVADataGridViewTextBoxColumn1.Width = 70
        '
        'VueMatriceMntFactureBindingSource
        '
        Me.VueMatriceMntFactureBindingSource.DataMember = "vue_MatriceMntFacture"
        Me.VueMatriceMntFactureBindingSource.DataSource = Me.DbfentelinDataSet
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label25.Location = New System.Drawing.Point(24, 15)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(133, 15)
        Me.Label25.TabIndex = 53
        Me.Label25.Text = "Nombre de factures"
        '
        'txtNbFactureCompta
        '
        Me.txtNbFactureCompta.Enabled = False
        Me.txtNbFactureCompta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNbFactureCompta.Location = New System.Drawing.Point(163, 12)
        Me.txtNbFactureCompta.Name = "txtNbFactureCompta"
        Me.txtNbFactureCompta.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtNbFactureCompta.Size = New System.Drawing.Size(95, 20)
        Me.txtNbFactureCompta.TabIndex = 52
        '
        'gbIndComptaDossier
        '
        Me.gbIndComptaDossier.Controls.Add(Me.Label31)
        Me.gbIndComptaDossier.Controls.Add(Me.txtNbClients)
        Me.gbIndComptaDossier.Controls.Add(Me.Label30)
        Me.gbIndComptaDossier.Controls.Add(Me.txtMntMargeBrute)
        Me.gbIndComptaDossier.Controls.Add(Me.Label27)
        Me.gbIndComptaDossier.Controls.Add(Me.txtMntPrestation)
        Me.gbIndComptaDossier.Controls.Add(Me.Label28)
        Me.gbIndComptaDossier.Controls.Add(Me.txtMntNonfacturables)
        Me.gbIndComptaDossier.Controls.Add(Me.Label29)
        Me.gbIndComptaDossier.Controls.Add(Me.txtMntArefacturer)
        Me.gbIndComptaDossier.Controls.Add(Me.Label24)
        Me.gbIndComptaDossier.Controls.Add(Me.txtMntDebours)
        Me.gbIndComptaDossier.Controls.Add(Me.Label26)
        Me.gbIndComptaDossier.Controls.Add(Me.txtNbDossiers)
        Me.gbIndComptaDossier.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbIndComptaDossier.Location = New System.Drawing.Point(0, 0)
        Me.gbIndComptaDossier.Name = "gbIndComptaDossier"
        Me.gbIndComptaDossier.Size = New System.Drawing.Size(269, 169)
        Me.gbIndComptaDossier.TabIndex = 48
        Me.gbIndComptaDossier.TabStop = False
        Me.gbIndComptaDossier.Text = "Indicateurs - Dossiers"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label31.Location = New System.Drawing.Point(29, 148)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(124, 15)
        Me.Label31.TabIndex = 63
        Me.Label31.Text = "Nombre de clients"
        '
        'txtNbClients
        '
        Me.txtNbClients.Enabled = False
        Me.txtNbClients.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNbClients.Location = New System.Drawing.Point(163, 145)
        Me.txtNbClients.Name = "txtNbClients"
        Me.txtNbClients.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtNbClients.Size = New System.Drawing.Size(95, 20)
        Me.txtNbClients.TabIndex = 62
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label30.Location = New System.Drawing.Point(71, 126)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(85, 15)
        Me.Label30.TabIndex = 61
        Me.Label30.Text = "Marge brute"
        '
        'txtMntMargeBrute
        '
        Me.txtMntMargeBrute.Enabled = False
        Me.txtMntMargeBrute.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMntMargeBrute.Location = New System.Drawing.Point(163, 123)
        Me.txtMntMargeBrute.Name = "txtMntMargeBrute"
        Me.txtMntMargeBrute.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMntMargeBrute.Size = New System.Drawing.Size(95, 20)
        Me.txtMntMargeBrute.TabIndex = 60
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label27.Location = New System.Drawing.Point(50, 104)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(103, 15)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "Mnt. prestation"
        '
        'txtMntPrestation
        '
        Me.txtMntPrestation.Enabled = False
        Me.txtMntPrestation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMntPrestation.Location = New System.Drawing.Point(163, 101)
        Me.txtMntPrestation.Name = "txtMntPrestation"
        Me.txtMntPrestation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMntPrestation.Size = New System.Drawing.Size(95, 20)
        Me.txtMntPrestation.TabIndex = 58
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label28.Location = New System.Drawing.Point(19, 82)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(138, 15)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = "Mnt. non facturables"
        '
        'txtMntNonfacturables
        '
        Me.txtMntNonfacturables.Enabled = False
        Me.txtMntNonfacturables.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMntNonfacturables.Location = New System.Drawing.Point(163, 79)
        Me.txtMntNonfacturables.Name = "txtMntNonfacturables"
        Me.txtMntNonfacturables.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMntNonfacturables.Size = New System.Drawing.Size(95, 20)
        Me.txtMntNonfacturables.TabIndex = 56
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label29.Location = New System.Drawing.Point(43, 61)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(113, 15)
        Me.Label29.TabIndex = 55
        Me.Label29.Text = "Mnt. à refacturer"
        '
        'txtMntArefacturer
        '
        Me.txtMntArefacturer.Enabled = False
        Me.txtMntArefacturer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMntArefacturer.Location = New System.Drawing.Point(163, 58)
        Me.txtMntArefacturer.Name = "txtMntArefacturer"
        Me.txtMntArefacturer.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMntArefacturer.Size = New System.Drawing.Size(95, 20)
        Me.txtMntArefacturer.TabIndex = 54
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label24.Location = New System.Drawing.Point(6, 38)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(150, 15)
        Me.Label24.TabIndex = 53
        Me.Label24.Text = "Mnt. total des débours"
        '
        'txtMntDebours
        '
        Me.txtMntDebours.Enabled = False
        Me.txtMntDebours.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMntDebours.Location = New System.Drawing.Point(163, 36)
        Me.txtMntDebours.Name = "txtMntDebours"
        Me.txtMntDebours.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtMntDebours.Size = New System.Drawing.Size(95, 20)
        Me.txtMntDebours.TabIndex = 52
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label26.Location = New System.Drawing.Point(21, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(136, 15)
        Me.Label26.TabIndex = 49
        Me.Label26.Text = "Nombre de dossiers"
        '
        'txtNbDossiers
        '
        Me.txtNbDossiers.Enabled = False
        Me.txtNbDossiers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNbDossiers.Location = New System.Drawing.Point(163, 14)
        Me.txtNbDossiers.Name = "txtNbDossiers"
        Me.txtNbDossiers.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtNbDossiers.Size = New System.Drawing.Size(95, 20)
        Me.txtNbDossiers.TabIndex = 48
        '
        'scDetail
        '
        Me.scDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scDetail.Location = New System.Drawing.Point(0, 0)
        Me.scDetail.Name = "scDetail"
        Me.scDetail.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scDetail.Panel1
        '
        Me.scDetail.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.scDetail.Panel1.Controls.Add(Me.Label20)
        Me.scDetail.Panel1.Controls.Add(Me.dgvComptaDossiers)
        Me.scDetail.Panel1.Controls.Add(Me.BindingNavigatorDossiers)
        Me.scDetail.Panel1.Tag = "Dossiers"
        '
        'scDetail.Panel2
        '
        Me.scDetail.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.scDetail.Panel2.Controls.Add(Me.dgvComptaFactures)
        Me.scDetail.Panel2.Controls.Add(Me.BindingNavigatorFactures)
        Me.scDetail.Panel2.Controls.Add(Me.Label17)
        Me.scDetail.Panel2.Tag = "Factures"
        Me.scDetail.Size = New System.Drawing.Size(639, 590)
        Me.scDetail.SplitterDistance = 307
        Me.scDetail.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Dossiers"
        '
        'dgvComptaDossiers
        '
        Me.dgvComptaDossiers.AllowUserToAddRows = False
        Me.dgvComptaDossiers.AllowUserToDeleteRows = False
    End Sub
End Class
