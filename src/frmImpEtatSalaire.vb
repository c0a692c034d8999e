Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Public Class frmImpEtatSalaire
    Private Sub btnAfficher_Click(sender As Object, e As EventArgs) Handles btnAfficher.Click
        'Définition de la source des données pour le contrôle ReportViewer
        Dim dsrc1 As New ReportDataSource

        'Déclaration des options d'impression
        Dim Permanent As Boolean
        Dim Nonpermanent As Boolean

        ' A failing step stops the routine and jumps to ErreurAffichage, so frmImpression does not
        ' open when a fill or a parameter call raised an error.
        On Error GoTo ErreurAffichage

        Cursor.Current = Cursors.WaitCursor

        'on récupère les deux dates choisies pour la période des travaux
        Dim dtDebut As Date
        Dim dtFin As Date
        dtDebut = dteDebut.Value
        dtFin = dteFin.Value

        Dim sPath As String
        Dim sFile As String
        Dim sDossier As String
        Dim sNav As String

        'On récupère le navire sélectionné s'il y a lieu.
        If cbNavire.Text = "" Then
            ' "Aucun" is both the Navire value shown on the report and the marker that tells the
            ' fill below to apply no ship filter.
            sNav = "Aucun"
        Else
            sNav = cbNavire.Text
        End If

        'Appel du rapport à afficher
        sFile = "EtatSalaire.rdlc"

        'On récupère le chemin d'accès au répertoire des rapports
        sPath = ValParam("REP_RAPPORTS")

        'On le mémorise avec le nom de l'état
        Dim sReport As String = System.IO.Path.Combine(sPath, sFile)

        'Mise à jour de la source du rapport
        With frmImpression.ReportViewer1.LocalReport
            .ReportPath = sReport
            ' Clearing here leaves dsrc1 as the only data source on this viewer, whatever an
            ' earlier report added.
            .DataSources.Clear()
        End With

        'Instanciation du Dataset et du Tableau
        Dim DockerDataSet As New DockerDataSet
        ' The dossier and ship queries select no idBordereau, part of the table's key: their rows
        ' are loaded without the key check, so that only a real failure stops the statement.
        DockerDataSet.EnforceConstraints = False
        Dim vue_rpt_docker_personnel_heuresTableAdapter As New DockerDataSetTableAdapters.vue_rpt_docker_personnel_heuresTableAdapter

        'Si un numéro dossier a été entré
        sDossier = txtNoDossier.Text
        ' A case number takes precedence: when one is entered, the ship choice only changes the
        ' Navire parameter, not the rows loaded.
        If sDossier <> "" Then
            If rbPermanent.Checked = True Then
                vue_rpt_docker_personnel_heuresTableAdapter.FillByDossierDatePermanent(DockerDataSet.vue_rpt_docker_personnel_heures, txtNoDossier.Text, dtDebut, dtFin)
            ElseIf rbOccasionnel.Checked = True Then
                vue_rpt_docker_personnel_heuresTableAdapter.FillByDossierDateOccasionnel(DockerDataSet.vue_rpt_docker_personnel_heures, txtNoDossier.Text, dtDebut, dtFin)
            Else
                vue_rpt_docker_personnel_heuresTableAdapter.FillByDossierDate(DockerDataSet.vue_rpt_docker_personnel_heures, sDossier, dtDebut, dtFin)
            End If
        Else
            'Si aucun navire n'a été sélectionné
            If sNav = "Aucun" Then
                If rbPermanent.Checked = True Then
                    vue_rpt_docker_personnel_heuresTableAdapter.FillByDatePermanent(DockerDataSet.vue_rpt_docker_personnel_heures, dtDebut, dtFin)
                ElseIf rbOccasionnel.Checked = True Then
                    vue_rpt_docker_personnel_heuresTableAdapter.FillByDateOccasionnel(DockerDataSet.vue_rpt_docker_personnel_heures, dtDebut, dtFin)
                Else
                    vue_rpt_docker_personnel_heuresTableAdapter.FillByDate(DockerDataSet.vue_rpt_docker_personnel_heures, dtDebut, dtFin)
                End If
                'Si un navire est sélectionné
            Else
                If rbPermanent.Checked = True Then
                    ' SelectedValue is idNav, the combo's ValueMember, while sNav holds the
                    ' displayed LibNav text.
                    vue_rpt_docker_personnel_heuresTableAdapter.FillByNavireDatePermanent(DockerDataSet.vue_rpt_docker_personnel_heures, dtDebut, dtFin, cbNavire.SelectedValue)
                ElseIf rbOccasionnel.Checked = True Then
                    vue_rpt_docker_personnel_heuresTableAdapter.FillByNavireDateOccasionnel(DockerDataSet.vue_rpt_docker_personnel_heures, dtDebut, dtFin, cbNavire.SelectedValue)
                Else
                    vue_rpt_docker_personnel_heuresTableAdapter.FillByNavireDate(DockerDataSet.vue_rpt_docker_personnel_heures, dtDebut, dtFin, cbNavire.SelectedValue)
                End If
            End If
        End If

        'Mise en dataset du tableau seulement
        dsrc1 = New ReportDataSource("DockerDataSet", DockerDataSet.Tables("vue_rpt_docker_personnel_heures"))

        'Si "Les deux" est coché, les deux statuts sont retenus
        If rbTous.Checked = True Then
            ' Exactly one status button is checked, so these flags repeat the same status filter
            ' the fill used.
            Permanent = True
            Nonpermanent = True
        Else
            If rbPermanent.Checked = True Then
                Permanent = True
            Else
                Permanent = False
            End If
            If rbOccasionnel.Checked = True Then
                Nonpermanent = True
            Else
                Nonpermanent = False
            End If
        End If

        'Définition des paramètres du rapport selon les options retenues
        Dim paramdteDebut As New Microsoft.Reporting.WinForms.ReportParameter("dteDebut", CStr(dtDebut))
        ' CStr formats the date with the current culture, so the report receives text, not a Date.
        Dim ReportParameter1(0) As Microsoft.Reporting.WinForms.ReportParameter
        ReportParameter1(0) = paramdteDebut
        Dim paramdteFin As New Microsoft.Reporting.WinForms.ReportParameter("dteFin", CStr(dtFin))
        Dim ReportParameter3(0) As Microsoft.Reporting.WinForms.ReportParameter
        ReportParameter3(0) = paramdteFin
        Dim paramNavire As New Microsoft.Reporting.WinForms.ReportParameter("Navire", sNav)
        Dim ReportParameter4(0) As Microsoft.Reporting.WinForms.ReportParameter
        ReportParameter4(0) = paramNavire
        ' CStr of a Boolean gives "True" or "False".
        Dim paramPermanent As New Microsoft.Reporting.WinForms.ReportParameter("Permanent", CStr(Permanent))
        Dim ReportParameter6(0) As Microsoft.Reporting.WinForms.ReportParameter
        ReportParameter6(0) = paramPermanent
        Dim paramOccasionnel As New Microsoft.Reporting.WinForms.ReportParameter("Occasionnel", CStr(Nonpermanent))
        Dim ReportParameter5(0) As Microsoft.Reporting.WinForms.ReportParameter
        ReportParameter5(0) = paramOccasionnel
        Dim paramDossier As New Microsoft.Reporting.WinForms.ReportParameter("Dossier", sDossier)
        Dim ReportParameter2(0) As Microsoft.Reporting.WinForms.ReportParameter
        ReportParameter2(0) = paramDossier
        ' Each call sets one parameter; all six names must exist in the report, with dsrc1 added
        ' before the refresh.
        frmImpression.ReportViewer1.LocalReport.SetParameters(ReportParameter1)
        frmImpression.ReportViewer1.LocalReport.SetParameters(ReportParameter3)
        frmImpression.ReportViewer1.LocalReport.SetParameters(ReportParameter4)
        frmImpression.ReportViewer1.LocalReport.SetParameters(ReportParameter6)
        frmImpression.ReportViewer1.LocalReport.SetParameters(ReportParameter5)
        frmImpression.ReportViewer1.LocalReport.SetParameters(ReportParameter2)
        frmImpression.ReportViewer1.LocalReport.DataSources.Add(dsrc1)

        frmImpression.ReportViewer1.RefreshReport()
        ' The cursor is restored before ShowDialog, which blocks until the report window closes.
        Cursor.Current = Cursors.Default
        frmImpression.ShowDialog()
        Exit Sub

ErreurAffichage:
        Cursor.Current = Cursors.Default
        MsgBox("Erreur lors de la préparation de l'état : " & Err.Description, MsgBoxStyle.Critical)
    End Sub

    Private Sub btnFermer_Click(sender As Object, e As EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub

    'Section chargement du formulaire
    Private Sub frmImpEtatSalaire_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The ship list is loaded into the bound table before the combo is shown.
        Me.NaviresTableAdapter.Fill(Me.DockerDataSet.navires)
        ' The combo shows the list's current ship: select it, so that its idNav is the one printed.
        cbNavire.SelectedIndex = NaviresBindingSource.Position

        ' The default period runs from one month back to today; from the 31st, DateAdd lands on
        ' the last day of a shorter previous month.
        dteDebut.Value = DateAdd(DateInterval.Month, -1, DateTime.Today)
        dteFin.Value = System.DateTime.Today
    End Sub
End Class
