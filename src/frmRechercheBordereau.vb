''' <summary>
''' Filters the slip list held by the frmLstBordereau form by refilling its vue_docker_bordereau
''' table, so both forms share that dataset. Loading fills the ship and slip-category tables and
''' clears both date checkboxes. The display button then picks one of five fill queries, based on
''' which of slip number, file number and dates are given.
''' </summary>
Public Class frmRechercheBordereau

    Private Sub frmRechercheBordereau_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.NaviresTableAdapter.Fill(Me.DockerDataSet.navires)
        Me.Docker_CategorieBordereauTableAdapter.Fill(Me.DockerDataSet.docker_CategorieBordereau)
        ' Both pickers start unchecked, so no period filter applies until the user ticks one.
        dteDebut.Checked = False
        dteFin.Checked = False
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub btnAfficher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAfficher.Click
        Cursor.Current = Cursors.WaitCursor
        ' A slip number takes priority, so the file number and dates are then ignored. A text that
        ' is not a whole number leaves the list as it is.
        If Not txtNoBordereau.Text = "" Then
            Dim noBordereau As Integer
            If Not Integer.TryParse(txtNoBordereau.Text, noBordereau) Then
                ' The cursor is restored here because leaving early skips the reset at the end.
                Cursor.Current = Cursors.Default
                Exit Sub
            End If
            frmLstBordereau.Vue_docker_bordereauTableAdapter.FillByBordereau(frmLstBordereau.DockerDataSet.vue_docker_bordereau, noBordereau)
        Else
            If Not txtNoDossier.Text = "" Then
                ' Ticking either picker sends both dates: with only dteDebut ticked, dteFin's
                ' current value is still passed as the end.
                If dteDebut.Checked Or dteFin.Checked Then
                    frmLstBordereau.Vue_docker_bordereauTableAdapter.FillByDossierPeriode(frmLstBordereau.DockerDataSet.vue_docker_bordereau, txtNoDossier.Text, dteDebut.Value.Date, dteFin.Value.Date)
                Else
                    frmLstBordereau.Vue_docker_bordereauTableAdapter.FillByDossier(frmLstBordereau.DockerDataSet.vue_docker_bordereau, txtNoDossier.Text)
                End If
            Else
                If dteDebut.Checked Or dteFin.Checked Then
                    frmLstBordereau.Vue_docker_bordereauTableAdapter.FillByPeriode(frmLstBordereau.DockerDataSet.vue_docker_bordereau, dteDebut.Value.Date, dteFin.Value.Date)
                Else
                    ' With no criteria at all, the whole view is loaded.
                    frmLstBordereau.Vue_docker_bordereauTableAdapter.Fill(frmLstBordereau.DockerDataSet.vue_docker_bordereau)
                End If
            End If
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub btnFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub
End Class
