' The dashboard's summary (Résumé), key indicators, alerts, parameters and drill-down.
Imports System.Reflection
Imports CytaTra.My

Public Class DashboardTests
    Inherits ProgramTest
    Implements IDisposable

    ' Rows of these tests: types 9121 (transit) / 9122 (transport), invoice type 9123, client Z12CL,
    ' dossiers Z12-*, dated March/April 1997 (old, hence alerted) or a few days ago.
    Private Const Annee = 1997

    ''' <summary>
    ''' Runs before each test: deletes this class's rows by their Z12 keys and fixed ids, then
    ''' inserts them again, so every test sees the same figures whatever an earlier run left.
    ''' </summary>
    Public Sub New()
        ' In this list the tables that refer to a dossier come before DossierTransit and
        ' DossierTransport.
        For Each t In {"Facture", "Dossier_Debours", "DossierTransit_Prestation", "DossierTransit_Marchandise", "DossierTransit", "DossierTransport"}
            Ui.Sql("DELETE FROM " & t & " WHERE NoDossier LIKE 'Z12-%'")
        Next
        Ui.Sql("DELETE FROM Parametre_Sys WHERE CodeParam = 'Z12P'")
        Ui.Sql("DELETE FROM TypeDossierTransit WHERE idType = 9121")
        Ui.Sql("DELETE FROM TypeDossierTransport WHERE idType = 9122")
        Ui.Sql("DELETE FROM TypeFacture WHERE idTypeFacture = 9123")
        Ui.Sql("DELETE FROM Devise WHERE IDDevise = 9124")
        Ui.Sql("DELETE FROM Client WHERE idClient = 'Z12CL'")
        Ui.Sql("DELETE FROM tblPrefecture WHERE idPrefect = 9125")
        Ui.Sql("INSERT INTO tblPrefecture (idPrefect, libPrefect) VALUES (9125, 'Kindia Z12')")
        Ui.Sql("INSERT INTO TypeDossierTransit (idType, codeType, libType) VALUES (9121, 'Z12T', 'Transit Z12')")
        Ui.Sql("INSERT INTO TypeDossierTransport (idType, codeType, libType) VALUES (9122, 'Z12R', 'Route Z12')")
        Ui.Sql("INSERT INTO TypeFacture (idTypeFacture, codeTypeFacture, libTypeFacture) VALUES (9123, 'Z1', 'Facture Z12')")
        Ui.Sql("INSERT INTO Devise (IDDevise, codeDevise, libDevise) VALUES (9124, 'Z12', 'Devise Z12')")
        Ui.Sql("INSERT INTO Client (idClient, libClient) VALUES ('Z12CL', 'Client Z12')")
        ' T1 and T2 are in progress in March 1997, T2 being a quote. T3 has status 6, T4 is in
        ' progress in April 1997, and T5 is five days old, too recent for any alert.
        Transit("Z12-T1", 1, New Date(Annee, 3, 10), "Non")
        Transit("Z12-T2", 1, New Date(Annee, 3, 12), "Oui")
        Transit("Z12-T3", 6, New Date(Annee, 3, 14), "Non")
        Transit("Z12-T4", 1, New Date(Annee, 4, 2), "Non")
        Transit("Z12-T5", 1, Date.Today.AddDays(-5), "Non")
        ' T3 points to T2 as its quote, so March 1997 shows one quote and one quote turned into a
        ' dossier.
        Ui.Sql("UPDATE DossierTransit SET NoDossierDevis = 'Z12-T2' WHERE NoDossier = 'Z12-T3'")
        ' R1 (status 1) and R2 (status 6) share @p0, 11 March 1997. R3 takes @p1, three days ago,
        ' so it only counts once the year filter is off.
        Ui.Sql("INSERT INTO DossierTransport (NoDossier, IdClient, idTypeDossier, idStatutDossier, Devis, DateReceptionDoc, idDepart, idDestination) VALUES ('Z12-R1', 'Z12CL', 9122, 1, 'Non', @p0, 9125, 9125), ('Z12-R2', 'Z12CL', 9122, 6, 'Non', @p0, 9125, 9125), ('Z12-R3', 'Z12CL', 9122, 1, 'Non', @p1, 9125, 9125)",
               New Date(Annee, 3, 11), Date.Today.AddDays(-3))
        ' Z12F1 on T1 and Z12F2 on R2, both dated 20 March 1997 through @p0. T1's invoice keeps it
        ' out of the not-invoiced alert.
        Ui.Sql("INSERT INTO Facture (IDFacture, NoDossier, idTypeFacture, DateFacture, IDClient, IDDevise, IDStatut, mntTotalTTC) VALUES ('Z12F1', 'Z12-T1', 9123, @p0, 'Z12CL', 9124, 6, 1500), ('Z12F2', 'Z12-R2', 9123, @p0, 'Z12CL', 9124, 1, 700)",
               New Date(Annee, 3, 20))
        ' T1's disbursement, goods and prestation are what its detail window shows in the
        ' drill-down test: "Droits Z12", "Caisses Z12" and 900.
        Ui.Sql("INSERT INTO Dossier_Debours (idPiece, NoDossier, Libelle, mntDebours, Identifiant, aRefacturer, dteCreation) VALUES ('12121212-0000-0000-0000-000000000001', 'Z12-T1', 'Droits Z12', 250, 1, 'Oui', @p0)", New Date(Annee, 3, 10))
        Ui.Sql("INSERT INTO DossierTransit_Marchandise (NoDossier, NoSeq, idTypeColis, Quantite, Designation) VALUES ('Z12-T1', 1, 1, 3, 'Caisses Z12')")
        Ui.Sql("INSERT INTO DossierTransit_Prestation (NoDossier, NoSeq, idArticle, mntGNF) VALUES ('Z12-T1', 1, 1, 900)")
    End Sub

    Private Sub Transit(no As String, statut As Integer, recu As Date, devis As String)
        Ui.Sql("INSERT INTO DossierTransit (NoDossier, IdClient, idType, idStatutDossier, Devis, DateReceptionDoc, numContrat) VALUES (@p0, 'Z12CL', 9121, @p1, @p2, @p3, 'C-Z12')", no, statut, devis, recu)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes every window a test left open except the login and main windows. ToList copies
        ' the list first, since closing a form removes it from Application.OpenForms during the
        ' loop.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Name <> "frmLogin" AndAlso x.Name <> "MDI_TorriRia").ToList()
            f.Close()
        Next
        ' Clearing these default instances makes the next test build fresh forms.
        MyProject.Forms.frmTableauGestion = Nothing
        MyProject.Forms.frmDossiersTransit = Nothing
        MyProject.Forms.frmDossiersTransport = Nothing
        MyProject.Forms.frmParametreSys = Nothing
        ' The main window is hidden if a test showed it, then its default instance is dropped too.
        If MyProject.Forms.MDI_TorriRia.Visible Then MyProject.Forms.MDI_TorriRia.Hide()
        MyProject.Forms.MDI_TorriRia = Nothing
    End Sub

    ' The dashboard shown on its own, on the Résumé of March 1997.
    Private Function Dashboard(Optional mois As Integer = 3) As frmTableauGestion
        ' Uses the default instance, which Dispose cleared after the previous test, so each test
        ' gets a new dashboard.
        Dim f = MyProject.Forms.frmTableauGestion
        f.Show()
        ' The transit and transport halves of the Résumé each have a year and month; the
        ' T-suffixed combos drive the transport figures.
        f.cbAnneeResume.SelectedValue = Annee
        f.cbMoisResume.SelectedValue = mois
        f.cbAnneeResumeT.SelectedValue = Annee
        f.cbMoisResumeT.SelectedValue = mois
        Ui.Pump(100)
        Return f
    End Function

    Private Shared Function Rows(g As DataGridView, Optional col As Integer = 0) As List(Of String)
        ' The placeholder new row is skipped. Values are the formatted text, so numbers come back
        ' as displayed.
        Return g.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(col).FormattedValue)).ToList()
    End Function

    ' The figure shown in column col of the first row whose cells match the given values.
    Private Shared Function Cell(g As DataGridView, col As Integer, ParamArray match() As Object) As Object
        ' match is read as pairs (column index, expected value), compared as strings; an odd last
        ' element is dropped by the integer division. Cell(g, 4, 0, 9121, 3, 1) gives column 4 of
        ' the first row with 9121 in column 0 and 1 in column 3, or Nothing if none.
        Dim row = g.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) Not r.IsNewRow AndAlso Enumerable.Range(0, match.Length \ 2).All(Function(i) CStr(r.Cells(CInt(match(2 * i))).Value) = CStr(match(2 * i + 1))))
        Return If(row Is Nothing, Nothing, row.Cells(col).FormattedValue)
    End Function

    ' The colours painted inside a cell: one while it shows no text.
    Private Shared Function Colours(g As DataGridView, row As Integer, col As Integer) As Integer
        ' The colours are counted 2 pixels inside the cell's displayed rectangle, so grid lines
        ' and borders are left out and only the background and any text remain.
        Dim r = g.GetCellDisplayRectangle(col, row, False)
        Using b As New Drawing.Bitmap(g.Width, g.Height)
            g.DrawToBitmap(b, New Drawing.Rectangle(0, 0, g.Width, g.Height))
            Return (From x In Enumerable.Range(r.X + 2, r.Width - 4) From y In Enumerable.Range(r.Y + 2, r.Height - 4) Select b.GetPixel(x, y)).Distinct().Count()
        End Using
    End Function

    ' A user's double-click on a cell: its first click makes the cell current, then the grid raises CellDoubleClick.
    Private Shared Sub DoubleClick(g As DataGridView, row As Integer, col As Integer)
        g.CurrentCell = g.Rows(row).Cells(col)
        ' OnCellDoubleClick is protected, so it is invoked by reflection on DataGridView. It
        ' raises CellDoubleClick for the given column and row.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(col, row)})
    End Sub

    ' A user's right-click on a cell (the grid gets the button's down and up messages), then a
    ' click on the item of the menu that it shows.
    Private Shared Sub RightClick(g As DataGridView, row As Integer, col As Integer, item As ToolStripItem)
        Dim r = g.GetCellDisplayRectangle(col, row, False)
        ' A mouse message's lParam packs y in the high 16 bits and x in the low 16 bits, here the
        ' cell's centre in client coordinates. wParam 2 on the down message marks the right button
        ' as held.
        Dim at = New IntPtr((r.Y + r.Height \ 2) << 16 Or (r.X + r.Width \ 2))
        ' Sending both messages through the grid's own WndProc makes it react as to a real
        ' right-click, including showing its context menu, which the next assert needs.
        Dim wndProc = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        wndProc.Invoke(g, {Windows.Forms.Message.Create(g.Handle, &H204, New IntPtr(2), at)}) ' WM_RBUTTONDOWN
        wndProc.Invoke(g, {Windows.Forms.Message.Create(g.Handle, &H205, IntPtr.Zero, at)}) ' WM_RBUTTONUP
        Assert.True(item.Owner.Visible, "no menu on the right-click")
        item.PerformClick()
    End Sub

    Private Shared Function RowOf(g As DataGridView, col As Integer, value As Object) As Integer
        ' CStr turns an empty cell into "", so it never matches a non-empty value. First throws
        ' when no row holds value in column col.
        Return g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(col).Value) = CStr(value)).Index
    End Function

    Private Shared Function Count(sql As String, ParamArray values() As Object) As String
        ' Returns the query's single value as text; it also reads ValeurParam, not only counts.
        Return CStr(Ui.Sql(sql, values))
    End Function

    <Fact>
    Public Sub The_menu_opens_the_dashboard_filled_for_the_current_month()
        Dim login = MyProject.Forms.frmLogin
        login.Show()
        login.txtUsername.Text = "dga"
        login.txtPassword.Text = "dga"
        ' Logging in as a user opens the main window, whose mnuTDB item shows the dashboard.
        login.OK.PerformClick()
        Ui.Pump()
        Dim seen As frmTableauGestion = Nothing
        Dim indicateurs As String = "", parametres As List(Of String) = Nothing, alertes As List(Of String) = Nothing, label As String = ""
        ' The handler gets each window the menu opens. Any window other than the dashboard is left
        ' alone, and the dashboard is read before it is closed.
        Ui.Answering(Sub(f)
                         seen = TryCast(f, frmTableauGestion)
                         If seen Is Nothing Then Return
                         indicateurs = seen.txtNewDosTransit.Text & "/" & seen.txtEnTraitementTransit.Text & "/" & seen.txtNewDosTransport.Text
                         parametres = Rows(seen.dgvIndParametres, 1)
                         alertes = Rows(seen.dgvDTET)
                         label = seen.libDTET.Text
                         seen.Close()
                     End Sub, Sub() MyProject.Forms.MDI_TorriRia.mnuTDB.PerformClick())
        Assert.NotNull(seen)
        ' The current month runs from the 1st at midnight up to, not including, the 1st of the
        ' next month. The expected figures are recomputed from the database, so other rows in it
        ' do not break the comparison.
        Dim debut = New Date(Date.Today.Year, Date.Today.Month, 1), fin = debut.AddMonths(1)
        Dim periode = " WHERE DateReceptionDoc >= @p0 AND DateReceptionDoc < @p1"
        Assert.Equal(Count("SELECT COUNT(*) FROM DossierTransit" & periode, debut, fin) & "/" &
                     Count("SELECT COUNT(*) FROM DossierTransit" & periode & " AND idStatutDossier = 1", debut, fin) & "/" &
                     Count("SELECT COUNT(*) FROM DossierTransport" & periode, debut, fin), indicateurs)
        ' Column 1 of the parameter grid holds the codes. DETAC and DNFAC are the delays the
        ' alerts use, and VERSION is not listed.
        Assert.Contains("DETAC", parametres)
        Assert.Contains("DNFAC", parametres)
        Assert.DoesNotContain("VERSION", parametres)
        Assert.Contains("Z12-T1", alertes)
        Assert.EndsWith(" dossiers transit en traitement 30 jours après la création.", label)
    End Sub

    <Fact>
    Public Sub Actualiser_reloads_the_figures_and_keeps_the_tab()
        Dim f = Dashboard()
        ' Before the refresh, type 9121 with status 1 in March 1997 holds T1 and T2, so T6, added
        ' on 25 March, is not counted yet.
        Assert.Equal("2", CStr(Cell(f.dgvTransitTypeStatut, 4, 0, 9121, 3, 1)))
        Transit("Z12-T6", 1, New Date(Annee, 3, 25), "Non")
        f.tcTBG.SelectedIndex = 0
        ' The old tab control is kept so the assert below can see it disposed after the refresh.
        Dim ancien = f.tcTBG
        f.btnActualiser.PerformClick()
        Ui.Pump(100)
        ' The replaced controls are disposed, not left behind with their window handles.
        Assert.True(ancien.IsDisposed)
        ' The screen is rebuilt on the current month; back to March 1997 on the new controls.
        f.cbAnneeResume.SelectedValue = Annee
        ' Only the transit year and month are set again, since dgvTransitTypeStatut follows them.
        ' The count becomes 3 with T6.
        f.cbMoisResume.SelectedValue = 3
        Assert.Equal("3", CStr(Cell(f.dgvTransitTypeStatut, 4, 0, 9121, 3, 1)))
        Assert.Contains("Z12-T1", Rows(f.dgvDTET))
        Assert.Contains("DETAC", Rows(f.dgvIndParametres, 1))
        ' The tab index set to 0 before Actualiser survives the rebuild.
        Assert.Equal(0, f.tcTBG.SelectedIndex)
    End Sub

    <Fact>
    Public Sub Transit_summary_follows_the_type_year_and_month_filters()
        Dim f = Dashboard()
        ' March 1997: by type and status, by type, invoices by type, and the side indicators.
        Assert.Equal("2", CStr(Cell(f.dgvTransitTypeStatut, 4, 0, 9121, 3, 1)))
        Assert.Equal("1", CStr(Cell(f.dgvTransitTypeStatut, 4, 0, 9121, 3, 6)))
        Assert.Equal("3", CStr(Cell(f.dgvTransitType, 2, 0, 9121)))
        Assert.Equal("Transit Z12", CStr(Cell(f.dgvTransitType, 1, 0, 9121)))
        Assert.Equal("1", CStr(Cell(f.dgvFactTransit, 1, 0, "Facture Z12")))
        ' March 1997, traced: 3 new transit (T1 to T3), 1 cancelled (T3), 2 in progress (T1, T2),
        ' 1 new client, 1 quote (T2), 1 transformed (T3), 2 new transport (R1, R2), 1 cancelled
        ' (R2), 1 in progress (R1), 2 invoices (Z12F1, Z12F2), 1 paid.
        Assert.Equal("3/1/2/1/1/1/2/1/1/2/1", String.Join("/", {f.txtNewDosTransit, f.txtDosTransitAnnules, f.txtEnTraitementTransit, f.txtNouveauxClients, f.txtNbDevis,
            f.txtDevisTransformes, f.txtNewDosTransport, f.txtDosTransportAnnules, f.txtEnTraitementTransport, f.txtNbFactures, f.txtFacturesPayees}.Select(Function(t) t.Text)))
        ' Type and year, the month left out: April is counted, and only this type is shown.
        f.cbTypeTransitResume.SelectedValue = 9121
        f.FiltreTypeTransitResume.Checked = True
        ' Unchecking the month keeps 1997. T4 of April joins: 4 dossiers of type 9121, 3 of them
        ' in progress, while T5 of the current year stays out.
        f.FiltreMoisResume.Checked = False
        Assert.Equal({"9121"}, Rows(f.dgvTransitType).ToArray())
        Assert.Equal("4", CStr(Cell(f.dgvTransitType, 2, 0, 9121)))
        Assert.Equal("3", CStr(Cell(f.dgvTransitTypeStatut, 4, 0, 9121, 3, 1)))
        Assert.Equal("4", f.txtNewDosTransit.Text)
        ' Month alone (any year): April's dossier only.
        f.FiltreTypeTransitResume.Checked = False
        f.FiltreAnneeResume.Checked = False
        f.cbMoisResume.SelectedValue = 4
        f.FiltreMoisResume.Checked = True
        ' Month 4 of any year, with no type: T4 is the 9121 dossier in progress in an April.
        Assert.Equal("1", CStr(Cell(f.dgvTransitTypeStatut, 4, 0, 9121, 3, 1)))
    End Sub

    <Fact>
    Public Sub Transport_summary_follows_the_type_year_and_month_filters()
        Dim f = Dashboard()
        Assert.Equal("1", CStr(Cell(f.dgvTransportTypeStatut, 4, 0, 9122, 3, 1)))
        Assert.Equal("1", CStr(Cell(f.dgvTransportTypeStatut, 4, 0, 9122, 3, 6)))
        Assert.Equal("2", CStr(Cell(f.dgvTransportType, 2, 0, 9122)))
        ' March 1997 transport: R1 in progress, R2 cancelled, 2 in all, and one invoice of this
        ' type, Z12F2 on R2.
        Assert.Equal("1", CStr(Cell(f.dgvFactTransport, 1, 0, "Facture Z12")))
        f.cbTypeTransport.SelectedValue = 9122
        f.FiltreTypeResumeT.Checked = True
        f.FiltreAnneeResumeT.Checked = False
        ' Type 9122 with neither year nor month: R3, three days old, raises the total to 3 and
        ' status 1 to 2 (R1, R3).
        f.FiltreMoisResumeT.Checked = False
        ' All years: the recent dossier joins the in-progress figure.
        Assert.Equal({"9122"}, Rows(f.dgvTransportType).ToArray())
        Assert.Equal("3", CStr(Cell(f.dgvTransportType, 2, 0, 9122)))
        Assert.Equal("2", CStr(Cell(f.dgvTransportTypeStatut, 4, 0, 9122, 3, 1)))
        f.cbMoisResumeT.SelectedValue = 4
        ' Adding April to that leaves no 9122 row, so Cell returns Nothing.
        f.FiltreMoisResumeT.Checked = True
        Assert.Null(Cell(f.dgvTransportType, 2, 0, 9122))
    End Sub

    <Fact>
    Public Sub Alerts_list_old_dossiers_in_progress_or_not_invoiced()
        Dim f = Dashboard()
        ' Each alert grid is read once, as the formatted dossier numbers of column 0.
        Dim enCours = Rows(f.dgvDTET), nonFactures = Rows(f.dgvDTNF), transportEnCours = Rows(f.dgvDTpET), transportNonFactures = Rows(f.dgvDTpNF)
        ' In progress after DETAC days: not the cancelled one, not the recent one, not a quote.
        Assert.Contains("Z12-T1", enCours)
        Assert.Contains("Z12-T4", enCours)
        Assert.DoesNotContain("Z12-T2", enCours)
        Assert.DoesNotContain("Z12-T3", enCours)
        Assert.DoesNotContain("Z12-T5", enCours)
        ' Not invoiced after DNFAC days: not the invoiced one, not the cancelled one.
        Assert.Contains("Z12-T4", nonFactures)
        Assert.DoesNotContain("Z12-T1", nonFactures)
        Assert.DoesNotContain("Z12-T3", nonFactures)
        Assert.DoesNotContain("Z12-T5", nonFactures)
        ' Other rows of the database may appear too, so only Z12 ones are compared: R2 is
        ' cancelled and R3 is recent, leaving R1 in both transport alerts.
        Assert.Equal({"Z12-R1"}, transportEnCours.Where(Function(n) n.StartsWith("Z12-")).ToArray())
        Assert.Equal({"Z12-R1"}, transportNonFactures.Where(Function(n) n.StartsWith("Z12-")).ToArray())
        ' The label starts with the number of rows in its grid, followed by the 30-day delay.
        Assert.StartsWith(f.dgvDTNF.RowCount & " dossiers transit non facturés 30 jours", f.libDTNF.Text)
    End Sub

    <Fact>
    Public Sub Alert_and_parameter_rows_show_their_text()
        Dim f = Dashboard()
        ' Each grid has rows here (T1 and T4, R1, the parameter codes), so row 0 exists. Its first
        ' visible column must hold text and be painted with it, meaning more than one colour
        ' inside the cell.
        For Each g In {f.dgvDTNF, f.dgvDTET, f.dgvDTpNF, f.dgvIndParametres}
            Dim col = g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index
            Assert.NotEqual("", CStr(g.Rows(0).Cells(col).FormattedValue))
            Assert.True(Colours(g, 0, col) > 1, g.Name & " shows no text")
        Next
    End Sub

    ' Answers the drill-down windows: records what each shows, goes one level further, closes.
    Private Function DrillDown(seen As Dictionary(Of String, String)) As Action(Of Form)
        ' Select Case True picks the branch by the window's type; a window of any other type is
        ' only closed.
        Return Sub(w)
                   Try
                       Select Case True
                           Case TypeOf w Is frmDossiersTransit
                               Dim d = CType(w, frmDossiersTransit)
                               seen("dossiers") = String.Join(",", Rows(d.dgvDossiersTransit).OrderBy(Function(s) s))
                               DoubleClick(d.dgvDossiersTransit, RowOf(d.dgvDossiersTransit, 0, "Z12-T1"), 2)
                           Case TypeOf w Is frmAffDossierTransit
                               Dim a = CType(w, frmAffDossierTransit)
                               seen("detail") = a.txtNoDossier.Text & "|" & a.txtNumContrat.Text & "|" & String.Join(",", Rows(a.DataGridView1, 6)) & "|" &
                                   CInt(a.DataGridView3.Rows(0).Cells(6).Value) & "|" & String.Join(",", Rows(a.dgvFactures)) & "|" & String.Join(",", Rows(a.DataGridView4, 3))
                               ' Only a modal detail window opened without the dossier list before
                               ' it goes on to its first invoice. In the list test this adds the
                               ' second Z12F1:Z12-T1 entry.
                               If a.Modal AndAlso Not seen.ContainsKey("dossiers") Then DoubleClick(a.dgvFactures, 0, 0)
                           Case TypeOf w Is frmFactures
                               Dim l = CType(w, frmFactures)
                               seen("factures") = String.Join(",", Rows(l.dgvFactures, 1))
                               l.dgvFactures.CurrentCell = l.dgvFactures.Rows(0).Cells(1)
                               ' A content click on column 1 of the first invoice opens it, as a
                               ' user's click on the link would.
                               GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l.dgvFactures, {New DataGridViewCellEventArgs(1, 0)})
                           Case TypeOf w Is frmAffFacture
                               Dim a = CType(w, frmAffFacture)
                               ' Each invoice window seen is appended, so two openings give
                               ' "Z12F1:Z12-T1,Z12F1:Z12-T1".
                               seen("facture") = If(seen.ContainsKey("facture"), seen("facture") & ",", "") & a.txtNoFacture.Text & ":" & a.txtNoDossier.Text
                           Case TypeOf w Is frmLstDebours
                               seen("debours") = String.Join(",", Rows(CType(w, frmLstDebours).DataGridView1))
                       End Select
                   Catch ex As Exception
                       seen("error") = ex.ToString()
                   End Try
                   w.Close()
               End Sub
    End Function

    <Fact>
    Public Sub A_summary_cell_opens_the_transit_dossiers_and_a_dossier_s_details()
        Dim f = Dashboard()
        Dim seen As New Dictionary(Of String, String)
        ' Column 4 of the first status-1 row is its count cell. Its double-click opens the dossier
        ' list, where the handler double-clicks T1 to reach its details.
        Ui.Answering(DrillDown(seen), Sub() DoubleClick(f.dgvTransitTypeStatut, RowOf(f.dgvTransitTypeStatut, 3, 1), 4))
        Assert.False(seen.ContainsKey("error"), If(seen.ContainsKey("error"), seen("error"), ""))
        ' Type 9121, in progress, March 1997; the details show goods, services, invoices, débours.
        Assert.Equal("Z12-T1,Z12-T2", seen("dossiers"))
        ' The details of T1 show its contract, its goods, the 900 prestation, invoice Z12F1 and
        ' the disbursement "Droits Z12".
        Assert.Equal("Z12-T1|C-Z12|Caisses Z12|900|Z12F1|Droits Z12", seen("detail"))
    End Sub

    <Fact>
    Public Sub The_dossier_list_opens_its_invoices_an_invoice_and_its_debours()
        Dim f = Dashboard()
        Dim seen As New Dictionary(Of String, String)
        ' The dashboard's cell sets the filters (type 9121, in progress, March 1997); the list then
        ' stays open as a user leaves it, while its menus open the other windows.
        Ui.Answering(Sub(w) w.Close(), Sub() DoubleClick(f.dgvTransitTypeStatut, RowOf(f.dgvTransitTypeStatut, 3, 1), 4))
        MyProject.Forms.frmDossiersTransit = Nothing
        Dim d = MyProject.Forms.frmDossiersTransit
        d.Show()
        Dim t1 = RowOf(d.dgvDossiersTransit, 0, "Z12-T1")
        ' With two rows, t1 is 0 or 1 and 1 - t1 is the other row. The current cell is put away
        ' from T1, so each menu must act on the right-clicked row.
        d.dgvDossiersTransit.CurrentCell = d.dgvDossiersTransit.Rows(1 - t1).Cells(0)
        Ui.Answering(DrillDown(seen), Sub() RightClick(d.dgvDossiersTransit, t1, 2, d.FactureToolStripMenuItem))
        Ui.Answering(DrillDown(seen), Sub() RightClick(d.dgvDossiersTransit, t1, 2, d.DéboursToolStripMenuItem))
        ' Facture reaches the invoice through frmFactures, Débours lists T1's disbursement, and
        ' the details window, opened modally, double-clicks its own invoice.
        Ui.Answering(DrillDown(seen), Sub() RightClick(d.dgvDossiersTransit, t1, 2, d.AfficherLesDétailsDuDossierToolStripMenuItem))
        Assert.False(seen.ContainsKey("error"), If(seen.ContainsKey("error"), seen("error"), ""))
        Assert.Equal("Z12F1", seen("factures"))
        Assert.Equal("Z12-T1", seen("debours"))
        Assert.Equal("Z12F1:Z12-T1,Z12F1:Z12-T1", seen("facture"))
    End Sub

    <Fact>
    Public Sub Afficher_les_dossiers_and_the_per_type_cells_open_filtered_lists()
        Dim f = Dashboard()
        Dim lists As New List(Of String)
        Dim answer = Sub(w As Form)
                         ' Only the transit and transport lists are read and closed; any other
                         ' window is left alone.
                         Dim g = If(TypeOf w Is frmDossiersTransit, CType(w, frmDossiersTransit).dgvDossiersTransit, If(TypeOf w Is frmDossiersTransport, CType(w, frmDossiersTransport).dgvDossiersTransport, Nothing))
                         If g Is Nothing Then Return
                         lists.Add(String.Join(",", Rows(g).Where(Function(n) n.StartsWith("Z12-")).OrderBy(Function(s) s)))
                         w.Close()
                     End Sub
        ' Cancelled transit of March 1997 through the menu of the right-clicked cell (not the current
        ' one), then the per-type cell (any status) by double-click and by its menu.
        f.dgvTransitTypeStatut.CurrentCell = f.dgvTransitTypeStatut.Rows(RowOf(f.dgvTransitTypeStatut, 3, 1)).Cells(1)
        Ui.Answering(answer, Sub() RightClick(f.dgvTransitTypeStatut, RowOf(f.dgvTransitTypeStatut, 3, 6), 1, f.AfficherLesDossiersToolStripMenuItem))
        Ui.Answering(answer, Sub() DoubleClick(f.dgvTransitType, RowOf(f.dgvTransitType, 0, 9121), 2))
        Ui.Answering(answer, Sub() RightClick(f.dgvTransitType, RowOf(f.dgvTransitType, 0, 9121), 1, f.AfficherLesDossiersToolStripMenuItem))
        ' Transport: the status cell, then the per-type cell, each by double-click and by its menu.
        Ui.Answering(answer, Sub() DoubleClick(f.dgvTransportTypeStatut, RowOf(f.dgvTransportTypeStatut, 3, 6), 4))
        Ui.Answering(answer, Sub() RightClick(f.dgvTransportTypeStatut, RowOf(f.dgvTransportTypeStatut, 3, 1), 2, f.AfficherLesDossiersToolStripMenuItem1))
        Ui.Answering(answer, Sub() DoubleClick(f.dgvTransportType, RowOf(f.dgvTransportType, 0, 9122), 2))
        Ui.Answering(answer, Sub() RightClick(f.dgvTransportType, RowOf(f.dgvTransportType, 0, 9122), 1, f.AfficherLesDossiersToolStripMenuItem1))
        Assert.Equal({"Z12-T3", "Z12-T1,Z12-T2,Z12-T3", "Z12-T1,Z12-T2,Z12-T3", "Z12-R2", "Z12-R1", "Z12-R1,Z12-R2", "Z12-R1,Z12-R2"}, lists.ToArray())
        ' In a month without dossiers the four grids are empty, and their menu opens no list.
        f.cbMoisResume.SelectedValue = 8 : f.cbMoisResumeT.SelectedValue = 8
        For Each g In {f.dgvTransitTypeStatut, f.dgvTransitType, f.dgvTransportTypeStatut, f.dgvTransportType}
            Assert.Equal(0, g.RowCount)
            ' Each menu is opened near the grid's lower left and its first item clicked. The
            ' handler must see no list, so the count stays at 7.
            g.ContextMenuStrip.Show(g, New Drawing.Point(5, g.Height - 5))
            Ui.Answering(answer, Sub() g.ContextMenuStrip.Items(0).PerformClick())
        Next
        Assert.Equal(7, lists.Count)
    End Sub

    <Fact>
    Public Sub Parameters_are_saved_from_the_grid_or_from_frmParametreSys()
        ' A parameter of value 7 is added so the grid has a row of this test to edit.
        Ui.Sql("INSERT INTO Parametre_Sys (CodeParam, DescParam, ValeurParam, idTypeParam) VALUES ('Z12P', 'Paramètre Z12', '7', 2)")
        Dim f = Dashboard()
        Dim g = f.dgvIndParametres
        Dim row = RowOf(g, 1, "Z12P")
        Dim messages As New List(Of String)
        Dim ok = Sub(w As Form)
                     messages.Add(Ui.Message(w))
                     w.DialogResult = DialogResult.OK
                 End Sub
        ' Typed in the grid, saved by a double-click on the cell.
        g.CurrentCell = g.Rows(row).Cells(3)
        g.BeginEdit(True)
        g.EditingControl.Text = "12"
        ' Text typed into the editing control is committed to the cell when the current cell moves
        ' to column 2, before the double-click saves it.
        g.CurrentCell = g.Rows(row).Cells(2)
        ' The save shows a message, answered with OK by ok, which records its text.
        Ui.Answering(ok, Sub() DoubleClick(g, row, 3))
        Assert.Equal("12", Count("SELECT ValeurParam FROM Parametre_Sys WHERE CodeParam = 'Z12P'"))
        ' Through the context menu: the dialog opens on this row, code and description locked.
        g.CurrentCell = g.Rows(RowOf(g, 1, "Z12P")).Cells(0)
        Dim locked As Boolean
        Ui.Answering(Sub(w)
                         Dim p = TryCast(w, frmParametreSys)
                         If p Is Nothing Then
                             ' Message boxes, here the save confirmation, are answered by ok.
                             ok(w)
                             Return
                         End If
                         ' The dialog must come with code and description disabled and the code
                         ' showing Z12P.
                         locked = Not p.txtCode.Enabled AndAlso Not p.txtDescriptinon.Enabled AndAlso p.txtCode.Text = "Z12P"
                         p.txtValeur.Focus() ' typed in the box and saved without leaving it
                         p.txtValeur.Text = "15"
                         p.BindingNavigatorEnregistrer.PerformClick()
                         p.Close()
                     End Sub, Sub() f.ModifierLesParamètresToolStripMenuItem.PerformClick())
        Assert.True(locked)
        Assert.Equal("15", Count("SELECT ValeurParam FROM Parametre_Sys WHERE CodeParam = 'Z12P'"))
        ' The grid row shows the value saved from the dialog once it has closed.
        Assert.Equal("15", CStr(g.Rows(RowOf(g, 1, "Z12P")).Cells(3).Value))
        ' Two saves, one from the grid and one from the dialog, give one confirmation each.
        Assert.Equal({"Enregistrement fait avec succès", "Enregistrement fait avec succès"}, messages.ToArray())
    End Sub
End Class
