' Builds a bordereau list report from an optional dossier number and an optional date period, then
' shows it in the shared print form's report viewer. The display button picks one of four table
' adapter fill queries, wraps the filled view table as the report's data source and passes the
' filter values as report parameters. The print form resets its viewer when it closes, so each
' display reloads the report path, data source and parameters from scratch.
Imports Microsoft.Reporting.WinForms

Public Class frmImpListeBordereaux
    Private Sub frmImpListeBordereaux_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        ' Both pickers start unchecked, so the first display has no period filter; checking either
        ' picker turns on the date filter.
        dteDebut.Checked = False
        dteFin.Checked = False
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub btnFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub

    Private Sub btnAfficher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAfficher.Click
        Cursor.Current = Cursors.WaitCursor
        Dim DateDebut As DateTime = dteDebut.Value
        Dim DateFin As DateTime = dteFin.Value
        Dim reportPath As String
        Dim parameters() As ReportParameter
        Dim parameters2() As ReportParameter
        Dim parameters3() As ReportParameter
        Dim paramDateFin As ReportParameter
        Dim paramDateDebut As ReportParameter
        Dim paramDossier As ReportParameter
        Dim rptDataSource As New ReportDataSource

        Dim nomFichierRpt As String = "rpt_LstBordereau.rdlc"

        ' The report folder comes from the REP_RAPPORTS setting, and the .rdlc file name is joined
        ' onto it.
        Dim dir As String = GolbalsProcs.ValParam("REP_RAPPORTS")

        reportPath = System.IO.Path.Combine(dir, nomFichierRpt)

        With frmImpression.ReportViewer1.LocalReport
            .ReportPath = reportPath
            ' Clearing first keeps data sources from an earlier display from piling up on the
            ' reused viewer.
            .DataSources.Clear()
        End With

        Dim DockerDbSet As New DockerDataSet
        Dim TaDocker As New DockerDataSetTableAdapters.vue_rpt_docker_bordereauTableAdapter

        Dim Dossier As String
        Dossier = txtNoDossier.Text

        If Dossier <> "" Then
            ' If only one picker is checked, both values are still passed, so the unchecked
            ' picker's current Value becomes the other bound.
            If dteDebut.Checked Or dteFin.Checked Then
                ' Converting to a short date string and back drops the time of day, so 14:35 on a
                ' given day becomes midnight of that day.
                TaDocker.FillByDossierDate(DockerDbSet.vue_rpt_docker_bordereau, Dossier, CDate(DateDebut.ToShortDateString), CDate(DateFin.ToShortDateString))
            Else
                TaDocker.FillByDossier(DockerDbSet.vue_rpt_docker_bordereau, Dossier)
            End If
        Else
            If dteDebut.Checked Or dteFin.Checked Then
                TaDocker.FillByDate(DockerDbSet.vue_rpt_docker_bordereau, CDate(DateDebut.ToShortDateString), CDate(DateFin.ToShortDateString))
            Else
                TaDocker.Fill(DockerDbSet.vue_rpt_docker_bordereau)
            End If
        End If

        ' The name "DockerDataSet" must match the dataset name declared inside the .rdlc.
        rptDataSource = New ReportDataSource("DockerDataSet", DockerDbSet.Tables("vue_rpt_docker_bordereau"))

        paramDateDebut = New ReportParameter("dteDebut", CStr(DateDebut))
        parameters = New ReportParameter() {paramDateDebut}

        paramDateFin = New ReportParameter("dteFin", CStr(DateFin))
        parameters2 = New ReportParameter() {paramDateFin}

        paramDossier = New ReportParameter("Dossier", Dossier)
        parameters3 = New ReportParameter() {paramDossier}

        ' The date parameters are set only when a period applies; otherwise only Periode is set,
        ' with the value "NULL".
        If dteDebut.Checked Or dteFin.Checked Then
            frmImpression.ReportViewer1.LocalReport.SetParameters(parameters)
            frmImpression.ReportViewer1.LocalReport.SetParameters(parameters2)
            Dim paramPeriode = New ReportParameter("Periode", "OK")
            Dim parameters4() As ReportParameter = {paramPeriode}
            frmImpression.ReportViewer1.LocalReport.SetParameters(parameters4)
        Else
            Dim paramPeriode = New ReportParameter("Periode", "NULL")
            Dim parameters4() As ReportParameter = {paramPeriode}
            frmImpression.ReportViewer1.LocalReport.SetParameters(parameters4)
        End If

        frmImpression.ReportViewer1.LocalReport.SetParameters(parameters3)

        ' The dialog blocks until the print form closes, and its closing handler resets the
        ' viewer.
        frmImpression.ReportViewer1.LocalReport.DataSources.Add(rptDataSource)

        frmImpression.ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default
        'On passe le contrôle à la fenêtre d'impression 
        frmImpression.ShowDialog()

    End Sub
End Class
