''' <summary>
''' Lists personnel hours by filling the dataset's vue_docker_personnel_heures table through its
''' table adapter, both when the form loads and when the navigator's display button is clicked. A
''' wait cursor is shown while each fill runs. The search button opens a separate form as a modal
''' dialog.
''' </summary>
Public Class frmLstPersonnel

    Private Sub frmLstPersonnel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Me.Vue_docker_personnel_heuresTableAdapter.Fill(Me.DockerDataSet.vue_docker_personnel_heures)

            System.Windows.Forms.Cursor.Current = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset before the message box, so the error dialog does not show the
            ' busy cursor.
            System.Windows.Forms.Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BindingNavigatorRechercher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorRechercher.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Try
            ' ShowDialog blocks until the search form closes, and any exception it raises is
            ' discarded.
            frmRechHeuresTravailles.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BindingNavigatorAfficher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAfficher.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' This reloads the same view as Load, but here an exception is not caught.
        Me.Vue_docker_personnel_heuresTableAdapter.Fill(Me.DockerDataSet.vue_docker_personnel_heures)

        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    Private Sub BindingNavigatorImpJournal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorImpJournal.Click

    End Sub
End Class
