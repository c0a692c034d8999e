Public Class frmDocker_Personnel
    Private Sub frmDocker_Personnel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        ' Functions load first so cbFonction can show the label for each worker's idFonction.
        Me.Docker_FonctionTableAdapter.Fill(Me.DockerDataSet.docker_Fonction)
        If GlobalVars.vpNoMatricule <> "" Then
            Me.Docker_PersonnelTableAdapter.FillByMatricule(Me.DockerDataSet.docker_Personnel, GlobalVars.vpNoMatricule)
        Else
            Me.Docker_PersonnelTableAdapter.Fill(Me.DockerDataSet.docker_Personnel)
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ' Ajouter shows the row it adds, so that what is typed next fills the new worker; Sexe and
    ' Permanent start blank, so that any of their items can be picked.
    Private Sub DockerPersonnelBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DockerPersonnelBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(DockerPersonnelBindingSource(e.NewIndex), DataRowView).IsNew Then
            DockerPersonnelBindingSource.Position = e.NewIndex
            cbSexe.SelectedIndex = -1
            cbPermanent.SelectedIndex = -1
        End If
    End Sub

    Private Sub BindingNavigatorEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorEnregistrer.Click
        If txtMatricule.Text = "" Then
            MsgBox("Le numéro de matricule est obligatoire.", MsgBoxStyle.Information, "Sauvegarder")
            Exit Sub
        End If
        ' Validate and EndEdit push the edit still pending in the bound controls into the row;
        ' without them Update would miss the last change. Mono's Validate does not, so the field
        ' being typed in writes its value itself.
        Me.Validate()
        If Me.ActiveControl IsNot Nothing Then
            For Each b As Binding In Me.ActiveControl.DataBindings
                b.WriteValue()
            Next
        End If
        Me.DockerPersonnelBindingSource.EndEdit()
        Me.Docker_PersonnelTableAdapter.Update(Me.DockerDataSet.docker_Personnel)
        MsgBox("Enregistrement fait avec succès", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub BindingNavigatorRechercher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorRechercher.Click
        Try
            Dim matricule As String = InputBox("Numéro Matricule: ", "Recherche par matricule")
            If matricule = "" Then Exit Sub
            txtNoMatricule.Text = matricule

            ' Pads the entry with leading zeros to four characters, so "42" becomes "0042"; longer
            ' entries pass unchanged.
            matricule = txtNoMatricule.Text.PadLeft(4, "0"c)
            Cursor.Current = Cursors.WaitCursor
            Me.Docker_PersonnelTableAdapter.FillByMatricule(Me.DockerDataSet.docker_Personnel, matricule)
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub BindingNavigatorAfficher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAfficher.Click
        Cursor.Current = Cursors.WaitCursor
        ' Follows the same rule as Load, so a refresh keeps the single-worker view.
        If GlobalVars.vpNoMatricule <> "" Then
            Me.Docker_PersonnelTableAdapter.FillByMatricule(Me.DockerDataSet.docker_Personnel, GlobalVars.vpNoMatricule)
        Else
            Me.Docker_PersonnelTableAdapter.Fill(Me.DockerDataSet.docker_Personnel)
        End If
        Cursor.Current = Cursors.Default
    End Sub
End Class
