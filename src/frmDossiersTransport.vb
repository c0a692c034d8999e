''' <summary>
''' Fills the vueDossierTransport table of DbfentelinDataSet when the form loads, using one table
''' adapter query chosen from the filter values in GlobalVars, so those values must be set before
''' the form opens.
''' </summary>
Public Class frmDossiersTransport

    Private Sub frmDossiersTransport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Branches are tested in order and only the first match runs; a type of 0 takes the
        ' unfiltered Fill and ignores status, year and month. If no branch matches, for example a
        ' negative type with a year of 0, nothing is filled.
        If GlobalVars.vpFiltreTypeDossier = 0 Then
            'Pas d'autres filtre que celui par défaut
            Me.VueDossierTransportTableAdapter.Fill(Me.DbfentelinDataSet.vueDossierTransport)
        ElseIf GlobalVars.vpFiltreTypeDossier > 0 And GlobalVars.vpFiltreStatutDossier > 0 _
            And GlobalVars.vpFiltreAnnee > 0 And GlobalVars.vpFiltreMois <> 0 Then
            ' Type, status and year must be positive, but any nonzero month is accepted here.
            Me.VueDossierTransportTableAdapter.FillByTypeStatutDate(Me.DbfentelinDataSet.vueDossierTransport, GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreStatutDossier, GlobalVars.vpFiltreAnnee, GlobalVars.vpFiltreMois)
        ElseIf GlobalVars.vpFiltreTypeDossier > 0 And GlobalVars.vpFiltreStatutDossier > 0 _
            And GlobalVars.vpFiltreAnnee > 0 And GlobalVars.vpFiltreMois = 0 Then
            ' A month of 0 means the whole year for the given type and status.
            Me.VueDossierTransportTableAdapter.FillByTypeStatutAnnee(Me.DbfentelinDataSet.vueDossierTransport, GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreStatutDossier, GlobalVars.vpFiltreAnnee)
        ElseIf GlobalVars.vpFiltreTypeDossier > 0 And GlobalVars.vpFiltreAnnee > 0 And GlobalVars.vpFiltreMois > 0 Then
            ' Reached only when status is 0 or less, so status is not passed, e.g. type 1, status
            ' 0, year 3, month 4.
            Me.VueDossierTransportTableAdapter.FillByTypeDate(Me.DbfentelinDataSet.vueDossierTransport, GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreAnnee, GlobalVars.vpFiltreMois)
        ElseIf GlobalVars.vpFiltreAnnee <> 0 And GlobalVars.vpFiltreMois <> 0 Then
            ' Reached only with a nonzero type that failed the earlier tests, such as a negative
            ' type, year or month, which are passed through unchanged.
            Me.VueDossierTransportTableAdapter.FillByTypeDate(Me.DbfentelinDataSet.vueDossierTransport, GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreAnnee, GlobalVars.vpFiltreMois)
        ElseIf GlobalVars.vpFiltreTypeDossier > 0 And GlobalVars.vpFiltreStatutDossier > 0 Then
            'Filtre sur type et status
            Me.VueDossierTransportTableAdapter.FillByTypeStatut(Me.DbfentelinDataSet.vueDossierTransport, GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreStatutDossier)
        ElseIf GlobalVars.vpFiltreTypeDossier > 0 And GlobalVars.vpFiltreAnnee > 0 Then
            ' Status and month are 0 or less here, so only type and year are passed.
            Me.VueDossierTransportTableAdapter.FillByTypeAnnee(Me.DbfentelinDataSet.vueDossierTransport, GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreAnnee)
        ElseIf GlobalVars.vpFiltreTypeDossier > 0 And GlobalVars.vpFiltreMois > 0 Then
            ' Status and year are 0 or less here, so the year is not passed.
            Me.VueDossierTransportTableAdapter.FillByTypeMois(Me.DbfentelinDataSet.vueDossierTransport, GlobalVars.vpFiltreTypeDossier, GlobalVars.vpFiltreMois)
        ElseIf GlobalVars.vpFiltreTypeDossier > 0 Then
            'Filtre sur type dossier seulement (Import ou export)
            Me.VueDossierTransportTableAdapter.FillByType(Me.DbfentelinDataSet.vueDossierTransport, GlobalVars.vpFiltreTypeDossier)
        End If


    End Sub


End Class
