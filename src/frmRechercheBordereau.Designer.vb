<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRechercheBordereau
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dteFin = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dteDebut = New System.Windows.Forms.DateTimePicker()
        Me.btnFermer = New System.Windows.Forms.Button()
        Me.btnAfficher = New System.Windows.Forms.Button()
        Me.cbNavire = New System.Windows.Forms.ComboBox()
        Me.NaviresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DockerDataSet = New CytaTra.DockerDataSet()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbCategorie = New System.Windows.Forms.ComboBox()
        Me.DockerCategorieBordereauBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtNoBordereau = New System.Windows.Forms.TextBox()
        Me.Docker_CategorieBordereauTableAdapter = New CytaTra.DockerDataSetTableAdapters.docker_CategorieBordereauTableAdapter()
        Me.NaviresTableAdapter = New CytaTra.DockerDataSetTableAdapters.naviresTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNoDossier = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NaviresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockerCategorieBordereauBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.dteFin)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.dteDebut)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(80, 101)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(396, 55)
        Me.GroupBox1.TabIndex = 51
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Période"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(240, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 13)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Au"
        '
        'dteFin
        '
        Me.dteFin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteFin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteFin.Location = New System.Drawing.Point(268, 19)
        Me.dteFin.Name = "dteFin"
        Me.dteFin.ShowCheckBox = True
        Me.dteFin.Size = New System.Drawing.Size(113, 20)
        Me.dteFin.TabIndex = 45
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Du"
        '
        'dteDebut
        '
        Me.dteDebut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteDebut.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteDebut.Location = New System.Drawing.Point(47, 19)
        Me.dteDebut.Name = "dteDebut"
        Me.dteDebut.ShowCheckBox = True
        Me.dteDebut.Size = New System.Drawing.Size(113, 20)
        Me.dteDebut.TabIndex = 43
        '
        'btnFermer
        '
        Me.btnFermer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFermer.ForeColor = System.Drawing.Color.Black
        Me.btnFermer.Location = New System.Drawing.Point(363, 183)
        Me.btnFermer.Name = "btnFermer"
        Me.btnFermer.Size = New System.Drawing.Size(113, 23)
        Me.btnFermer.TabIndex = 50
        Me.btnFermer.Text = "&Fermer"
        Me.btnFermer.UseVisualStyleBackColor = True
        '
        'btnAfficher
        '
        Me.btnAfficher.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAfficher.ForeColor = System.Drawing.Color.Black
        Me.btnAfficher.Location = New System.Drawing.Point(80, 183)
        Me.btnAfficher.Name = "btnAfficher"
        Me.btnAfficher.Size = New System.Drawing.Size(113, 23)
        Me.btnAfficher.TabIndex = 49
        Me.btnAfficher.Text = "&Afficher"
        Me.btnAfficher.UseVisualStyleBackColor = True
        '
        'cbNavire
        '
        Me.cbNavire.DataSource = Me.NaviresBindingSource
        Me.cbNavire.DisplayMember = "LibNav"
        Me.cbNavire.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNavire.FormattingEnabled = True
        Me.cbNavire.Location = New System.Drawing.Point(164, 74)
        Me.cbNavire.Name = "cbNavire"
        Me.cbNavire.Size = New System.Drawing.Size(297, 23)
        Me.cbNavire.TabIndex = 55
        Me.cbNavire.ValueMember = "idNav"
        Me.cbNavire.Visible = False
        '
        'NaviresBindingSource
        '
        Me.NaviresBindingSource.DataMember = "navires"
        Me.NaviresBindingSource.DataSource = Me.DockerDataSet
        '
        'DockerDataSet
        '
        Me.DockerDataSet.DataSetName = "DockerDataSet"
        Me.DockerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 15)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Navire/Poste de travail"
        Me.Label5.Visible = False
        '
        'cbCategorie
        '
        Me.cbCategorie.DataSource = Me.DockerCategorieBordereauBindingSource
        Me.cbCategorie.DisplayMember = "libCategorie"
        Me.cbCategorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCategorie.FormattingEnabled = True
        Me.cbCategorie.Location = New System.Drawing.Point(348, 12)
        Me.cbCategorie.Name = "cbCategorie"
        Me.cbCategorie.Size = New System.Drawing.Size(113, 23)
        Me.cbCategorie.TabIndex = 54
        Me.cbCategorie.Tag = "10"
        Me.cbCategorie.ValueMember = "idCategorie"
        Me.cbCategorie.Visible = False
        '
        'DockerCategorieBordereauBindingSource
        '
        Me.DockerCategorieBordereauBindingSource.DataMember = "docker_CategorieBordereau"
        Me.DockerCategorieBordereauBindingSource.DataSource = Me.DockerDataSet
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(282, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 15)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "Catégorie"
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(77, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 15)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "N° Bordereau"
        '
        'txtNoBordereau
        '
        Me.txtNoBordereau.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoBordereau.Location = New System.Drawing.Point(164, 12)
        Me.txtNoBordereau.Name = "txtNoBordereau"
        Me.txtNoBordereau.Size = New System.Drawing.Size(104, 21)
        Me.txtNoBordereau.TabIndex = 53
        Me.txtNoBordereau.Tag = "10"
        '
        'Docker_CategorieBordereauTableAdapter
        '
        Me.Docker_CategorieBordereauTableAdapter.ClearBeforeFill = True
        '
        'NaviresTableAdapter
        '
        Me.NaviresTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(77, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 15)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "N° Dossier"
        '
        'txtNoDossier
        '
        Me.txtNoDossier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoDossier.Location = New System.Drawing.Point(164, 39)
        Me.txtNoDossier.Name = "txtNoDossier"
        Me.txtNoDossier.Size = New System.Drawing.Size(104, 21)
        Me.txtNoDossier.TabIndex = 59
        Me.txtNoDossier.Tag = "10"
        '
        'frmRechercheBordereau
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 225)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNoDossier)
        Me.Controls.Add(Me.cbNavire)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cbCategorie)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtNoBordereau)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnFermer)
        Me.Controls.Add(Me.btnAfficher)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmRechercheBordereau"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmRechercheBordereau"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NaviresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockerCategorieBordereauBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dteFin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dteDebut As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnFermer As System.Windows.Forms.Button
    Friend WithEvents btnAfficher As System.Windows.Forms.Button
    Friend WithEvents cbNavire As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbCategorie As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtNoBordereau As System.Windows.Forms.TextBox
    Friend WithEvents DockerDataSet As CytaTra.DockerDataSet
    Friend WithEvents DockerCategorieBordereauBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Docker_CategorieBordereauTableAdapter As CytaTra.DockerDataSetTableAdapters.docker_CategorieBordereauTableAdapter
    Friend WithEvents NaviresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NaviresTableAdapter As CytaTra.DockerDataSetTableAdapters.naviresTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNoDossier As System.Windows.Forms.TextBox
End Class
