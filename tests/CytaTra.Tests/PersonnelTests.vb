' The dock workers, from Structure > QUAREVIO - Personnel (list, then the worker form).
Imports CytaTra.My

Public Class PersonnelTests
    Inherits ProgramTest
    Implements IDisposable

    ''' <summary>
    ''' Text of each message box, or the title of each unexpected form, in the order they appear.
    ''' </summary>
    Private ReadOnly Messages As New List(Of String)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from the same seed.
    ''' Matricules starting with 07 and functions 710 and 711 are cleared and inserted again, then
    ''' dga logs in with every dialog answered OK.
    ''' </summary>
    Public Sub New()
        Ui.Sql("DELETE FROM docker_Personnel WHERE Matricule LIKE '07%'")
        Ui.Sql("DELETE FROM docker_Fonction WHERE idFonction IN (710, 711)")
        Ui.Sql("INSERT INTO docker_Fonction (idFonction, codeFonction, libFonction) VALUES (710, 'CAR', 'Cariste'), (711, 'POI', 'Pointeur')")
        ' Worker 0710 is permanent and has a remark; 0711 is not permanent and its remark is NULL.
        ' The grid assertions expect these exact values.
        Ui.Sql("INSERT INTO docker_Personnel (Matricule, idFonction, Nom, Prenoms, dteNaissance, Sexe, EmpPermanent, Remarques, dteEmb, Taux) VALUES ('0710', 710, 'KOFFI', 'Ama', '1980-02-03', 'M', 'Oui', 'chef', '2005-06-07', '900')")
        Ui.Sql("INSERT INTO docker_Personnel (Matricule, idFonction, Nom, Prenoms, dteNaissance, Sexe, EmpPermanent, Remarques, dteEmb, Taux) VALUES ('0711', 711, 'YAO', 'Kouame', '1990-04-05', 'F', 'Non', NULL, '2015-08-09', '800')")
        MyProject.Forms.frmLogin.txtUsername.Text = "dga"
        MyProject.Forms.frmLogin.txtPassword.Text = "dga"
        MyProject.Forms.frmLogin.Show()
        Ui.Answering(Sub(f) f.DialogResult = DialogResult.OK, Sub() MyProject.Forms.frmLogin.OK.PerformClick())
        Ui.Pump()
    End Sub

    ''' <summary>
    ''' Each form the tests open is reset, so the next test constructs it again from the default
    ''' instance.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.MDI_TorriRia.Hide()
        MyProject.Forms.MDI_TorriRia = Nothing
        MyProject.Forms.frmLogin = Nothing
        MyProject.Forms.frmDocker_Personnel_Liste = Nothing
        MyProject.Forms.frmDocker_Personnel = Nothing
    End Sub

    ' Opens the list from the menu; list and worker form are handed to their scripts, a message box
    ' is recorded and acknowledged, an input box gets the next search entry.
    Private Sub FromMenu(onList As Action(Of frmDocker_Personnel_Liste), Optional onWorker As Action(Of frmDocker_Personnel) = Nothing, Optional searches As String() = Nothing)
        ' Search entries are used in order, one per input box; when searches is Nothing the queue
        ' starts empty.
        Dim entries As New Queue(Of String)(If(searches, {}))
        ' The order of the checks matters. The list and worker forms are matched by type first,
        ' then any box with a message, then an input box while entries remain. Anything else has
        ' its title recorded and is closed, so a surprise input box shows up in Messages.
        Ui.Answering(Sub(f)
                         If TypeOf f Is frmDocker_Personnel_Liste Then
                             onList(CType(f, frmDocker_Personnel_Liste))
                             f.Close()
                         ElseIf TypeOf f Is frmDocker_Personnel Then
                             ' A caller whose list script opens the worker form must pass
                             ' onWorker.
                             onWorker(CType(f, frmDocker_Personnel))
                             f.Close()
                         ElseIf Ui.Message(f) <> "" Then
                             Messages.Add(Ui.Message(f))
                             f.DialogResult = DialogResult.OK
                         ElseIf entries.Count > 0 Then
                             Ui.Input(f, entries.Dequeue())
                         Else
                             Messages.Add(f.Text)
                             f.Close()
                         End If
                     End Sub, Sub() MyProject.Forms.MDI_TorriRia.mnuPersonnelDocker.PerformClick())
    End Sub

    ' Types into a field as a user would: focus it, change its value (a date picker's date, a list's
    ' item or value, a box's text); the field is validated when the focus leaves it.
    Private Shared Sub Enter(c As Control, value As Object)
        ' Focus is taken first, so the field that had it loses focus now and is validated before
        ' this value changes.
        c.Focus()
        If TypeOf c Is DateTimePicker Then
            CType(c, DateTimePicker).Value = CDate(value)
        ElseIf TypeOf c Is ComboBox AndAlso TypeOf value Is Integer Then
            CType(c, ComboBox).SelectedValue = value
        ElseIf TypeOf c Is ComboBox Then
            CType(c, ComboBox).SelectedItem = value
        Else
            c.Text = CStr(value)
        End If
    End Sub

    Private Shared Function Rows(list As frmDocker_Personnel_Liste) As List(Of String)
        ' Only the test workers are kept: those whose first cell starts with 07. The first ten
        ' formatted cells are joined with "|", so dates appear as shown on screen, e.g.
        ' "0710|KOFFI|Ama|03/02/1980|M|710|Cariste|900|07/06/2005|Oui".
        Return list.dgvPersonnel_Liste.Rows.Cast(Of DataGridViewRow)().
            Where(Function(r) CStr(r.Cells(0).Value).StartsWith("07")).
            Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Take(10).Select(Function(c) CStr(c.FormattedValue)))).ToList()
    End Function

    <Fact>
    Public Sub The_list_shows_the_workers_refreshes_and_finds_a_matricule()
        ' Three snapshots: the first load, after Afficher, and after Rechercher.
        Dim seen As New List(Of List(Of String))
        FromMenu(Sub(list)
                     seen.Add(Rows(list))
                     ' The name is changed straight in the database while the list is open, so
                     ' only a reload by Afficher can show KOFFI-B.
                     Ui.Sql("UPDATE docker_Personnel SET Nom = 'KOFFI-B' WHERE Matricule = '0710'")
                     list.BindingNavigatorAfficher.PerformClick()
                     seen.Add(Rows(list))
                     ' Rechercher asks through an input box, which is answered "0711" from
                     ' searches. The list must then hold that worker alone.
                     list.BindingNavigatorRechercher.PerformClick()
                     seen.Add(Rows(list))
                 End Sub, searches:={"0711"})
        Assert.Equal({"0710|KOFFI|Ama|03/02/1980|M|710|Cariste|900|07/06/2005|Oui", "0711|YAO|Kouame|05/04/1990|F|711|Pointeur|800|09/08/2015|Non"}, seen(0))
        Assert.StartsWith("0710|KOFFI-B|", seen(1)(0))
        Assert.Equal("0711", seen(2).Single().Split("|"c)(0))
    End Sub

    <Fact>
    Public Sub Modifier_opens_the_worker_and_the_saved_record_shows_in_the_list()
        Dim shown As String = Nothing, second As String = Nothing, after As List(Of String) = Nothing
        FromMenu(Sub(list)
                     ' Selecting a cell in row 0711 makes it the current row, so Modifier opens
                     ' that worker.
                     list.dgvPersonnel_Liste.CurrentCell = list.dgvPersonnel_Liste.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "0711").Cells(1)
                     list.BindingNavigatorModifier.PerformClick()
                     ' Row 0 becomes current for the second Modifier, and the test expects it to
                     ' open 0710.
                     list.dgvPersonnel_Liste.CurrentCell = list.dgvPersonnel_Liste.Rows(0).Cells(1)
                     Dim w2 = MyProject.Forms.frmDocker_Personnel
                     ' BeginInvoke queues the delegate until the UI thread next processes
                     ' messages, which is after the second Modifier click below has started. It
                     ' then records that worker's matricule and closes the form.
                     list.BeginInvoke(Sub()
                                          second = w2.txtMatricule.Text
                                          w2.Close()
                                      End Sub)
                     list.BindingNavigatorModifier.PerformClick()
                     ' Afficher reloads the grid, so after reflects what the worker form saved.
                     list.BindingNavigatorAfficher.PerformClick()
                     after = Rows(list)
                 End Sub,
                 Sub(w)
                     ' Snapshot taken before any edit; dteEmb prints as a short date, e.g.
                     ' "0711|YAO|Pointeur|09/08/2015".
                     shown = w.txtMatricule.Text & "|" & w.txtNom.Text & "|" & w.cbFonction.Text & "|" & w.dteEmb.Value.ToShortDateString()
                     Enter(w.txtNom, "YAO-N")
                     Enter(w.txtPrenoms, "Akissi")
                     Enter(w.dteNaissance, #1991-01-02#)
                     Enter(w.cbSexe, "M")
                     ' 710 is an Integer, so the function is chosen by its id, and the list later
                     ' shows its label, Cariste.
                     Enter(w.cbFonction, 710)
                     Enter(w.cbPermanent, "Oui")
                     Enter(w.dteEmb, #2020-03-04#)
                     Enter(w.txtRemarques, "muté")
                     Enter(w.txtTaux, "950")
                     ' A save that succeeds gives exactly one acknowledged message, checked below.
                     w.BindingNavigatorEnregistrer.PerformClick()
                 End Sub)
        Assert.Equal("0711|YAO|Pointeur|09/08/2015", shown)
        Assert.Equal("0710", second)
        Assert.Equal({"Enregistrement fait avec succès"}, Messages)
        ' The stored row is read back with day/month/year dates, so #1991-01-02# must come back as
        ' 02/01/1991.
        Assert.Equal("YAO-N|Akissi|02/01/1991|M|710|Oui|muté|950|04/03/2020",
                     Ui.Sql("SELECT CONCAT_WS('|', Nom, Prenoms, DATE_FORMAT(dteNaissance, '%d/%m/%Y'), Sexe, idFonction, EmpPermanent, Remarques, Taux, DATE_FORMAT(dteEmb, '%d/%m/%Y')) FROM docker_Personnel WHERE Matricule = '0711'"))
        ' after(1) is worker 0711, the second test row, now showing the label of function 710.
        Assert.Equal("0711|YAO-N|Akissi|02/01/1991|M|710|Cariste|950|04/03/2020|Oui", after(1))
    End Sub

    ' Opens worker 0710 from the list and runs the script on the worker form.
    Private Sub OnWorker(script As Action(Of frmDocker_Personnel), Optional searches As String() = Nothing)
        ' Modifier is clicked with whatever row is current when the list opens.
        FromMenu(Sub(list) list.BindingNavigatorModifier.PerformClick(), script, searches)
    End Sub

    <Fact>
    Public Sub A_new_worker_is_added_from_the_worker_form()
        OnWorker(Sub(w)
                     ' AddNewItem starts a blank record, so the fields below make a new worker and
                     ' leave 0710 unchanged, which the KOFFI assertion checks.
                     w.BindingNavigatorAddNewItem.PerformClick()
                     Enter(w.txtMatricule, "0712")
                     Enter(w.txtNom, "BAMBA")
                     Enter(w.txtPrenoms, "Issa")
                     Enter(w.dteNaissance, #1985-05-06#)
                     Enter(w.cbSexe, "M")
                     Enter(w.cbFonction, 711)
                     Enter(w.cbPermanent, "Non")
                     Enter(w.dteEmb, #2022-07-08#)
                     ' Remarques is left unset, so the read-back below leaves it out.
                     Enter(w.txtTaux, "700")
                     w.BindingNavigatorEnregistrer.PerformClick()
                 End Sub)
        Assert.Equal({"Enregistrement fait avec succès"}, Messages)
        Assert.Equal("KOFFI", Ui.Sql("SELECT Nom FROM docker_Personnel WHERE Matricule = '0710'"))
        Assert.Equal("BAMBA|Issa|06/05/1985|M|711|Non|700|08/07/2022",
                     Ui.Sql("SELECT CONCAT_WS('|', Nom, Prenoms, DATE_FORMAT(dteNaissance, '%d/%m/%Y'), Sexe, idFonction, EmpPermanent, Taux, DATE_FORMAT(dteEmb, '%d/%m/%Y')) FROM docker_Personnel WHERE Matricule = '0712'"))
    End Sub

    <Fact>
    Public Sub The_worker_form_finds_a_padded_matricule_and_deletes_it()
        Dim found As String = Nothing, cancelled As Integer
        OnWorker(Sub(w)
                     ' An empty entry, as Annuler gives, leaves the worker shown.
                     w.BindingNavigatorRechercher.PerformClick()
                     ' The first entry, "", cancels the search; the binding source still holds one
                     ' record.
                     cancelled = w.DockerPersonnelBindingSource.Count
                     ' The second entry, "711", is unpadded, yet the form finds 0711 and leaves a
                     ' single record.
                     w.BindingNavigatorRechercher.PerformClick()
                     found = w.txtMatricule.Text & "|" & w.txtNom.Text & "|" & w.DockerPersonnelBindingSource.Count
                     ' Delete removes the current record, and Enregistrer writes the removal; 0710
                     ' must stay in the table.
                     w.BindingNavigatorDeleteItem.PerformClick()
                     w.BindingNavigatorEnregistrer.PerformClick()
                 End Sub, {"", "711"})
        Assert.Equal(1, cancelled)
        Assert.Equal("0711|YAO|1", found)
        Assert.Equal(0, CInt(Ui.Sql("SELECT COUNT(*) FROM docker_Personnel WHERE Matricule = '0711'")))
        Assert.Equal(1, CInt(Ui.Sql("SELECT COUNT(*) FROM docker_Personnel WHERE Matricule = '0710'")))
    End Sub

    <Fact>
    Public Sub An_empty_matricule_is_refused_and_nothing_is_saved()
        OnWorker(Sub(w)
                     ' A new record with only a name: saving must show the matricule message and
                     ' write no row named SANS.
                     w.BindingNavigatorAddNewItem.PerformClick()
                     Enter(w.txtNom, "SANS")
                     w.BindingNavigatorEnregistrer.PerformClick()
                 End Sub)
        Assert.Equal({"Le numéro de matricule est obligatoire."}, Messages)
        Assert.Equal(0, CInt(Ui.Sql("SELECT COUNT(*) FROM docker_Personnel WHERE Nom = 'SANS'")))
    End Sub
End Class
