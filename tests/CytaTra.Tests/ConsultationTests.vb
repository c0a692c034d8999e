' The consultation lists and dock-worker reports (menu Consultation), on slips 11101-11103.
Imports CytaTra.My

''' <summary>
''' Drives the Consultation menu's windows against a small set of known rows: dock-worker slips in
''' two dossiers on two ships, and two workers with their hours. xUnit builds a new instance for
''' each test, so the constructor's deletes and inserts run before every test. Dispose hides the
''' main window and drops the default form instances, so each test starts from fresh forms. Menu
''' tests log in through Start and answer the windows they open inside Use, which keeps the first
''' failure and rethrows it; Read and Print capture what frmImpression displays. Filter tests open a
''' window directly and assert through Ids and Totals, which skip rows whose keys lack the fixture's
''' prefixes.
''' </summary>
Public Class ConsultationTests
    Inherits ProgramTest
    Implements IDisposable

    ''' <summary>
    ''' First exception raised by an answer callback; later ones are dropped, and Use rethrows this
    ''' one. It is never cleared, which works only because each test gets a new instance.
    ''' </summary>
    Private Failure As Exception
    ''' <summary>
    ''' Period bounds used by the print and salary tests: 11101 and 11102 fall inside, 11103 falls
    ''' after FinFevrier.
    ''' </summary>
    Private Shared ReadOnly DebutFevrier As New Date(2003, 2, 1), FinFevrier As New Date(2003, 2, 28)

    Public Sub New()
        ' Detail rows are removed before the slip headers they belong to; the 11101-11109 range
        ' covers every slip inserted below.
        For Each t In {"docker_BordereauDetail", "docker_Bordereau"}
            Ui.Sql("DELETE FROM " & t & " WHERE idBordereau BETWEEN 11101 AND 11109")
        Next
        Ui.Sql("DELETE FROM docker_Personnel WHERE Matricule IN ('C111', 'C112')")
        Ui.Sql("DELETE FROM navires WHERE idNav IN (1101, 1102)")
        Ui.Sql("DELETE FROM docker_CategorieBordereau WHERE idCategorie IN (1101, 1102)")
        Ui.Sql("DELETE FROM docker_Entreprise WHERE idEntreprise = 1101")
        Ui.Sql("DELETE FROM DossierConsManu WHERE NoDossier IN ('DC11-A', 'DC11-B')")
        ' Inserts start only after all the deletes, so rows left by an earlier run cannot collide
        ' with them.
        Ui.Sql("INSERT INTO DossierConsManu (NoDossier, IdNavire) VALUES ('DC11-A', 1101), ('DC11-B', 1102)")
        Ui.Sql("INSERT INTO docker_Entreprise VALUES (1101, 'C11', 'Manutention C11')")
        Ui.Sql("INSERT INTO docker_CategorieBordereau VALUES (1101, 'NAV', 'Bord C11'), (1102, 'QUAI', 'Quai C11')")
        Ui.Sql("INSERT INTO navires VALUES (1101, 'ALPHA C11'), (1102, 'BETA C11')")
        ' Taux is the hourly rate the salary totals multiply: C111 is permanent at 1000, C112
        ' occasional at 2000.
        Ui.Sql("INSERT INTO docker_Personnel (Matricule, Nom, Prenoms, EmpPermanent, Taux) VALUES ('C111', 'Camara', 'Ali', 'Oui', '1000'), ('C112', 'Diallo', 'Binta', 'Non', '2000')")
        ' 11101 and 11102 are in dossier DC11-A on ship 1101, one per category; 11103 is in DC11-B
        ' on ship 1102. The three dates fill @p0 to @p2 in order.
        Ui.Sql("INSERT INTO docker_Bordereau (idBordereau, idEntreprise, idCategorie, dteBordereau, idNavire, HeureDebut, HeureFin, NoDossier) VALUES " &
               "(11101, 1101, 1101, @p0, 1101, '08:00', '18:30', 'DC11-A'), (11102, 1101, 1102, @p1, 1101, '08:00', '14:00', 'DC11-A'), (11103, 1101, 1101, @p2, 1102, '20:00', '07:00', 'DC11-B')",
               New Date(2003, 2, 10), New Date(2003, 2, 20), New Date(2003, 3, 5))
        ' Hours: normal, +30%, +60%, +60%+20%, +100%, +100%+20%.
        Ui.Sql("INSERT INTO docker_BordereauDetail (idBordereau, NoSequence, NoMatricule, idFonction, indPermanent, nbHeuresNormales, nbHeures30, nbHeures60, nbHeures60plus20, nbHeures100, nbHeures100plus20, Obs_Debut, Obs_Fin) VALUES (11101, 1, 'C111', 1, 1, 8, 2, 0, 0, 0, 0, '', ''), (11101, 2, 'C112', 1, 0, 8, 0, 0, 0, 0, 0, '', ''), " &
               "(11102, 1, 'C111', 1, 1, 0, 0, 6, 0, 0, 0, '', ''), (11103, 1, 'C112', 1, 0, 4, 0, 0, 0, 3, 0, '', '')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting the default instances to Nothing makes the next access through MyProject.Forms
        ' build new forms, so no typed filter or loaded table reaches the next test.
        If MyProject.Forms.MDI_TorriRia.Visible Then MyProject.Forms.MDI_TorriRia.Hide()
        MyProject.Forms.MDI_TorriRia = Nothing
        MyProject.Forms.frmLogin = Nothing
        MyProject.Forms.frmLstBordereau = Nothing
        MyProject.Forms.frmRechercheBordereau = Nothing
        MyProject.Forms.frmImpListeBordereaux = Nothing
        MyProject.Forms.frmLstPersonnel = Nothing
        MyProject.Forms.frmRechHeuresTravailles = Nothing
        MyProject.Forms.frmImpEtatSalaire = Nothing
        MyProject.Forms.frmDockerDossierResume = Nothing
    End Sub

    ' Logs in as dga and returns the main window.
    Private Function Start() As MDI_TorriRia
        Dim login = MyProject.Forms.frmLogin
        login.Show()
        login.txtUsername.Text = "dga"
        login.txtPassword.Text = "dga"
        login.OK.PerformClick()
        Ui.Pump()
        Return MyProject.Forms.MDI_TorriRia
    End Function

    ' Runs the action; each window it opens goes to answer, whose failure is raised afterwards.
    Private Sub Use(action As Action, answer As Action(Of Form))
        ' The error is caught inside the callback so the action can finish; closing f lets the
        ' code that opened the window carry on.
        Ui.Answering(Sub(f)
                         Try
                             answer(f)
                         Catch ex As Exception
                             If Failure Is Nothing Then Failure = ex
                             f.Close()
                         End Try
                     End Sub, action)
        ' ExceptionDispatchInfo rethrows with the original stack trace, so the report points at
        ' the assertion that failed inside the callback.
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ' What frmImpression shows: report file, the rows of its data source, and "name = value" lines.
    Private Class Shown
        Public Report As String, Rows As DataTable, Parameters As String
    End Class

    Private Function Read(f As Form) As Shown
        Dim viewer = DirectCast(f, frmImpression).ReportViewer1
        ' Only the file name is kept, so assertions do not depend on the install path. Single
        ' throws if the viewer holds no source named DockerDataSet, or more than one.
        Dim s As New Shown With {.Report = IO.Path.GetFileName(viewer.LocalReport.ReportPath),
                                 .Rows = DirectCast(viewer.LocalReport.DataSources.Single(Function(d) d.Name = "DockerDataSet").Value, DataTable),
                                 .Parameters = viewer.Controls("txtParameters").Text}
        ' The viewer's grid shows every row of the data source.
        Dim grid = DirectCast(viewer.Controls("tabDataSources"), TabControl).TabPages(0).Controls.OfType(Of DataGridView)().Single()
        Assert.Equal(s.Rows.Rows.Count, grid.Rows.Count)
        ' A click in a cell, then the window is closed as the user does.
        grid.Focus()
        ' Rows(0) throws on an empty grid, so Read suits only reports that return at least one
        ' row.
        grid.CurrentCell = grid.Rows(0).Cells(0)
        f.Close()
        Return s
    End Function

    ' Prints through btn; frmImpression's content is returned.
    Private Function Print(btn As Button) As Shown
        Dim s As Shown = Nothing
        ' s is set from inside the callback, so it stays Nothing if no viewer window reached it.
        Use(Sub() btn.PerformClick(), Sub(f) s = Read(f))
        ' Dropping the default frmImpression gives the next Print a new viewer instead of the
        ' closed one.
        MyProject.Forms.frmImpression = Nothing
        Return s
    End Function

    ''' <summary>
    ''' Keeps only fixture values and sorts them, so other rows in the shared tables and the query's
    ''' order do not matter. Example: rows 11103, 99 and 11101 give "11101,11103". col switches to
    ''' Matricule or another key column.
    ''' </summary>
    Private Shared Function Ids(t As DataTable, Optional col As String = "idBordereau") As String
        Return String.Join(",", t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(col))).Where(Function(v) v.StartsWith("1110") OrElse v.StartsWith("C11") OrElse v.StartsWith("DC11")).OrderBy(Function(v) v))
    End Function

    ' ---------------------------------------------------------------- the jobs, from the menu

    <Fact>
    Public Sub Liste_de_bordereaux_lists_searches_and_opens_a_slip()
        Dim mdi = Start()
        Dim listed, found, opened, doubled As String
        Use(Sub() mdi.mnuListeBordereau.PerformClick(),
            Sub(f)
                If TypeOf f Is frmLstBordereau Then
                    Dim lst = DirectCast(f, frmLstBordereau)
                    ' Read before the search, so it holds the unfiltered list with all three
                    ' fixture slips.
                    listed = Ids(lst.DockerDataSet.Tables("vue_docker_bordereau"))
                    ' 11101 has two detail rows, C111 and C112, so its worker count is 2.
                    Assert.Equal(2, CInt(lst.DockerDataSet.Tables("vue_docker_bordereau").Select("idBordereau = 11101")(0)("nbMatricule")))
                    lst.BindingNavigatorRechercher.PerformClick()
                    found = Ids(lst.DockerDataSet.Tables("vue_docker_bordereau"))
                    ' Column 1 holds the slip number; selecting a cell in 11102's row before
                    ' Modifier is what makes the edit form open that slip.
                    lst.dgvBordereau.CurrentCell = lst.dgvBordereau.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(1).Value) = 11102).Cells(0)
                    lst.BindingNavigatorModifier.PerformClick()
                    ' Clearing the default slip form makes the double-click below build a new
                    ' instance, so opened and doubled come from separate loads.
                    MyProject.Forms.frmDocker_Bordereau = Nothing
                    Dim row = lst.dgvBordereau.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(1).Value) = 11101)
                    lst.dgvBordereau.CurrentCell = row.Cells(0)
                    ' OnCellDoubleClick is protected, so reflection is used to raise
                    ' CellDoubleClick as a user's double-click on row 11101 would.
                    GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lst.dgvBordereau, {New DataGridViewCellEventArgs(0, row.Index)})
                    MyProject.Forms.frmDocker_Bordereau = Nothing
                    lst.Close()
                ElseIf TypeOf f Is frmRechercheBordereau Then
                    Dim rech = DirectCast(f, frmRechercheBordereau)
                    rech.txtNoDossier.Text = "DC11-A"
                    rech.btnAfficher.PerformClick()
                    rech.btnFermer.PerformClick()
                ElseIf TypeOf f Is frmDocker_Bordereau Then
                    ' The slip form loads the slip it was handed.
                    Dim slip = DirectCast(f, frmDocker_Bordereau)
                    Dim shown = String.Join(",", slip.DockerDataSet.Tables("docker_Bordereau").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("idBordereau"))))
                    ' The first slip form comes from Modifier, the second from the double-click.
                    If opened Is Nothing Then opened = shown Else doubled = shown
                    ' Setting DialogResult closes a form shown as a dialog, which returns control
                    ' to the list.
                    slip.DialogResult = DialogResult.Cancel
                ElseIf Ui.Message(f) <> "" Then
                    Throw New Exception(Ui.Message(f))
                End If
            End Sub)
        Assert.Equal("11101,11102,11103", listed)
        ' The search on dossier DC11-A keeps 11101 and 11102 only.
        Assert.Equal("11101,11102", found)
        Assert.Equal("11102", opened)
        Assert.Equal("11101", doubled)
    End Sub

    <Fact>
    Public Sub Imprimer_la_liste_de_bordereaux_shows_the_dossier_in_the_period()
        Dim mdi = Start()
        Dim s As Shown = Nothing
        Use(Sub() mdi.mnuListeBordereau.PerformClick(),
            Sub(f)
                If TypeOf f Is frmLstBordereau Then
                    DirectCast(f, frmLstBordereau).BindingNavigatorImprimer.PerformClick()
                    f.Close()
                ElseIf TypeOf f Is frmImpListeBordereaux Then
                    Dim imp = DirectCast(f, frmImpListeBordereaux)
                    imp.txtNoDossier.Text = "DC11-A"
                    ' The start falls after 11101's day and before 11102's, so only 11102 of
                    ' DC11-A remains; Checked switches each bound on.
                    imp.dteDebut.Value = New Date(2003, 2, 15) : imp.dteDebut.Checked = True
                    imp.dteFin.Value = FinFevrier : imp.dteFin.Checked = True
                    imp.btnAfficher.PerformClick()
                    imp.btnFermer.PerformClick()
                ElseIf TypeOf f Is frmImpression Then
                    s = Read(f)
                End If
            End Sub)
        Assert.Equal("rpt_LstBordereau.rdlc", s.Report)
        Assert.Equal("11102", Ids(s.Rows))
        Assert.Contains("dteDebut = 15/02/2003", s.Parameters)
        Assert.Contains("dteFin = 28/02/2003", s.Parameters)
        ' Periode is OK with both bounds set; the print without a period expects NULL.
        Assert.Contains("Periode = OK", s.Parameters)
        Assert.Contains("Dossier = DC11-A", s.Parameters)
    End Sub

    <Fact>
    Public Sub Liste_du_personnel_lists_hours_and_searches_a_slip()
        Dim mdi = Start()
        Dim listed, found As String
        Use(Sub() mdi.mnuListePersonnel.PerformClick(),
            Sub(f)
                If TypeOf f Is frmLstPersonnel Then
                    Dim lst = DirectCast(f, frmLstPersonnel)
                    Dim t = lst.DockerDataSet.Tables("vue_docker_personnel_heures")
                    ' Sums HN, H30, H60 and H100 for each row: 11101 C111 is 8 + 2 = 10, and 11103
                    ' C112 is 4 + 3 = 7. The plus-20 columns are left out, and they are all zero
                    ' in the fixture.
                    listed = String.Join(",", t.Select("idBordereau >= 11101 AND idBordereau <= 11103").Select(Function(r) r("idBordereau") & r("Matricule") & "=" & r("HN") + r("H30") + r("H60") + r("H100")).OrderBy(Function(v) v))
                    ' The import button stays hidden on the unfiltered list; the hours filter test
                    ' shows it appearing after a search by matricule.
                    Assert.False(lst.btnImporterExcel.Visible)
                    lst.BindingNavigatorRechercher.PerformClick()
                    ' Slip 11101 with occasional status leaves only C112, the worker with
                    ' indPermanent 0.
                    found = Ids(t, "Matricule")
                    lst.Close()
                ElseIf TypeOf f Is frmRechHeuresTravailles Then
                    Dim rech = DirectCast(f, frmRechHeuresTravailles)
                    rech.txtNoBordereau.Text = "11101"
                    rech.rbOccasionnel.Checked = True
                    rech.btnAfficher.PerformClick()
                    rech.btnFermer.PerformClick()
                End If
            End Sub)
        Assert.Equal("11101C111=10,11101C112=8,11102C111=6,11103C112=7", listed)
        Assert.Equal("C112", found)
    End Sub

    <Fact>
    Public Sub Heures_travaillees_shows_the_salary_statement_of_a_ship()
        Dim mdi = Start()
        Dim s As Shown = Nothing
        Use(Sub() mdi.mnuHresTravailles.PerformClick(),
            Sub(f)
                If TypeOf f Is frmImpEtatSalaire Then
                    Dim etat = DirectCast(f, frmImpEtatSalaire)
                    ' The period covers 11101 and 11102, both on ship 1101, and rbTous takes both
                    ' statuses.
                    etat.dteDebut.Value = DebutFevrier : etat.dteFin.Value = FinFevrier
                    etat.cbNavire.SelectedValue = 1101
                    etat.rbTous.Checked = True
                    etat.btnAfficher.PerformClick()
                    etat.btnFermer.PerformClick()
                ElseIf TypeOf f Is frmImpression Then
                    s = Read(f)
                End If
            End Sub)
        Assert.Equal("EtatSalaire.rdlc", s.Report)
        ' C111: 8 h at 1000, 2 h at +30%, 6 h at +60%; C112: 8 h at 2000.
        Assert.Equal("C111=20200,C112=16000", Totals(s.Rows))
        Assert.Contains("Navire = ALPHA C11", s.Parameters)
        Assert.Contains("dteDebut = 01/02/2003", s.Parameters)
        Assert.Contains("Permanent = True", s.Parameters)
        Assert.Contains("Occasionnel = True", s.Parameters)
    End Sub

    ''' <summary>
    ''' Keeps the fixture workers' rows and formats TotalDocker with no decimals, so 20200.00 reads
    ''' "20200". Repeated workers stay one entry per row, as the two C112 entries of the no-dossier
    ''' case show.
    ''' </summary>
    Private Shared Function Totals(t As DataTable) As String
        Return String.Join(",", t.Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("Matricule")).StartsWith("C11")).Select(Function(r) r("Matricule") & "=" & CDec(r("TotalDocker")).ToString("0")).OrderBy(Function(v) v))
    End Function

    <Fact>
    Public Sub Resume_de_dossier_lists_searches_and_prints_a_dossier()
        Dim mdi = Start()
        Dim listed, found As String
        Dim s As Shown = Nothing
        ' Dequeued in order: the search prompt gets DC11-B, then the print prompt gets DC11-A.
        ' Swapping them changes both found and the printed dossier.
        Dim inputs As New Queue(Of String)({"DC11-B", "DC11-A"})
        Use(Sub() mdi.mnuResumeDossier.PerformClick(),
            Sub(f)
                If TypeOf f Is frmDockerDossierResume Then
                    Dim res = DirectCast(f, frmDockerDossierResume)
                    Dim t = res.DockerDataSet.Tables("Vue_docker_Dossier_Resume")
                    ' One line per dossier and category: DC11-A Bord is 11101 with HN 8 + 8 = 16,
                    ' Quai is 11102 with 0, and DC11-B Bord is 11103 with 4.
                    listed = String.Join(",", t.Select("NoDossier LIKE 'DC11*'").Select(Function(r) r("NoDossier") & "/" & r("libCategorie") & "=" & r("NbBordereau") & ":" & r("HN")).OrderBy(Function(v) v))
                    res.BindingNavigatorRechercher.PerformClick()
                    ' After the search on DC11-B, the table holds only that dossier's line, whose
                    ' H100 is the 3 hours on 11103.
                    found = String.Join(",", t.Rows.Cast(Of DataRow)().Select(Function(r) r("NoDossier") & ":" & r("H100")))
                    res.BindingNavigatorImprimer.PerformClick()
                    res.Close()
                ElseIf TypeOf f Is frmImpression Then
                    s = Read(f)
                ElseIf Ui.Message(f) = "" Then
                    Ui.Input(f, inputs.Dequeue())
                End If
            End Sub)
        Assert.Equal("DC11-A/Bord C11=1:16,DC11-A/Quai C11=1:0,DC11-B/Bord C11=1:4", listed)
        Assert.Equal("DC11-B:3", found)
        Assert.Equal("rpt_ResumeDossier.rdlc", s.Report)
        ' DC11-A prints two rows, one for each category.
        Assert.Equal(2, s.Rows.Rows.Count)
        Assert.Contains("NoDossier = DC11-A", s.Parameters)
    End Sub

    ' ---------------------------------------------------------------- the filters the jobs rest on

    <Fact>
    Public Sub Slip_search_takes_the_number_then_the_dossier_and_period()
        ' Assertions read lst's table after clicks on rech, so the search acts on the list's
        ' default instance.
        Dim lst = MyProject.Forms.frmLstBordereau
        Dim rech = MyProject.Forms.frmRechercheBordereau
        lst.Show() : rech.Show()
        Dim t = lst.DockerDataSet.Tables("vue_docker_bordereau")
        ' With a number typed, the dossier is ignored: 11103 belongs to DC11-B, yet it is found
        ' with DC11-A typed.
        rech.txtNoBordereau.Text = "11103" : rech.txtNoDossier.Text = "DC11-A"
        rech.btnAfficher.PerformClick()
        Assert.Equal("11103", Ids(t))
        ' A number mistyped ("11a") leaves the list as it is.
        rech.txtNoBordereau.Text = "11a"
        rech.btnAfficher.PerformClick()
        Assert.Equal("11103", Ids(t))
        rech.txtNoBordereau.Text = ""
        ' A period from the day of 11102 to the day of 11103, at the time of day the pickers keep.
        rech.dteDebut.Value = New Date(2003, 2, 20, 14, 35, 0) : rech.dteFin.Value = New Date(2003, 3, 5, 14, 35, 0)
        rech.dteDebut.Checked = True : rech.dteFin.Checked = True
        rech.btnAfficher.PerformClick()
        Assert.Equal("11102", Ids(t))
        rech.txtNoDossier.Text = ""
        rech.btnAfficher.PerformClick()
        ' Without the dossier, the end day counts as well, so 11103 on the last day joins 11102.
        Assert.Equal("11102,11103", Ids(t))
        rech.dteDebut.Checked = False : rech.dteFin.Checked = False
        rech.btnAfficher.PerformClick()
        Assert.Equal("11101,11102,11103", Ids(t))
        rech.Close() : lst.Close()
    End Sub

    <Fact>
    Public Sub Slip_list_print_without_period_or_without_dossier()
        Dim imp = MyProject.Forms.frmImpListeBordereaux
        imp.Show()
        ' With no picker checked, Periode is NULL and dteDebut is empty.
        imp.txtNoDossier.Text = "DC11-B"
        Dim s = Print(imp.btnAfficher)
        Assert.Equal("11103", Ids(s.Rows))
        Assert.Contains("Periode = NULL", s.Parameters)
        ' NewLine is added to both sides so the check proves that dteDebut's value is empty, even
        ' when it is the last line.
        Assert.Contains("dteDebut = " & Environment.NewLine, s.Parameters & Environment.NewLine)
        imp.txtNoDossier.Text = ""
        imp.dteDebut.Value = DebutFevrier : imp.dteFin.Value = FinFevrier
        ' Only the start is checked, yet 11103, after FinFevrier, is expected to be left out.
        imp.dteDebut.Checked = True
        s = Print(imp.btnAfficher)
        Assert.Equal("11101,11102", Ids(s.Rows))
        Assert.Contains("Dossier = " & Environment.NewLine, s.Parameters & Environment.NewLine)
        imp.Close()
    End Sub

    <Fact>
    Public Sub Hours_search_by_slip_status_matricule_ship_and_period()
        Dim lst = MyProject.Forms.frmLstPersonnel
        Dim rech = MyProject.Forms.frmRechHeuresTravailles
        lst.Show() : rech.Show()
        ' The ship box starts blank, so the first searches carry no ship.
        Assert.Equal("", rech.cbNavire.Text)
        Dim t = lst.DockerDataSet.Tables("vue_docker_personnel_heures")
        Dim got = Function() String.Join(",", t.Select("Matricule LIKE 'C11*'").Select(Function(r) r("idBordereau") & r("Matricule")).OrderBy(Function(v) v))
        ' Permanent status on 11101 keeps only C111, whose indPermanent is 1.
        rech.txtNoBordereau.Text = "11101" : rech.rbPermanent.Checked = True
        rech.btnAfficher.PerformClick()
        Assert.Equal("11101C111", got())
        rech.rbTous.Checked = True
        rech.btnAfficher.PerformClick()
        Assert.Equal("11101C111,11101C112", got())
        Assert.False(lst.btnImporterExcel.Visible)
        ' Matricule, padded to four characters when the box is left; alone, then with a period and a ship.
        rech.txtNoBordereau.Text = "" : rech.txtMatricule.Text = "C112"
        rech.dteDebut.Checked = False
        rech.btnAfficher.PerformClick()
        Assert.Equal("11101C112,11103C112", got())
        ' The button appears only after this search by matricule; the two searches before it left
        ' it hidden.
        Assert.True(lst.btnImporterExcel.Visible)
        rech.dteDebut.Value = DebutFevrier : rech.dteFin.Value = New Date(2003, 3, 31)
        rech.dteDebut.Checked = True : rech.dteFin.Checked = True
        rech.btnAfficher.PerformClick()
        Assert.Equal("11101C112,11103C112", got())
        rech.cbNavire.SelectedValue = 1102
        rech.btnAfficher.PerformClick()
        ' Ship 1102 carries only slip 11103.
        Assert.Equal("11103C112", got())
        ' Ship and period, by status; then the period alone.
        rech.txtMatricule.Text = "" : rech.cbNavire.SelectedValue = 1101 : rech.rbOccasionnel.Checked = True
        rech.btnAfficher.PerformClick()
        ' On ship 1101 within the period, C112 on 11101 is the only occasional line.
        Assert.Equal("11101C112", got())
        ' Clearing the box's text removes the ship filter; permanent status then gives C111's two
        ' slips.
        rech.cbNavire.Text = "" : rech.rbPermanent.Checked = True
        rech.btnAfficher.PerformClick()
        Assert.Equal("11101C111,11102C111", got())
        rech.Close() : lst.Close()
    End Sub

    <Fact>
    Public Sub Salary_statement_by_dossier_or_period_and_status()
        Dim etat = MyProject.Forms.frmImpEtatSalaire
        etat.Show()
        ' The ship shown at the start is the one selected.
        Assert.Equal(etat.cbNavire.Text, etat.DockerDataSet.Tables("navires").Select("idNav = " & CInt(etat.cbNavire.SelectedValue))(0)("LibNav"))
        etat.dteDebut.Value = DebutFevrier : etat.dteFin.Value = New Date(2003, 3, 31)
        etat.txtNoDossier.Text = "DC11-A" : etat.rbPermanent.Checked = True
        Dim s = Print(etat.btnAfficher)
        ' Dossier DC11-A with permanent status: 8 × 1000 + 2 × 1300 + 6 × 1600 = 20200 for C111.
        Assert.Equal("C111=20200", Totals(s.Rows))
        Assert.Contains("Dossier = DC11-A", s.Parameters)
        Assert.Contains("Occasionnel = False", s.Parameters)
        ' Hours at +60% +20% count in a permanent worker's total too.
        Ui.Sql("UPDATE docker_BordereauDetail SET nbHeures60plus20 = 1 WHERE idBordereau = 11102")
        ' The added hour at +60% +20% is worth 1000 × 1.8 = 1800, giving 22000.
        Assert.Equal("C111=22000", Totals(Print(etat.btnAfficher).Rows))
        etat.rbOccasionnel.Checked = True
        ' C112 in DC11-A: 8 × 2000 = 16000.
        Assert.Equal("C112=16000", Totals(Print(etat.btnAfficher).Rows))
        ' No dossier and no ship: every slip of the period, one line per slip and worker.
        etat.txtNoDossier.Text = "" : etat.cbNavire.Text = ""
        s = Print(etat.btnAfficher)
        ' 11101 gives 16000 and 11103 gives 4 × 2000 + 3 × 2000 × 2 = 20000. C111 is absent
        ' because the occasional status is still selected.
        Assert.Equal("C112=16000,C112=20000", Totals(s.Rows))
        Assert.Contains("Navire = Aucun", s.Parameters)
        etat.Close()
    End Sub

    <Fact>
    Public Sub Dossier_summary_print_with_no_number_closes_the_window()
        Dim res = MyProject.Forms.frmDockerDossierResume
        res.Show()
        ' The print prompt is given an empty dossier number.
        Use(Sub() res.BindingNavigatorImprimer.PerformClick(), Sub(f) Ui.Input(f, ""))
        ' An empty number is expected to close the summary window, so it is no longer visible.
        Assert.False(res.Visible)
    End Sub
End Class
