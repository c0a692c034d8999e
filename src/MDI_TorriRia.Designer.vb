<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDI_TorriRia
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFichier = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuQuitter = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTraitement = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTDB = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGesDocker = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStructure = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPersonnelDocker = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuConsultation = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHresTravailles = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListePersonnel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListeBordereau = New System.Windows.Forms.ToolStripMenuItem()
        Me.JournalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResumeDossier = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFichier, Me.mnuTraitement, Me.mnuStructure, Me.mnuConsultation})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(705, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFichier
        '
        Me.mnuFichier.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuQuitter})
        Me.mnuFichier.Name = "mnuFichier"
        Me.mnuFichier.Size = New System.Drawing.Size(54, 20)
        Me.mnuFichier.Text = "Fichier"
        '
        'mnuQuitter
        '
        Me.mnuQuitter.Name = "mnuQuitter"
        Me.mnuQuitter.Size = New System.Drawing.Size(111, 22)
        Me.mnuQuitter.Text = "Quitter"
        '
        'mnuTraitement
        '
        Me.mnuTraitement.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTDB, Me.mnuGesDocker})
        Me.mnuTraitement.Name = "mnuTraitement"
        Me.mnuTraitement.Size = New System.Drawing.Size(75, 20)
        Me.mnuTraitement.Text = "Traitement"
        '
        'mnuTDB
        '
        Me.mnuTDB.Name = "mnuTDB"
        Me.mnuTDB.Size = New System.Drawing.Size(179, 22)
        Me.mnuTDB.Text = "Tableau de bord"
        '
        'mnuGesDocker
        '
        Me.mnuGesDocker.Name = "mnuGesDocker"
        Me.mnuGesDocker.Size = New System.Drawing.Size(179, 22)
        Me.mnuGesDocker.Text = "Gestion des dockers"
        '
        'mnuStructure
        '
        Me.mnuStructure.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPersonnelDocker})
        Me.mnuStructure.Name = "mnuStructure"
        Me.mnuStructure.Size = New System.Drawing.Size(67, 20)
        Me.mnuStructure.Text = "Structure"
        '
        'mnuPersonnelDocker
        '
        Me.mnuPersonnelDocker.Name = "mnuPersonnelDocker"
        Me.mnuPersonnelDocker.Size = New System.Drawing.Size(185, 22)
        Me.mnuPersonnelDocker.Text = "QUAREVIO - Personnel"
        '
        'mnuConsultation
        '
        Me.mnuConsultation.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHresTravailles, Me.mnuListePersonnel, Me.mnuListeBordereau, Me.JournalToolStripMenuItem, Me.mnuResumeDossier})
        Me.mnuConsultation.Name = "mnuConsultation"
        Me.mnuConsultation.Size = New System.Drawing.Size(87, 20)
        Me.mnuConsultation.Text = "Consultation"
        '
        'mnuHresTravailles
        '
        Me.mnuHresTravailles.Name = "mnuHresTravailles"
        Me.mnuHresTravailles.Size = New System.Drawing.Size(177, 22)
        Me.mnuHresTravailles.Text = "Heures travaillées"
        '
        'mnuListePersonnel
        '
        Me.mnuListePersonnel.Name = "mnuListePersonnel"
        Me.mnuListePersonnel.Size = New System.Drawing.Size(177, 22)
        Me.mnuListePersonnel.Text = "Liste du personnel"
        '
        'mnuListeBordereau
        '
        Me.mnuListeBordereau.Name = "mnuListeBordereau"
        Me.mnuListeBordereau.Size = New System.Drawing.Size(177, 22)
        Me.mnuListeBordereau.Text = "Liste de bordereaux"
        '
        'JournalToolStripMenuItem
        '
        Me.JournalToolStripMenuItem.Enabled = False
        Me.JournalToolStripMenuItem.Name = "JournalToolStripMenuItem"
        Me.JournalToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.JournalToolStripMenuItem.Text = "Journal"
        '
        'mnuResumeDossier
        '
        Me.mnuResumeDossier.Name = "mnuResumeDossier"
        Me.mnuResumeDossier.Size = New System.Drawing.Size(177, 22)
        Me.mnuResumeDossier.Text = "Résumé de dossier"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 341)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(705, 22)
        Me.StatusStrip.TabIndex = 8
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(340, 17)
        Me.ToolStripStatusLabel1.Spring = True
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel2.Text = " "
        Me.ToolStripStatusLabel2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(340, 17)
        Me.ToolStripStatusLabel3.Spring = True
        Me.ToolStripStatusLabel3.Text = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'MDI_TorriRia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(705, 363)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MDI_TorriRia"
        Me.Text = "Gestion des Opérations de FENTELIN "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFichier As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuQuitter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTraitement As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTDB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGesDocker As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStructure As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPersonnelDocker As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConsultation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHresTravailles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListePersonnel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListeBordereau As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JournalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuResumeDossier As System.Windows.Forms.ToolStripMenuItem

End Class
