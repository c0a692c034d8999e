''' <summary>
''' Shows a single file chosen by vpFiltreNoDossier: on load it fills three lookup tables in full
''' and five views filtered by that number, and double-clicking an invoice row opens frmAffFacture
''' modally with the row's number in vpNofacture.
''' </summary>
Public Class frmAffDossierTransit

    Private Sub frmAffDossierTransit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The three lookup tables are filled whole, with no filter.
        Me.TypeDossierTransitTableAdapter.Fill(Me.DbfentelinDataSet.TypeDossierTransit)
        Me.ClientTableAdapter.Fill(Me.DbfentelinDataSet.Client)
        Me.StatutDossierTransitTableAdapter.Fill(Me.DbfentelinDataSet.StatutDossierTransit)
        ' These views keep only rows matching vpFiltreNoDossier, so it must be set before the form
        ' loads.
        Me.Vue_lstDossier_DeboursTableAdapter.FillByNoDossier(Me.DbfentelinDataSet.Vue_lstDossier_Debours, vpFiltreNoDossier)
        Me.Vue_lstDossierTransit_FactureTableAdapter.FillByNoDossier(Me.DbfentelinDataSet.Vue_lstDossierTransit_Facture, vpFiltreNoDossier)
        Me.Vue_lstDossierTransit_PrestationTableAdapter.FillByNoDossier(Me.DbfentelinDataSet.Vue_lstDossierTransit_Prestation, vpFiltreNoDossier)
        Me.Vue_lstDossierTransit_MarchandiseTableAdapter.FillByNoDossier(Me.DbfentelinDataSet.Vue_lstDossierTransit_Marchandise, vpFiltreNoDossier)
        Me.Vue_DossierTransitTableAdapter.FillByNoDossier(Me.DbfentelinDataSet.Vue_DossierTransit, vpFiltreNoDossier)

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub


    Private Sub dgvFactures_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFactures.CellContentClick

    End Sub

    Private Sub dgvFactures_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFactures.CellDoubleClick
        ' Reads the first cell of the row holding the current cell, not e.RowIndex, and stores it
        ' before the dialog opens.
        vpNofacture = CStr(dgvFactures.Rows(dgvFactures.CurrentCell.RowIndex).Cells(0).Value)
        frmAffFacture.ShowDialog()
    End Sub
End Class
