' Serves the accounting tab of this form: searches that refill the shared DbfentelinDataSet grids
' by file or invoice number, and three print handlers that load rows into the ReportViewer on
' frmImpression. Each print handler follows the same order. It points the viewer's LocalReport at
' an .rdlc file in the REP_RAPPORTS folder and clears the old data sources. It then fills a
' private dataset with a TableAdapter query chosen from the filter controls, sets the report
' parameters one at a time, adds the data source, refreshes and shows the viewer modally. The
' filter lists are reloaded whenever the accounting tab is selected, and the searches go on to
' call FiltrerFactureParDossier, AfficherMatriceFacture and AfficherIndicateurs to update the rest
' of the screen.
Imports Microsoft.Reporting.WinForms
Imports System.IO

Partial Public Class frmTableauGestion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints the client files for the dteDebut to dteFin period, narrowed by client, file type and
    ''' file status when those lists hold something other than their first entry.
    ''' </summary>
    Private Sub BindingNavigatorImpDossiers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorImpDossiers.Click

        ' Printing fills its own dataset, so the rows loaded for the report do not replace what
        ' the on-screen grids show from DbfentelinDataSet.
        Dim dsImpression As New dbfentelinDataSet
        ' A separate adapter instance is used, so filling it never touches the adapters bound to
        ' the form's grids.
        Dim taMaj As New dbfentelinDataSetTableAdapters.vue_DossiersClientsTableAdapter
        Dim rptDataSource As New ReportDataSource

        Dim dteDeb As Date
        Dim dteFin As Date

        Dim paramListImp As ReportParameter()
        Dim varParamDateDebut As ReportParameter
        Dim varParamDateFin As ReportParameter
        Dim paramListImp2 As ReportParameter()

        Cursor.Current = Cursors.WaitCursor
        dteDeb = Me.dteDebut.Value
        dteFin = Me.dteFin.Value
        'parametres reports
        Dim vRap As LocalReport = frmImpression.ReportViewer1.LocalReport
        ' The report file is found at run time by joining the REP_RAPPORTS parameter value with
        ' this file name, so the .rdlc must be present in that folder.
        Dim nomFichierRpt As String = "rpt_Compta_lstDossiers.rdlc"
        Dim vPath As String = GolbalsProcs.ValParam("REP_RAPPORTS")
        Dim NomEtatAvecRepertoire As String = Path.Combine(vPath, nomFichierRpt)
        vRap.ReportPath = NomEtatAvecRepertoire
        ' frmImpression is shared by every print handler, so data sources left from an earlier
        ' print are removed before the new one is added below.
        vRap.DataSources.Clear()
        ' Clearing vRap only drops this local reference; the viewer keeps the path and the emptied
        ' source list.
        vRap = Nothing
        'parametres report

        'remplir dataset
        'suivant les parametres
        Dim typeOp As String = ""
        Dim vCodeC As String
        ' The nested tests pick one of eight queries, one for each on/off combination of the three
        ' filters. Client "0", type "Non sélectionné" and status 0 each mean no filter. Example: a
        ' chosen client, type left unselected and status 2 lead to FillByPeriodeClientStatut with
        ' the period, the client value and 2.
        If cbClient.SelectedValue = "0" Then
            ' File type uses a text sentinel here, while the status test and the invoice print
            ' compare their lists with 0.
            If cbTypeDossier.SelectedValue = "Non sélectionné" Then
                ' Period bounds go to every query as ToShortDateString text, which is formatted
                ' with the current culture and carries no time of day.
                If cbStatutDossier.SelectedValue = 0 Then
                    'traiter par période uniquement
                    taMaj.FillByPeriode(dsImpression.vue_DossiersClients, dteDeb.ToShortDateString, dteFin.ToShortDateString)
                Else
                    'traiter par période et Statut
                    taMaj.FillByPeriodeStatut(dsImpression.vue_DossiersClients, dteDeb.ToShortDateString, dteFin.ToShortDateString, _
                                              cbStatutDossier.SelectedValue)
                End If
            Else
                If cbStatutDossier.SelectedValue = 0 Then
                    'traiter par période et type
                    taMaj.FillByPeriodeActivite(dsImpression.vue_DossiersClients, dteDeb.ToShortDateString, dteFin.ToShortDateString, _
                                                cbTypeDossier.SelectedValue)
                Else
                    'traiter par période, Statut et type
                    taMaj.FillByPeriodeStatutActivite(dsImpression.vue_DossiersClients, dteDeb.ToShortDateString, dteFin.ToShortDateString, _
                                                      cbStatutDossier.SelectedValue, cbTypeDossier.SelectedValue)
                End If
            End If
        Else ' si un code CLient est different Non selectionne
            If cbTypeDossier.SelectedValue = "Non sélectionné" Then
                If cbStatutDossier.SelectedValue = 0 Then
                    'traiter par période et client
                    taMaj.FillByPeriodeClient(dsImpression.vue_DossiersClients, dteDeb.ToShortDateString, dteFin.ToShortDateString, cbClient.SelectedValue)
                Else
                    'traiter par période, client et statutDossier
                    taMaj.FillByPeriodeClientStatut(dsImpression.vue_DossiersClients, dteDeb.ToShortDateString, dteFin.ToShortDateString, cbClient.SelectedValue,
                                                    cbStatutDossier.SelectedValue)
                End If
            Else
                If cbStatutDossier.SelectedValue = 0 Then
                    'traiter par période, client et Activité
                    taMaj.FillByPeriodeClientActivite(dsImpression.vue_DossiersClients, dteDeb.ToShortDateString, dteFin.ToShortDateString, cbClient.SelectedValue,
                                                    cbTypeDossier.SelectedValue)
                Else
                    'traiter par période, client , activite et statut dossier
                    taMaj.FillByPeriodeClientActiviteStatut(dsImpression.vue_DossiersClients, dteDeb.ToShortDateString, dteFin.ToShortDateString, cbClient.SelectedValue, _
                                                            cbTypeDossier.SelectedValue, cbStatutDossier.SelectedValue)
                End If
            End If
        End If

        ' Only the number of tables is tested, not rows, so a filter that matches nothing still
        ' opens the report with an empty list.
        If Not dsImpression.Tables.Count = 0 Then
            'mise en page
            rptDataSource = New ReportDataSource("dbFentelinDataSet", dsImpression.Tables("vue_DossiersClients"))
            ' The data source name "dbFentelinDataSet" and the parameter names dteDebut and dteFin
            ' must match those declared in the .rdlc. The Date values are converted implicitly to
            ' the text that this ReportParameter constructor takes.
            varParamDateDebut = New ReportParameter("dteDebut", dteDeb)
            paramListImp = {varParamDateDebut}
            varParamDateFin = New ReportParameter("dteFin", dteFin)
            paramListImp2 = {varParamDateFin}


            'afficher rapport
            frmImpression.ReportViewer1.LocalReport.SetParameters(paramListImp)
            ' Each SetParameters call carries one parameter, and values from an earlier call are
            ' kept, so the two calls together set both dates.
            frmImpression.ReportViewer1.LocalReport.SetParameters(paramListImp2)

            frmImpression.ReportViewer1.LocalReport.DataSources.Add(rptDataSource)
            frmImpression.ReportViewer1.RefreshReport()

            ' The cursor is restored before ShowDialog, because ShowDialog blocks until the
            ' preview is closed.
            Cursor.Current = Cursors.Default
            frmImpression.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' Lists are reloaded from the database on every visit to a tab, so they include rows added
    ''' since the last visit.
    ''' </summary>
    Private Sub tcTBG_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tcTBG.Selected


        ' Tabs are told apart by their Name property, so renaming tpCompta or tpFacturation in the
        ' designer silently stops these fills.
        If tcTBG.SelectedTab.Name = "tpCompta" Then
            'remplissage des listes de selection de la comtabilité
            Me.Vue_ClientsTableAdapter.Fill(Me.DbfentelinDataSet.vue_Clients)
            Me.Vue_StatutsFacturesTableAdapter.Fill(Me.DbfentelinDataSet.vue_StatutsFactures)
            Me.Vue_TypesFacturesTableAdapter.Fill(Me.DbfentelinDataSet.vue_TypesFactures)
            Me.Vue_StatutsDossiersTableAdapter.Fill(Me.DbfentelinDataSet.vue_StatutsDossiers)
            Me.Vue_ActivitesTableAdapter.Fill(Me.DbfentelinDataSet.vue_Activites)
            ' Each list starts on its first row, "Non sélectionné" (Mono leaves a refilled list unselected).
            For Each cb As ComboBox In {cbClient, cbTypeDossier, cbStatutDossier, cbTypeFacture, cbStatutFacture}
                cb.SelectedIndex = 0
            Next

            ' Focus moves to the client code box and the box is emptied, so the user starts a new
            ' search from a blank field.
            txtCodeClient.Focus()
            txtCodeClient.Text = ""

        ElseIf tcTBG.SelectedTab.Name = "tpFacturation" Then
            ' Les listes de sélection des factures (cbFactType, cbFactStatut)
            Me.TypeFactureTableAdapter.Fill(Me.DbfentelinDataSet.TypeFacture)
            Me.StatutFactureTableAdapter.Fill(Me.DbfentelinDataSet.StatutFacture)
        End If
    End Sub

    ''' <summary>
    ''' Reloads the invoice view with the single invoice whose number is in the first column of the
    ''' selected row, then shows its matrix.
    ''' </summary>
    Private Sub BindingNavigatorFiltrerIndFacture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorFiltrerIndFacture.Click
        Dim vNoFacture As String = ""
        Cursor.Current = Cursors.WaitCursor

        ' With no current cell, vNoFacture stays empty and the test below skips both reloads.
        If Me.dgvComptaFactures.CurrentCell IsNot Nothing Then vNoFacture = dgvComptaFactures.Rows(Me.dgvComptaFactures.CurrentCell.RowIndex).Cells(0).Value

        If Not vNoFacture = "" Then
            Me.Vue_FacturesClientsTableAdapter.FillByNoFacture(Me.DbfentelinDataSet.vue_FacturesClients, vNoFacture)
            AfficherMatriceFacture(vNoFacture)
        End If

        Cursor.Current = Cursors.Default

    End Sub

    Private Sub BindingNavigatorRechDos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorRechDos.Click

    End Sub

    ''' <summary>
    ''' The button passes the search text untrimmed, while the Enter key handler trims it first, so
    ''' surrounding spaces reach the query only from the button.
    ''' </summary>
    Private Sub BindingNavigatorBtnRechDos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorBtnRechDos.Click
        RechercherDossier(Me.BindingNavigatorRechDos.Text)
    End Sub
    ''' <summary>
    ''' Loads one file into the files grid, then narrows the invoices to that file and refreshes the
    ''' indicators, all keyed on the same number. An empty number leaves every grid unchanged.
    ''' </summary>
    Private Sub RechercherDossier(ByVal NoDossier As String)
        Cursor.Current = Cursors.WaitCursor
        If Not NoDossier = "" Then

            'Filtrer par dossier
            Me.Vue_DossiersClientsTableAdapter.FillByNoDossier(Me.DbfentelinDataSet.vue_DossiersClients, NoDossier)

            FiltrerFactureParDossier(NoDossier)

            AfficherIndicateurs(NoDossier)
        End If
        Cursor.Current = Cursors.Default


    End Sub
    Private Sub BindingNavigatorBtnRechFact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorBtnRechFact.Click
        RechercherFacture(Me.BindingNavigatorRechFact.Text)
    End Sub
    ''' <summary>
    ''' Looks up an invoice, then loads the file of whichever invoice row is current, so both grids
    ''' end up on related records.
    ''' </summary>
    Private Sub RechercherFacture(ByVal NoFacture As String)
        Dim vNoDossier As String = ""
        Cursor.Current = Cursors.WaitCursor

        'Filtrer par Facture
        If Not NoFacture = "" Then
            ' Refilling the invoice grid changes its rows, so the current cell read below refers
            ' to the filtered result.
            Me.Vue_FacturesClientsTableAdapter.FillByNoFacture(Me.DbfentelinDataSet.vue_FacturesClients, NoFacture)
            AfficherMatriceFacture(NoFacture)
        End If
        'ou par dossier de la facture
        If Me.dgvComptaFactures.CurrentCell IsNot Nothing Then vNoDossier = dgvComptaFactures.Rows(Me.dgvComptaFactures.CurrentCell.RowIndex).Cells(1).Value
        ' Column 1 of the invoice grid holds the file number. This step runs even when NoFacture
        ' is empty, so the file of the row already selected is loaded in that case.
        If Not vNoDossier = "" Then
            Me.Vue_DossiersClientsTableAdapter.FillByNoDossier(Me.DbfentelinDataSet.vue_DossiersClients, vNoDossier)
            AfficherIndicateurs(vNoDossier)
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Double-clicking an invoice row stores its number in vpNofacture and then opens frmAffFacture
    ''' modally.
    ''' </summary>
    Private Sub dgvComptaFactures_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvComptaFactures.CellDoubleClick
        Try
            ' Any exception, such as one from a missing current cell, is caught and ignored, so
            ' the double-click then does nothing.
            vpNofacture = dgvComptaFactures.Rows(Me.dgvComptaFactures.CurrentCell.RowIndex).Cells(0).Value
            frmAffFacture.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Prints the invoice list for the period, with the same three-filter choice as the file print,
    ''' using invoice type and invoice status instead of file type and status.
    ''' </summary>
    Private Sub BindingNavigatorImpFactures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorImpFactures.Click

        Dim dsImpression As New dbfentelinDataSet
        Dim taMaj As New dbfentelinDataSetTableAdapters.vue_FacturesClientsTableAdapter
        Dim rptDataSource As New ReportDataSource

        Dim dteDeb As Date
        Dim dteFin As Date

        Dim paramListImp As ReportParameter()
        Dim varParamDateDebut As ReportParameter
        Dim varParamDateFin As ReportParameter
        Dim paramListImp2 As ReportParameter()


        Cursor.Current = Cursors.WaitCursor

        dteDeb = Me.dteDebut.Value
        dteFin = Me.dteFin.Value


        'parametres report
        Dim vRap As LocalReport = frmImpression.ReportViewer1.LocalReport
        Dim nomFichierRpt As String = "rpt_Compta_lstFactures.rdlc"
        Dim vPath As String = GolbalsProcs.ValParam("REP_RAPPORTS")
        Dim NomEtatAvecRepertoire As String = Path.Combine(vPath, nomFichierRpt)
        vRap.ReportPath = NomEtatAvecRepertoire
        vRap.DataSources.Clear()
        vRap = Nothing
        'parametres report

        'remplir dataset
        Dim vCodeClient As String = ""

        ' Here all three filters must be at their "no filter" value for the plain Fill query to
        ' run, which takes only the two period bounds.
        If cbClient.SelectedValue = "0" Then
            If cbTypeFacture.SelectedValue = 0 Then
                If cbStatutFacture.SelectedValue = 0 Then
                    'traiter par période uniquement
                    taMaj.Fill(dsImpression.vue_FacturesClients, dteDeb.ToShortDateString, dteFin.ToShortDateString)
                Else
                    'traiter par période et Statut
                    taMaj.FillByPeriodeStatut(dsImpression.vue_FacturesClients, dteDeb.ToShortDateString, dteFin.ToShortDateString, cbStatutFacture.SelectedValue)
                End If
            Else
                If cbStatutFacture.SelectedValue = 0 Then
                    'traiter par période et type
                    taMaj.FillByPeriodeType(dsImpression.vue_FacturesClients, dteDeb.ToShortDateString, dteFin.ToShortDateString, cbTypeFacture.SelectedValue)
                Else
                    'traiter par période, Statut et type
                    taMaj.FillByPeriodeTypeStatut(dsImpression.vue_FacturesClients, dteDeb.ToShortDateString, dteFin.ToShortDateString, cbTypeFacture.SelectedValue, cbStatutFacture.SelectedValue)
                End If
            End If
        Else ' si un code CLient est different Non selectionne

            If cbTypeFacture.SelectedValue = 0 Then
                If cbStatutFacture.SelectedValue = 0 Then
                    'traiter par période et client
                    taMaj.FillByPeriodeClient(dsImpression.vue_FacturesClients, dteDeb.ToShortDateString, dteFin.ToShortDateString, cbClient.SelectedValue)
                Else
                    'traiter par période, client et statutFacture
                    taMaj.FillByPeriodeClientStatut(dsImpression.vue_FacturesClients, dteDeb.ToShortDateString, dteFin.ToShortDateString, cbClient.SelectedValue,
                                                    cbStatutFacture.SelectedValue)
                End If
            Else
                If cbStatutFacture.SelectedValue = 0 Then
                    'traiter par période, client et type facture
                    taMaj.FillByPeriodeClientType(dsImpression.vue_FacturesClients, dteDeb.ToShortDateString, dteFin.ToShortDateString, cbClient.SelectedValue, cbTypeFacture.SelectedValue)
                Else
                    'traiter par période, client, type facture et statut
                    taMaj.FillByPeriodeClientTypeStatut(dsImpression.vue_FacturesClients, dteDeb.ToShortDateString, dteFin.ToShortDateString, cbClient.SelectedValue, cbTypeFacture.SelectedValue, cbStatutFacture.SelectedValue)
                End If
            End If

        End If

        ' Unlike the file print, there is no test before the report is built, so the preview
        ' always opens.
        rptDataSource = New ReportDataSource("dbFentelinDataSet", dsImpression.Tables("vue_FacturesClients"))
        varParamDateDebut = New ReportParameter("dteDebut", dteDeb)
        paramListImp = {varParamDateDebut}
        varParamDateFin = New ReportParameter("dteFin", dteFin)
        paramListImp2 = {varParamDateFin}

        'afficher rapport
        frmImpression.ReportViewer1.LocalReport.SetParameters(paramListImp)
        frmImpression.ReportViewer1.LocalReport.SetParameters(paramListImp2)

        frmImpression.ReportViewer1.LocalReport.DataSources.Add(rptDataSource)
        frmImpression.ReportViewer1.RefreshReport()

        Cursor.Current = Cursors.Default
        ' After the modal preview closes, the viewer is reset, which drops its report definition,
        ' data sources and parameter values before the next print.
        frmImpression.ShowDialog()

        'reset du rapport
        frmImpression.ReportViewer1.Reset()

    End Sub

    ''' <summary>
    ''' Enter runs the file search on the trimmed text, the same search as the button.
    ''' </summary>
    Private Sub BindingNavigatorRechDos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorRechDos.KeyDown
        If e.KeyCode = Keys.Enter Then
            RechercherDossier(Me.BindingNavigatorRechDos.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' The invoice number is passed as typed, without trimming, unlike the file search.
    ''' </summary>
    Private Sub BindingNavigatorRechFact_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorRechFact.KeyDown
        If e.KeyCode = Keys.Enter Then
            RechercherFacture(Me.BindingNavigatorRechFact.Text)
        End If

    End Sub

    ''' <summary>
    ''' The whole screen is rebuilt through ActualiserEcran.
    ''' </summary>
    Private Sub btnActualiser_Click(sender As Object, e As EventArgs) Handles btnActualiser.Click
        ActualiserEcran()
    End Sub

    ''' <summary>
    ''' Fills the on-screen cash journal with Date values passed directly, with the register and
    ''' currency keys taken from the two lists' SelectedValue.
    ''' </summary>
    Private Sub btnAfficherJrn_Click(sender As Object, e As EventArgs) Handles btnAfficherJrn.Click
        Me.CaVue_CaisseJournalTransTableAdapter.Fill(Me.DbfentelinDataSet.caVue_CaisseJournalTrans, Me.dteDebutJrn.Value, _
                                                     Me.dteFinJrn.Value, Me.cbCaisseJrn.SelectedValue, Me.cbDeviseJrn.SelectedValue)
    End Sub

    ''' <summary>
    ''' Prints the cash journal for the journal period, register and currency, running the same
    ''' query as btnAfficherJrn with the current values of those controls rather than reusing rows
    ''' already on screen.
    ''' </summary>
    Private Sub tsbtnImpJrn_Click(sender As Object, e As EventArgs) Handles tsbtnImpJrn.Click
        Dim dsImpression As New dbfentelinDataSet
        Dim taMaj As New dbfentelinDataSetTableAdapters.caVue_CaisseJournalTransTableAdapter
        Dim rptDataSource As New ReportDataSource

        Dim dteDeb As Date
        Dim dteFin As Date

        Dim paramListImp As ReportParameter()
        Dim paramListImp2 As ReportParameter()
        Dim paramListImp3 As ReportParameter()
        Dim paramListImp4 As ReportParameter()
        Dim varParamDateDebut As ReportParameter
        Dim varParamDateFin As ReportParameter
        Dim varParamCaisse As ReportParameter
        Dim varParamDevise As ReportParameter

        Cursor.Current = Cursors.WaitCursor
        dteDeb = Me.dteDebutJrn.Value
        dteFin = Me.dteFinJrn.Value
        'parametres report
        Dim vRap As LocalReport = frmImpression.ReportViewer1.LocalReport
        Dim nomFichierRpt As String = "rpt_Compta_JournalCaisse.rdlc"
        Dim vPath As String = GolbalsProcs.ValParam("REP_RAPPORTS")
        Dim NomEtatAvecRepertoire As String = Path.Combine(vPath, nomFichierRpt)
        vRap.ReportPath = NomEtatAvecRepertoire
        vRap.DataSources.Clear()
        vRap = Nothing
        'parametres report
        taMaj.Fill(dsImpression.caVue_CaisseJournalTrans, dteDeb, dteFin, Me.cbCaisseJrn.SelectedValue, Me.cbDeviseJrn.SelectedValue)

        ' The table name given here must match the table filled just above, otherwise the report
        ' receives no data.
        rptDataSource = New ReportDataSource("dbFentelinDataSet", dsImpression.Tables("caVue_CaisseJournalTrans"))
        varParamDateDebut = New ReportParameter("dteDebut", dteDeb)
        paramListImp = {varParamDateDebut}
        varParamDateFin = New ReportParameter("dteFin", dteFin)
        paramListImp2 = {varParamDateFin}
        ' Register and currency go to the report as the lists' displayed Text for the heading,
        ' while the query above filtered on their SelectedValue keys.
        varParamCaisse = New ReportParameter("Caisse", cbCaisseJrn.Text)
        paramListImp3 = {varParamCaisse}
        varParamDevise = New ReportParameter("Devise", cbDeviseJrn.Text)
        paramListImp4 = {varParamDevise}

        'afficher rapport
        frmImpression.ReportViewer1.LocalReport.SetParameters(paramListImp)

        ' Four single-parameter calls build up all four report parameters, since each call leaves
        ' the earlier values in place.
        frmImpression.ReportViewer1.LocalReport.SetParameters(paramListImp2)
        frmImpression.ReportViewer1.LocalReport.SetParameters(paramListImp3)
        frmImpression.ReportViewer1.LocalReport.SetParameters(paramListImp4)
        frmImpression.ReportViewer1.LocalReport.DataSources.Add(rptDataSource)
        frmImpression.ReportViewer1.RefreshReport()

        Cursor.Current = Cursors.Default
        ' The viewer is not reset after this preview. Its data source stays until the next print
        ' clears it.
        frmImpression.ShowDialog()
    End Sub

End Class
