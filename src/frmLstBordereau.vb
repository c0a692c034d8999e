''' <summary>
''' Shows the rows of vue_docker_bordereau from DockerDataSet in dgvBordereau, filling them when the
''' form loads and again on demand. To edit a row, the code first puts its number into vpNoBordereau
''' and then opens frmDocker_Bordereau modally, so the value is set before that dialog starts.
''' Search and print open their own dialogs modally.
''' </summary>
Public Class frmLstBordereau

    Private Sub frmLstBordereau_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The wait cursor is shown only while the fill runs.
        Cursor.Current = Cursors.WaitCursor
        Me.Vue_docker_bordereauTableAdapter.Fill(Me.DockerDataSet.vue_docker_bordereau)
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub BindingNavigatorRechercher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorRechercher.Click
        frmRechercheBordereau.ShowDialog()
    End Sub
    Private Sub BindingNavigatorAfficher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAfficher.Click
        Cursor.Current = Cursors.WaitCursor
        ' Runs the same fill as on load, so the grid shows the table's current rows.
        Me.Vue_docker_bordereauTableAdapter.Fill(Me.DockerDataSet.vue_docker_bordereau)
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub BindingNavigatorModifier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorModifier.Click
        ' The edit does nothing unless the grid is in EditOnKeystrokeOrF2 mode and a cell is
        ' selected.
        If Me.dgvBordereau.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2 AndAlso dgvBordereau.CurrentCell IsNot Nothing Then

            ' Takes the current row's second column (index 1); CInt throws if that cell is DBNull
            ' or not numeric.
            vpNoBordereau = CInt(dgvBordereau.Rows(dgvBordereau.CurrentCell.RowIndex).Cells(1).Value)
            frmDocker_Bordereau.ShowDialog()
        End If
    End Sub
    Private Sub dgvBordereau_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBordereau.CellContentClick

    End Sub

    Private Sub dgvBordereau_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBordereau.CellDoubleClick
        ' Same check and steps as the edit button, so a double-click opens the same editor.
        If Me.dgvBordereau.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2 AndAlso dgvBordereau.CurrentCell IsNot Nothing Then

            vpNoBordereau = CInt(dgvBordereau.Rows(dgvBordereau.CurrentCell.RowIndex).Cells(1).Value)
            frmDocker_Bordereau.ShowDialog()
        End If
    End Sub

    Private Sub BindingNavigatorImprimer_Click(sender As Object, e As EventArgs) Handles BindingNavigatorImprimer.Click
        frmImpListeBordereaux.ShowDialog()
    End Sub
End Class
