' Extends the Vue_FactureDataTable nested in dbfentelinDataSet with a handler for its own
' Vue_FactureRowChanging event.
Partial Class dbfentelinDataSet
    Partial Class Vue_FactureDataTable

        Private Sub Vue_FactureDataTable_Vue_FactureRowChanging(ByVal sender As System.Object, ByVal e As Vue_FactureRowChangeEvent) Handles Me.Vue_FactureRowChanging

        End Sub

    End Class

End Class
