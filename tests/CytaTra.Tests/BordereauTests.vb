' Dock-worker work slips (Traitement > Gestion des dockers), their worker lines, teams,
' the ship search, and the hour rules (NbHeures, EmpNbHre) the lines rest on. Rows use ids 99xx.
Imports CytaTra.My

''' <summary>
''' xUnit creates a new instance for each test, so the constructor's cleanup and fixtures and
''' Dispose's form teardown wrap every single test, and Messages starts empty each time.
''' </summary>
Public Class BordereauTests
    Inherits ProgramTest
    Implements IDisposable

    ''' <summary>
    ''' Holds the texts of the boxes seen by Say and LineDialog, in the order they appeared. Tests
    ''' assert on Single, Last or the whole list, so a test clears it between steps whose boxes it
    ''' checks apart.
    ''' </summary>
    Private ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' This is a Monday, so the weekday hour rules apply to slips dated on it. Lundi.AddDays(1) is
    ''' the next morning used by the consecutive-hours test.
    ''' </summary>
    Private Shared ReadOnly Lundi As New Date(2024, 3, 4)

    ''' <summary>
    ''' Old 99xx and SLIP9 rows are removed before they are inserted again, so a run that stopped
    ''' halfway does not make these inserts fail on existing keys. File SLIP9-D1 points to ship
    ''' 9902, while Slip always writes ship 9901; that difference lets a test see the ship being
    ''' taken from the file.
    ''' </summary>
    Public Sub New()
        For Each t In {"docker_BordereauEquipe", "docker_BordereauDetail", "docker_Bordereau"}
            Ui.Sql("DELETE FROM " & t & " WHERE idBordereau BETWEEN 9900 AND 9999")
        Next
        Ui.Sql("DELETE FROM docker_Personnel WHERE Matricule LIKE '99%'")
        Ui.Sql("DELETE FROM DossierConsManu WHERE NoDossier LIKE 'SLIP9%'")
        Ui.Sql("DELETE FROM navires WHERE idNav IN (9901, 9902)")
        Ui.Sql("DELETE FROM docker_Entreprise WHERE idEntreprise = 9901")
        Ui.Sql("DELETE FROM docker_CategorieBordereau WHERE idCategorie = 9901")
        Ui.Sql("DELETE FROM docker_Fonction WHERE idFonction = 9901")
        Ui.Sql("DELETE FROM admUtilisateur WHERE IDEmp = 9901")
        Ui.Sql("INSERT INTO navires (idNav, LibNav) VALUES (9901, 'SLIP9 ALBATROS'), (9902, 'SLIP9 BOREAL')")
        Ui.Sql("INSERT INTO DossierConsManu (NoDossier, IdNavire) VALUES ('SLIP9-D1', 9902)")
        Ui.Sql("INSERT INTO docker_Entreprise (idEntreprise, codeEntreprise, libEntreprise) VALUES (9901, 'S9', 'SLIP9 MANUTENTION')")
        Ui.Sql("INSERT INTO docker_CategorieBordereau (idCategorie, codeCategorie, libCategorie) VALUES (9901, 'S9', 'SLIP9 CONTENEURS')")
        Ui.Sql("INSERT INTO docker_Fonction (idFonction, codeFonction, libFonction) VALUES (9901, 'S9', 'SLIP9 DOCKER')")
        Ui.Sql("INSERT INTO admUtilisateur (IDEmp, idGroupe, nomP, nomUtil) VALUES (9901, 1, 'SLIP9 SIGNATAIRE', 'slip9')")
        ' Worker 9901 is permanent and 9902 is not. Neither has lines until a test adds them,
        ' which is why 9902 shows 0 consecutive hours.
        Ui.Sql("INSERT INTO docker_Personnel (Matricule, idFonction, Nom, Prenoms, EmpPermanent) VALUES ('9901', 9901, 'KOFFI', 'Ama', 'Oui'), ('9902', 9901, 'MENSAH', 'Kodjo', 'Non')")
    End Sub

    ''' <summary>
    ''' Forms are hidden, and the default instances of the slip form and ship search are set to
    ''' Nothing. The next access through MyProject.Forms then builds a new form instead of reusing
    ''' one left in the last test's state.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Hide()
        Next
        MyProject.Forms.frmDocker_Bordereau = Nothing
        MyProject.Forms.frmRechNavire = Nothing
    End Sub

    ' A slip as the program saves it (every check box written), without lines.
    Private Shared Sub Slip(no As Integer, dte As Date, debut As String, fin As String, Optional ferie As String = "Non")
        ' The shift comes from the first two characters of debut, so the value must be in HH:mm
        ' form. For example, "08:00" gives 8 < 20, so Matin is Oui and indMatin 1; "20:00" gives
        ' Matin Non and indSoir 1.
        Dim matin = CInt(debut.Substring(0, 2)) < 20
        ' indFerie and every weekday box are written as 0, whatever ferie holds; only the Ferie
        ' text column takes the argument.
        Ui.Sql("INSERT INTO docker_Bordereau (idBordereau, idEntreprise, idCategorie, dteBordereau, idNavire, HeureDebut, HeureFin, Matin, Ferie, NoDossier, indFerie, indMatin, indSoir, indLundi, indMardi, indMercredi, indJeudi, indVendredi, indSamedi, indDimanche) " &
               "VALUES (@p0, 9901, 9901, @p1, 9901, @p2, @p3, @p4, @p5, 'SLIP9-D1', 0, @p6, @p7, 0, 0, 0, 0, 0, 0, 0)",
               no, dte, debut, fin, If(matin, "Oui", "Non"), ferie, matin, Not matin)
    End Sub

    Private Shared Sub Line(no As Integer, seq As Integer, mat As String, hn As Double, h30 As Double)
        ' Only normal and 30% hours are set; the four other rates are 0, and each line gets
        ' function 9901.
        Ui.Sql("INSERT INTO docker_BordereauDetail (idBordereau, NoSequence, NoMatricule, idFonction, nbHeuresNormales, nbHeures30, nbHeures60, nbHeures100, nbHeures60plus20, nbHeures100plus20) VALUES (@p0, @p1, @p2, 9901, @p3, @p4, 0, 0, 0, 0)",
               no, seq, mat, hn, h30)
    End Sub

    ' The slip form, shown on slip number no (0: every slip), as the slip list opens it.
    Private Function Open(no As Integer) As frmDocker_Bordereau
        ' The global is set before Show, the way the slip list hands over the number. Activate and
        ' Pump let the form's start-up events run before the test touches its controls.
        GlobalVars.vpNoBordereau = no
        Dim f = MyProject.Forms.frmDocker_Bordereau
        f.Show()
        f.Activate()
        Ui.Pump()
        Return f
    End Function

    ' Runs the action, answering each message box with the given button and keeping its text.
    Private Sub Say(button As DialogResult, action As Action)
        ' Every form shown is recorded, with an empty text when it has no message. Only forms with
        ' a message text get the button, so the action is left to handle any other form itself.
        Ui.Answering(Sub(f)
                         Messages.Add(Ui.Message(f))
                         If Ui.Message(f) <> "" Then f.DialogResult = button
                     End Sub, action)
        Ui.Pump()
    End Sub

    ' Types a value into a field as a user would: the field gets the focus, so leaving it validates it.
    Private Shared Sub Fill(c As Control, value As Object)
        ' Focus comes first, so the next Fill, by moving the focus elsewhere, makes this control
        ' validate. That is how "SLIP9-X" is checked only when Say moves the focus to the
        ' category.
        c.Focus()
        If TypeOf c Is DateTimePicker Then
            CType(c, DateTimePicker).Value = CDate(value)
        ElseIf TypeOf c Is ComboBox AndAlso TypeOf value Is Integer Then
            CType(c, ComboBox).SelectedValue = value
        Else
            c.Text = CStr(value)
        End If
    End Sub

    ''' <summary>
    ''' The new slip is saved while slip 9910 is on screen. The test checks that the ship comes from
    ''' the file, that a wrong file number is reported, and that the other slip is left untouched.
    ''' </summary>
    <Fact>
    Public Sub A_new_slip_takes_its_ship_from_the_file_and_is_saved()
        ' Added while another slip is shown, which stays as it was.
        Slip(9910, Lundi, "06:00", "12:00")
        Dim f = Open(9910)
        f.BindingNavigatorAddNewItem.PerformClick()
        Fill(f.cbEntreprise, 9901)
        ' A slip of the finger ("99a") is typed over, as a user does.
        Fill(f.txtNoBordereau, "99a")
        Fill(f.txtNoBordereau, "9911")
        Fill(f.txtNoDossier, "SLIP9-D1")
        Fill(f.cbCategorie, 9901)
        ' Filling the category leaves the file field with SLIP9-D1 in it, and the form takes that
        ' file's ship, 9902, not the 9901 that Slip uses.
        Assert.Equal(9902, CInt(f.cbNavire.SelectedValue))
        Fill(f.txtNoDossier, "SLIP9-X")
        Say(DialogResult.OK, Sub() f.cbCategorie.Focus())
        Assert.Equal("Le dossier Consignation/Manutention N° SLIP9-X n'existe pas dans TorriRia.", Messages.Single())
        ' The number is set directly while the category has the focus. Leaving the next field
        ' therefore does not validate the file number again.
        f.txtNoDossier.Text = "SLIP9-D1"
        Fill(f.dteBordereau, Lundi)
        Fill(f.cbFerie, "Non")
        Fill(f.txtHreDebut, "08:00")
        Fill(f.txtHreFin, "18:00")
        Fill(f.cbSignataire, 9901)
        Fill(f.txtPrimeSalissure, "1500")
        Say(DialogResult.OK, Sub() f.BindingNavigatorEnregistrer.PerformClick())
        Assert.Equal("Enregistrement fait avec succès", Messages.Last())
        ' Expected: ship 9902 from the file, Matin Oui and indMatin 1 for an 08:00 start, indLundi
        ' 1 for the Monday, and the signatory, hours and PrimeSalissure as typed.
        Assert.Equal("9902|Oui|Non|1|0|1|0|SLIP9-D1|9901|08:00|18:00|1500", CStr(Ui.Sql("SELECT CONCAT(idNavire, '|', Matin, '|', Ferie, '|', indMatin, '|', indSoir, '|', indLundi, '|', indMardi, '|', NoDossier, '|', idSignataire, '|', HeureDebut, '|', HeureFin, '|', CAST(PrimeSalissure AS INT)) FROM docker_Bordereau WHERE idBordereau = 9911")))
        ' Once the slip is saved, both the worker and team groups are enabled.
        Assert.True(f.gbPersonnel.Enabled AndAlso f.gbEquipes.Enabled)
        ' The earlier slip keeps its 06:00 start, so saving the new slip did not write over the
        ' row that was shown.
        Assert.Equal("06:00", CStr(Ui.Sql("SELECT HeureDebut FROM docker_Bordereau WHERE idBordereau = 9910")))
    End Sub

    ' Answers the worker-line dialog: types the matricule (and the normal hours when given), leaves
    ' the matricule so that it is checked, and saves; message boxes are answered OK.
    Private Function LineDialog(mat As String, Optional hn As String = Nothing) As Action(Of Form)
        ' Any form other than the line dialog is taken as a message box: it is recorded and
        ' answered OK.
        Return Sub(w)
                   Dim d = TryCast(w, frmDocker_BordereauDetail)
                   If d Is Nothing Then
                       Messages.Add(Ui.Message(w))
                       If Ui.Message(w) <> "" Then w.DialogResult = DialogResult.OK
                       Return
                   End If
                   ' The recorded text shows the values the dialog opened with. "dialog 9921 8,5
                   ' 1,5" means the slip number and the hours split from the slip's times were
                   ' filled in before anything is typed.
                   Messages.Add("dialog " & d.txtNoBordereau.Text & " " & d.txtHN.Text & " " & d.txt30pc.Text)
                   d.txtMatricule.Focus()
                   d.txtMatricule.Text = mat
                   If hn IsNot Nothing Then
                       d.txtHN.Focus()
                       d.txtHN.Text = hn
                   End If
                   ' Focusing the save button leaves the matricule or hours field, so that field's
                   ' validation runs before the click.
                   d.btnEnregistrer.Focus()
                   d.btnEnregistrer.PerformClick()
                   If d.Visible Then d.btnFermer.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub A_worker_line_is_added_with_its_hours_split_then_edited_and_deleted()
        Slip(9921, Lundi, "08:00", "18:00")
        Dim f = Open(9921)
        f.BindingNavigatorModifier.PerformClick()
        ' "42" is padded to "0042", which is no worker: the dialog says so and keeps the focus.
        Ui.Answering(Sub(w)
                         If TypeOf w Is frmDocker_BordereauDetail Then
                             LineDialog("42")(w)
                             LineDialog("9901")(w)
                         Else
                             LineDialog("")(w)
                         End If
                     End Sub, Sub() f.bnPersonnelAjout.PerformClick())
        Ui.Pump()
        ' An 08:00–18:00 weekday splits into 08:00–16:30 = 8,5 normal hours and 16:30–18:00 = 1,5
        ' at 30%. The form shows a decimal comma, while CONCAT in the database gives 8.5 and 1.5.
        Assert.Equal("dialog 9921 8,5 1,5", Messages(0))
        Assert.Contains(Messages, Function(m) m.StartsWith("Le matricule 0042 n'existe pas dans la base de données."))
        Assert.Equal(1, f.dgvPersonnel.RowCount)
        ' The first line gets NoSequence 1, and Obs_Debut and Obs_Fin copy the slip's own hours.
        Assert.Equal("1|9901|8.5|1.5|08:00|18:00", CStr(Ui.Sql("SELECT CONCAT(NoSequence, '|', NoMatricule, '|', nbHeuresNormales, '|', nbHeures30, '|', Obs_Debut, '|', Obs_Fin) FROM docker_BordereauDetail WHERE idBordereau = 9921")))

        ' Edit: the line opens with its own values; the hours typed are saved.
        Messages.Clear()
        ' Making a cell of row 0 current chooses the line that the edit button opens.
        f.dgvPersonnel.CurrentCell = f.dgvPersonnel.Rows(0).Cells(2)
        Ui.Answering(LineDialog("9901", "7"), Sub() f.bnPersonnelModif.PerformClick())
        Ui.Pump()
        Assert.Equal("dialog 9921 8,5 1,5", Messages(0))
        Assert.Equal(7.0, CDbl(Ui.Sql("SELECT nbHeuresNormales FROM docker_BordereauDetail WHERE idBordereau = 9921")))
        ' Cell 5 of the grid row shows the normal hours, refreshed to the value just saved.
        Assert.Equal(7.0, CDbl(f.dgvPersonnel.Rows(0).Cells(5).Value))

        ' Delete, after Oui.
        Messages.Clear()
        Say(DialogResult.Yes, Sub() f.bnPersonnelSupp.PerformClick())
        Assert.Equal({"Confirmez-vous la suppression de ce enregistrement?", "Opération effectuée avec succès!"}, Messages)
        Assert.Equal(0, CInt(Ui.Sql("SELECT COUNT(*) FROM docker_BordereauDetail WHERE idBordereau = 9921")))
        Assert.Equal(0, f.dgvPersonnel.RowCount)
    End Sub

    <Fact>
    Public Sub A_slip_takes_at_most_22_worker_lines()
        Slip(9922, Lundi, "08:00", "12:00")
        ' Matricules 9911 to 9932 are created so that each of the 22 lines has its own worker.
        For i = 1 To 22
            Ui.Sql("INSERT INTO docker_Personnel (Matricule, idFonction, Nom) VALUES (@p0, 9901, 'X')", CStr(9910 + i))
            Line(9922, i, CStr(9910 + i), 4, 0)
        Next
        Dim f = Open(9922)
        f.BindingNavigatorModifier.PerformClick()
        Say(DialogResult.OK, Sub() f.bnPersonnelAjout.PerformClick())
        Assert.Equal("Vous avez atteint la limite de 22 enregistrements", Messages.Single())
        ' One line fewer, and the 22nd goes in.
        Ui.Sql("DELETE FROM docker_BordereauDetail WHERE idBordereau = 9922 AND NoSequence = 22")
        f.bnPersonnelActu.PerformClick()
        Messages.Clear()
        Ui.Answering(LineDialog("9901"), Sub() f.bnPersonnelAjout.PerformClick())
        Ui.Pump()
        Assert.Equal(22, f.dgvPersonnel.RowCount)
        ' 22 is both the line count and one past the highest sequence left, so this check cannot
        ' tell which of the two the form uses.
        Assert.Equal(22, CInt(Ui.Sql("SELECT NoSequence FROM docker_BordereauDetail WHERE idBordereau = 9922 AND NoMatricule = '9901'")))
    End Sub

    <Fact>
    Public Sub A_slip_is_found_by_number_refreshed_and_deleted_with_its_lines_and_teams()
        Slip(9951, Lundi, "08:00", "12:00")
        Slip(9952, Lundi, "13:00", "17:00")
        Line(9952, 1, "9901", 3.5, 0.5)
        Ui.Sql("INSERT INTO docker_BordereauEquipe (idBordereau, idEquipe) VALUES (9952, 3)")
        ' Open(0) shows every slip, so the search has to narrow the form down to 9952.
        Dim f = Open(0)
        ' The search asks for the number in an input box, which is answered with 9952.
        Ui.Answering(Sub(w) Ui.Input(w, "9952"), Sub() f.BindingNavigatorRechercher.PerformClick())
        Ui.Pump()
        Assert.Equal("9952", f.txtNoBordereau.Text)
        Assert.Equal(1, f.DockerBordereauBindingSource.Count)
        Assert.Equal(1, f.dgvPersonnel.RowCount)
        Assert.Equal(1, f.DockerDataSet.docker_BordereauEquipe.Count)
        ' Afficher lists all slips again, at least 9951 and 9952. The search is then repeated so
        ' that the delete acts on 9952.
        f.BindingNavigatorAfficher.PerformClick()
        Assert.True(f.DockerBordereauBindingSource.Count >= 2)
        Ui.Answering(Sub(w) Ui.Input(w, "9952"), Sub() f.BindingNavigatorRechercher.PerformClick())
        Ui.Pump()
        Say(DialogResult.Yes, Sub() f.BindingNavigatorDeleteItem.PerformClick())
        Assert.Equal({"Confirmez-vous la suppression de ce bordereau?", "Opération effectuée avec succès!"}, Messages)
        ' One query adds up the slip, line and team counts of 9952, so a leftover in any of the
        ' three tables makes the sum nonzero.
        Assert.Equal(0, CInt(Ui.Sql("SELECT (SELECT COUNT(*) FROM docker_Bordereau WHERE idBordereau = 9952) + (SELECT COUNT(*) FROM docker_BordereauDetail WHERE idBordereau = 9952) + (SELECT COUNT(*) FROM docker_BordereauEquipe WHERE idBordereau = 9952)")))
        Assert.Equal(1, CInt(Ui.Sql("SELECT COUNT(*) FROM docker_Bordereau WHERE idBordereau = 9951")))
    End Sub

    <Fact>
    Public Sub A_team_is_added_to_the_slip_and_deleted()
        Slip(9961, Lundi, "08:00", "16:00")
        Dim f = Open(9961)
        f.BindingNavigatorModifier.PerformClick()
        ' Ajouter une équipe, the team number typed in the row it makes current: saved as the cell
        ' is left, with no message; then the number is changed, and a second team added.
        For Each no In {31, 32, 33}
            If no <> 32 Then f.ToolStripButton10.PerformClick()
            ' The current row follows the binding source position, which the add button moves to
            ' the new row.
            f.dgvEquipes.CurrentCell = f.dgvEquipes.Rows(f.DockerBordereauEquipeBindingSource.Position).Cells(1)
            f.dgvEquipes.BeginEdit(True)
            f.dgvEquipes.EditingControl.Text = CStr(no)
            ' Ending the edit saves the team. Say would catch any box that appeared, and the empty
            ' list shows that none did.
            Say(DialogResult.OK, Sub() f.dgvEquipes.EndEdit())
            Assert.Empty(Messages)
            Assert.Equal(1, CInt(Ui.Sql("SELECT COUNT(*) FROM docker_BordereauEquipe WHERE idBordereau = 9961 AND idEquipe = @p0", no)))
        Next
        Assert.Equal(2, CInt(Ui.Sql("SELECT COUNT(*) FROM docker_BordereauEquipe WHERE idBordereau = 9961")))
        Assert.Equal(2, f.dgvEquipes.Rows.Count)
        ' The current team is deleted once confirmed; the delete button is there while a team is.
        For Each remaining In {1, 0}
            Assert.True(f.ToolStripButton11.Enabled)
            f.dgvEquipes.CurrentCell = f.dgvEquipes.Rows(0).Cells(1)
            Say(DialogResult.Yes, Sub() f.ToolStripButton11.PerformClick())
            Assert.Equal(remaining, CInt(Ui.Sql("SELECT COUNT(*) FROM docker_BordereauEquipe WHERE idBordereau = 9961")))
        Next
        Assert.False(f.ToolStripButton11.Enabled)
    End Sub

    <Fact>
    Public Sub The_ship_search_lists_finds_and_picks_a_ship_for_the_slip()
        Slip(9961, Lundi, "08:00", "12:00")
        Dim f = Open(9961)
        f.BindingNavigatorModifier.PerformClick()
        Dim seen As New List(Of Integer)
        Ui.Answering(Sub(w)
                         Dim r = TryCast(w, frmRechNavire)
                         If r Is Nothing Then Return
                         seen.Add(r.dgvNavire.RowCount)
                         ' A nested Answering fills the search form's input box with "bor". The
                         ' test expects SLIP9 BOREAL to be the only ship that matches.
                         Ui.Answering(Sub(b) Ui.Input(b, "bor"), Sub() r.BindingNavigatorRechercher.PerformClick())
                         seen.Add(r.dgvNavire.RowCount)
                         r.dgvNavire.CurrentCell = r.dgvNavire.Rows(0).Cells(0)
                         ' DataGridView has no public way to raise a double-click, so the
                         ' protected OnCellDoubleClick is called by reflection on row 0. That
                         ' double-click picks the ship.
                         GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(r.dgvNavire, {New DataGridViewCellEventArgs(0, 0)})
                     End Sub, Sub() f.btnNavire.PerformClick())
        Ui.Pump()
        Assert.True(seen(0) >= 2)
        Assert.Equal(1, seen(1))
        Assert.Equal(9902, CInt(f.cbNavire.SelectedValue))
        ' Saving writes the chosen ship, 9902, in place of the 9901 the slip was created with.
        Say(DialogResult.OK, Sub() f.BindingNavigatorEnregistrer.PerformClick())
        Assert.Equal(9902, CInt(Ui.Sql("SELECT idNavire FROM docker_Bordereau WHERE idBordereau = 9961")))
    End Sub

    <Fact>
    Public Sub The_toolbar_opens_the_slip_list_the_personnel_list_and_the_hours_statement()
        Slip(9971, Lundi, "08:00", "12:00")
        Dim f = Open(9971)
        Dim opened As New List(Of String)
        For Each button In {f.LstBordereau, f.lstPersonnel, f.BindingNavigatorImpJournal}
            ' Each form a button opens is recorded by name and closed at once, so the next button
            ' starts from the slip form.
            Ui.Answering(Sub(w)
                             opened.Add(w.Name)
                             w.Close()
                         End Sub, Sub() button.PerformClick())
        Next
        Assert.Equal({"frmLstBordereau", "frmLstPersonnel", "frmImpEtatSalaire"}, opened)
    End Sub

    ' The consecutive hours: a morning slip counts the day before (morning and night slips), a
    ' night slip the same day's morning and the night before; the dialog warns from DOCKER_HMAX_J.
    <Fact>
    Public Sub Consecutive_hours_are_summed_and_warned_beyond_the_maximum()
        Slip(9981, Lundi, "08:00", "18:00")
        Line(9981, 1, "9901", 8.5, 1.5)
        Slip(9982, Lundi, "20:00", "23:00")
        Line(9982, 1, "9901", 0, 3)
        ' For 9901 on Tuesday morning, the count is Monday's day slip (8.5 + 1.5) plus the night
        ' slip (3), which is 13. For Monday night ("Non"), only that day's morning slip counts,
        ' which is 10.
        Assert.Equal(13D, EmpNbHre("9901", Lundi.AddDays(1), "Oui"))
        Assert.Equal(10D, EmpNbHre("9901", Lundi, "Non"))
        ' Worker 9902 has no lines, so nothing is summed.
        Assert.Equal(0D, EmpNbHre("9902", Lundi.AddDays(1), "Oui"))
        Slip(9983, Lundi.AddDays(1), "08:00", "10:00")
        Dim f = Open(9983)
        f.BindingNavigatorModifier.PerformClick()
        Ui.Answering(LineDialog("9901"), Sub() f.bnPersonnelAjout.PerformClick())
        Ui.Pump()
        ' The 13 hours go beyond the maximum of 12 shown in the message. The line is still added
        ' after the warning is answered OK.
        Assert.Contains("Cet employé a travaillé 13 heures consécutives.  Le maximum est 12 heures consécutives.", Messages)
        Assert.Equal(1, f.dgvPersonnel.RowCount)
        Messages.Clear()
        ' Worker 9902, with no earlier hours, is added without the consecutive-hours warning.
        Ui.Answering(LineDialog("9902"), Sub() f.bnPersonnelAjout.PerformClick())
        Ui.Pump()
        Assert.DoesNotContain(Messages, Function(m) m.StartsWith("Cet employé"))
        Assert.Equal(2, f.dgvPersonnel.RowCount)
    End Sub

    ' NbHeures: one row a rule. Hours as normal|30%|60%|100%|60%+20%|100%+20%.
    <Theory>
    <InlineData("2024-03-04", "08:00", "18:00", False, "8,5|1,5|0|0|0|0")> ' weekday: normal to 16:30, then 30%
    <InlineData("2024-03-05", "17:00", "19:30", False, "0|2,5|0|0|0|0")> ' weekday, started after 16:30: all 30%
    <InlineData("2024-03-08", "08:00", "15:00", False, "5|2|0|0|0|0")> ' Friday: normal to 13:00
    <InlineData("2024-03-09", "08:00", "14:00", False, "0|0|6|0|0|0")> ' Saturday day: 60%
    <InlineData("2024-03-10", "21:00", "05:00", False, "0|0|0|0|0|8")> ' Sunday night: 100% + 20%
    <InlineData("2024-03-06", "20:00", "04:00", False, "0|0|0|0|8|0")> ' weekday night: 60% + 20%
    <InlineData("2024-03-04", "08:00", "12:00", True, "0|0|4|0|0|0")> ' holiday counted as Sunday
    <InlineData("2024-03-04", "07:00", "12:00", False, "0|0|0|0|0|0")> ' start before 08:00: nothing
    Public Sub Hours_are_split_by_day_and_time(day As String, debut As String, fin As String, ferie As Boolean, expected As String)
        ' NbHeures leaves its results in these six globals. They are reset first, so a rate that a
        ' case does not set cannot show the previous case's value.
        GlobalVars.vpHreN = 0 : GlobalVars.vpHre30 = 0 : GlobalVars.vpHre60 = 0
        GlobalVars.vpHre100 = 0 : GlobalVars.vpHre60plus20 = 0 : GlobalVars.vpHre100plus20 = 0
        NbHeures(Date.Parse(day, Globalization.CultureInfo.InvariantCulture), debut, fin, ferie)
        ' Decimals are joined with the current culture, so the expected strings such as "8,5" rely
        ' on a comma as decimal separator.
        Assert.Equal(expected, String.Join("|", New Decimal() {GlobalVars.vpHreN, GlobalVars.vpHre30, GlobalVars.vpHre60, GlobalVars.vpHre100, GlobalVars.vpHre60plus20, GlobalVars.vpHre100plus20}))
    End Sub
End Class
