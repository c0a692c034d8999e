' Drives the summary and billing tabs of the management dashboard. Checkbox and combo events on
' the transport summary rebuild three dataset tables through AppliquerFiltreTransport, which picks
' one query variant per combination of type, year and month filters. The transit summary controls
' call AppliquerFiltreTransit, and the transport dossier combos call AppliquerFiltreDosTransport.
' Grid double-clicks and the context menu copy the chosen row's type, status, year and month into
' the shared vpFiltre* variables, then open a modal list form. The print button loads invoice
' detail rows into the shared report viewer form.
Imports System.IO
Imports Microsoft.Reporting.WinForms

Partial Public Class frmTableauGestion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses one of eight query variants from the three checkboxes, testing type first, then
    ''' year, then month. For example, with type and month checked and year unchecked, the first two
    ''' tests fail and the third matches, so FillByTypeMois runs. The three adapters always get the
    ''' same variant and the same values, so the three tables stay consistent with each other.
    ''' </summary>
    Private Sub AppliquerFiltreTransport()
        If FiltreTypeResumeT.Checked = True And FiltreAnneeResumeT.Checked = True And FiltreMoisResumeT.Checked = True Then
            MatriceDossierTransportParTypeTableAdapter.FillByTypeDate(DbfentelinDataSet.MatriceDossierTransportParType, cbTypeTransport.SelectedValue, cbAnneeResumeT.SelectedValue, cbMoisResumeT.SelectedValue)
            Vue_matrice_dossier_transportTableAdapter.FillByTypeDate(DbfentelinDataSet.vue_matrice_dossier_transport, cbTypeTransport.SelectedValue, cbAnneeResumeT.SelectedValue, cbMoisResumeT.SelectedValue)
            FactTransportTypeTableAdapter.FillByTypeDate(DbfentelinDataSet.FactTransportType, cbTypeTransport.SelectedValue, cbAnneeResumeT.SelectedValue, cbMoisResumeT.SelectedValue)
        ElseIf FiltreTypeResumeT.Checked = True And FiltreAnneeResumeT.Checked = True Then
            MatriceDossierTransportParTypeTableAdapter.FillByTypeAnnee(DbfentelinDataSet.MatriceDossierTransportParType, cbTypeTransport.SelectedValue, cbAnneeResumeT.SelectedValue)
            Vue_matrice_dossier_transportTableAdapter.FillByTypeAnnee(DbfentelinDataSet.vue_matrice_dossier_transport, cbTypeTransport.SelectedValue, cbAnneeResumeT.SelectedValue)
            FactTransportTypeTableAdapter.FillByTypeAnnee(DbfentelinDataSet.FactTransportType, cbTypeTransport.SelectedValue, cbAnneeResumeT.SelectedValue)
        ElseIf FiltreTypeResumeT.Checked = True And FiltreMoisResumeT.Checked = True Then
            MatriceDossierTransportParTypeTableAdapter.FillByTypeMois(DbfentelinDataSet.MatriceDossierTransportParType, cbTypeTransport.SelectedValue, cbMoisResumeT.SelectedValue)
            Vue_matrice_dossier_transportTableAdapter.FillByTypeMois(DbfentelinDataSet.vue_matrice_dossier_transport, cbTypeTransport.SelectedValue, cbMoisResumeT.SelectedValue)
            FactTransportTypeTableAdapter.FillByTypeMois(DbfentelinDataSet.FactTransportType, cbTypeTransport.SelectedValue, cbMoisResumeT.SelectedValue)
        ElseIf FiltreTypeResumeT.Checked = True Then
            MatriceDossierTransportParTypeTableAdapter.FillByType(DbfentelinDataSet.MatriceDossierTransportParType, cbTypeTransport.SelectedValue)
            Vue_matrice_dossier_transportTableAdapter.FillByType(DbfentelinDataSet.vue_matrice_dossier_transport, cbTypeTransport.SelectedValue)
            FactTransportTypeTableAdapter.FillByType(DbfentelinDataSet.FactTransportType, cbTypeTransport.SelectedValue)
        ElseIf FiltreAnneeResumeT.Checked = True And FiltreMoisResumeT.Checked = True Then
            MatriceDossierTransportParTypeTableAdapter.FillByDate(DbfentelinDataSet.MatriceDossierTransportParType, cbAnneeResumeT.SelectedValue, cbMoisResumeT.SelectedValue)
            Vue_matrice_dossier_transportTableAdapter.FillByDate(DbfentelinDataSet.vue_matrice_dossier_transport, cbAnneeResumeT.SelectedValue, cbMoisResumeT.SelectedValue)
            FactTransportTypeTableAdapter.FillByDate(DbfentelinDataSet.FactTransportType, cbAnneeResumeT.SelectedValue, cbMoisResumeT.SelectedValue)
        ElseIf FiltreAnneeResumeT.Checked = True Then
            MatriceDossierTransportParTypeTableAdapter.FillByAnnee(DbfentelinDataSet.MatriceDossierTransportParType, cbAnneeResumeT.SelectedValue)
            Vue_matrice_dossier_transportTableAdapter.FillByAnnee(DbfentelinDataSet.vue_matrice_dossier_transport, cbAnneeResumeT.SelectedValue)
            FactTransportTypeTableAdapter.FillByAnnee(DbfentelinDataSet.FactTransportType, cbAnneeResumeT.SelectedValue)
        ElseIf FiltreMoisResumeT.Checked = True Then
            MatriceDossierTransportParTypeTableAdapter.FillByMois(DbfentelinDataSet.MatriceDossierTransportParType, cbMoisResumeT.SelectedValue)
            Vue_matrice_dossier_transportTableAdapter.FillByMois(DbfentelinDataSet.vue_matrice_dossier_transport, cbMoisResumeT.SelectedValue)
            FactTransportTypeTableAdapter.FillByMois(DbfentelinDataSet.FactTransportType, cbMoisResumeT.SelectedValue)
        Else
            ' With no filter checked, each table is filled with its unfiltered query.
            MatriceDossierTransportParTypeTableAdapter.Fill(DbfentelinDataSet.MatriceDossierTransportParType)
            Vue_matrice_dossier_transportTableAdapter.Fill(DbfentelinDataSet.vue_matrice_dossier_transport)
            FactTransportTypeTableAdapter.Fill(DbfentelinDataSet.FactTransportType)
        End If
    End Sub

    ''' <summary>
    ''' Column 0 of the status grid holds the dossier type and column 3 holds the status.
    ''' </summary>
    Private Sub dgvTransitTypeStatut_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvTransitTypeStatut.CellDoubleClick
        vpFiltreTypeDossier = dgvTransitTypeStatut.Rows(dgvTransitTypeStatut.CurrentCell.RowIndex).Cells(0).Value
        vpFiltreStatutDossier = dgvTransitTypeStatut.Rows(dgvTransitTypeStatut.CurrentCell.RowIndex).Cells(3).Value

        ' The year and month come from the transit summary combos only when their boxes are
        ' checked. Otherwise 0 is stored for each.
        If FiltreAnneeResume.Checked = True Then
            vpFiltreAnnee = cbAnneeResume.SelectedValue
        Else
            vpFiltreAnnee = 0
        End If

        If FiltreMoisResume.Checked = True Then
            vpFiltreMois = cbMoisResume.SelectedValue
        Else
            vpFiltreMois = 0
        End If

        ' All four shared filters are assigned before ShowDialog, which returns only when the
        ' dialog closes.
        frmDossiersTransit.ShowDialog()
    End Sub

    Private Sub dgvTransitType_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvTransitType.CellDoubleClick
        ' The menu of an empty grid comes here with no current cell.
        If dgvTransitType.CurrentCell Is Nothing Then Exit Sub
        vpFiltreTypeDossier = dgvTransitType.Rows(dgvTransitType.CurrentCell.RowIndex).Cells(0).Value
        ' The type grid has no status column, so the status is set to 0 here. This keeps a status
        ' left by an earlier double-click on the status grid from being reused.
        vpFiltreStatutDossier = 0

        If FiltreAnneeResume.Checked = True Then
            vpFiltreAnnee = cbAnneeResume.SelectedValue
        Else
            vpFiltreAnnee = 0
        End If

        If FiltreMoisResume.Checked = True Then
            vpFiltreMois = cbMoisResume.SelectedValue
        Else
            vpFiltreMois = 0
        End If

        frmDossiersTransit.ShowDialog()
    End Sub

    Private Sub dgvDebours_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvDebours.CellDoubleClick
        ' Unlike the transit grids, year and month are read from the row itself (cells 2 and 3),
        ' not from the summary combos. The filter checkboxes play no part here.
        vpFiltreTypeDossier = dgvDebours.Rows(dgvDebours.CurrentCell.RowIndex).Cells(0).Value
        vpFiltreAnnee = dgvDebours.Rows(dgvDebours.CurrentCell.RowIndex).Cells(2).Value
        vpFiltreMois = dgvDebours.Rows(dgvDebours.CurrentCell.RowIndex).Cells(3).Value
        ' No file number: one left by a dossier's drill-down would override type and month.
        vpFiltreNoDossier = ""

        frmLstDebours.ShowDialog()
    End Sub

    ''' <summary>
    ''' The transport dossier combos use their own filter routine, separate from the transport
    ''' summary filter behind cbTypeTransport.
    ''' </summary>
    Private Sub cbTransportType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTransportType.SelectedIndexChanged
        AppliquerFiltreDosTransport()
    End Sub

    Private Sub cbTransportAnnee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTransportAnnee.SelectedIndexChanged
        AppliquerFiltreDosTransport()
    End Sub

    Private Sub cbTypeTransport_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTypeTransport.SelectedIndexChanged
        AppliquerFiltreTransport()
    End Sub

    ''' <summary>
    ''' Every transport summary checkbox and combo reruns the whole filter, so one click refills all
    ''' three tables.
    ''' </summary>
    Private Sub FiltreTypeResumeT_CheckedChanged(sender As Object, e As EventArgs) Handles FiltreTypeResumeT.CheckedChanged
        AppliquerFiltreTransport()
    End Sub

    Private Sub FiltreAnneeResumeT_CheckedChanged(sender As Object, e As EventArgs) Handles FiltreAnneeResumeT.CheckedChanged
        AppliquerFiltreTransport()
    End Sub

    Private Sub FiltreMoisResumeT_CheckedChanged(sender As Object, e As EventArgs) Handles FiltreMoisResumeT.CheckedChanged
        AppliquerFiltreTransport()
    End Sub

    Private Sub cbMoisResumeT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbMoisResumeT.SelectedIndexChanged
        AppliquerFiltreTransport()
    End Sub

    ''' <summary>
    ''' The transit summary controls follow the same pattern: any change reruns
    ''' AppliquerFiltreTransit.
    ''' </summary>
    Private Sub cbTypeTransitResume_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTypeTransitResume.SelectedIndexChanged
        AppliquerFiltreTransit()
    End Sub

    Private Sub FiltreTypeTransitResume_CheckedChanged(sender As Object, e As EventArgs) Handles FiltreTypeTransitResume.CheckedChanged
        AppliquerFiltreTransit()
    End Sub

    Private Sub FiltreAnneeResume_CheckedChanged(sender As Object, e As EventArgs) Handles FiltreAnneeResume.CheckedChanged
        AppliquerFiltreTransit()
    End Sub

    Private sub cbAnneeResume_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbAnneeResume.SelectedIndexChanged
        AppliquerFiltreTransit()
    End Sub

    Private sub FiltreMoisResume_CheckedChanged(sender As Object, e As EventArgs) Handles FiltreMoisResume.CheckedChanged
        AppliquerFiltreTransit()
    End Sub

    Private Sub cbMoisResume_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbMoisResume.SelectedIndexChanged
        AppliquerFiltreTransit()
    End Sub

    Private Sub AfficherLesDossiersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AfficherLesDossiersToolStripMenuItem.Click
        ' Same selection as a double-click on the status grid. It reads CurrentCell, so it acts on
        ' the currently selected row. On the type grid, it is that grid's double-click.
        If cmsDossiersTransit.SourceControl Is dgvTransitType Then
            ' Nothing is passed as the event argument because the type grid's handler reads only
            ' CurrentCell.
            dgvTransitType_CellDoubleClick(sender, Nothing)
            Exit Sub
        End If
        ' An empty grid has no current cell: the menu then does nothing.
        If dgvTransitTypeStatut.CurrentCell Is Nothing Then Exit Sub
        ' The lines from here to the end repeat dgvTransitTypeStatut_CellDoubleClick, with an
        ' added guard for an empty grid.
        vpFiltreTypeDossier = dgvTransitTypeStatut.Rows(dgvTransitTypeStatut.CurrentCell.RowIndex).Cells(0).Value
        vpFiltreStatutDossier = dgvTransitTypeStatut.Rows(dgvTransitTypeStatut.CurrentCell.RowIndex).Cells(3).Value

        If FiltreAnneeResume.Checked = True Then
            vpFiltreAnnee = cbAnneeResume.SelectedValue
        Else
            vpFiltreAnnee = 0
        End If

        If FiltreMoisResume.Checked = True Then
            vpFiltreMois = cbMoisResume.SelectedValue
        Else
            vpFiltreMois = 0
        End If

        frmDossiersTransit.ShowDialog()
    End Sub

    Private Sub cbAnneeResumeT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbAnneeResumeT.SelectedIndexChanged
        AppliquerFiltreTransport()
    End Sub

    Private Sub dgvTransportType_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvTransportType.CellDoubleClick
        ' The menu of an empty grid comes here with no current cell.
        If dgvTransportType.CurrentCell Is Nothing Then Exit Sub
        ' This grid uses the T-suffixed checkboxes and combos, the same ones that drive
        ' AppliquerFiltreTransport. Its filters therefore match what the transport summary shows.
        vpFiltreTypeDossier = dgvTransportType.Rows(dgvTransportType.CurrentCell.RowIndex).Cells(0).Value
        vpFiltreStatutDossier = 0

        If FiltreAnneeResumeT.Checked = True Then
            vpFiltreAnnee = cbAnneeResumeT.SelectedValue
        Else
            vpFiltreAnnee = 0
        End If

        If FiltreMoisResumeT.Checked = True Then
            vpFiltreMois = cbMoisResumeT.SelectedValue
        Else
            vpFiltreMois = 0
        End If

        ' Year and month are 0 when their transport filter boxes are unchecked, the same
        ' convention the transit grids use.
        frmDossiersTransport.ShowDialog()
    End Sub

    Private Sub dgvFactures_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvFactures.CellDoubleClick
        ' The grid shows no invoice number column: it is read from the bound Vue_Facture row.
        vpNofacture = dgvFactures.Rows(dgvFactures.CurrentCell.RowIndex).DataBoundItem("IDFacture")
        ' The invoice id is passed through the shared vpNofacture before the modal form opens.
        frmAffFacture.ShowDialog()
    End Sub

    Private Sub ToolStripButton25_Click(sender As Object, e As EventArgs) Handles ToolStripButton25.Click
        Dim factureReportDataSource As New ReportDataSource
        Dim fileName As String = "rptFacture.rdlc"
        ' The report folder comes from the REP_RAPPORTS parameter, and Path.Combine appends the
        ' .rdlc file name to it.
        Dim reportPath As String = GolbalsProcs.ValParam("REP_RAPPORTS")
        Dim report = Path.Combine(reportPath, fileName)

        With frmImpression.ReportViewer1.LocalReport
            .ReportPath = report
            ' frmImpression is a shared form, so its data sources are cleared first. Otherwise
            ' each click would add another data source to those left by earlier prints.
            .DataSources.Clear()
        End With

        ' A fresh DataSet is filled with every row of Vue_Facture_Detail. It does not reuse the
        ' form's DbfentelinDataSet, so the dashboard filters do not restrict the printed report.
        Dim ds As New dbfentelinDataSet
        Dim Fact As New dbfentelinDataSetTableAdapters.Vue_Facture_DetailTableAdapter
        Fact.Fill(ds.Vue_Facture_Detail)
        ' The name "dbfentelinDataSet" must match the dataset name declared in rptFacture.rdlc, or
        ' the report finds no data.
        factureReportDataSource = New ReportDataSource("dbfentelinDataSet", ds.Tables("Vue_Facture_Detail"))
        frmImpression.ReportViewer1.LocalReport.DataSources.Add(factureReportDataSource)
        ' RefreshReport runs after the data source is attached, so the viewer renders with the
        ' rows just loaded.
        frmImpression.ReportViewer1.RefreshReport()

        frmImpression.ShowDialog()
    End Sub

    Private Sub BindingNavigatorActiver_Click(sender As Object, e As EventArgs) Handles BindingNavigatorActiver.Click

    End Sub
End Class
