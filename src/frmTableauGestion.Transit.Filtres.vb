' Refills the dashboard grids when a filter checkbox or combo box changes, and opens the
' transport-file list for a chosen summary row. For the transit view, each wired checkbox toggle
' or combo change calls AppliquerFiltreDosTransit. That method reads all four transit checkboxes
' together and picks the one table-adapter query that matches that set of filters, which replaces
' the contents of vueDossierTransit in the shared dataset. The invoice, CM and transport handlers
' forward to their own apply methods in the same way. The double-click and context-menu handlers
' copy the type and status of the current summary row, plus the year and month, into the vpFiltre
' fields before showing frmDossiersTransport as a modal dialog.
Partial Public Class frmTableauGestion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the on/off state of the four transit checkboxes to a query. The fifteen If/ElseIf
    ''' branches cover every combination with at least one box checked, and Else is reached only
    ''' when none is checked. Only the combos whose box is checked are passed. For example, with
    ''' Type and Mois checked and Statut and Annee clear, FillByTypeMois gets cbTransitType and
    ''' cbTransitMois, and the status and year selections are ignored.
    ''' </summary>
    Private Sub AppliquerFiltreDosTransit()
        ' WaitCursor shows while the adapter queries; it is set back to Default after whichever
        ' Fill ran.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' And, not AndAlso, evaluates all four Checked values in every test. Each test names the
        ' state of all four boxes, so the tests are mutually exclusive and their order does not
        ' change which query runs.
        If Me.FiltreTransitType.Checked And Me.FiltreTransitStatut.Checked And Me.FiltreTransitAnnee.Checked And Me.FiltreTransitMois.Checked Then
            Me.VueDossierTransitTableAdapter.FillByTypeStatutDate(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitType.SelectedValue, Me.cbTransitStatut.SelectedValue, Me.cbTransitAnnee.SelectedValue, Me.cbTransitMois.SelectedValue)
        ElseIf Me.FiltreTransitType.Checked And Not Me.FiltreTransitStatut.Checked And Not Me.FiltreTransitAnnee.Checked And Not Me.FiltreTransitMois.Checked Then
            Me.VueDossierTransitTableAdapter.FillByType(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitType.SelectedValue)
        ElseIf Me.FiltreTransitType.Checked And Not Me.FiltreTransitStatut.Checked And Me.FiltreTransitAnnee.Checked And Me.FiltreTransitMois.Checked Then
            ' Date in a method name means year and month together. FillByTypeDate takes both
            ' combos, while FillByTypeAnnee and FillByTypeMois each take only one of them.
            Me.VueDossierTransitTableAdapter.FillByTypeDate(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitType.SelectedValue, Me.cbTransitAnnee.SelectedValue, Me.cbTransitMois.SelectedValue)
        ElseIf Me.FiltreTransitType.Checked And Not Me.FiltreTransitStatut.Checked And Me.FiltreTransitAnnee.Checked And Not Me.FiltreTransitMois.Checked Then
            Me.VueDossierTransitTableAdapter.FillByTypeAnnee(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitType.SelectedValue, Me.cbTransitAnnee.SelectedValue)
        ElseIf Me.FiltreTransitType.Checked And Not Me.FiltreTransitStatut.Checked And Not Me.FiltreTransitAnnee.Checked And Me.FiltreTransitMois.Checked Then
            Me.VueDossierTransitTableAdapter.FillByTypeMois(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitType.SelectedValue, Me.cbTransitMois.SelectedValue)
        ElseIf Not Me.FiltreTransitType.Checked And Me.FiltreTransitStatut.Checked And Not Me.FiltreTransitAnnee.Checked And Not Me.FiltreTransitMois.Checked Then
            Me.VueDossierTransitTableAdapter.FillByStatut(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitStatut.SelectedValue)
        ElseIf Not Me.FiltreTransitType.Checked And Me.FiltreTransitStatut.Checked And Me.FiltreTransitAnnee.Checked And Me.FiltreTransitMois.Checked Then
            Me.VueDossierTransitTableAdapter.FillByStatutDate(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitStatut.SelectedValue, Me.cbTransitAnnee.SelectedValue, Me.cbTransitMois.SelectedValue)
        ElseIf Not Me.FiltreTransitType.Checked And Me.FiltreTransitStatut.Checked And Me.FiltreTransitAnnee.Checked And Not Me.FiltreTransitMois.Checked Then
            Me.VueDossierTransitTableAdapter.FillByStatutAnnee(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitStatut.SelectedValue, Me.cbTransitAnnee.SelectedValue)
        ElseIf Not Me.FiltreTransitType.Checked And Me.FiltreTransitStatut.Checked And Not Me.FiltreTransitAnnee.Checked And Me.FiltreTransitMois.Checked Then
            Me.VueDossierTransitTableAdapter.FillByStatutMois(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitStatut.SelectedValue, Me.cbTransitMois.SelectedValue)
        ElseIf Me.FiltreTransitType.Checked And Me.FiltreTransitStatut.Checked And Not Me.FiltreTransitAnnee.Checked And Not Me.FiltreTransitMois.Checked Then
            Me.VueDossierTransitTableAdapter.FillByTypeStatut(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitType.SelectedValue, Me.cbTransitStatut.SelectedValue)
        ElseIf Me.FiltreTransitType.Checked And Me.FiltreTransitStatut.Checked And Me.FiltreTransitAnnee.Checked And Not Me.FiltreTransitMois.Checked Then
            Me.VueDossierTransitTableAdapter.FillByTypeStatutAnnee(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitType.SelectedValue, Me.cbTransitStatut.SelectedValue, Me.cbTransitAnnee.SelectedValue)
        ElseIf Me.FiltreTransitType.Checked And Me.FiltreTransitStatut.Checked And Not Me.FiltreTransitAnnee.Checked And Me.FiltreTransitMois.Checked Then
            Me.VueDossierTransitTableAdapter.FillByTypeStatutMois(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitType.SelectedValue, Me.cbTransitStatut.SelectedValue, Me.cbTransitMois.SelectedValue)
        ElseIf Not Me.FiltreTransitType.Checked And Not Me.FiltreTransitStatut.Checked And Me.FiltreTransitAnnee.Checked And Me.FiltreTransitMois.Checked Then
            Me.VueDossierTransitTableAdapter.FillByDate(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitAnnee.SelectedValue, Me.cbTransitMois.SelectedValue)
        ElseIf Not Me.FiltreTransitType.Checked And Not Me.FiltreTransitStatut.Checked And Me.FiltreTransitAnnee.Checked And Not Me.FiltreTransitMois.Checked Then
            Me.VueDossierTransitTableAdapter.FillByAnnee(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitAnnee.SelectedValue)
        ElseIf Not Me.FiltreTransitType.Checked And Not Me.FiltreTransitStatut.Checked And Not Me.FiltreTransitAnnee.Checked And Me.FiltreTransitMois.Checked Then
            Me.VueDossierTransitTableAdapter.FillByMois(Me.DbfentelinDataSet.vueDossierTransit, Me.cbTransitMois.SelectedValue)
        Else
            ' Fill takes only the table and no filter argument. This is the query the form uses
            ' once all four transit boxes are cleared.
            Me.VueDossierTransitTableAdapter.Fill(Me.DbfentelinDataSet.vueDossierTransit)
        End If
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Every invoice checkbox, and the status, year and month combos, reapply the invoice filter at
    ''' once, so the grid is requeried on each toggle or selection change.
    ''' </summary>
    Private Sub FiltreFactType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreFactType.CheckedChanged
        Me.AppliquerFiltreFacture()
    End Sub

    Private Sub FiltreFactStatut_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreFactStatut.CheckedChanged
        Me.AppliquerFiltreFacture()
    End Sub

    Private Sub cbFactStatut_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFactStatut.SelectedIndexChanged
        Me.AppliquerFiltreFacture()
    End Sub

    Private Sub FiltreFactAnnee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreFactAnnee.CheckedChanged
        Me.AppliquerFiltreFacture()
    End Sub

    Private Sub cbFactAnnee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFactAnnee.SelectedIndexChanged
        Me.AppliquerFiltreFacture()
    End Sub

    Private Sub FiltreFactMois_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreFactMois.CheckedChanged
        Me.AppliquerFiltreFacture()
    End Sub

    Private Sub cbFactMois_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFactMois.SelectedIndexChanged
        Me.AppliquerFiltreFacture()
    End Sub

    ''' <summary>
    ''' For CM, both the checkbox and the combo of type, status, year and month route to
    ''' AppliquerFiltreCM.
    ''' </summary>
    Private Sub cbCMType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCMType.SelectedIndexChanged
        Me.AppliquerFiltreCM()
    End Sub

    Private Sub FiltreCMType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreCMType.CheckedChanged
        Me.AppliquerFiltreCM()
    End Sub

    Private Sub FiltreCMStatut_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreCMStatut.CheckedChanged
        Me.AppliquerFiltreCM()
    End Sub

    Private Sub cbCMStatut_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCMStatut.SelectedIndexChanged
        Me.AppliquerFiltreCM()
    End Sub

    Private Sub FiltreCMAnnee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreCMAnnee.CheckedChanged
        Me.AppliquerFiltreCM()
    End Sub

    Private Sub cbCMAnnee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCMAnnee.SelectedIndexChanged
        Me.AppliquerFiltreCM()
    End Sub

    Private Sub FiltreCMMois_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreCMMois.CheckedChanged
        Me.AppliquerFiltreCM()
    End Sub

    Private Sub cbCMMois_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCMMois.SelectedIndexChanged
        Me.AppliquerFiltreCM()
    End Sub

    ''' <summary>
    ''' Transport filtering is triggered by all four checkboxes and by the status and month combos
    ''' shown here, each forwarding to AppliquerFiltreDosTransport.
    ''' </summary>
    Private Sub FiltreTransportType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreTransportType.CheckedChanged
        Me.AppliquerFiltreDosTransport()
    End Sub

    Private Sub FiltreTransportStatut_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreTransportStatut.CheckedChanged
        Me.AppliquerFiltreDosTransport()
    End Sub

    Private Sub cbTransportStatut_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTransportStatut.SelectedIndexChanged
        Me.AppliquerFiltreDosTransport()
    End Sub

    Private Sub FiltreTransportAnnee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreTransportAnnee.CheckedChanged
        Me.AppliquerFiltreDosTransport()
    End Sub

    Private Sub FiltreTransportMois_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreTransportMois.CheckedChanged
        Me.AppliquerFiltreDosTransport()
    End Sub

    Private Sub cbTransportMois_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTransportMois.SelectedIndexChanged
        Me.AppliquerFiltreDosTransport()
    End Sub

    ''' <summary>
    ''' Transit filtering is triggered by the four checkboxes plus the status and month combos
    ''' below.
    ''' </summary>
    Private Sub FiltreTransitType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreTransitType.CheckedChanged
        Me.AppliquerFiltreDosTransit()
    End Sub

    Private Sub FiltreTransitStatut_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreTransitStatut.CheckedChanged
        Me.AppliquerFiltreDosTransit()
    End Sub

    ''' <summary>
    ''' Refills even while FiltreTransitStatut is clear. AppliquerFiltreDosTransit then does not
    ''' pass cbTransitStatut, so the same query runs again with the same arguments.
    ''' </summary>
    Private Sub cbTransitStatut_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTransitStatut.SelectedIndexChanged
        Me.AppliquerFiltreDosTransit()
    End Sub

    Private Sub FiltreTransitAnnee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreTransitAnnee.CheckedChanged
        Me.AppliquerFiltreDosTransit()
    End Sub

    Private Sub FiltreTransitMois_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltreTransitMois.CheckedChanged
        Me.AppliquerFiltreDosTransit()
    End Sub

    Private Sub cbTransitMois_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTransitMois.SelectedIndexChanged
        Me.AppliquerFiltreDosTransit()
    End Sub

    Private Sub dgvTransportTypeStatut_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTransportTypeStatut.CellDoubleClick
        ' The row comes from the current cell, not from e.RowIndex. Column 0 gives the type and
        ' column 3 the status stored for the dialog.
        vpFiltreTypeDossier = dgvTransportTypeStatut.Rows.Item(dgvTransportTypeStatut.CurrentCell.RowIndex).Cells.Item(0).Value
        vpFiltreStatutDossier = dgvTransportTypeStatut.Rows.Item(dgvTransportTypeStatut.CurrentCell.RowIndex).Cells.Item(3).Value
        ' Year and month come from the summary-tab combos only when their checkbox is ticked;
        ' otherwise 0 is stored in place of the combo's value.
        If FiltreAnneeResumeT.Checked Then
            vpFiltreAnnee = cbAnneeResumeT.SelectedValue
        Else
            vpFiltreAnnee = 0
        End If
        If FiltreMoisResumeT.Checked Then
            vpFiltreMois = cbMoisResumeT.SelectedValue
        Else
            vpFiltreMois = 0
        End If
        ' ShowDialog blocks until frmDossiersTransport closes, and all four vpFiltre fields are
        ' assigned before it opens. My.Forms supplies the default instance of that form.
        My.Forms.frmDossiersTransport.ShowDialog()
    End Sub

    Private Sub AfficherLesDossiersToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AfficherLesDossiersToolStripMenuItem1.Click
        ' The menu acts on the row holding the current cell, which Mono's grid moves to the
        ' right-clicked cell. On the type grid, it is that grid's double-click.
        If cmDossiersTransport.SourceControl Is dgvTransportType Then
            ' Nothing is passed as the event arguments. Exit Sub then stops the type-status code
            ' below from also running for the type grid.
            dgvTransportType_CellDoubleClick(sender, Nothing)
            Exit Sub
        End If
        ' An empty grid has no current cell: the menu then does nothing.
        If dgvTransportTypeStatut.CurrentCell Is Nothing Then Exit Sub
        ' Same steps as dgvTransportTypeStatut_CellDoubleClick. A change to the columns read or to
        ' the year/month rule must be made in both handlers to keep the menu and the double-click
        ' in step.
        vpFiltreTypeDossier = dgvTransportTypeStatut.Rows.Item(dgvTransportTypeStatut.CurrentCell.RowIndex).Cells.Item(0).Value
        vpFiltreStatutDossier = dgvTransportTypeStatut.Rows.Item(dgvTransportTypeStatut.CurrentCell.RowIndex).Cells.Item(3).Value
        If FiltreAnneeResumeT.Checked Then
            vpFiltreAnnee = cbAnneeResumeT.SelectedValue
        Else
            vpFiltreAnnee = 0
        End If
        If FiltreMoisResumeT.Checked Then
            vpFiltreMois = cbMoisResumeT.SelectedValue
        Else
            vpFiltreMois = 0
        End If
        My.Forms.frmDossiersTransport.ShowDialog()
    End Sub

    Private Sub dteDebut_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteDebut.Validated

    End Sub

    Private Sub dteFin_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteFin.Validated

    End Sub

End Class
