Public Class frmParametreSys

    Private Sub frmParametreSys_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads only the record whose id GlobalVars.pvIntTemp holds.
        Me.Parametre_sysTableAdapter.FillById(Me.DbfentelinDataSet.Parametre_sys, GlobalVars.pvIntTemp)

    End Sub

    Private Sub BindingNavigatorEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorEnregistrer.Click
        ' Validate and EndEdit push the focused text box into the row; without them Update misses
        ' the last edit. Mono's Validate does not, so the bound fields write their values themselves.
        Me.Validate()
        EcrireChamps(Me.ParametresysBindingSource)
        Me.ParametresysBindingSource.EndEdit()
        Me.Parametre_sysTableAdapter.Update(Me.DbfentelinDataSet.Parametre_sys)
        MsgBox("Enregistrement fait avec succès", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub BindingNavigatorFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorFermer.Click
        Me.Close()
    End Sub
End Class
