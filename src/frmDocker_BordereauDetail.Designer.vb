<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocker_BordereauDetail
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNoBordereau = New System.Windows.Forms.TextBox()
        Me.DockerBordereauDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DockerDataSet = New CytaTra.DockerDataSet()
        Me.btnEnregistrer = New System.Windows.Forms.Button()
        Me.btnFermer = New System.Windows.Forms.Button()
        Me.gbDetail = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt100plus20pc = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt60plus20pc = New System.Windows.Forms.TextBox()
        Me.cbFonction = New System.Windows.Forms.ComboBox()
        Me.DockerFonctionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtHrFin = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtHrDebut = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt100pc = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt60pc = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt30pc = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtHN = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMatricule = New System.Windows.Forms.TextBox()
        Me.Docker_BordereauDetailTableAdapter = New CytaTra.DockerDataSetTableAdapters.docker_BordereauDetailTableAdapter()
        Me.txtSeq = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Docker_FonctionTableAdapter = New CytaTra.DockerDataSetTableAdapters.docker_FonctionTableAdapter()
        Me.dteBordereau = New System.Windows.Forms.DateTimePicker()
        CType(Me.DockerBordereauDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbDetail.SuspendLayout()
        CType(Me.DockerFonctionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(39, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 15)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "N° Bordereau"
        '
        'txtNoBordereau
        '
        Me.txtNoBordereau.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauDetailBindingSource, "idBordereau", True))
        Me.txtNoBordereau.Enabled = False
        Me.txtNoBordereau.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoBordereau.Location = New System.Drawing.Point(126, 12)
        Me.txtNoBordereau.Name = "txtNoBordereau"
        Me.txtNoBordereau.Size = New System.Drawing.Size(102, 21)
        Me.txtNoBordereau.TabIndex = 0
        Me.txtNoBordereau.Tag = "10"
        '
        'DockerBordereauDetailBindingSource
        '
        Me.DockerBordereauDetailBindingSource.DataMember = "docker_BordereauDetail"
        Me.DockerBordereauDetailBindingSource.DataSource = Me.DockerDataSet
        '
        'DockerDataSet
        '
        Me.DockerDataSet.DataSetName = "DockerDataSet"
        Me.DockerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnregistrer.Location = New System.Drawing.Point(21, 305)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(140, 35)
        Me.btnEnregistrer.TabIndex = 10
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'btnFermer
        '
        Me.btnFermer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFermer.Location = New System.Drawing.Point(196, 305)
        Me.btnFermer.Name = "btnFermer"
        Me.btnFermer.Size = New System.Drawing.Size(140, 35)
        Me.btnFermer.TabIndex = 32
        Me.btnFermer.Text = "Annuler / &Fermer"
        Me.btnFermer.UseVisualStyleBackColor = True
        '
        'gbDetail
        '
        Me.gbDetail.Controls.Add(Me.Label11)
        Me.gbDetail.Controls.Add(Me.txt100plus20pc)
        Me.gbDetail.Controls.Add(Me.Label12)
        Me.gbDetail.Controls.Add(Me.txt60plus20pc)
        Me.gbDetail.Controls.Add(Me.cbFonction)
        Me.gbDetail.Controls.Add(Me.Label7)
        Me.gbDetail.Controls.Add(Me.txtHrFin)
        Me.gbDetail.Controls.Add(Me.Label8)
        Me.gbDetail.Controls.Add(Me.txtHrDebut)
        Me.gbDetail.Controls.Add(Me.Label9)
        Me.gbDetail.Controls.Add(Me.txt100pc)
        Me.gbDetail.Controls.Add(Me.Label4)
        Me.gbDetail.Controls.Add(Me.txt60pc)
        Me.gbDetail.Controls.Add(Me.Label5)
        Me.gbDetail.Controls.Add(Me.txt30pc)
        Me.gbDetail.Controls.Add(Me.Label6)
        Me.gbDetail.Controls.Add(Me.txtHN)
        Me.gbDetail.Controls.Add(Me.Label3)
        Me.gbDetail.Controls.Add(Me.Label1)
        Me.gbDetail.Controls.Add(Me.txtMatricule)
        Me.gbDetail.Location = New System.Drawing.Point(21, 39)
        Me.gbDetail.Name = "gbDetail"
        Me.gbDetail.Size = New System.Drawing.Size(315, 245)
        Me.gbDetail.TabIndex = 33
        Me.gbDetail.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(174, 156)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 15)
        Me.Label11.TabIndex = 50
        Me.Label11.Text = "100% + 20%"
        '
        'txt100plus20pc
        '
        Me.txt100plus20pc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauDetailBindingSource, "nbHeures100plus20", True))
        Me.txt100plus20pc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt100plus20pc.Location = New System.Drawing.Point(257, 153)
        Me.txt100plus20pc.Name = "txt100plus20pc"
        Me.txt100plus20pc.Size = New System.Drawing.Size(52, 21)
        Me.txt100plus20pc.TabIndex = 9
        Me.txt100plus20pc.Tag = "10"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(181, 129)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 15)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "60% + 20%"
        '
        'txt60plus20pc
        '
        Me.txt60plus20pc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauDetailBindingSource, "nbHeures60plus20", True))
        Me.txt60plus20pc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt60plus20pc.Location = New System.Drawing.Point(257, 126)
        Me.txt60plus20pc.Name = "txt60plus20pc"
        Me.txt60plus20pc.Size = New System.Drawing.Size(52, 21)
        Me.txt60plus20pc.TabIndex = 7
        Me.txt60plus20pc.Tag = "10"
        '
        'cbFonction
        '
        Me.cbFonction.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DockerBordereauDetailBindingSource, "idFonction", True))
        Me.cbFonction.DataSource = Me.DockerFonctionBindingSource
        Me.cbFonction.DisplayMember = "libFonction"
        Me.cbFonction.FormattingEnabled = True
        Me.cbFonction.Location = New System.Drawing.Point(105, 45)
        Me.cbFonction.Name = "cbFonction"
        Me.cbFonction.Size = New System.Drawing.Size(204, 21)
        Me.cbFonction.TabIndex = 3
        Me.cbFonction.ValueMember = "idFonction"
        '
        'DockerFonctionBindingSource
        '
        Me.DockerFonctionBindingSource.DataMember = "docker_Fonction"
        Me.DockerFonctionBindingSource.DataSource = Me.DockerDataSet
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(75, 210)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 15)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "Fin"
        '
        'txtHrFin
        '
        Me.txtHrFin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauDetailBindingSource, "Obs_Fin", True))
        Me.txtHrFin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHrFin.Location = New System.Drawing.Point(105, 207)
        Me.txtHrFin.Name = "txtHrFin"
        Me.txtHrFin.Size = New System.Drawing.Size(75, 21)
        Me.txtHrFin.TabIndex = 11
        Me.txtHrFin.Tag = "10"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(59, 183)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 15)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "Début"
        '
        'txtHrDebut
        '
        Me.txtHrDebut.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauDetailBindingSource, "Obs_Debut", True))
        Me.txtHrDebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHrDebut.Location = New System.Drawing.Point(105, 180)
        Me.txtHrDebut.Name = "txtHrDebut"
        Me.txtHrDebut.Size = New System.Drawing.Size(75, 21)
        Me.txtHrDebut.TabIndex = 10
        Me.txtHrDebut.Tag = "10"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(60, 156)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 15)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "100%"
        '
        'txt100pc
        '
        Me.txt100pc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauDetailBindingSource, "nbHeures100", True))
        Me.txt100pc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt100pc.Location = New System.Drawing.Point(105, 153)
        Me.txt100pc.Name = "txt100pc"
        Me.txt100pc.Size = New System.Drawing.Size(52, 21)
        Me.txt100pc.TabIndex = 8
        Me.txt100pc.Tag = "10"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(67, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 15)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "60%"
        '
        'txt60pc
        '
        Me.txt60pc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauDetailBindingSource, "nbHeures60", True))
        Me.txt60pc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt60pc.Location = New System.Drawing.Point(105, 126)
        Me.txt60pc.Name = "txt60pc"
        Me.txt60pc.Size = New System.Drawing.Size(52, 21)
        Me.txt60pc.TabIndex = 6
        Me.txt60pc.Tag = "10"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(67, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 15)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "30%"
        '
        'txt30pc
        '
        Me.txt30pc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauDetailBindingSource, "nbHeures30", True))
        Me.txt30pc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt30pc.Location = New System.Drawing.Point(105, 99)
        Me.txt30pc.Name = "txt30pc"
        Me.txt30pc.Size = New System.Drawing.Size(52, 21)
        Me.txt30pc.TabIndex = 5
        Me.txt30pc.Tag = "10"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 15)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Heure normale"
        '
        'txtHN
        '
        Me.txtHN.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauDetailBindingSource, "nbHeuresNormales", True))
        Me.txtHN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHN.Location = New System.Drawing.Point(105, 72)
        Me.txtHN.Name = "txtHN"
        Me.txtHN.Size = New System.Drawing.Size(52, 21)
        Me.txtHN.TabIndex = 4
        Me.txtHN.Tag = "10"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(45, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 15)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Fonction"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(41, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 15)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Matricule"
        '
        'txtMatricule
        '
        Me.txtMatricule.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauDetailBindingSource, "NoMatricule", True))
        Me.txtMatricule.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMatricule.Location = New System.Drawing.Point(105, 18)
        Me.txtMatricule.Name = "txtMatricule"
        Me.txtMatricule.Size = New System.Drawing.Size(102, 21)
        Me.txtMatricule.TabIndex = 2
        Me.txtMatricule.Tag = "10"
        '
        'Docker_BordereauDetailTableAdapter
        '
        Me.Docker_BordereauDetailTableAdapter.ClearBeforeFill = True
        '
        'txtSeq
        '
        Me.txtSeq.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DockerBordereauDetailBindingSource, "NoSequence", True))
        Me.txtSeq.Enabled = False
        Me.txtSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSeq.Location = New System.Drawing.Point(284, 12)
        Me.txtSeq.Name = "txtSeq"
        Me.txtSeq.Size = New System.Drawing.Size(46, 21)
        Me.txtSeq.TabIndex = 1
        Me.txtSeq.Tag = "10"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(232, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 15)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "N° Seq"
        '
        'Docker_FonctionTableAdapter
        '
        Me.Docker_FonctionTableAdapter.ClearBeforeFill = True
        '
        'dteBordereau
        '
        Me.dteBordereau.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteBordereau.Location = New System.Drawing.Point(385, 124)
        Me.dteBordereau.Name = "dteBordereau"
        Me.dteBordereau.ShowCheckBox = True
        Me.dteBordereau.Size = New System.Drawing.Size(102, 20)
        Me.dteBordereau.TabIndex = 36
        '
        'frmDocker_BordereauDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(355, 360)
        Me.Controls.Add(Me.dteBordereau)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtSeq)
        Me.Controls.Add(Me.gbDetail)
        Me.Controls.Add(Me.btnFermer)
        Me.Controls.Add(Me.btnEnregistrer)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNoBordereau)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmDocker_BordereauDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Matricules et heures traivaillées"
        CType(Me.DockerBordereauDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbDetail.ResumeLayout(False)
        Me.gbDetail.PerformLayout()
        CType(Me.DockerFonctionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNoBordereau As System.Windows.Forms.TextBox
    Friend WithEvents btnEnregistrer As System.Windows.Forms.Button
    Friend WithEvents btnFermer As System.Windows.Forms.Button
    Friend WithEvents gbDetail As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtHrFin As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtHrDebut As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt100pc As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt60pc As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt30pc As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtHN As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMatricule As System.Windows.Forms.TextBox
    Friend WithEvents cbFonction As System.Windows.Forms.ComboBox
    Friend WithEvents DockerDataSet As CytaTra.DockerDataSet
    Friend WithEvents DockerBordereauDetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Docker_BordereauDetailTableAdapter As CytaTra.DockerDataSetTableAdapters.docker_BordereauDetailTableAdapter
    Friend WithEvents txtSeq As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DockerFonctionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Docker_FonctionTableAdapter As CytaTra.DockerDataSetTableAdapters.docker_FonctionTableAdapter
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt100plus20pc As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt60plus20pc As System.Windows.Forms.TextBox
    Friend WithEvents dteBordereau As System.Windows.Forms.DateTimePicker
End Class
