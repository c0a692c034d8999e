Public Class frmImpression
    ''' <summary>
    ''' The window is reused, so closing clears the report for the next caller.
    ''' </summary>
    Private Sub frmImpression_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Réinitialiser l'affichage du rapport 
        ReportViewer1.Reset()
        'Remettre la fenêtre dans son état normal 
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal

    End Sub
End Class
