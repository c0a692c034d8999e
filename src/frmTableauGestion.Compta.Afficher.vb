' Reloads the accounting dossier and invoice grids of the management board and recomputes its
' summary indicators. The Afficher button picks one typed table-adapter Fill variant per view from
' the period, client, type and status filters, and only then calls AfficherIndicateurs.
' AfficherIndicateurs must run after the grids are refilled because it reads their row counts. The
' two filter buttons take the dossier number from the current dossier row, narrow one view to it
' and recompute the indicators for that dossier only.
Partial Public Class frmTableauGestion
    Inherits System.Windows.Forms.Form

    Private Sub btnAfficher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAfficher.Click
        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' A typed client code takes precedence over the combo choice, so every query below uses it
        ' through cbClient.SelectedValue.
        If txtCodeClient.Text <> "" Then
            cbClient.SelectedValue = txtCodeClient.Text
        End If

        'Afficher les dossiers
        If cbClient.SelectedValue = "0" Then
            If cbTypeDossier.SelectedValue = "Non sélectionné" Then
                If cbStatutDossier.SelectedValue = 0 Then
                    Me.Vue_DossiersClientsTableAdapter.FillByPeriode(Me.DbfentelinDataSet.vue_DossiersClients, dteDebut.Value, dteFin.Value)
                Else
                    Me.Vue_DossiersClientsTableAdapter.FillByPeriodeStatut(Me.DbfentelinDataSet.vue_DossiersClients, dteDebut.Value, dteFin.Value, cbStatutDossier.SelectedValue)
                End If
            Else
                If cbStatutDossier.SelectedValue = 0 Then
                    Me.Vue_DossiersClientsTableAdapter.FillByPeriodeActivite(Me.DbfentelinDataSet.vue_DossiersClients, dteDebut.Value, dteFin.Value, cbTypeDossier.SelectedValue)
                Else
                    ' Status comes before activity in this method's arguments, while
                    ' FillByPeriodeClientActiviteStatut below takes activity before status, so
                    ' each call follows its own method's parameter order.
                    Me.Vue_DossiersClientsTableAdapter.FillByPeriodeStatutActivite(Me.DbfentelinDataSet.vue_DossiersClients, dteDebut.Value, dteFin.Value, cbStatutDossier.SelectedValue, cbTypeDossier.SelectedValue)
                End If
            End If
        Else
            If cbTypeDossier.SelectedValue = "Non sélectionné" Then
                If cbStatutDossier.SelectedValue = 0 Then
                    Me.Vue_DossiersClientsTableAdapter.FillByPeriodeClient(Me.DbfentelinDataSet.vue_DossiersClients, dteDebut.Value, dteFin.Value, cbClient.SelectedValue)
                Else
                    Me.Vue_DossiersClientsTableAdapter.FillByPeriodeClientStatut(Me.DbfentelinDataSet.vue_DossiersClients, dteDebut.Value, dteFin.Value, cbClient.SelectedValue, cbStatutDossier.SelectedValue)
                End If
            Else
                If cbStatutDossier.SelectedValue = 0 Then
                    Me.Vue_DossiersClientsTableAdapter.FillByPeriodeClientActivite(Me.DbfentelinDataSet.vue_DossiersClients, dteDebut.Value, dteFin.Value, cbClient.SelectedValue, cbTypeDossier.SelectedValue)
                Else
                    Me.Vue_DossiersClientsTableAdapter.FillByPeriodeClientActiviteStatut(Me.DbfentelinDataSet.vue_DossiersClients, dteDebut.Value, dteFin.Value, cbClient.SelectedValue, cbTypeDossier.SelectedValue, cbStatutDossier.SelectedValue)
                End If
            End If
        End If

        'Afficher les factures par facture
        If cbClient.SelectedValue = "0" Then
            If cbTypeFacture.SelectedValue = 0 Then
                If cbStatutFacture.SelectedValue = 0 Then
                    Vue_FacturesClientsTableAdapter.Fill(DbfentelinDataSet.vue_FacturesClients, dteDebut.Value, dteFin.Value)
                    Vue_MatriceMntFactureTableAdapter.Fill(DbfentelinDataSet.vue_MatriceMntFacture, dteDebut.Value, dteFin.Value)
                Else
                    Vue_FacturesClientsTableAdapter.FillByPeriodeStatut(DbfentelinDataSet.vue_FacturesClients, dteDebut.Value, dteFin.Value, cbStatutFacture.SelectedValue)
                    Vue_MatriceMntFactureTableAdapter.FillByPeriodeStatut(DbfentelinDataSet.vue_MatriceMntFacture, dteDebut.Value, dteFin.Value, cbStatutFacture.SelectedValue)
                End If
            Else
                If cbStatutFacture.SelectedValue = 0 Then
                    Vue_FacturesClientsTableAdapter.FillByPeriodeType(DbfentelinDataSet.vue_FacturesClients, dteDebut.Value, dteFin.Value, cbTypeFacture.SelectedValue)
                    Vue_MatriceMntFactureTableAdapter.FillByPeriodeType(DbfentelinDataSet.vue_MatriceMntFacture, dteDebut.Value, dteFin.Value, cbTypeFacture.SelectedValue)
                Else
                    Vue_FacturesClientsTableAdapter.FillByPeriodeTypeStatut(DbfentelinDataSet.vue_FacturesClients, dteDebut.Value, dteFin.Value, cbTypeFacture.SelectedValue, cbStatutFacture.SelectedValue)
                    Vue_MatriceMntFactureTableAdapter.FillByPeriodeTypeStatut(DbfentelinDataSet.vue_MatriceMntFacture, dteDebut.Value, dteFin.Value, cbTypeFacture.SelectedValue, cbStatutFacture.SelectedValue)
                End If
            End If
        Else
            If cbTypeFacture.SelectedValue = 0 Then
                If cbStatutFacture.SelectedValue = 0 Then
                    Vue_FacturesClientsTableAdapter.FillByPeriodeClient(DbfentelinDataSet.vue_FacturesClients, dteDebut.Value, dteFin.Value, cbClient.SelectedValue)
                    Vue_MatriceMntFactureTableAdapter.FillByPeriodeClient(DbfentelinDataSet.vue_MatriceMntFacture, dteDebut.Value, dteFin.Value, cbClient.SelectedValue)
                Else
                    Vue_FacturesClientsTableAdapter.FillByPeriodeClientStatut(DbfentelinDataSet.vue_FacturesClients, dteDebut.Value, dteFin.Value, cbClient.SelectedValue, cbStatutFacture.SelectedValue)
                    Vue_MatriceMntFactureTableAdapter.FillByPeriodeClientStatut(DbfentelinDataSet.vue_MatriceMntFacture, dteDebut.Value, dteFin.Value, cbClient.SelectedValue, cbStatutFacture.SelectedValue)
                End If
            Else
                If cbStatutFacture.SelectedValue = 0 Then
                    Vue_FacturesClientsTableAdapter.FillByPeriodeClientType(DbfentelinDataSet.vue_FacturesClients, dteDebut.Value, dteFin.Value, cbClient.SelectedValue, cbTypeFacture.SelectedValue)
                    Vue_MatriceMntFactureTableAdapter.FillByPeriodeClientType(DbfentelinDataSet.vue_MatriceMntFacture, dteDebut.Value, dteFin.Value, cbClient.SelectedValue, cbTypeFacture.SelectedValue)
                Else
                    Vue_FacturesClientsTableAdapter.FillByPeriodeClientTypeStatut(DbfentelinDataSet.vue_FacturesClients, dteDebut.Value, dteFin.Value, cbClient.SelectedValue, cbTypeFacture.SelectedValue, cbStatutFacture.SelectedValue)
                    Vue_MatriceMntFactureTableAdapter.FillByPeriodeClientTypeStatut(DbfentelinDataSet.vue_MatriceMntFacture, dteDebut.Value, dteFin.Value, cbClient.SelectedValue, cbTypeFacture.SelectedValue, cbStatutFacture.SelectedValue)
                End If
            End If
        End If

        ' Runs last because it counts the rows of both grids refilled above.
        AfficherIndicateurs()

        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' An empty NoDossier computes the indicators over all dossiers matching the dossier filters. A
    ''' dossier number restricts the GolbalsProcs sums to that dossier.
    ''' </summary>
    Private Sub AfficherIndicateurs(Optional NoDossier As String = "")
        Dim mntDeboursAFacturer As Long = 0
        Dim mntMargeBrute As Long = 0
        Dim mntDeboursNonFacturer As Long = 0
        Dim mntPrestation As Long = 0
        Dim mntTotalDebours As Long = 0
        Dim nbClients As Long = 0

        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Disbursements are summed twice, split by the "Oui"/"Non" argument into billable and
        ' non-billable amounts. Both calls use the dossier type and status filters, not the
        ' invoice filters.
        mntDeboursAFacturer = GolbalsProcs.mntDebours(dteDebut.Value, dteFin.Value, cbClient.SelectedValue, cbTypeDossier.SelectedValue, cbStatutDossier.SelectedValue, "Oui", NoDossier)
        mntDeboursNonFacturer = GolbalsProcs.mntDebours(dteDebut.Value, dteFin.Value, cbClient.SelectedValue, cbTypeDossier.SelectedValue, cbStatutDossier.SelectedValue, "Non", NoDossier)

        ' Counts whatever rows the dossier grid currently shows, so after a dossier filter it
        ' reflects that filter.
        txtNbDossiers.Text = FormatNumber(dgvComptaDossiers.RowCount, 0)

        txtMntArefacturer.Text = FormatNumber(mntDeboursAFacturer, 0)
        txtMntNonfacturables.Text = FormatNumber(mntDeboursNonFacturer, 0)
        mntTotalDebours = mntDeboursAFacturer + mntDeboursNonFacturer
        txtMntDebours.Text = FormatNumber(mntTotalDebours, 0)

        mntPrestation = GolbalsProcs.mntPrestations(dteDebut.Value, dteFin.Value, cbClient.SelectedValue, cbTypeDossier.SelectedValue, cbStatutDossier.SelectedValue, NoDossier)
        txtMntPrestation.Text = FormatNumber(mntPrestation, 0)
        ' Since the total includes the billable part, this reduces to prestations minus
        ' non-billable disbursements. For example, billable 500, non-billable 200 and prestations
        ' 1000 give a total of 700 and a margin of 500 + 1000 - 700 = 800.
        mntMargeBrute = mntDeboursAFacturer + mntPrestation - mntTotalDebours
        txtMntMargeBrute.Text = FormatNumber(mntMargeBrute, 0)

        txtNbFactureCompta.Text = FormatNumber(dgvComptaFactures.RowCount, 0)

        ' The client count is 1 when a client is selected or a single dossier is targeted.
        ' Otherwise it is computed over the period, dossier type and status.
        If cbClient.SelectedValue = "0" Then
            If NoDossier <> "" Then
                nbClients = 1
            Else
                nbClients = GolbalsProcs.CalculerNbClients(dteDebut.Value, dteFin.Value, cbTypeDossier.SelectedValue, cbStatutDossier.SelectedValue)
            End If
        Else
            nbClients = 1
        End If
        txtNbClients.Text = FormatNumber(nbClients, 0)

        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Refills only the amount matrix for one invoice and leaves the invoice list unchanged. The
    ''' invoice count is forced to 1 instead of being read from the grid.
    ''' </summary>
    Private Sub AfficherMatriceFacture(NoFacture As String)
        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        txtNbFactureCompta.Text = 1

        Me.Vue_MatriceMntFactureTableAdapter.FillByNoFacture(Me.DbfentelinDataSet.vue_MatriceMntFacture, NoFacture)

        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' The dossier number is read from the third cell (index 2) of the current row. Without a
    ''' current cell, or with an empty number, nothing is reloaded and only the cursor is reset.
    ''' </summary>
    Private Sub BindingNavigatorFiltrerDossier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorFiltrerDossier.Click
        Dim NoDossier As String = ""

        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        If dgvComptaDossiers.CurrentCell IsNot Nothing Then
            NoDossier = CStr(Me.dgvComptaDossiers.Rows(dgvComptaDossiers.CurrentCell.RowIndex).Cells(2).Value)
        End If

        If NoDossier <> "" Then
            ' Only the dossier list is narrowed, still within the period. The invoice grid keeps
            ' its earlier content, so the invoice count shown by AfficherIndicateurs is unchanged.
            Me.Vue_DossiersClientsTableAdapter.FillByDossierPeriode(Me.DbfentelinDataSet.vue_DossiersClients, dteDebut.Value, dteFin.Value, NoDossier)

            AfficherIndicateurs(NoDossier)
        End If

        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' The current cell is dereferenced without a Nothing check. Any exception, including when no
    ''' row is current, is caught and ignored, so the click then does nothing visible.
    ''' </summary>
    Private Sub BindingNavigatorFiltrerFacture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorFiltrerFacture.Click
        Dim NoDossier As String = ""

        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Try
            NoDossier = CStr(Me.dgvComptaDossiers.Rows(dgvComptaDossiers.CurrentCell.RowIndex).Cells(2).Value)
            FiltrerFactureParDossier(NoDossier)
        Catch ex As Exception
        End Try

        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Invoices and the matrix are filled by dossier number alone, with no period bound. The
    ''' dossier grid is left as is, while the indicators are recomputed for that dossier. An empty
    ''' number changes nothing.
    ''' </summary>
    Private Sub FiltrerFactureParDossier(NoDossier As String)
        If NoDossier <> "" Then
            Me.Vue_FacturesClientsTableAdapter.FillByDossier(Me.DbfentelinDataSet.vue_FacturesClients, NoDossier)
            Me.Vue_MatriceMntFactureTableAdapter.FillByDossier(Me.DbfentelinDataSet.vue_MatriceMntFacture, NoDossier)
            AfficherIndicateurs(NoDossier)
        End If
    End Sub

End Class
