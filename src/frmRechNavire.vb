''' <summary>
''' Lists ship records from the navires table in a grid. The user can filter them by a typed label
''' or reload the full list. Double-clicking a row sends that ship's first-column value to the
''' bordereau form's ship combo box and closes this form.
''' </summary>
Public Class frmRechNavire

    Private Sub frmRechNavire_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.NaviresTableAdapter.Fill(Me.DockerDataSet.navires)

    End Sub

    Private Sub BindingNavigatorRechercher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorRechercher.Click
        Try
            Dim libNav As String
            libNav = InputBox("Libellé du navire: ", "Recherche par libellé")
            ' InputBox returns an empty string on Cancel, so the filter then becomes "%%".
            NaviresTableAdapter.FillByLib(Me.DockerDataSet.navires, "%" + libNav + "%")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub dgvNavire_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvNavire.CellDoubleClick
        ' Column-header double-clicks report RowIndex -1, so they are ignored.
        If e.RowIndex < 0 Then Exit Sub
        frmDocker_Bordereau.cbNavire.SelectedValue = dgvNavire.Rows(e.RowIndex).Cells(0).Value
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAfficher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAfficher.Click
        Me.NaviresTableAdapter.Fill(Me.DockerDataSet.navires)

    End Sub

End Class
