''' <summary>
''' Lists transit dossiers in dgvDossiersTransit by filling the vueDossierTransit table with one
''' adapter query, chosen from the type, status, year and month filters held in GlobalVars. The
''' context-menu items and the double-click all copy the current row's dossier number into
''' GlobalVars.vpFiltreNoDossier and then open another form modally. That form gets no argument, so
''' the shared value must be written before ShowDialog.
''' </summary>
Public Class frmDossiersTransit

    Private Sub frmDossiersTransit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' A type filter of 0 loads every row and ignores the other filters. The branches are
        ' tested in order, so the most specific matching combination wins.
        If GlobalVars.vpFiltreTypeDossier = 0 Then
            Me.VueDossierTransitTableAdapter.Fill(Me.DbfentelinDataSet.vueDossierTransit)
        ElseIf GlobalVars.vpFiltreTypeDossier > 0 And GlobalVars.vpFiltreStatutDossier > 0 And GlobalVars.vpFiltreAnnee > 0 And GlobalVars.vpFiltreMois <> 0 Then
            VueDossierTransitTableAdapter.FillByTypeStatutDate(Me.DbfentelinDataSet.vueDossierTransit, GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreStatutDossier, GlobalVars.vpFiltreAnnee, GlobalVars.vpFiltreMois)
        ElseIf GlobalVars.vpFiltreTypeDossier > 0 And GlobalVars.vpFiltreStatutDossier > 0 And GlobalVars.vpFiltreAnnee > 0 And GlobalVars.vpFiltreMois = 0 Then
            VueDossierTransitTableAdapter.FillByTypeStatutAnnee(Me.DbfentelinDataSet.vueDossierTransit, GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreStatutDossier, GlobalVars.vpFiltreAnnee)
        ElseIf GlobalVars.vpFiltreTypeDossier > 0 And GlobalVars.vpFiltreStatutDossier > 0 And GlobalVars.vpFiltreAnnee = 0 And GlobalVars.vpFiltreMois > 0 Then
            VueDossierTransitTableAdapter.FillByTypeStatutMois(Me.DbfentelinDataSet.vueDossierTransit, GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreStatutDossier, GlobalVars.vpFiltreMois)
        ElseIf GlobalVars.vpFiltreAnnee <> 0 And GlobalVars.vpFiltreMois <> 0 Then
            VueDossierTransitTableAdapter.FillByTypeDate(Me.DbfentelinDataSet.vueDossierTransit, GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreAnnee, GlobalVars.vpFiltreMois)
        ElseIf GlobalVars.vpFiltreTypeDossier > 0 And GlobalVars.vpFiltreStatutDossier > 0 Then
            VueDossierTransitTableAdapter.FillByTypeStatut(Me.DbfentelinDataSet.vueDossierTransit, GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreStatutDossier)
        ElseIf GlobalVars.vpFiltreTypeDossier > 0 And GlobalVars.vpFiltreAnnee > 0 Then
            VueDossierTransitTableAdapter.FillByTypeAnnee(Me.DbfentelinDataSet.vueDossierTransit, GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreAnnee)
        ElseIf GlobalVars.vpFiltreTypeDossier > 0 And GlobalVars.vpFiltreMois > 0 Then
            VueDossierTransitTableAdapter.FillByTypeMois(Me.DbfentelinDataSet.vueDossierTransit, GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreMois)
        ElseIf GlobalVars.vpFiltreTypeDossier > 0 Then
            VueDossierTransitTableAdapter.FillByType(Me.DbfentelinDataSet.vueDossierTransit, GlobalVars.vpFiltreTypeDossier)
        End If
    End Sub

    Private Sub cms_DossiersTransit_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles cms_DossiersTransit.Opening

    End Sub

    Private Sub FactureToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FactureToolStripMenuItem.Click
        ' Cells(0) is NoDossier by collection index, so columns reordered by the user do not
        ' change it. Mono's grid makes the right-clicked cell current, so this reads the clicked
        ' row. A current cell must exist.
        GlobalVars.vpFiltreNoDossier = dgvDossiersTransit.Rows(dgvDossiersTransit.CurrentCell.RowIndex).Cells(0).Value
        ' ShowDialog blocks until the invoices form closes, and this list is not reloaded
        ' afterwards.
        frmFactures.ShowDialog()
    End Sub

    Private Sub DéboursToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DéboursToolStripMenuItem.Click
        GlobalVars.vpFiltreNoDossier = dgvDossiersTransit.Rows(dgvDossiersTransit.CurrentCell.RowIndex).Cells(0).Value
        ' This follows the same pattern as the invoice item, opening the disbursement list for the
        ' current row's dossier.
        frmLstDebours.ShowDialog()
    End Sub

    Private Sub dgvDossiersTransit_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvDossiersTransit.CellContentClick

    End Sub

    Private Sub AfficherLesDétailsDuDossierToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AfficherLesDétailsDuDossierToolStripMenuItem.Click
        GlobalVars.vpFiltreNoDossier = dgvDossiersTransit.Rows(dgvDossiersTransit.CurrentCell.RowIndex).Cells(0).Value
        frmAffDossierTransit.ShowDialog()
    End Sub

    Private Sub dgvDossiersTransit_CellDoubleClick(ByVal sender As Object,  _
        ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles  _
        dgvDossiersTransit.CellDoubleClick
        ' On a data cell the first click has already made that cell current, so CurrentCell yields
        ' the double-clicked row.
        GlobalVars.vpFiltreNoDossier = dgvDossiersTransit.Rows(dgvDossiersTransit.CurrentCell.RowIndex).Cells(0).Value
        frmAffDossierTransit.ShowDialog()
    End Sub
End Class
