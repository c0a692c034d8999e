''' <summary>
''' Search dialog that loads worked hours into the shared hours table of frmLstPersonnel's dataset,
''' choosing one table adapter query from the criteria filled in. On load it fills the ship list,
''' clears the ship choice and presets a one-month date range. The display handler tests criteria in
''' a fixed priority: slip number, then employee number (with ship and dates, with dates, alone),
''' then ship with dates, then dates alone. The permanent and occasional radio buttons narrow only
''' the slip, ship and date searches. Each search also sets whether that form's export button is
''' visible.
''' </summary>
Public Class frmRechHeuresTravailles

    Private Sub btnFermer_Click(sender As Object, e As EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub

    Private Sub btnAfficher_Click(sender As Object, e As EventArgs) Handles btnAfficher.Click

        ' Set before the queries run and reset at the end or on the early exit, so it covers the
        ' whole search.
        Cursor.Current = Cursors.WaitCursor

        'Vérification si entrée directe du nums bordereau
        If txtNoBordereau.Text <> "" Then
            Dim noBordereau As Integer
            ' A non-numeric slip number ends the search with no query and no message, and the
            ' previous results stay.
            If Not Integer.TryParse(txtNoBordereau.Text, noBordereau) Then
                Cursor.Current = Cursors.Default
                Exit Sub
            End If
            ' The slip number takes priority: any employee number, ship or dates also entered are
            ' ignored.
            frmLstPersonnel.btnImporterExcel.Visible = False
            If rbPermanent.Checked Then
                frmLstPersonnel.Vue_docker_personnel_heuresTableAdapter.FillByBordereauPermanent(frmLstPersonnel.DockerDataSet.vue_docker_personnel_heures, noBordereau)
            ElseIf rbOccasionnel.Checked Then
                frmLstPersonnel.Vue_docker_personnel_heuresTableAdapter.FillByBordereauOccasionnel(frmLstPersonnel.DockerDataSet.vue_docker_personnel_heures, noBordereau)
            Else
                frmLstPersonnel.Vue_docker_personnel_heuresTableAdapter.FillByBordereau(frmLstPersonnel.DockerDataSet.vue_docker_personnel_heures, noBordereau)
            End If

        ElseIf txtMatricule.Text <> "" And cbNavire.Text <> "" And dteDebut.Checked = True And dteFin.Checked = True Then
            ' The export button is shown only for employee-number searches. The other searches
            ' hide it again.
            frmLstPersonnel.btnImporterExcel.Visible = True

            ' The ship is passed as SelectedValue, the bound key, while the test above only checks
            ' that the box text is not blank.
            frmLstPersonnel.Vue_docker_personnel_heuresTableAdapter.FillByDateNavireMatricule(frmLstPersonnel.DockerDataSet.vue_docker_personnel_heures, dteDebut.Value, dteFin.Value, cbNavire.SelectedValue, txtMatricule.Text)

        ElseIf txtMatricule.Text <> "" And dteDebut.Checked = True And dteFin.Checked = True Then
            frmLstPersonnel.btnImporterExcel.Visible = True

            frmLstPersonnel.Vue_docker_personnel_heuresTableAdapter.FillByDateMatricule(frmLstPersonnel.DockerDataSet.vue_docker_personnel_heures, dteDebut.Value, dteFin.Value, txtMatricule.Text)

        ElseIf txtMatricule.Text <> "" Then
            frmLstPersonnel.btnImporterExcel.Visible = True


            ' Reached when the employee number is set but either date is unchecked, so the ship
            ' and dates are ignored even if filled.
            frmLstPersonnel.Vue_docker_personnel_heuresTableAdapter.FillByMatricule(frmLstPersonnel.DockerDataSet.vue_docker_personnel_heures, txtMatricule.Text)

        ElseIf cbNavire.Text <> "" And dteDebut.Checked = True And dteFin.Checked = True Then
            frmLstPersonnel.btnImporterExcel.Visible = False
            If rbPermanent.Checked Then
                frmLstPersonnel.Vue_docker_personnel_heuresTableAdapter.FillByDateNavirePermanent(frmLstPersonnel.DockerDataSet.vue_docker_personnel_heures, dteDebut.Value, dteFin.Value, cbNavire.SelectedValue)
            ElseIf rbOccasionnel.Checked Then
                frmLstPersonnel.Vue_docker_personnel_heuresTableAdapter.FillByDateNavireOccasionnel(frmLstPersonnel.DockerDataSet.vue_docker_personnel_heures, dteDebut.Value, dteFin.Value, cbNavire.SelectedValue)
            Else
                ' With neither radio button checked, the search covers both permanent and
                ' occasional staff.
                frmLstPersonnel.Vue_docker_personnel_heuresTableAdapter.FillByDateNavire(frmLstPersonnel.DockerDataSet.vue_docker_personnel_heures, dteDebut.Value, dteFin.Value, cbNavire.SelectedValue)
            End If

        ElseIf dteDebut.Checked = True And dteFin.Checked = True Then
            ' Dates alone need both date pickers checked. With no criteria, nothing is queried.
            frmLstPersonnel.btnImporterExcel.Visible = False
            If rbPermanent.Checked Then
                frmLstPersonnel.Vue_docker_personnel_heuresTableAdapter.FillByDatePermanent(frmLstPersonnel.DockerDataSet.vue_docker_personnel_heures, dteDebut.Value, dteFin.Value)
            ElseIf rbOccasionnel.Checked Then
                frmLstPersonnel.Vue_docker_personnel_heuresTableAdapter.FillByDateOccasionnel(frmLstPersonnel.DockerDataSet.vue_docker_personnel_heures, dteDebut.Value, dteFin.Value)
            Else : frmLstPersonnel.Vue_docker_personnel_heuresTableAdapter.FillByDate(frmLstPersonnel.DockerDataSet.vue_docker_personnel_heures, dteDebut.Value, dteFin.Value)
            End If
        End If

        ' If no branch matched, the table keeps its earlier rows and the export button keeps its
        ' earlier visibility.
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub frmRechHeuresTravailles_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        ' The ship table is filled first so that the combo box has its items before its selection
        ' is cleared below.
        Me.NaviresTableAdapter.Fill(Me.DockerDataSet.navires)
        cbNavire.SelectedValue = 0
        ' No ship has idNav 0, so none is selected: the box is left empty too.
        cbNavire.Text = ""

        ' Presets one month back, for example 15 March gives a start of 15 February and an end of
        ' 15 March.
        dteDebut.Value = DateAdd(DateInterval.Month, -1, Date.Today)
        dteFin.Value = Date.Today

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub txtMatricule_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMatricule.Validating

        If txtMatricule.Text.Length > 0 Then
            ' Pads short numbers with leading zeros, for example "12" becomes "0012". Longer
            ' entries are unchanged, and this runs when focus leaves the box.
            txtMatricule.Text = txtMatricule.Text.PadLeft(4, "0"c)
        End If

    End Sub
End Class
