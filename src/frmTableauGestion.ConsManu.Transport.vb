' Reloads two data tables, one for ConsManu folders and one for Transport folders, from four
' filter check boxes (type, status, year, month) and the combo box paired with each. Each
' procedure reads the four check states, picks the one table-adapter query made for that exact
' combination, and passes the selected combo values in a fixed order: type, status, year, month.
' The two procedures share no state. AppliquerFiltreCM fills vueDossierConsManu of
' DbfentelinDataSet, and AppliquerFiltreDosTransport fills vueDossierTransport of
' DbfentelinDataSet1, a separate data set instance. Both run the query between a wait cursor and
' the default cursor.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient

Partial Public Class frmTableauGestion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appliquer le filtre sur les dossiers ConsManu
    ''' </summary>
    Private Sub AppliquerFiltreCM()

        ' The wait cursor is set before the query because the chosen Fill runs synchronously on
        ' the UI thread. The form cannot respond until the adapter returns, and the cursor tells
        ' the user the filter is working.
        Cursor.Current = Cursors.WaitCursor

        ' Each condition tests all four boxes against an exact checked or unchecked state. The
        ' fifteen branches therefore never overlap, and their order does not change which one
        ' runs. Together they cover every combination except all four unchecked, which falls to
        ' Else and the parameterless Fill. A combo is read only when its box is checked, so a
        ' value left in an unchecked filter's combo has no effect. Example: Type and Annee
        ' checked, Statut and Mois cleared, matches only the Type et Annee branch, which calls
        ' FillByTypeAnnee with cbCMType.SelectedValue and then cbCMAnnee.SelectedValue.
        If FiltreCMType.Checked = True And FiltreCMStatut.Checked = True And _
            FiltreCMAnnee.Checked = True And FiltreCMMois.Checked = True Then
            'Type, Annee, Mois et Statut
            Me.VueDossierConsManuTableAdapter.FillByTypeStatutDate(Me.DbfentelinDataSet.vueDossierConsManu, cbCMType.SelectedValue, cbCMStatut.SelectedValue, cbCMAnnee.SelectedValue, cbCMMois.SelectedValue)

        ElseIf FiltreCMType.Checked = True And FiltreCMStatut.Checked = False And _
            FiltreCMAnnee.Checked = False And FiltreCMMois.Checked = False Then
            'Type seul
            Me.VueDossierConsManuTableAdapter.FillByType(Me.DbfentelinDataSet.vueDossierConsManu, cbCMType.SelectedValue)

        ElseIf FiltreCMType.Checked = True And FiltreCMStatut.Checked = False And _
            FiltreCMAnnee.Checked = True And FiltreCMMois.Checked = True Then
            'Type, Annee et Mois
            Me.VueDossierConsManuTableAdapter.FillByTypeDate(Me.DbfentelinDataSet.vueDossierConsManu, cbCMType.SelectedValue, cbCMAnnee.SelectedValue, cbCMMois.SelectedValue)

        ElseIf FiltreCMType.Checked = True And FiltreCMStatut.Checked = False And _
         FiltreCMAnnee.Checked = True And FiltreCMMois.Checked = False Then
            'Type et Annee
            Me.VueDossierConsManuTableAdapter.FillByTypeAnnee(Me.DbfentelinDataSet.vueDossierConsManu, cbCMType.SelectedValue, cbCMAnnee.SelectedValue)

        ElseIf FiltreCMType.Checked = True And FiltreCMStatut.Checked = False And _
            FiltreCMAnnee.Checked = False And FiltreCMMois.Checked = True Then
            'Type et Mois
            Me.VueDossierConsManuTableAdapter.FillByTypeMois(Me.DbfentelinDataSet.vueDossierConsManu, cbCMType.SelectedValue, cbCMMois.SelectedValue)

        ElseIf FiltreCMType.Checked = False And FiltreCMStatut.Checked = True And _
            FiltreCMAnnee.Checked = False And FiltreCMMois.Checked = False Then
            'Statut seul
            Me.VueDossierConsManuTableAdapter.FillByStatut(Me.DbfentelinDataSet.vueDossierConsManu, cbCMStatut.SelectedValue)

        ElseIf FiltreCMType.Checked = False And FiltreCMStatut.Checked = True And FiltreCMAnnee.Checked = True And _
            FiltreCMMois.Checked = True Then
            'Statut, Annee et Mois
            VueDossierConsManuTableAdapter.FillByStatutDate(DbfentelinDataSet.vueDossierConsManu, cbCMStatut.SelectedValue, cbCMAnnee.SelectedValue, cbCMMois.SelectedValue)

        ElseIf FiltreCMType.Checked = False And FiltreCMStatut.Checked = True And FiltreCMAnnee.Checked = True And _
        FiltreCMMois.Checked = False Then
            'Statut et Annee
            VueDossierConsManuTableAdapter.FillByStatutAnnee(DbfentelinDataSet.vueDossierConsManu, cbCMStatut.SelectedValue, cbCMAnnee.SelectedValue)

        ElseIf FiltreCMType.Checked = False And FiltreCMStatut.Checked = True And FiltreCMAnnee.Checked = False And _
            FiltreCMMois.Checked = True Then
            'Statut et Mois
            VueDossierConsManuTableAdapter.FillByStatutMois(DbfentelinDataSet.vueDossierConsManu, cbCMStatut.SelectedValue, cbCMMois.SelectedValue)

        ElseIf FiltreCMType.Checked = True And FiltreCMStatut.Checked = True And FiltreCMAnnee.Checked = False And _
            FiltreCMMois.Checked = False Then
            'Type et Statut
            VueDossierConsManuTableAdapter.FillByTypeStatut(DbfentelinDataSet.vueDossierConsManu, cbCMType.SelectedValue, cbCMStatut.SelectedValue)

        ElseIf FiltreCMType.Checked = True And FiltreCMStatut.Checked = True And FiltreCMAnnee.Checked = True And _
            FiltreCMMois.Checked = False Then
            'Type, Statut et Annee
            VueDossierConsManuTableAdapter.FillByTypeStatutAnnee(DbfentelinDataSet.vueDossierConsManu, cbCMType.SelectedValue, cbCMStatut.SelectedValue, cbCMAnnee.SelectedValue)

        ElseIf FiltreCMType.Checked = True And FiltreCMStatut.Checked = True And FiltreCMAnnee.Checked = False And _
            FiltreCMMois.Checked = True Then
            'Type, Statut et Mois
            VueDossierConsManuTableAdapter.FillByTypeStatutMois(DbfentelinDataSet.vueDossierConsManu, cbCMType.SelectedValue, cbCMStatut.SelectedValue, cbCMMois.SelectedValue)

        ElseIf FiltreCMType.Checked = False And FiltreCMStatut.Checked = False And FiltreCMAnnee.Checked = True And _
            FiltreCMMois.Checked = True Then
            'Annee et Mois
            VueDossierConsManuTableAdapter.FillByDate(DbfentelinDataSet.vueDossierConsManu, cbCMAnnee.SelectedValue, cbCMMois.SelectedValue)

        ElseIf FiltreCMType.Checked = False And FiltreCMStatut.Checked = False And FiltreCMAnnee.Checked = True And _
            FiltreCMMois.Checked = False Then
            'Annee seule
            VueDossierConsManuTableAdapter.FillByAnnee(DbfentelinDataSet.vueDossierConsManu, cbCMAnnee.SelectedValue)

        ElseIf FiltreCMType.Checked = False And FiltreCMStatut.Checked = False And FiltreCMAnnee.Checked = False And _
            FiltreCMMois.Checked = True Then
            'Mois seul
            VueDossierConsManuTableAdapter.FillByMois(DbfentelinDataSet.vueDossierConsManu, cbCMMois.SelectedValue)

        Else
            'Lister Tous
            VueDossierConsManuTableAdapter.Fill(DbfentelinDataSet.vueDossierConsManu)
        End If
        ' Puts the normal cursor back once the selected Fill has returned and vueDossierConsManu
        ' holds the rows for the current filter state.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Appliquer le filtre sur les dossiers Transport
    ''' </summary>
    Private Sub AppliquerFiltreDosTransport()

        ' Same cursor handling as the ConsManu procedure: the wait cursor covers the synchronous
        ' query on vueDossierTransport.
        Cursor.Current = Cursors.WaitCursor

        ' Same sixteen-case decision table as AppliquerFiltreCM, but it reads the FiltreTransport
        ' check boxes and cbTransport combos and fills DbfentelinDataSet1.vueDossierTransport. A
        ' filter added to or removed from one tab must be mirrored here, with every condition
        ' extended to the new box and one branch per new combination. In both tables the adapter
        ' names follow the checked filters: queries ending in Date take year and month together,
        ' Annee takes the year alone and Mois the month alone. Example: only Mois checked calls
        ' FillByMois with cbTransportMois.SelectedValue, Statut with Annee and Mois calls
        ' FillByStatutDate with three values, and nothing checked reaches Else.
        If FiltreTransportType.Checked = True And FiltreTransportStatut.Checked = True And _
            FiltreTransportAnnee.Checked = True And FiltreTransportMois.Checked = True Then
            'Type, Annee, Mois et Statut
            Me.VueDossierTransportTableAdapter.FillByTypeStatutDate(Me.DbfentelinDataSet1.vueDossierTransport, cbTransportType.SelectedValue, cbTransportStatut.SelectedValue, cbTransportAnnee.SelectedValue, cbTransportMois.SelectedValue)

        ElseIf FiltreTransportType.Checked = True And FiltreTransportStatut.Checked = False And _
            FiltreTransportAnnee.Checked = False And FiltreTransportMois.Checked = False Then
            'Type seul
            Me.VueDossierTransportTableAdapter.FillByType(Me.DbfentelinDataSet1.vueDossierTransport, cbTransportType.SelectedValue)

        ElseIf FiltreTransportType.Checked = True And FiltreTransportStatut.Checked = False And FiltreTransportAnnee.Checked = True And _
            FiltreTransportMois.Checked = True Then
            'Type, Annee et Mois
            Me.VueDossierTransportTableAdapter.FillByTypeDate(Me.DbfentelinDataSet1.vueDossierTransport, cbTransportType.SelectedValue, cbTransportAnnee.SelectedValue, cbTransportMois.SelectedValue)

        ElseIf FiltreTransportType.Checked = True And FiltreTransportStatut.Checked = False And FiltreTransportAnnee.Checked = True And _
         FiltreTransportMois.Checked = False Then
            'Type et Annee
            Me.VueDossierTransportTableAdapter.FillByTypeAnnee(Me.DbfentelinDataSet1.vueDossierTransport, cbTransportType.SelectedValue, cbTransportAnnee.SelectedValue)

        ElseIf FiltreTransportType.Checked = True And FiltreTransportStatut.Checked = False And FiltreTransportAnnee.Checked = False And _
            FiltreTransportMois.Checked = True Then
            'Type et Mois
            Me.VueDossierTransportTableAdapter.FillByTypeMois(Me.DbfentelinDataSet1.vueDossierTransport, cbTransportType.SelectedValue, cbTransportMois.SelectedValue)

        ElseIf FiltreTransportType.Checked = False And FiltreTransportStatut.Checked = True And FiltreTransportAnnee.Checked = False And _
            FiltreTransportMois.Checked = False Then
            'Statut seul
            Me.VueDossierTransportTableAdapter.FillByStatut(Me.DbfentelinDataSet1.vueDossierTransport, cbTransportStatut.SelectedValue)

        ElseIf FiltreTransportType.Checked = False And FiltreTransportStatut.Checked = True And FiltreTransportAnnee.Checked = True And _
            FiltreTransportMois.Checked = True Then
            'Statut, Annee et Mois
            VueDossierTransportTableAdapter.FillByStatutDate(DbfentelinDataSet1.vueDossierTransport, cbTransportStatut.SelectedValue, cbTransportAnnee.SelectedValue, cbTransportMois.SelectedValue)

        ElseIf FiltreTransportType.Checked = False And FiltreTransportStatut.Checked = True And FiltreTransportAnnee.Checked = True And _
        FiltreTransportMois.Checked = False Then
            'Statut et Annee
            VueDossierTransportTableAdapter.FillByStatutAnnee(DbfentelinDataSet1.vueDossierTransport, cbTransportStatut.SelectedValue, cbTransportAnnee.SelectedValue)

        ElseIf FiltreTransportType.Checked = False And FiltreTransportStatut.Checked = True And FiltreTransportAnnee.Checked = False And _
            FiltreTransportMois.Checked = True Then
            'Statut et Mois
            VueDossierTransportTableAdapter.FillByStatutMois(DbfentelinDataSet1.vueDossierTransport, cbTransportStatut.SelectedValue, cbTransportMois.SelectedValue)

        ElseIf FiltreTransportType.Checked = True And FiltreTransportStatut.Checked = True And FiltreTransportAnnee.Checked = False And _
            FiltreTransportMois.Checked = False Then
            'Type et Statut
            VueDossierTransportTableAdapter.FillByTypeStatut(DbfentelinDataSet1.vueDossierTransport, cbTransportType.SelectedValue, cbTransportStatut.SelectedValue)

        ElseIf FiltreTransportType.Checked = True And FiltreTransportStatut.Checked = True And FiltreTransportAnnee.Checked = True And _
            FiltreTransportMois.Checked = False Then
            'Type, Statut et Annee
            VueDossierTransportTableAdapter.FillByTypeStatutAnnee(DbfentelinDataSet1.vueDossierTransport, cbTransportType.SelectedValue, cbTransportStatut.SelectedValue, cbTransportAnnee.SelectedValue)

        ElseIf FiltreTransportType.Checked = True And FiltreTransportStatut.Checked = True And FiltreTransportAnnee.Checked = False And _
            FiltreTransportMois.Checked = True Then
            'Type, Statut et Mois
            VueDossierTransportTableAdapter.FillByTypeStatutMois(DbfentelinDataSet1.vueDossierTransport, cbTransportType.SelectedValue, cbTransportStatut.SelectedValue, cbTransportMois.SelectedValue)

        ElseIf FiltreTransportType.Checked = False And FiltreTransportStatut.Checked = False And FiltreTransportAnnee.Checked = True And _
            FiltreTransportMois.Checked = True Then
            'Annee et Mois
            VueDossierTransportTableAdapter.FillByDate(DbfentelinDataSet1.vueDossierTransport, cbTransportAnnee.SelectedValue, cbTransportMois.SelectedValue)

        ElseIf FiltreTransportType.Checked = False And FiltreTransportStatut.Checked = False And FiltreTransportAnnee.Checked = True And _
            FiltreTransportMois.Checked = False Then
            'Annee seule
            VueDossierTransportTableAdapter.FillByAnnee(DbfentelinDataSet1.vueDossierTransport, cbTransportAnnee.SelectedValue)

        ElseIf FiltreTransportType.Checked = False And FiltreTransportStatut.Checked = False And FiltreTransportAnnee.Checked = False And _
            FiltreTransportMois.Checked = True Then
            'Mois seul
            VueDossierTransportTableAdapter.FillByMois(DbfentelinDataSet1.vueDossierTransport, cbTransportMois.SelectedValue)

        Else
            'Lister Tous
            VueDossierTransportTableAdapter.Fill(DbfentelinDataSet1.vueDossierTransport)
        End If
        ' Restores the default cursor after the Transport table has been refilled by whichever
        ' branch ran.
        Cursor.Current = Cursors.Default
    End Sub

End Class
