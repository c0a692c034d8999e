''' <summary>
''' Lists personnel from the vue_docker_Personnel view in a grid backed by one shared typed DataSet
''' table that the grid, navigator and table adapter all use. Loading the form and the Afficher
''' button fill that table with the whole view, while the Rechercher button fills it only with rows
''' matching a typed matricule. The Modifier button stores the current row's first-column value in
''' GlobalVars.vpNoMatricule before opening frmDocker_Personnel modally, so that form can read which
''' person to show.
''' </summary>
Public Class frmDocker_Personnel_Liste

    Private Sub frmDocker_Personnel_Liste_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Vue_docker_PersonnelTableAdapter.Fill(Me.DockerDataSet.vue_docker_Personnel)
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub BindingNavigatorRechercher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorRechercher.Click
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim varNoMat As String = InputBox("Saisir le numéro de matricule: ", "Recherche par matricule", "")
            ' InputBox returns an empty string on Cancel as well, so cancelling and blank input
            ' both end the search.
            If varNoMat = "" Then Exit Sub

            Cursor.Current = Cursors.WaitCursor

            ' Afterwards only rows matching this matricule are listed, until Afficher reloads the
            ' full view.
            Me.Vue_docker_PersonnelTableAdapter.FillByMatricule(Me.DockerDataSet.vue_docker_Personnel, varNoMat)

            Cursor.Current = Cursors.Default

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub BindingNavigatorModifier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorModifier.Click

        If dgvPersonnel_Liste.CurrentCell Is Nothing Then Exit Sub

        ' The detail form opens only while the grid is in EditOnKeystrokeOrF2 mode; any other mode
        ' does nothing.
        If dgvPersonnel_Liste.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2 Then
            ' Must be set before ShowDialog, because the dialog reads the selected matricule from
            ' this global.
            GlobalVars.vpNoMatricule = CStr(dgvPersonnel_Liste.Rows(dgvPersonnel_Liste.CurrentCell.RowIndex).Cells(0).Value)
            frmDocker_Personnel.ShowDialog()
        Else
            Exit Sub
        End If

    End Sub

    Private Sub BindingNavigatorAfficher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAfficher.Click
        Cursor.Current = Cursors.WaitCursor
        ' Reloading the whole view is how the list returns from a matricule search.
        Vue_docker_PersonnelTableAdapter.Fill(Me.DockerDataSet.vue_docker_Personnel)
        Cursor.Current = Cursors.Default
    End Sub
End Class
