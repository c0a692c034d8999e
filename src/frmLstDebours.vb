''' <summary>
''' Form that fills the dataset's Vue_lstDossier_Debours table on load, choosing among three adapter
''' queries according to the shared vpFiltre values that must be set before it opens.
''' </summary>
Public Class frmLstDebours

    Private Sub BindingNavigatorFermer_Click(sender As Object, e As EventArgs) Handles BindingNavigatorFermer.Click
        Me.Close()

    End Sub

    Private Sub frmLstDebours_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' No type and no number set means the whole view is loaded.
        If vpFiltreTypeDossier = 0 AndAlso vpFiltreNoDossier = "" Then
            Vue_lstDossier_DeboursTableAdapter.Fill(DbfentelinDataSet.Vue_lstDossier_Debours)

        Else

            ' A number filter wins over the type, year and month filters.
            If Not vpFiltreNoDossier = "" Then
                Vue_lstDossier_DeboursTableAdapter.FillByNoDossier(DbfentelinDataSet.Vue_lstDossier_Debours, vpFiltreNoDossier)
            Else
                ' All three must be set; with type 2 and month 0, no fill runs and the table stays
                ' as it was.
                If vpFiltreTypeDossier > 0 And Not vpFiltreAnnee = 0 And Not vpFiltreMois = 0 Then
                    Vue_lstDossier_DeboursTableAdapter.FillByTypeDate(DbfentelinDataSet.Vue_lstDossier_Debours, vpFiltreTypeDossier, vpFiltreAnnee, vpFiltreMois)
                End If

            End If
        End If
    End Sub
End Class
