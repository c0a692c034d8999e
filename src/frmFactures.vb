''' <summary>
''' Fills the Facture table with rows for the dossier in vpFiltreNoDossier; clicking a grid cell
''' passes that row's second-column value through vpNofacture to frmAffFacture.
''' </summary>
Public Class frmFactures

    Private Sub frmFactures_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.FactureTableAdapter.FillByDossier(Me.DbfentelinDataSet.Facture, vpFiltreNoDossier)
    End Sub

    Private Sub dgvFactures_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFactures.CellContentClick
        ' Reads the current cell's row, not e.RowIndex, and must set vpNofacture before the modal
        ' dialog opens.
        vpNofacture = CStr(dgvFactures.Rows(dgvFactures.CurrentCell.RowIndex).Cells(1).Value)
        frmAffFacture.ShowDialog()
    End Sub

End Class
