<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRechHeuresTravailles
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
        Me.NaviresTableAdapter = New CytaTra.DockerDataSetTableAdapters.naviresTableAdapter()
        Me.DockerDataSet = New CytaTra.DockerDataSet()
        Me.NaviresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnNavire = New System.Windows.Forms.Button()
        Me.cbNavire = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.gbStatut = New System.Windows.Forms.GroupBox()
        Me.rbTous = New System.Windows.Forms.RadioButton()
        Me.rbOccasionnel = New System.Windows.Forms.RadioButton()
        Me.rbPermanent = New System.Windows.Forms.RadioButton()
        Me.btnFermer = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dteFin = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dteDebut = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnAfficher = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMatricule = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNoBordereau = New System.Windows.Forms.TextBox()
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NaviresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbStatut.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NaviresTableAdapter
        '
        Me.NaviresTableAdapter.ClearBeforeFill = True
        '
        'DockerDataSet
        '
        Me.DockerDataSet.DataSetName = "DockerDataSet"
        Me.DockerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NaviresBindingSource
        '
        Me.NaviresBindingSource.DataMember = "navires"
        Me.NaviresBindingSource.DataSource = Me.DockerDataSet
        '
        'btnNavire
        '
        Me.btnNavire.Location = New System.Drawing.Point(396, 211)
        Me.btnNavire.Name = "btnNavire"
        Me.btnNavire.Size = New System.Drawing.Size(24, 23)
        Me.btnNavire.TabIndex = 64
        Me.btnNavire.Text = "..."
        Me.btnNavire.UseVisualStyleBackColor = True
        '
        'cbNavire
        '
        Me.cbNavire.DataSource = Me.NaviresBindingSource
        Me.cbNavire.DisplayMember = "LibNav"
        Me.cbNavire.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNavire.FormattingEnabled = True
        Me.cbNavire.Location = New System.Drawing.Point(108, 211)
        Me.cbNavire.Name = "cbNavire"
        Me.cbNavire.Size = New System.Drawing.Size(284, 23)
        Me.cbNavire.TabIndex = 8
        Me.cbNavire.ValueMember = "idNav"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(58, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "Navire"
        '
        'gbStatut
        '
        Me.gbStatut.Controls.Add(Me.rbTous)
        Me.gbStatut.Controls.Add(Me.rbOccasionnel)
        Me.gbStatut.Controls.Add(Me.rbPermanent)
        Me.gbStatut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbStatut.Location = New System.Drawing.Point(61, 83)
        Me.gbStatut.Name = "gbStatut"
        Me.gbStatut.Size = New System.Drawing.Size(370, 49)
        Me.gbStatut.TabIndex = 62
        Me.gbStatut.TabStop = False
        Me.gbStatut.Text = "Statut du personnel"
        '
        'rbTous
        '
        Me.rbTous.AutoSize = True
        Me.rbTous.Checked = True
        Me.rbTous.Location = New System.Drawing.Point(283, 20)
        Me.rbTous.Name = "rbTous"
        Me.rbTous.Size = New System.Drawing.Size(76, 17)
        Me.rbTous.TabIndex = 5
        Me.rbTous.TabStop = True
        Me.rbTous.Text = "Les deux"
        Me.rbTous.UseVisualStyleBackColor = True
        '
        'rbOccasionnel
        '
        Me.rbOccasionnel.AutoSize = True
        Me.rbOccasionnel.Location = New System.Drawing.Point(145, 20)
        Me.rbOccasionnel.Name = "rbOccasionnel"
        Me.rbOccasionnel.Size = New System.Drawing.Size(95, 17)
        Me.rbOccasionnel.TabIndex = 4
        Me.rbOccasionnel.Text = "Occasionnel"
        Me.rbOccasionnel.UseVisualStyleBackColor = True
        '
        'rbPermanent
        '
        Me.rbPermanent.AutoSize = True
        Me.rbPermanent.Location = New System.Drawing.Point(21, 20)
        Me.rbPermanent.Name = "rbPermanent"
        Me.rbPermanent.Size = New System.Drawing.Size(85, 17)
        Me.rbPermanent.TabIndex = 3
        Me.rbPermanent.Text = "Permanent"
        Me.rbPermanent.UseVisualStyleBackColor = True
        '
        'btnFermer
        '
        Me.btnFermer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFermer.ForeColor = System.Drawing.Color.Black
        Me.btnFermer.Location = New System.Drawing.Point(317, 274)
        Me.btnFermer.Name = "btnFermer"
        Me.btnFermer.Size = New System.Drawing.Size(113, 23)
        Me.btnFermer.TabIndex = 10
        Me.btnFermer.Text = "&Fermer"
        Me.btnFermer.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(218, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 13)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Au"
        '
        'dteFin
        '
        Me.dteFin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteFin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dteFin.Location = New System.Drawing.Point(246, 19)
        Me.dteFin.Name = "dteFin"
        Me.dteFin.ShowCheckBox = True
        Me.dteFin.Size = New System.Drawing.Size(113, 20)
        Me.dteFin.TabIndex = 7
        Me.dteFin.Value = New Date(2019, 9, 25, 0, 0, 0, 0)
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
        Me.dteDebut.TabIndex = 6
        Me.dteDebut.Value = New Date(2019, 9, 25, 0, 0, 0, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.dteFin)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.dteDebut)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(61, 138)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(370, 55)
        Me.GroupBox1.TabIndex = 61
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Période de travail"
        '
        'btnAfficher
        '
        Me.btnAfficher.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAfficher.ForeColor = System.Drawing.Color.Black
        Me.btnAfficher.Location = New System.Drawing.Point(60, 274)
        Me.btnAfficher.Name = "btnAfficher"
        Me.btnAfficher.Size = New System.Drawing.Size(113, 23)
        Me.btnAfficher.TabIndex = 9
        Me.btnAfficher.Text = "&Afficher"
        Me.btnAfficher.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(43, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "Matricule"
        '
        'txtMatricule
        '
        Me.txtMatricule.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMatricule.Location = New System.Drawing.Point(108, 41)
        Me.txtMatricule.Name = "txtMatricule"
        Me.txtMatricule.Size = New System.Drawing.Size(104, 21)
        Me.txtMatricule.TabIndex = 2
        Me.txtMatricule.Tag = "10"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "N° Bordereau"
        '
        'txtNoBordereau
        '
        Me.txtNoBordereau.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoBordereau.Location = New System.Drawing.Point(108, 14)
        Me.txtNoBordereau.Name = "txtNoBordereau"
        Me.txtNoBordereau.Size = New System.Drawing.Size(104, 21)
        Me.txtNoBordereau.TabIndex = 1
        Me.txtNoBordereau.Tag = "10"
        '
        'frmRechHeuresTravailles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 323)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtMatricule)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNoBordereau)
        Me.Controls.Add(Me.btnNavire)
        Me.Controls.Add(Me.cbNavire)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.gbStatut)
        Me.Controls.Add(Me.btnFermer)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnAfficher)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmRechHeuresTravailles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Critères de recherche"
        CType(Me.DockerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NaviresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbStatut.ResumeLayout(False)
        Me.gbStatut.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NaviresTableAdapter As CytaTra.DockerDataSetTableAdapters.naviresTableAdapter
    Friend WithEvents DockerDataSet As CytaTra.DockerDataSet
    Friend WithEvents NaviresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnNavire As System.Windows.Forms.Button
    Friend WithEvents cbNavire As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents gbStatut As System.Windows.Forms.GroupBox
    Friend WithEvents rbTous As System.Windows.Forms.RadioButton
    Friend WithEvents rbOccasionnel As System.Windows.Forms.RadioButton
    Friend WithEvents rbPermanent As System.Windows.Forms.RadioButton
    Friend WithEvents btnFermer As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dteFin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dteDebut As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAfficher As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMatricule As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNoBordereau As System.Windows.Forms.TextBox
End Class
