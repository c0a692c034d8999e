' Loads the management dashboard's data and keeps its filtered views in step with the filters the
' user picks. On load it fills the lookup and report tables of the typed datasets, reads two alert
' delays from system parameters, fills four alert grids and writes their row counts into labels.
' It then sets the year, month, date-range and cash filters to the current period. The cash-piece
' grid and the transit summary are each refilled by one routine that turns the checked filter
' boxes into a single adapter query; the cash-piece combos and boxes call theirs on every change.
' The cash-piece total is summed from the grid after each refill.
Imports System.Data.SqlClient


Partial Public Class frmTableauGestion
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Lookup tables are filled before any combo's SelectedValue is set further down, because a
    ''' combo only selects a value already in its list. The wait cursor covers the many round trips
    ''' and is reset at the end.
    ''' </summary>
    Private Sub frmTableauGestion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DeviseTableAdapter.Fill(Me.DbfentelinDataSet.Devise)
        Me.CaCaisseTableAdapter.Fill(Me.DbfentelinDataSet.caCaisse)
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Me.VueDossierTransportTableAdapter.Fill(Me.DbfentelinDataSet1.vueDossierTransport)

        Me.StatutDossierTransportTableAdapter.Fill(Me.DbfentelinDataSet.StatutDossierTransport)
        Me.TypeDossierConsManuTableAdapter.Fill(Me.DbfentelinDataSet.TypeDossierConsManu)
        Me.VueDossierConsManuTableAdapter.Fill(Me.DbfentelinDataSet.vueDossierConsManu)
        Me.Vue_FactureTableAdapter.Fill(Me.DbfentelinDataSet.Vue_Facture)



        Me.VueDossierTransitTableAdapter.Fill(Me.DbfentelinDataSet.vueDossierTransit)
        Me.DossierConsManuTableAdapter.Fill(Me.DbfentelinDataSet.DossierConsManu)
        ' Loads parameters of type 2 into the dataset; the two delays below are read through
        ' GolbalsProcs.ValParam by their keys.
        Me.Parametre_sysTableAdapter.FillByType(Me.DbfentelinDataSet.Parametre_sys, 2)

        ' The delay is used twice: as the argument of the alert query and in the label text, so
        ' the label always states the delay the grid was filled with.
        vpDelaiDTET = GolbalsProcs.ValParam("DETAC")

        Me.AlerteDosTransitStatutTableAdapter.Fill(Me.DbfentelinDataSet.AlerteDosTransitStatut, vpDelaiDTET)
        ' The count comes from the grid right after the fill, so the label is only correct if the
        ' grid is showing the freshly filled rows at this point.
        libDTET.Text = CStr(Me.dgvDTET.RowCount) & " dossiers transit en traitement " & vpDelaiDTET & " jours après la création."

        vpDelaiDTNF = GolbalsProcs.ValParam("DNFAC")

        Me.AlerteDosTransitNonFacturesTableAdapter.Fill(Me.DbfentelinDataSet.AlerteDosTransitNonFactures, vpDelaiDTNF)
        libDTNF.Text = CStr(Me.dgvDTNF.RowCount) & " dossiers transit non facturés " & vpDelaiDTNF & " jours après la création."


        ' Transport alerts reuse the transit delays: unbilled transport uses the unbilled-transit
        ' delay, and in-progress transport uses the in-progress transit delay.
        vpDelaiDTpNF = vpDelaiDTNF
        Me.AlerteDosTransportNonFacturesTableAdapter.Fill(Me.DbfentelinDataSet2.AlerteDosTransportNonFactures, vpDelaiDTpNF)
        libDTpNF.Text = CStr(Me.dgvDTpNF.RowCount) & " dossiers transport non facturés " & vpDelaiDTNF & " jours après la création."

        vpDelaiDTpET = vpDelaiDTET
        Me.AlerteDosTransportStatutTableAdapter.Fill(Me.DbfentelinDataSet.AlerteDosTransportStatut, vpDelaiDTpET)
        libDTpET.Text = CStr(Me.dgvDTpET.RowCount) & " dossiers transport en traitement " & vpDelaiDTpET & " jours après la création."


        Me.StatutDossierTransitTableAdapter.Fill(Me.DbfentelinDataSet.StatutDossierTransit)


        Me.Vue_DossierTransport_AnneesTableAdapter.Fill(Me.DbfentelinDataSet.vue_DossierTransport_Annees)
        Me.DossierTransport_StatutTableAdapter.Fill(Me.DbfentelinDataSet.DossierTransport_Statut)
        Me.FactureTableAdapter.Fill(Me.DbfentelinDataSet.Facture)
        Me.Vue_lstDossierTransit_FactureTableAdapter.Fill(Me.DbfentelinDataSet.Vue_lstDossierTransit_Facture)
        Me.TypeDossierTransportTableAdapter.Fill(Me.DbfentelinDataSet.TypeDossierTransport)
        Me.TblMoisTableAdapter.Fill(Me.DbfentelinDataSet.tblMois)
        Me.TypePieceCaisseTableAdapter.Fill(Me.DbfentelinDataSet.TypePieceCaisse)

        Me.Dossier_Debours_AnneesTableAdapter.Fill(Me.DbfentelinDataSet.Dossier_Debours_Annees)
        Me.Piece_CaisseTableAdapter.Fill(Me.DbfentelinDataSet.Piece_Caisse)
        Me.FactTransportTypeTableAdapter.Fill(Me.DbfentelinDataSet.FactTransportType)
        Me.FactTransitTypeTableAdapter.Fill(Me.DbfentelinDataSet.FactTransitType)
        Me.Matrice_Dossier_TransitTableAdapter.Fill(Me.DbfentelinDataSet.Matrice_Dossier_Transit)
        Me.MatriceDossierTransitParTypeTableAdapter.Fill(Me.DbfentelinDataSet.MatriceDossierTransitParType)
        Me.MatriceDossierTransportParTypeTableAdapter.Fill(Me.DbfentelinDataSet.MatriceDossierTransportParType)
        Me.Vue_matrice_dossier_transportTableAdapter.Fill(Me.DbfentelinDataSet.vue_matrice_dossier_transport)


        Me.Vue_DossierTransit_AnneesTableAdapter.Fill(Me.DbfentelinDataSet.vue_DossierTransit_Annees)
        Me.TypeDossierTransitTableAdapter.Fill(Me.DbfentelinDataSet.TypeDossierTransit)
        Me.Vue_Dossier_StatutTableAdapter.Fill(Me.DbfentelinDataSet.vue_Dossier_Statut)


        ' Runs with whatever type and year the transit combos hold at this moment, before the year
        ' is set to the current one further down.
        Me.Vue_Dossier_StatutTableAdapter.FillByTypeAn(Me.DbfentelinDataSet.vue_Dossier_Statut, cbTransitType.SelectedValue, cbTransitAnnee.SelectedValue)


        ' Setting a combo's value or a box's state raises its handler when the value actually
        ' changes. The filter routines can therefore run while the form is still loading, so the
        ' tables they refill must already be filled above.
        Me.cbAnneeResume.SelectedValue = Date.Now.Year
        Me.FiltreAnneeResume.Checked = True
        Me.cbMoisResume.SelectedValue = Date.Now.Month
        Me.FiltreMoisResume.Checked = True

        Me.cbTransitAnnee.SelectedValue = Date.Now.Year
        ' The Débours year shares its list with the Résumé years. Windows shows it on the list's
        ' current row, the year set above; Mono leaves it unselected once the list is filled.
        Me.cbOpCaisseAnnee.SelectedIndex = Me.DossierDeboursAnneesBindingSource.Position
        Me.FiltreOpCaisseAnnee.Checked = True
        Me.cbOpCaisseMois.SelectedValue = Date.Now.Month
        Me.FiltreOpCaisseMois.Checked = True


        Me.cbAnneeResumeT.SelectedValue = Date.Now.Year
        Me.FiltreAnneeResumeT.Checked = True
        Me.cbMoisResumeT.SelectedValue = Date.Now.Month
        Me.FiltreMoisResumeT.Checked = True

        ' DateAdd clamps the day: day 31 minus one month becomes the last day of a shorter
        ' previous month, so the range covers one month back from today.
        Me.dteDebut.Value = DateAdd(DateInterval.Month, -1, Today.Date)
        Me.dteFin.Value = Today.Date
        ' Mono lays out a toolbar's text box at the width of its text, none while it is empty: the
        ' search boxes keep the width they are drawn with.
        Me.BindingNavigatorRechDos.TextBox.MinimumSize = New Size(90, 0)
        Me.BindingNavigatorRechFact.TextBox.MinimumSize = New Size(90, 0)

        Me.dteDebutJrn.Value = DateAdd(DateInterval.Month, -1, Today.Date)
        Me.dteFinJrn.Value = Today.Date

        ' Cash 1 and currency 234 are matched against the combos' values. If the filled lists hold
        ' no such value, nothing is selected.
        Me.cbCaisseJrn.SelectedValue = 1
        Me.cbDeviseJrn.SelectedValue = 234

        ' Matches the year-and-month case of AppliquerFiltreTransit, since the Résumé year and
        ' month boxes were just checked with the current year and month.
        AfficherIndicateurs(DateTime.Now.Year, DateTime.Now.Month, 0, 0)

        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    Private Sub BindingNavigatorFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorFermer.Click
        Me.Close()
    End Sub

    Private Sub cbTransitAnnee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTransitAnnee.SelectedIndexChanged
        AppliquerFiltreDosTransit()
    End Sub

    Private Sub cbTransitType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTransitType.SelectedIndexChanged
        AppliquerFiltreDosTransit()
    End Sub

    Private Sub cbOpCaisseType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbOpCaisseType.SelectedIndexChanged
        AppliquerFiltre()
    End Sub

    Private Sub cbOpCaisseMois_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbOpCaisseMois.SelectedIndexChanged
        AppliquerFiltre()
    End Sub

    Private Sub cbOpCaisseAnnee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbOpCaisseAnnee.SelectedIndexChanged
        AppliquerFiltre()
    End Sub

    Private Sub FiltreOpCaisseType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreOpCaisseType.CheckedChanged
        AppliquerFiltre()
    End Sub

    ''' <summary>
    ''' Eight branches cover every on/off combination of the type, year and month boxes, and each
    ''' calls its own Piece_Caisse query. For example, type off with year and month on runs
    ''' FillByDate. Argument order differs between queries: FillByTypeDate takes year, month, type;
    ''' FillByTypeAnnee takes year, type; FillByTypeMois takes type, month.
    ''' </summary>
    Private Sub AppliquerFiltre()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        If FiltreOpCaisseType.Checked = True And FiltreOpCaisseAnnee.Checked = True And FiltreOpCaisseMois.Checked = True Then
            Me.Piece_CaisseTableAdapter.FillByTypeDate(Me.DbfentelinDataSet.Piece_Caisse, cbOpCaisseAnnee.SelectedValue, cbOpCaisseMois.SelectedValue, cbOpCaisseType.SelectedValue)
        ElseIf FiltreOpCaisseType.Checked = True And FiltreOpCaisseAnnee.Checked = True Then
            Me.Piece_CaisseTableAdapter.FillByTypeAnnee(Me.DbfentelinDataSet.Piece_Caisse, cbOpCaisseAnnee.SelectedValue, cbOpCaisseType.SelectedValue)
        ElseIf FiltreOpCaisseType.Checked = True And FiltreOpCaisseMois.Checked = True Then
            Me.Piece_CaisseTableAdapter.FillByTypeMois(Me.DbfentelinDataSet.Piece_Caisse, cbOpCaisseType.SelectedValue, cbOpCaisseMois.SelectedValue)
        ElseIf FiltreOpCaisseType.Checked = True Then
            Me.Piece_CaisseTableAdapter.FillByTypePiece(Me.DbfentelinDataSet.Piece_Caisse, cbOpCaisseType.SelectedValue)
        ElseIf FiltreOpCaisseAnnee.Checked = True And FiltreOpCaisseMois.Checked = True Then
            Me.Piece_CaisseTableAdapter.FillByDate(Me.DbfentelinDataSet.Piece_Caisse, cbOpCaisseAnnee.SelectedValue, cbOpCaisseMois.SelectedValue)
        ElseIf FiltreOpCaisseAnnee.Checked = True Then
            Me.Piece_CaisseTableAdapter.FillByAnnee(Me.DbfentelinDataSet.Piece_Caisse, cbOpCaisseAnnee.SelectedValue)
        ElseIf FiltreOpCaisseMois.Checked = True Then
            Me.Piece_CaisseTableAdapter.FillByMois(Me.DbfentelinDataSet.Piece_Caisse, cbOpCaisseMois.SelectedValue)
        Else
            Piece_CaisseTableAdapter.Fill(Me.DbfentelinDataSet.Piece_Caisse)
        End If


        ' The total is summed from the grid, not the table, so it follows the fill just made only
        ' if the grid is showing the refilled table.
        lblMntDebours.Text = "Total: (" & mntTotalDebours() & ")"
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    Private Sub FiltreOpCaisseAnnee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreOpCaisseAnnee.CheckedChanged
        AppliquerFiltre()
    End Sub

    Private Sub FiltreOpCaisseMois_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreOpCaisseMois.CheckedChanged
        AppliquerFiltre()
    End Sub


    ''' <summary>
    ''' Adds column 4 of every grid row as Decimal and returns the sum rounded to no decimals by
    ''' FormatNumber. For example, 1500.4 and 200.6 give 1701, shown with the regional digit
    ''' grouping. With no rows the result is "0".
    ''' </summary>
    Private Function mntTotalDebours()
        Dim mntTotal As Decimal = 0
        Dim ligne As Integer


        ' Rows.Count is read once when the loop starts, and an empty grid skips the loop.
        For ligne = 0 To dgvDebours.Rows.Count - 1
            mntTotal = mntTotal + dgvDebours.Rows(ligne).Cells(4).Value
        Next

        Return FormatNumber(mntTotal, 0, , , )

    End Function


    ''' <summary>
    ''' Refreshes both the indicators and three summary tables from the same Résumé filters. A year
    ''' or month whose box is unchecked is passed to AfficherIndicateurs as 0, and the last two
    ''' arguments are always 0.
    ''' </summary>
    Private Sub AppliquerFiltreTransit()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor


        If FiltreAnneeResume.Checked = True And FiltreMoisResume.Checked = True Then
            AfficherIndicateurs(cbAnneeResume.SelectedValue, cbMoisResume.SelectedValue, 0, 0)
        ElseIf FiltreAnneeResume.Checked = True And FiltreMoisResume.Checked = False Then
            AfficherIndicateurs(cbAnneeResume.SelectedValue, 0, 0, 0)
        ElseIf FiltreAnneeResume.Checked = False And FiltreMoisResume.Checked = True Then
            AfficherIndicateurs(0, cbMoisResume.SelectedValue, 0, 0)
        Else
            AfficherIndicateurs(0, 0, 0, 0)
        End If


        ' The same type/year/month combination then refills all three tables, so they always
        ' describe one period and type. FactTransitType queries take year and month before type,
        ' unlike the two matrix queries, which take type first.
        If FiltreTypeTransitResume.Checked = True And FiltreAnneeResume.Checked = True And FiltreMoisResume.Checked = True Then
            'Type-Annee-Mois
            Me.MatriceDossierTransitParTypeTableAdapter.FillByTypeDate(Me.DbfentelinDataSet.MatriceDossierTransitParType, cbTypeTransitResume.SelectedValue, cbAnneeResume.SelectedValue, cbMoisResume.SelectedValue)
            Me.Matrice_Dossier_TransitTableAdapter.FillByTypeDate(Me.DbfentelinDataSet.Matrice_Dossier_Transit, cbTypeTransitResume.SelectedValue, cbAnneeResume.SelectedValue, cbMoisResume.SelectedValue)
            Me.FactTransitTypeTableAdapter.FillByTypeDossierDate(Me.DbfentelinDataSet.FactTransitType, cbAnneeResume.SelectedValue, cbMoisResume.SelectedValue, cbTypeTransitResume.SelectedValue)

        ElseIf FiltreTypeTransitResume.Checked = True And FiltreAnneeResume.Checked = True Then
            'Type-Annee
            Me.MatriceDossierTransitParTypeTableAdapter.FillByTypeAnnee(Me.DbfentelinDataSet.MatriceDossierTransitParType, cbTypeTransitResume.SelectedValue, cbAnneeResume.SelectedValue)
            Me.Matrice_Dossier_TransitTableAdapter.FillByTypeAnnee(Me.DbfentelinDataSet.Matrice_Dossier_Transit, cbTypeTransitResume.SelectedValue, cbAnneeResume.SelectedValue)
            Me.FactTransitTypeTableAdapter.FillByTypeDossierAnnee(Me.DbfentelinDataSet.FactTransitType, cbAnneeResume.SelectedValue, cbTypeTransitResume.SelectedValue)

        ElseIf FiltreTypeTransitResume.Checked = True And FiltreMoisResume.Checked = True Then
            'Type-Mois
            Me.MatriceDossierTransitParTypeTableAdapter.FillByTypeMois(Me.DbfentelinDataSet.MatriceDossierTransitParType, cbTypeTransitResume.SelectedValue, cbMoisResume.SelectedValue)
            Me.Matrice_Dossier_TransitTableAdapter.FillByTypeMois(Me.DbfentelinDataSet.Matrice_Dossier_Transit, cbTypeTransitResume.SelectedValue, cbMoisResume.SelectedValue)
            Me.FactTransitTypeTableAdapter.FillByTypeDossierMois(Me.DbfentelinDataSet.FactTransitType, cbMoisResume.SelectedValue, cbTypeTransitResume.SelectedValue)

        ElseIf FiltreTypeTransitResume.Checked = True Then
            'Type
            Me.MatriceDossierTransitParTypeTableAdapter.FillByType(Me.DbfentelinDataSet.MatriceDossierTransitParType, cbTypeTransitResume.SelectedValue)
            Me.Matrice_Dossier_TransitTableAdapter.FillByType(Me.DbfentelinDataSet.Matrice_Dossier_Transit, cbTypeTransitResume.SelectedValue)
            Me.FactTransitTypeTableAdapter.FillByTypeDossier(Me.DbfentelinDataSet.FactTransitType, cbTypeTransitResume.SelectedValue)

        ElseIf FiltreAnneeResume.Checked = True And FiltreMoisResume.Checked = True Then
            'Annee-Mois
            Me.MatriceDossierTransitParTypeTableAdapter.FillByDate(Me.DbfentelinDataSet.MatriceDossierTransitParType, cbAnneeResume.SelectedValue, cbMoisResume.SelectedValue)
            Me.Matrice_Dossier_TransitTableAdapter.FillByDate(Me.DbfentelinDataSet.Matrice_Dossier_Transit, cbAnneeResume.SelectedValue, cbMoisResume.SelectedValue)
            Me.FactTransitTypeTableAdapter.FillByDate(Me.DbfentelinDataSet.FactTransitType, cbAnneeResume.SelectedValue, cbMoisResume.SelectedValue)

        ElseIf FiltreAnneeResume.Checked = True Then
            'Annee
            Me.MatriceDossierTransitParTypeTableAdapter.FillByAnnee(Me.DbfentelinDataSet.MatriceDossierTransitParType, cbAnneeResume.SelectedValue)
            Me.Matrice_Dossier_TransitTableAdapter.FillByAnnee(Me.DbfentelinDataSet.Matrice_Dossier_Transit, cbAnneeResume.SelectedValue)
            Me.FactTransitTypeTableAdapter.FillByAnnee(Me.DbfentelinDataSet.FactTransitType, cbAnneeResume.SelectedValue)

        ElseIf FiltreMoisResume.Checked = True Then
            'Mois
            Me.MatriceDossierTransitParTypeTableAdapter.FillByMois(Me.DbfentelinDataSet.MatriceDossierTransitParType, cbMoisResume.SelectedValue)
            Me.Matrice_Dossier_TransitTableAdapter.FillByMois(Me.DbfentelinDataSet.Matrice_Dossier_Transit, cbMoisResume.SelectedValue)
            Me.FactTransitTypeTableAdapter.FillByMois(Me.DbfentelinDataSet.FactTransitType, cbMoisResume.SelectedValue)

        Else
            'pas de filtre
            Me.MatriceDossierTransitParTypeTableAdapter.Fill(Me.DbfentelinDataSet.MatriceDossierTransitParType)
            Me.Matrice_Dossier_TransitTableAdapter.Fill(Me.DbfentelinDataSet.Matrice_Dossier_Transit)
            Me.FactTransitTypeTableAdapter.Fill(Me.DbfentelinDataSet.FactTransitType)
        End If
        ' Restores the cursor set at the start of the routine.
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub


End Class
