' The dashboard's lists (Transit, Transport, ConsManu, Facturation, Débours), the Compta
' tab with its totals and prints, and the cash journal. Rows of their own: year 2013, keys D13/1301.
Imports CytaTra.My
Imports System.Reflection

Public Class DashboardListsTests
    Inherits ProgramTest
    Implements IDisposable

    ''' <summary>
    ''' The dashboard under test: a fresh default instance built by the constructor once this test's
    ''' rows exist. Every test drives it, and Dispose closes it.
    ''' </summary>
    Private ReadOnly Dash As frmTableauGestion

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from the same rows.
    ''' Leftovers keyed D13-/F13- or with ids 1301 to 1309 are deleted first, so the inserts below
    ''' cannot collide with rows an earlier run left behind.
    ''' </summary>
    Public Sub New()
        For Each t In {"DossierTransit", "DossierTransport", "DossierConsManu", "Facture", "Dossier_Debours", "DossierTransit_Prestation", "DossierConsManu_Prestation"}
            ' Each of these tables keys its rows by NoDossier, so one LIKE pattern clears each of
            ' them.
            Ui.Sql("DELETE FROM " & t & " WHERE NoDossier LIKE 'D13-%'")
        Next
        Ui.Sql("DELETE FROM caTransaction WHERE idCaisse = 1301")
        Ui.Sql("DELETE FROM Facture_Detail WHERE IDFacture LIKE 'F13-%'")
        ' Each entry is "table|key column". Split on the bar, it gives the table to clear and the
        ' column whose 1301 to 1309 range is deleted.
        For Each t In {"TypeDossierTransit|idType", "TypeDossierTransport|idType", "TypeDossierConsManu|idType", "TypeFacture|idTypeFacture", "TypePieceCaisse|idTypePiece", "navires|idNav", "tblPrefecture|idPrefect", "Devise|IDDevise", "caCaisse|idCaisse"}
            Ui.Sql("DELETE FROM " & t.Split("|"c)(0) & " WHERE " & t.Split("|"c)(1) & " BETWEEN 1301 AND 1309")
        Next
        Ui.Sql("DELETE FROM Client WHERE idClient LIKE 'D13%'")
        Ui.Sql("INSERT INTO TypeDossierTransit (idType, codeType, libType) VALUES (1301, 'D13A', 'D13 Import'), (1302, 'D13B', 'D13 Export')")
        Ui.Sql("INSERT INTO TypeDossierTransport (idType, codeType, libType) VALUES (1301, 'D13T', 'D13 Route')")
        Ui.Sql("INSERT INTO TypeDossierConsManu (idType, libType) VALUES (1301, 'D13 Manut')")
        Ui.Sql("INSERT INTO TypeFacture (idTypeFacture, codeTypeFacture, libTypeFacture) VALUES (1301, 'D1', 'D13 Facture'), (1302, 'D2', 'D13 Avoir')")
        Ui.Sql("INSERT INTO TypePieceCaisse (idTypePiece, codeTypePiece, libTypePiece) VALUES (1301, 'D1', 'D13 Quittance'), (1302, 'D2', 'D13 Reçu')")
        Ui.Sql("INSERT INTO navires (idNav, LibNav) VALUES (1301, 'D13 Navire')")
        Ui.Sql("INSERT INTO tblPrefecture (idPrefect, libPrefect) VALUES (1301, 'D13 Conakry'), (1302, 'D13 Kindia')")
        Ui.Sql("INSERT INTO Devise (IDDevise, codeDevise, libDevise) VALUES (1301, 'D1U', 'D13 Dollar'), (1302, 'D1E', 'D13 Euro')")
        Ui.Sql("INSERT INTO caCaisse (idCaisse, LibCaisse, idDevise) VALUES (1301, 'Caisse D13', 1301)")
        Ui.Sql("INSERT INTO Client (idClient, libClient) VALUES ('D13CL1', 'Client D13 Un'), ('D13CL2', 'Client D13 Deux')")
        ' T1 and T2 are received in March 2013 with status 1 but have different types. T3 is
        ' received in April with status 6. The expected lists of the Transit and Compta tests
        ' follow from these types, statuses and dates.
        Ui.Sql("INSERT INTO DossierTransit (NoDossier, IdClient, idType, idStatutDossier, IdNavire, Devis, DateReceptionDoc) VALUES " &
               "('D13-T1', 'D13CL1', 1301, 1, 1301, 'Non', '2013-03-10'), ('D13-T2', 'D13CL2', 1302, 1, 1301, 'Non', '2013-03-12'), ('D13-T3', 'D13CL1', 1301, 6, 1301, 'Non', '2013-04-05')")
        ' P1 is March 2013 with status 1, P2 is May 2013 with status 6, and both are type 1301.
        Ui.Sql("INSERT INTO DossierTransport (NoDossier, IdClient, idTypeDossier, idStatutDossier, idDepart, idDestination, Devis, DateReceptionDoc) VALUES " &
               "('D13-P1', 'D13CL1', 1301, 1, 1301, 1302, 'Non', '2013-03-15'), ('D13-P2', 'D13CL2', 1301, 6, 1301, 1302, 'Non', '2013-05-02')")
        ' ConsManu dossiers are dated by dteSys: C1 in March with status 1, C2 in June with status
        ' 6.
        Ui.Sql("INSERT INTO DossierConsManu (NoDossier, IdClient, idType, idStatutDossier, IdNavire, Devis, dteSys) VALUES " &
               "('D13-C1', 'D13CL2', 1301, 1, 1301, 'Non', '2013-03-20'), ('D13-C2', 'D13CL2', 1301, 6, 1301, 'Non', '2013-06-01')")
        ' F13-1 is on T1 (type 1301, status 1, currency 1301, 1180 TTC). F13-2 is on T2 (type
        ' 1302, status 6, currency 1302, 500). F13-3 is on C1 and dated April (type 1301, status
        ' 6). The invoice lists, searches and per-currency sums below are traced from these.
        Ui.Sql("INSERT INTO Facture (IDFacture, NoDossier, idTypeFacture, DateFacture, IDClient, IDDevise, IDStatut, mntTotalHT, MntTVA, mntTotalTTC) VALUES " &
               "('F13-1', 'D13-T1', 1301, '2013-03-25', 'D13CL1', 1301, 1, 1000, 180, 1180), ('F13-2', 'D13-T2', 1302, '2013-03-28', 'D13CL2', 1302, 6, 500, 0, 500), " &
               "('F13-3', 'D13-C1', 1301, '2013-04-02', 'D13CL2', 1301, 6, 300, 0, 300)")
        ' F13-2 has two lines.
        Ui.Sql("INSERT INTO Facture_Detail (IDFacture, NoLigne, Designation, PrixUnitaire, Quantite, idUnite, Total) VALUES ('F13-2', 1, 'D13 Fret', 300, 1, 1, 300), ('F13-2', 2, 'D13 Manutention', 100, 2, 1, 200)")
        ' T1 has 500 to re-invoice and 200 not, T3 has 100 in April, and C1 has 50 with no payment
        ' date. A fifth row, dated today through @p0 on D13-X1, gives the Débours tab a figure for
        ' the current month. The paid disbursements of March 2013 sum to 500 + 200 = 700.
        Ui.Sql("INSERT INTO Dossier_Debours (idPiece, NoDossier, Date, mntDebours, Identifiant, aRefacturer, idTypePiece, dteCreation, dtePaiement) VALUES " &
               "(UUID(), 'D13-T1', '2013-03-11', 500, 1, 'Oui', 1301, '2013-03-11', '2013-03-11'), (UUID(), 'D13-T1', '2013-03-12', 200, 2, 'Non', 1302, '2013-03-12', '2013-03-12'), " &
               "(UUID(), 'D13-T3', '2013-04-06', 100, 3, 'Oui', 1301, '2013-04-06', '2013-04-06'), (UUID(), 'D13-C1', '2013-03-21', 50, 4, 'Non', 1301, '2013-03-21', NULL), " &
               "('00000000-0000-0000-0000-000000001301', 'D13-X1', @p0, 80, 5, 'Non', 1302, @p0, @p0)", Date.Today)
        ' Prestations of 1000 on T1 and 400 on C1 make the Compta prestation total 1000 + 400 =
        ' 1400.
        Ui.Sql("INSERT INTO DossierTransit_Prestation (NoDossier, NoSeq, idArticle, mntGNF) VALUES ('D13-T1', 1, 1, 1000)")
        Ui.Sql("INSERT INTO DossierConsManu_Prestation (NoDossier, NoSeq, idArticle, mntGNF) VALUES ('D13-C1', 1, 1, 400)")
        ' Two March rows are in currency 1301: a 700 receipt and a 250 expense. The third row is
        ' in currency 1302, which the journal test's currency filter leaves out.
        Ui.Sql("INSERT INTO caTransaction (idTransaction, idCaisse, dteJournal, TypeTransaction, op_Motif, op_Montant, idDevise) VALUES " &
               "(13001, 1301, '2013-03-05', 'Recette', 'D13 vente', 700, 1301), (13002, 1301, '2013-03-06', 'Dépense', 'D13 achat', 250, 1301), (13003, 1301, '2013-03-07', 'Recette', 'D13 euro', 99, 1302)")
        ' Setting a My.Forms default instance to Nothing disposes the previous form, so the next
        ' access builds a new dashboard that loads this test's rows.
        MyProject.Forms.frmTableauGestion = Nothing
        Dash = MyProject.Forms.frmTableauGestion
        Dash.Show()
        Ui.Pump()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The Débours test closes the dashboard itself through its Fermer button, and Close on a
        ' disposed form would throw, hence the check.
        If Not Dash.IsDisposed Then Dash.Close()
        ' Clearing the default instance keeps the next test from reusing this form.
        MyProject.Forms.frmTableauGestion = Nothing
    End Sub

    ' What frmAffFacture shows of F13-2.
    Private Const F13_2 = "F13-2|D13-T2 Client D13 Deux 28/03/2013 500,0000 D1E D13 Avoir"

    ' The dossier (or invoice) numbers of this test's rows that a grid shows, sorted.
    Private Shared Function Mine(grid As DataGridView, Optional column As String = "NoDossier") As String
        ' The column is found by its bound DataPropertyName, compared ignoring case, not by header
        ' or position. First throws when the grid has no such column.
        Dim col = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) String.Equals(c.DataPropertyName, column, StringComparison.OrdinalIgnoreCase))
        ' Only D13-/F13- values are kept, so other rows in the shared database do not change the
        ' result. Null cells are dropped, and an empty grid gives an empty string.
        Return String.Join(" ", grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(col.Index).Value)).
                           Where(Function(v) v IsNot Nothing AndAlso (v.StartsWith("D13-") OrElse v.StartsWith("F13-"))).OrderBy(Function(v) v))
    End Function

    ' Sets the filter checkboxes and combo values given as pairs (checkbox, value or Nothing).
    Private Shared Sub Filter(ParamArray pairs() As Object)
        ' Only checkboxes are touched: callers set the combos' SelectedValue beforehand. The
        ' second element of a pair only decides whether the box ends checked (any non-Nothing
        ' value) or not. Every box is cleared first, so each ends in the requested state whatever
        ' the previous call left.
        For i = 0 To pairs.Length - 1 Step 2
            Dim box = CType(pairs(i), CheckBox)
            box.Checked = False
        Next
        For i = 0 To pairs.Length - 1 Step 2
            ' With an odd number of arguments, pairs(i + 1) throws on the last box.
            If pairs(i + 1) Is Nothing Then Continue For
            CType(pairs(i), CheckBox).Checked = True
        Next
    End Sub

    ' A double-click on a grid cell, as the user does it: the cell becomes current, the grid raises CellDoubleClick.
    Private Shared Sub DoubleClick(grid As DataGridView, row As Integer, col As Integer)
        ' The current cell is set first, as the user's first click would set it, so a handler that
        ' reads the current row sees the clicked one.
        grid.CurrentCell = grid.Rows(row).Cells(col)
        ' OnCellDoubleClick is protected, so it is reached through reflection. It raises
        ' CellDoubleClick with the given column and row.
        grid.GetType().GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(grid, {New DataGridViewCellEventArgs(col, row)})
    End Sub

    ''' <summary>
    ''' Gives the named table of a filled data set as DataRow items for LINQ. A missing table name
    ''' gives Nothing from Tables, and the call fails.
    ''' </summary>
    Private Shared Function Rows(data As DataSet, table As String) As IEnumerable(Of DataRow)
        Return data.Tables(table).Rows.Cast(Of DataRow)()
    End Function

    ''' <summary>
    ''' Returns the index of the first row holding a string cell equal to value after trimming;
    ''' non-string cells compare as empty text. First throws when nothing matches, so a missing row
    ''' fails the test right here.
    ''' </summary>
    Private Shared Function RowOf(grid As DataGridView, value As String) As Integer
        Return grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) Equals(CStr(If(TypeOf c.Value Is String, c.Value, "")).Trim(), value))).Index
    End Function

    ' Runs the action and returns what the window it opens shows, read before that window closes.
    Private Shared Function Opened(Of T)(read As Func(Of Form, T), action As Action) As T
        ' Stays at T's default when the handler is never called, that is when the action opens no
        ' window.
        Dim seen As T = Nothing
        Ui.Answering(Sub(f)
                         seen = read(f)
                         ' Closing the window after reading it ends a ShowDialog call if the
                         ' window was opened that way, so the action that opened it can finish.
                         f.Close()
                     End Sub, action)
        Return seen
    End Function

    ' What frmAffFacture shows: the invoice number, then each row of its grid as displayed.
    Private Shared Function Invoice(f As Form) As String
        Dim a = CType(f, frmAffFacture)
        ' FormattedValue gives cells as displayed, so F13_2 holds the grid's formats: the date as
        ' 28/03/2013 and the amount as 500,0000. F13-2's two detail lines show up as this single
        ' row.
        Return a.txtNoFacture.Text & "|" & String.Join("|", a.DataGridView1.Rows.Cast(Of DataGridViewRow)().
            Select(Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.FormattedValue))))
    End Function

    ' What the report viewer of frmImpression holds: path, data set name, rows and parameters (the
    ' parameter box's lines after the report's title).
    Private Shared Function Report(f As Form) As String
        Dim viewer = CType(f, frmImpression).ReportViewer1
        ' Single requires exactly one data source on the local report. The row count of its table
        ' is what the print tests compare.
        Dim ds = viewer.LocalReport.DataSources.Single()
        ' The path is returned as the viewer holds it, and callers turn backslashes into slashes.
        ' The report's title line is skipped so only the parameter lines remain.
        Return viewer.LocalReport.ReportPath & "|" & ds.Name & "|" & CType(ds.Value, DataTable).Rows.Count & "|" &
               String.Join(";", CType(viewer.Controls.Find("txtParameters", True).Single(), TextBox).Lines.Skip(1))
    End Function

    <Fact>
    Public Sub Transit_tab_lists_dossiers_by_type_status_year_and_month()
        Dash.cbTransitType.SelectedValue = 1301
        Dash.cbTransitStatut.SelectedValue = 1
        Dash.cbTransitAnnee.SelectedValue = 2013
        Dash.cbTransitMois.SelectedValue = 3
        ' With type 1301, year 2013 and March, only T1 matches, since T3 is April.
        Filter(Dash.FiltreTransitType, 1, Dash.FiltreTransitStatut, Nothing, Dash.FiltreTransitAnnee, 1, Dash.FiltreTransitMois, 1)
        Assert.Equal("D13-T1", Mine(Dash.dgvDossiersTransit))
        ' Status 1 and 2013 give T1 and T2; T3 has status 6.
        Filter(Dash.FiltreTransitType, Nothing, Dash.FiltreTransitStatut, 1, Dash.FiltreTransitAnnee, 1, Dash.FiltreTransitMois, Nothing)
        Assert.Equal("D13-T1 D13-T2", Mine(Dash.dgvDossiersTransit))
        ' Type alone keeps both type-1301 dossiers, T1 and T3, whatever their month or status.
        Filter(Dash.FiltreTransitType, 1, Dash.FiltreTransitStatut, Nothing, Dash.FiltreTransitAnnee, Nothing, Dash.FiltreTransitMois, Nothing)
        Assert.Equal("D13-T1 D13-T3", Mine(Dash.dgvDossiersTransit))
    End Sub

    <Fact>
    Public Sub Transport_tab_lists_dossiers_by_type_status_year_and_month()
        Dash.cbTransportType.SelectedValue = 1301
        Dash.cbTransportStatut.SelectedValue = 6
        Dash.cbTransportAnnee.SelectedValue = 2013
        Dash.cbTransportMois.SelectedValue = 5
        ' All four filters (type 1301, status 6, 2013, May) match only P2. Dropping status and
        ' month brings back P1.
        Filter(Dash.FiltreTransportType, 1, Dash.FiltreTransportStatut, 1, Dash.FiltreTransportAnnee, 1, Dash.FiltreTransportMois, 1)
        Assert.Equal("D13-P2", Mine(Dash.dgvDossiersTransport))
        Filter(Dash.FiltreTransportType, 1, Dash.FiltreTransportStatut, Nothing, Dash.FiltreTransportAnnee, 1, Dash.FiltreTransportMois, Nothing)
        Assert.Equal("D13-P1 D13-P2", Mine(Dash.dgvDossiersTransport))
    End Sub

    <Fact>
    Public Sub ConsManu_tab_lists_dossiers_by_type_status_year_and_month()
        Dash.cbCMType.SelectedValue = 1301
        Dash.cbCMStatut.SelectedValue = 1
        ' Year and month are off: type 1301 with status 1 gives C1, since C2 has status 6.
        Filter(Dash.FiltreCMType, 1, Dash.FiltreCMStatut, 1, Dash.FiltreCMAnnee, Nothing, Dash.FiltreCMMois, Nothing)
        Assert.Equal("D13-C1", Mine(Dash.dgvDossiersConsManu))
        Dash.cbCMMois.SelectedValue = 6
        ' Type and June, with no year, give C2.
        Filter(Dash.FiltreCMType, 1, Dash.FiltreCMStatut, Nothing, Dash.FiltreCMAnnee, Nothing, Dash.FiltreCMMois, 1)
        Assert.Equal("D13-C2", Mine(Dash.dgvDossiersConsManu))
    End Sub

    <Fact>
    Public Sub Facturation_tab_lists_invoices_and_a_double_click_opens_one()
        Dash.tcTBG.SelectedTab = Dash.tpFacturation
        Dash.cbFactType.SelectedValue = 1301
        Dash.cbFactStatut.SelectedValue = 6
        Dash.cbFactAnnee.SelectedValue = 2013
        Dash.cbFactMois.SelectedValue = 4
        ' Type 1301, status 6 and April 2013 match only F13-3, which the grid lists by its dossier
        ' D13-C1.
        Filter(Dash.FiltreFactType, 1, Dash.FiltreFactStatut, 1, Dash.FiltreFactAnnee, 1, Dash.FiltreFactMois, 1)
        Assert.Equal("D13-C1", Mine(Dash.dgvFactures))
        ' With only the year on, all three 2013 invoices appear, shown by their dossiers.
        Filter(Dash.FiltreFactType, Nothing, Dash.FiltreFactStatut, Nothing, Dash.FiltreFactAnnee, 1, Dash.FiltreFactMois, Nothing)
        Assert.Equal("D13-C1 D13-T1 D13-T2", Mine(Dash.dgvFactures))
        ' Column 0 of the row whose dossier is D13-T2 is double-clicked, and the window that opens
        ' must show F13-2.
        Dim shown = Opened(AddressOf Invoice, Sub() DoubleClick(Dash.dgvFactures, RowOf(Dash.dgvFactures, "D13-T2"), 0))
        Assert.Equal(F13_2, shown)
    End Sub

    <Fact>
    Public Sub Debours_tab_sums_by_type_year_month_and_opens_the_list()
        ' It opens on this year and month, with today's disbursement (whose id puts this year first
        ' in the list of years).
        Assert.Equal(CStr(Date.Today.Year), Dash.cbOpCaisseAnnee.Text)
        ' The disbursement dated today is of type 1302, labelled "D13 Reçu". Its row shows 80 in
        ' column 4, formatted N2 in the current culture.
        Assert.Equal(80D.ToString("N2"), CStr(Dash.dgvDebours.Rows(RowOf(Dash.dgvDebours, "D13 Reçu")).Cells(4).FormattedValue))
        Assert.NotEqual("Total: (0)", Dash.lblMntDebours.Text)
        Dash.cbOpCaisseType.SelectedValue = 1301
        Dash.cbOpCaisseAnnee.SelectedValue = 2013
        Dash.cbOpCaisseMois.SelectedValue = 3
        ' Type 1301 in March 2013: of T1's 500 and C1's 50, only the paid 500 is summed, so
        ' Piece_Caisse holds one row: 1301, 2013, 3, 500.
        Filter(Dash.FiltreOpCaisseType, 1, Dash.FiltreOpCaisseAnnee, 1, Dash.FiltreOpCaisseMois, 1)
        Dim lines = Rows(Dash.DbfentelinDataSet, "Piece_Caisse").ToList()
        Assert.Equal("1301 2013 3 500", String.Join(" | ", lines.Select(Function(r) $"{r("idTypePiece")} {r("Annee")} {r("Mois")} {CDec(r("Montant")):0}")))
        Assert.Equal("Total: (500)", Dash.lblMntDebours.Text)
        ' The unpaid disbursement of D13-C1 (no dtePaiement) is not in the sum.
        Filter(Dash.FiltreOpCaisseType, Nothing, Dash.FiltreOpCaisseAnnee, 1, Dash.FiltreOpCaisseMois, 1)
        ' Without the type, T1's 500 + 200 = 700, still without C1's unpaid 50.
        Assert.Equal("Total: (700)", Dash.lblMntDebours.Text)
        ' Double-clicking column 1 of the "D13 Reçu" row (type 1302, March 2013) opens
        ' frmLstDebours, which lists T1's 200. The cell also leaves type, year and month in
        ' GlobalVars, checked next.
        Dim listed = Opened(Function(f) String.Join(" ", Rows(CType(f, frmLstDebours).DbfentelinDataSet, "Vue_lstDossier_Debours").Select(Function(r) $"{r("NoDossier")}:{CDec(r("mntDebours")):0}")),
                            Sub() DoubleClick(Dash.dgvDebours, RowOf(Dash.dgvDebours, "D13 Reçu"), 1))
        Assert.Equal("D13-T1:200", listed)
        Assert.Equal(New Object() {1302, 2013, 3}, New Object() {GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreAnnee, GlobalVars.vpFiltreMois})
        ' Fermer hides or closes the dashboard, which Visible then confirms.
        Dash.BindingNavigatorFermer.PerformClick()
        Ui.Pump()
        Assert.False(Dash.Visible)
    End Sub

    ' Opens the Compta tab (its lists start on "Non sélectionné") and chooses a period and a client.
    Private Sub Compta(debut As Date, fin As Date, client As String)
        Dash.tcTBG.SelectedTab = Dash.tpCompta
        Ui.Pump()
        ' cbTypeDossier's value is a label rather than an id like the others, which is why the
        ' tests select activities by text such as "D13 Import".
        Assert.Equal({"0", "Non sélectionné", "0", "0", "0"}, {Dash.cbClient, Dash.cbTypeDossier, Dash.cbStatutDossier, Dash.cbTypeFacture, Dash.cbStatutFacture}.Select(Function(c) CStr(c.SelectedValue).Trim()))
        Dash.dteDebut.Value = debut
        Dash.dteFin.Value = fin
        ' Client "0" gives both clients' dossiers in the first Compta test, so it applies no
        ' client filter.
        Dash.cbClient.SelectedValue = client
    End Sub

    <Fact>
    Public Sub Compta_lists_dossiers_and_invoices_with_their_totals()
        Compta(#3/1/2013#, #3/31/2013#, "0")
        Dash.btnAfficher.PerformClick()
        ' March 2013 with every client: the dossiers dated in March (C1, P1, T1, T2) and the
        ' invoices dated March (F13-1, F13-2). The April, May and June rows stay out.
        Assert.Equal("D13-C1 D13-P1 D13-T1 D13-T2", Mine(Dash.dgvComptaDossiers))
        Assert.Equal("F13-1 F13-2", Mine(Dash.dgvComptaFactures, "idFacture"))
        ' Only digits are compared, so group separators do not matter. Traced: to re-invoice 500
        ' (T1); not re-invoiced 200 + 50 = 250, C1's unpaid 50 counting here; débours 750;
        ' prestations 1400; gross margin 1400 − 250 = 1150; two clients.
        Assert.Equal({"500", "250", "750", "1 400", "1 150", "2"}.Select(Function(s) s.Replace(" ", "")),
                     {Dash.txtMntArefacturer, Dash.txtMntNonfacturables, Dash.txtMntDebours, Dash.txtMntPrestation, Dash.txtMntMargeBrute, Dash.txtNbClients}.Select(Function(t) New String(t.Text.Where(AddressOf Char.IsDigit).ToArray())))
        ' Per-currency TTC sums, limited to this test's currencies: F13-1 gives D1U 1180, F13-2
        ' gives D1E 500.
        Dim amounts = Rows(Dash.DbfentelinDataSet, "vue_MatriceMntFacture").Where(Function(r) CStr(r("codeDevise")).StartsWith("D1")).
            Select(Function(r) $"{r("codeDevise")}={CDec(r("MntTTC")):0}").OrderBy(Function(s) s)
        Assert.Equal("D1E=500 D1U=1180", String.Join(" ", amounts))
    End Sub

    <Fact>
    Public Sub Compta_filters_on_the_current_dossier_and_searches_dossiers_and_invoices()
        Compta(#3/1/2013#, #3/31/2013#, "D13CL1")
        Dash.btnAfficher.PerformClick()
        ' Client D13CL1 in March leaves P1 and T1.
        Assert.Equal("D13-P1 D13-T1", Mine(Dash.dgvComptaDossiers))
        Dash.dgvComptaDossiers.CurrentCell = Dash.dgvComptaDossiers.Rows(RowOf(Dash.dgvComptaDossiers, "D13-T1")).Cells(2)
        ' With a T1 cell current, filtering by dossier narrows the list to T1 and the not
        ' re-invoiced total to T1's 200.
        Dash.BindingNavigatorFiltrerDossier.PerformClick()
        Assert.Equal("D13-T1", Mine(Dash.dgvComptaDossiers))
        Assert.Equal("200", Dash.txtMntNonfacturables.Text)
        ' Filtering invoices by the current dossier leaves T1's invoice, F13-1.
        Dash.BindingNavigatorFiltrerFacture.PerformClick()
        Assert.Equal("F13-1", Mine(Dash.dgvComptaFactures, "idFacture"))
        Dash.BindingNavigatorRechDos.Text = "D13-C1"
        ' The assert checks the search box's width of 90 along with the text typed into it.
        Assert.Equal("90 D13-C1", Dash.BindingNavigatorRechDos.Width & " " & Dash.BindingNavigatorRechDos.Text)
        ' The dossier search finds C1 and its invoice F13-3, though C1 belongs to D13CL2 and F13-3
        ' is dated April, so the search ignores the client and period chosen.
        Dash.BindingNavigatorBtnRechDos.PerformClick()
        Assert.Equal("D13-C1", Mine(Dash.dgvComptaDossiers))
        Assert.Equal("F13-3", Mine(Dash.dgvComptaFactures, "idFacture"))
        Dash.BindingNavigatorRechFact.Text = "F13-2"
        Assert.Equal("90 F13-2", Dash.BindingNavigatorRechFact.Width & " " & Dash.BindingNavigatorRechFact.Text)
        ' The invoice search likewise shows F13-2 together with its dossier T2, of the other
        ' client.
        Dash.BindingNavigatorBtnRechFact.PerformClick()
        Assert.Equal("F13-2", Mine(Dash.dgvComptaFactures, "idFacture"))
        Assert.Equal("D13-T2", Mine(Dash.dgvComptaDossiers))
        ' F13-2 is now the only invoice row, so row 0 is the one opened.
        Dim shown = Opened(AddressOf Invoice, Sub() DoubleClick(Dash.dgvComptaFactures, 0, 0))
        Assert.Equal(F13_2, shown)
    End Sub

    ' The two-line invoice opens from its dossier's invoice list (frmFactures, opened by
    ' the transit dossiers' Facture menu) as one row: number, client, date, amount and currency.
    <Fact>
    Public Sub A_two_line_invoice_opens_from_its_dossier_s_invoice_list()
        ' The list is filtered on vpFiltreNoDossier, set before the form is built. T2 has the one
        ' invoice F13-2.
        GlobalVars.vpFiltreNoDossier = "D13-T2"
        ' A new instance is built so that it reads that value when it loads.
        MyProject.Forms.frmFactures = Nothing
        Dim l = MyProject.Forms.frmFactures
        l.Show()
        l.dgvFactures.CurrentCell = l.dgvFactures.Rows(0).Cells(1)
        ' A content click in column 1 of row 0, raised through the protected OnCellContentClick,
        ' opens the invoice.
        Dim shown = Opened(AddressOf Invoice, Sub() GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).
                               Invoke(l.dgvFactures, {New DataGridViewCellEventArgs(1, 0)}))
        ' The list itself is not answered by Opened, so it is closed here.
        l.Close()
        Assert.Equal(F13_2, shown)
    End Sub

    ' The rules of the totals: débours and prestations follow the dossier filters (activity by its
    ' label, status), the invoices follow the invoice type and status, and a chosen client counts one.
    <Fact>
    Public Sub Compta_totals_follow_the_activity_status_and_invoice_filters()
        Compta(#3/1/2013#, #4/30/2013#, "0")
        Dash.cbTypeDossier.SelectedValue = "D13 Import"
        Dash.cbStatutDossier.SelectedValue = 1
        Dash.cbTypeFacture.SelectedValue = 1301
        Dash.cbStatutFacture.SelectedValue = 6
        ' March to April, activity "D13 Import" by its label, dossier status 1, invoice type 1301
        ' with status 6.
        Dash.btnAfficher.PerformClick()
        Assert.Equal("D13-T1", Mine(Dash.dgvComptaDossiers))
        ' Dossiers: only T1, since T2 is the export type and T3 has status 6. Invoices follow only
        ' their own filters, so F13-3 appears though its dossier C1 is not listed.
        Assert.Equal("F13-3", Mine(Dash.dgvComptaFactures, "idFacture"))
        ' T1's figures: 500 to re-invoice, 200 not, 1000 of prestations, margin 1000 − 200 = 800,
        ' and one client.
        Assert.Equal({"500", "200", "1000", "800", "1"}, {Dash.txtMntArefacturer, Dash.txtMntNonfacturables, Dash.txtMntPrestation, Dash.txtMntMargeBrute, Dash.txtNbClients}.Select(Function(t) New String(t.Text.Where(AddressOf Char.IsDigit).ToArray())))
        Dash.cbClient.SelectedValue = "D13CL1"
        Dash.cbTypeDossier.SelectedValue = "Non sélectionné"
        Dash.cbStatutDossier.SelectedValue = 6
        ' D13CL1 with status 6 and any activity gives T3. Its single 100 disbursement is to be
        ' re-invoiced, so débours and re-invoiced are both exactly 100.
        Dash.btnAfficher.PerformClick()
        Assert.Equal("D13-T3", Mine(Dash.dgvComptaDossiers))
        Assert.Equal({"100", "100", "1"}, {Dash.txtMntDebours, Dash.txtMntArefacturer, Dash.txtNbClients}.Select(Function(t) t.Text))
    End Sub

    <Fact>
    Public Sub Compta_prints_the_dossier_and_invoice_lists()
        Compta(#3/1/2013#, #4/30/2013#, "D13CL1")
        Dash.cbStatutDossier.SelectedValue = 6
        ' D13CL1 with status 6 over March to April leaves T3, so the report gets one row and the
        ' period as parameters, dates written day first.
        Dim printed = Opened(AddressOf Report, Sub() Dash.BindingNavigatorImpDossiers.PerformClick())
        Assert.Equal("Reports/rpt_Compta_lstDossiers.rdlc|dbFentelinDataSet|1|dteDebut = 01/03/2013;dteFin = 30/04/2013", printed.Replace("\", "/"))
        Dash.cbTypeFacture.SelectedValue = 1301
        ' With invoice type 1301, D13CL1's only invoice in the period is F13-1; only the start of
        ' the result is checked.
        printed = Opened(AddressOf Report, Sub() Dash.BindingNavigatorImpFactures.PerformClick())
        Assert.StartsWith("Reports/rpt_Compta_lstFactures.rdlc|dbFentelinDataSet|1|", printed.Replace("\", "/"))
    End Sub

    <Fact>
    Public Sub Journal_de_caisse_shows_and_prints_a_period_cash_box_and_currency()
        Dash.tcTBG.SelectedTab = Dash.tpJrnCaisse
        Dash.dteDebutJrn.Value = #3/1/2013#
        Dash.dteFinJrn.Value = #3/31/2013#
        Dash.cbCaisseJrn.SelectedValue = 1301
        Dash.cbDeviseJrn.SelectedValue = 1301
        ' March 2013, cash box 1301, currency 1301: receipt 13001 and expense 13002. Row 13003 is
        ' in currency 1302 and stays out. Each row carries its amount in Recette or Depense and 0
        ' in the other.
        Dash.btnAfficherJrn.PerformClick()
        Dim lines = Rows(Dash.DbfentelinDataSet, "caVue_CaisseJournalTrans")
        Assert.Equal("13001:700:0 13002:0:250", String.Join(" ", lines.Select(Function(r) $"{r("idTransaction")}:{CDec(r("Recette")):0}:{CDec(r("Depense")):0}")))
        ' The print carries the same two rows, with the cash box and currency named by their
        ' labels.
        Dim printed = Opened(AddressOf Report, Sub() Dash.tsbtnImpJrn.PerformClick())
        Assert.Equal("Reports/rpt_Compta_JournalCaisse.rdlc|dbFentelinDataSet|2|dteDebut = 01/03/2013;dteFin = 31/03/2013;Caisse = Caisse D13;Devise = D13 Dollar", printed.Replace("\", "/"))
    End Sub
End Class
