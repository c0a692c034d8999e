' Shows the dossier summary view in a grid, lets the user reload every row or filter to one
' dossier number, and prints one dossier's summary as an RDLC report in the print form. The grid
' and the search share one table in the form's dataset, while printing fills its own new dataset,
' so the grid's rows stay as they are.
Imports Microsoft.Reporting.WinForms

Public Class frmDockerDossierResume

    Private Sub frmDockerDossierResume_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cursor.Current = Cursors.WaitCursor


        '--CHARGER LA GRID
        Me.Vue_docker_Dossier_ResumeTableAdapter.Fill(Me.DockerDataSet.Vue_docker_Dossier_Resume)


        Cursor.Current = Cursors.Default

    End Sub


    Private Sub BindingNavigatorRechercher_Click(sender As Object, e As EventArgs) Handles BindingNavigatorRechercher.Click

        Cursor.Current = Cursors.WaitCursor

        Try
            Dim res As String = InputBox("Saisir le numéro de dossier: ", "Recherche par dossier", "", -1, -1)
            ' An empty answer, which cancelling the box also gives, leaves the grid's current rows
            ' unchanged.
            If res = "" Then Exit Sub

            Cursor.Current = Cursors.WaitCursor
            ' This replaces the table's rows with those of the typed dossier; Afficher's Fill
            ' brings back the full list.
            Me.Vue_docker_Dossier_ResumeTableAdapter.FillByDossier(Me.DockerDataSet.Vue_docker_Dossier_Resume, res)

            Cursor.Current = Cursors.Default

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub BindingNavigatorAfficher_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAfficher.Click

        Cursor.Current = Cursors.WaitCursor

        Me.Vue_docker_Dossier_ResumeTableAdapter.Fill(Me.DockerDataSet.Vue_docker_Dossier_Resume)

        Cursor.Current = Cursors.Default


    End Sub


    Private Sub BindingNavigatorImprimer_Click(sender As Object, e As EventArgs) Handles BindingNavigatorImprimer.Click

        Dim NoDoss As String = InputBox("Saisir le numéro de dossier: ", "Recherche par dossier", "", -1, -1)

        Cursor.Current = Cursors.WaitCursor

        'Etape1 : charger le Rdlc   
        Dim Chemin As String
        Dim DocName As String = "rpt_ResumeDossier.rdlc"
        ' The report folder comes from the REP_RAPPORTS parameter, so a folder Rapports gives
        ' Rapports\rpt_ResumeDossier.rdlc.
        Chemin = GolbalsProcs.ValParam("REP_RAPPORTS")


        Dim ReportPath As String = System.IO.Path.Combine(Chemin, DocName)

        With frmImpression.ReportViewer1.LocalReport
            .ReportPath = ReportPath
            ' The viewer is shared, so clearing drops any data source left from an earlier print.
            .DataSources.Clear()

        End With


        '--Construire la dataset
        Dim MaDataset As New DockerDataSet

        '--Définition de l'adaptateur

        Dim ImpAdapter As DockerDataSetTableAdapters.Vue_docker_Dossier_ResumeTableAdapter

        ImpAdapter = New DockerDataSetTableAdapters.Vue_docker_Dossier_ResumeTableAdapter

        ' With no dossier number the form closes instead of printing.
        If NoDoss <> "" Then
            ImpAdapter.FillByDossier(MaDataset.Vue_docker_Dossier_Resume, NoDoss)

        Else
            Me.Close()
            Exit Sub

        End If

        ' The name DockerDataSet must match the dataset name declared in the RDLC for the report
        ' to find its rows.
        Dim ImpSource As New ReportDataSource("DockerDataSet", MaDataset.Tables("Vue_docker_Dossier_Resume"))


        Dim ParamDossier As New ReportParameter("NoDossier", NoDoss)

        Dim parms(0) As ReportParameter

        parms(0) = ParamDossier

        ' The report gets the typed dossier number as its NoDossier parameter.
        frmImpression.ReportViewer1.LocalReport.SetParameters(parms)

        frmImpression.ReportViewer1.LocalReport.DataSources.Add(ImpSource)

        frmImpression.ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default

        frmImpression.ShowDialog()

    End Sub

End Class
