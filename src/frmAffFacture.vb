''' <summary>
''' Loads one invoice, whose number is read from GlobalVars.vpNofacture, into the invoice view and
''' invoice tables when the form opens.
''' </summary>
Public Class frmAffFacture

    Private Sub frmAffFacture_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' GlobalVars.vpNofacture must be set before the form loads.
        Me.Vue_FactureTableAdapter.FillByNoFacture(Me.DbfentelinDataSet.Vue_Facture, GlobalVars.vpNofacture)
        Me.FactureTableAdapter.FillByNoFacture(Me.DbfentelinDataSet.Facture, GlobalVars.vpNofacture)
    End Sub

    Private Sub txtNoFacture_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNoFacture.TextChanged
        ' Refills only Vue_Facture, still keyed by the global number rather than the text box's
        ' contents.
        Me.Vue_FactureTableAdapter.FillByNoFacture(Me.DbfentelinDataSet.Vue_Facture, GlobalVars.vpNofacture)
    End Sub
End Class
