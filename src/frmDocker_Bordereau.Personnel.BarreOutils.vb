' Handles the toolbar, grids and header fields used to edit a slip, its teams and its worker
' lines. EnregistrerBordereau runs when the signatory box loses focus or from ToolStripButton16.
' It sets the weekday and morning/evening flags, then writes the header, team and detail tables in
' that order, and opens the team and personnel groups. Worker lines are added or changed only
' through the frmDocker_BordereauDetail dialog, which is handed the vp values set just before it
' opens, and the detail table is then reloaded for the slip number. Deletes send parameterized
' commands straight to the database, clearing a slip's team and detail rows before the slip row
' itself. The Click handler of the add button copies the current header values into the
' trailing-underscore fields, and its MouseUp handler writes them back into the controls.
Partial Public Class frmDocker_Bordereau
    Inherits System.Windows.Forms.Form

#Region " Variables privées "

#End Region
    ''' <summary>
    ''' Returns the next sequence number for a slip's detail lines: one more than the highest
    ''' NoSequence stored for that slip, or 1 when it has none. For example, stored sequences 1, 2
    ''' and 5 give 6.
    ''' </summary>
    Private Function AddSeqBordereau(ByVal NoBordereau As Integer) As Integer
        Dim cmdmax As New SqlClient.SqlCommand
        Dim max As Integer
        Dim cdMax As String

        ' The command runs on the shared connection Cn, which is opened here and closed again
        ' before the result is used.
        OuvrirConnexion()
        cmdmax.Connection = Cn
        cmdmax.CommandType = CommandType.Text

        cdMax = "SELECT MAX(NoSequence) as code FROM docker_BordereauDetail WHERE idBordereau=" & NoBordereau
        cmdmax.CommandText = cdMax

        ' MAX over no rows yields a single NULL, which ExecuteScalar returns as DBNull; that case
        ' becomes 0, so a slip's first line gets 1. The query is run a second time to read a
        ' non-null value.
        If IsDBNull(cmdmax.ExecuteScalar) Then
            max = 0
        Else
            max = cmdmax.ExecuteScalar
        End If
        FermerConnexion()
        max = max + 1
        Return max

    End Function

    ' The slip or team that Ajouter adds is shown, so that what is typed next fills the new row and
    ' not the one shown before (Mono's AddNew leaves the position where it was).
    Private Sub Ajout_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DockerBordereauBindingSource.ListChanged, DockerBordereauEquipeBindingSource.ListChanged
        Dim bs As BindingSource = CType(sender, BindingSource)
        ' The IsNew test limits the move to a row created by AddNew and still pending. Rows that
        ' arrive in the list in other ways leave the position unchanged.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(bs(e.NewIndex), DataRowView).IsNew Then
            bs.Position = e.NewIndex
        End If
    End Sub

    ' The delete buttons, detached from their navigators in Actualiser, no longer follow the rows
    ' by themselves: each is enabled while its list has a row to delete.
    Private Sub Lignes_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DockerBordereauBindingSource.ListChanged, DockerBordereauEquipeBindingSource.ListChanged, DockerBordereauDetailBindingSource.ListChanged
        ' All three lists are handled here, so a change in any one of them recomputes all three
        ' buttons.
        BindingNavigatorDeleteItem.Enabled = DockerBordereauBindingSource.Count > 0
        ToolStripButton11.Enabled = DockerBordereauEquipeBindingSource.Count > 0
        bnPersonnelSupp.Enabled = DockerBordereauDetailBindingSource.Count > 0
    End Sub

    ''' <summary>
    ''' Starting a new slip opens only the header and premium groups. Teams and personnel stay
    ''' locked until EnregistrerBordereau or bnPersonnelEnreg saves the header and enables them
    ''' again.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

        BindingNavigatorAddNewItem.Enabled = False
        BindingNavigatorModifier.Enabled = False
        BindingNavigatorEnregistrer.Enabled = True
        cbEntreprise.Focus()
        ' The holiday and morning texts are kept alongside the other header values read below.
        indFerie_ = cbFerie.Text
        indMatin_ = cbMatin.Text

        gbInfo.Enabled = True
        gbPersonnel.Enabled = False
        gbEquipes.Enabled = False
        gbPrimes.Enabled = True

        'Sauvegarde des informations pour les fournir au prochain enregistrement
        NoDossier_ = txtNoDossier.Text
        idEntreprise_ = cbEntreprise.SelectedValue
        idCategorie_ = cbCategorie.SelectedValue
        idNavire_ = cbNavire.SelectedValue
        idSignataire_ = cbSignataire.SelectedValue
        dteBordereau_ = dteBordereau.Value
        hreDebut_ = txtHreDebut.Text
        hreFin_ = txtHreFin.Text
        PrimeSalissure_ = txtPrimeSalissure.Text
        PrimePL_ = txtPrimePoidsLourds.Text

    End Sub

    ''' <summary>
    ''' Each validated cell of the teams grid is committed and sent to docker_BordereauEquipe at
    ''' once, so teams are stored as they are typed and not only by a save button. A failed update
    ''' is shown in a message box.
    ''' </summary>
    Private Sub dgvEquipes_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvEquipes.CellValidated
        Try
            ' Mono raises CellValidated before the typed value reaches the row: it is written first.
            If dgvEquipes.IsCurrentCellInEditMode Then dgvEquipes.CurrentCell.Value = dgvEquipes.CurrentCell.ParseFormattedValue(dgvEquipes.CurrentCell.EditedFormattedValue, dgvEquipes.CurrentCell.InheritedStyle, Nothing, Nothing)
            ' Mono's DataView announces a committed team a second time, and the grid added an
            ' empty line for it: the commit is not passed on to the grid.
            DockerBordereauEquipeBindingSource.RaiseListChangedEvents = False
            DockerBordereauEquipeBindingSource.EndEdit()
            Docker_BordereauEquipeTableAdapter.Update(Me.DockerDataSet.docker_BordereauEquipe)
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            ' This sits in Finally so the binding source passes changes to the grid again even
            ' when EndEdit or Update throws; otherwise the grid would stop following the team
            ' list.
            DockerBordereauEquipeBindingSource.RaiseListChangedEvents = True
        End Try
    End Sub

    ''' <summary>
    ''' A new team line gets the slip number in its first cell, but only while the grid is in the
    ''' keystroke/F2 edit mode and a cell is being edited. The column is found by its position.
    ''' </summary>
    Private Sub dgvEquipes_RowsAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles dgvEquipes.RowsAdded
        If dgvEquipes.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2 AndAlso _
           dgvEquipes.IsCurrentCellInEditMode Then
            dgvEquipes.Rows(dgvEquipes.CurrentCell.RowIndex).Cells(0).Value = txtNoBordereau.Text
        End If

    End Sub

    Private Sub dgvPersonnel_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvPersonnel.MouseDoubleClick
        AjouterPersonnel()
    End Sub

    ''' <summary>
    ''' A new worker line is filled from the header: cell 0 gets the slip number, cell 3 the
    ''' category, and cells 9 and 10 the start and end times. The cells are found by position, so
    ''' reordering the grid columns would write these values into other fields.
    ''' </summary>
    Private Sub dgvPersonnel_RowsAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles dgvPersonnel.RowsAdded
        If dgvPersonnel.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2 AndAlso _
           dgvPersonnel.IsCurrentCellInEditMode Then
            dgvPersonnel.Rows(dgvPersonnel.CurrentCell.RowIndex).Cells(0).Value = txtNoBordereau.Text
            dgvPersonnel.Rows(dgvPersonnel.CurrentCell.RowIndex).Cells(3).Value = cbCategorie.SelectedValue
            dgvPersonnel.Rows(dgvPersonnel.CurrentCell.RowIndex).Cells(9).Value = txtHreDebut.Text
            dgvPersonnel.Rows(dgvPersonnel.CurrentCell.RowIndex).Cells(10).Value = txtHreFin.Text

        End If
    End Sub

    ''' <summary>
    ''' Modifying reopens all four groups, including the team and personnel groups that the add
    ''' button locks.
    ''' </summary>
    Private Sub BindingNavigatorModifier_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorModifier.Click
        gbPersonnel.Enabled = True
        gbEquipes.Enabled = True
        gbInfo.Enabled = True
        gbPrimes.Enabled = True

    End Sub

    ''' <summary>
    ''' Nothing is deleted when validation of the focused control fails or there is no header
    ''' binding source.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

        If Not (Me.Validate()) OrElse (Me.DockerBordereauBindingSource Is Nothing) Then Return

        If MsgBox("Confirmez-vous la suppression de ce bordereau?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            Dim cmd As New SqlClient.SqlCommand
            Dim codeSQL As String

            OuvrirConnexion()

            ' The slip's team rows, then its detail rows, are deleted in the database by the
            ' number shown in txtNoBordereau. This happens before the header row goes, so no team
            ' or detail row is left for a slip that no longer exists.
            codeSQL = "DELETE docker_BordereauEquipe WHERE idBordereau=@idBordereau"
            cmd = New SqlClient.SqlCommand(codeSQL, Cn)
            cmd.Parameters.AddWithValue("@idBordereau", txtNoBordereau.Text)
            cmd.ExecuteNonQuery()

            codeSQL = "DELETE docker_BordereauDetail WHERE idBordereau=@idBordereau"
            cmd = New SqlClient.SqlCommand(codeSQL, Cn)
            cmd.Parameters.AddWithValue("@idBordereau", txtNoBordereau.Text)
            cmd.ExecuteNonQuery()

            FermerConnexion()

            ' RemoveCurrent only marks the row deleted in the dataset. The adapter's Update then
            ' sends the DELETE for the header row.
            Me.DockerBordereauBindingSource.RemoveCurrent()
            Me.DockerBordereauBindingSource.EndEdit()

            Me.Docker_BordereauTableAdapter.Update(Me.DockerDataSet.docker_Bordereau)
            gbInfo.Enabled = False
            gbPersonnel.Enabled = False
            gbEquipes.Enabled = False

            MsgBox("Opération effectuée avec succès!", MsgBoxStyle.Information, "Suppression")

        End If
    End Sub

    Private Sub cbEntreprise_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEntreprise.TextChanged

    End Sub

    ''' <summary>
    ''' Returns True when at least one docker_Bordereau row has the given slip number, and False
    ''' otherwise. Only HasRows is tested, so the columns read are not used.
    ''' </summary>
    Private Function NoBordereauExiste(ByVal NoBordereau As String) As Boolean
        Dim rdBordereau As SqlClient.SqlDataReader
        Dim cmdBordereau As New SqlClient.SqlCommand
        Dim cdBordereau As String

        OuvrirConnexion()

        cmdBordereau.Connection = Cn
        cmdBordereau.CommandType = CommandType.Text

        cdBordereau = "Select * From docker_Bordereau Where idBordereau = @idBordereau"
        cmdBordereau.CommandText = cdBordereau
        cmdBordereau.Parameters.AddWithValue("@idBordereau", NoBordereau)
        rdBordereau = cmdBordereau.ExecuteReader()

        If rdBordereau.HasRows Then
            FermerConnexion()
            Return True
        Else
            FermerConnexion()
            Return False
        End If
    End Function

    ''' <summary>
    ''' Opens the worker dialog for a new line, but only while the grid is in the keystroke/F2 edit
    ''' mode. With 21 rows counted the dialog opens; with 22 the limit message is shown instead.
    ''' </summary>
    Private Sub AjouterPersonnel()
        If dgvPersonnel.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2 Then

            If dgvPersonnel.RowCount < 22 Then

                ' The vp values carry the slip number, the header category, the start and end
                ' times, the date and the holiday flag to the dialog. The worker number is 0 here,
                ' whereas ModifierPersonnel passes the selected worker's number. The holiday flag
                ' is True only when the box text is exactly "Oui".
                vpNoBordereau = txtNoBordereau.Text
                vpNoMatricule = 0
                vpidFonction = cbCategorie.SelectedValue
                vpHrDebut = txtHreDebut.Text
                vpHrFin = txtHreFin.Text
                vpDteBordereau = dteBordereau.Value
                vpFerie = (cbFerie.Text = "Oui")

                ' ShowDialog blocks until the dialog closes. The detail table is then reloaded for
                ' the slip number, so the lines written by the dialog appear in the grid.
                frmDocker_BordereauDetail.ShowDialog()

                Docker_BordereauDetailTableAdapter.FillByNoBordereau(DockerDataSet1.docker_BordereauDetail, txtNoBordereau.Text)

            Else
                MsgBox("Vous avez atteint la limite de 22 enregistrements", MsgBoxStyle.Information, "Personnel")

            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the worker dialog on the selected line, whose worker number is read from cell 2, and
    ''' requires a current cell in dgvPersonnel. Only the slip and worker numbers are set here; the
    ''' other vp values keep whatever was set last.
    ''' </summary>
    Private Sub ModifierPersonnel()
        If dgvPersonnel.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2 Then
            vpNoBordereau = txtNoBordereau.Text
            vpNoMatricule = dgvPersonnel.Rows(dgvPersonnel.CurrentCell.RowIndex).Cells(2).Value

            frmDocker_BordereauDetail.ShowDialog()

            Docker_BordereauDetailTableAdapter.FillByNoBordereau(DockerDataSet1.docker_BordereauDetail, txtNoBordereau.Text)

        End If
    End Sub


    ''' <summary>
    ''' The add button, the context menu item and a double-click in the grid all lead to
    ''' AjouterPersonnel.
    ''' </summary>
    Private Sub bnPersonnelAjout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnPersonnelAjout.Click
        AjouterPersonnel()
    End Sub

    ''' <summary>
    ''' Saves with the same three required-field checks as EnregistrerBordereau and shows a success
    ''' message. Unlike EnregistrerBordereau, it does not recompute the weekday or the
    ''' morning/evening flags.
    ''' </summary>
    Private Sub bnPersonnelEnreg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnPersonnelEnreg.Click
        Try
            'Vérifications à faire

            If cbEntreprise.Text = "" Then
                MsgBox("L'entreprise est obligatoire.", MsgBoxStyle.Information, "Sauvegarder")
                Exit Sub
            End If

            If txtNoBordereau.Text = "" Then
                MsgBox("Le numéro du bordereau est obligatoire.", MsgBoxStyle.Information, "Sauvegarder")
                Exit Sub
            End If

            If dteBordereau.Value.ToString = "" Then
                MsgBox("La date du bordereau est obligatoire.", MsgBoxStyle.Information, "Sauvegarder")
                Exit Sub
            End If

            ' Validate pushes the focused control's value into its binding before the rows are
            ' ended and written.
            Me.Validate()
            EcrireChamps(Me.DockerBordereauBindingSource)

            ' The header is written first, then the teams, then the details, so rows that carry a
            ' new slip's number are sent after the slip itself. The detail rows live in
            ' DockerDataSet1, separate from the header and team tables in DockerDataSet.
            Me.DockerBordereauBindingSource.EndEdit()
            Me.Docker_BordereauTableAdapter.Update(Me.DockerDataSet.docker_Bordereau)

            Me.DockerBordereauEquipeBindingSource.EndEdit()
            Me.Docker_BordereauEquipeTableAdapter.Update(Me.DockerDataSet.docker_BordereauEquipe)

            Me.DockerBordereauDetailBindingSource.EndEdit()
            Me.Docker_BordereauDetailTableAdapter.Update(Me.DockerDataSet1.docker_BordereauDetail)

            MsgBox("Enregistrement fait avec succès", MsgBoxStyle.Exclamation)
            gbEquipes.Enabled = True
            gbPersonnel.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message())

        End Try
    End Sub

    Private Sub bnPersonnelModif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnPersonnelModif.Click

        ModifierPersonnel()

    End Sub

    Private Sub AjouterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AjouterToolStripMenuItem.Click
        AjouterPersonnel()
    End Sub

    Private Sub ModifierToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModifierToolStripMenuItem.Click
        ModifierPersonnel()
    End Sub

    Private Sub bnPersonnelActu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnPersonnelActu.Click

        Docker_BordereauDetailTableAdapter.FillByNoBordereau(DockerDataSet1.docker_BordereauDetail, txtNoBordereau.Text)

    End Sub

    ''' <summary>
    ''' After the ship search dialog closes, a Tab keystroke moves focus on to the next control, as
    ''' if the user had pressed Tab.
    ''' </summary>
    Private Sub btnNavire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavire.Click

        frmRechNavire.ShowDialog()
        SendKeys.Send("{TAB}")

    End Sub

    ''' <summary>
    ''' Writes the values saved by the add button's Click handler back into the header controls. The
    ''' date is first set to now and then replaced by the saved date. Focus ends on the slip number,
    ''' the field still to be typed for the new slip.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorAddNewItem.MouseUp
        dteBordereau.Value = Date.Now
        cbEntreprise.SelectedValue = idEntreprise_
        cbCategorie.SelectedValue = idCategorie_
        cbNavire.SelectedValue = idNavire_
        cbSignataire.SelectedValue = idSignataire_
        dteBordereau.Value = dteBordereau_
        txtNoDossier.Text = NoDossier_
        cbFerie.Text = indFerie_

        dteBordereau.Checked = False
        dteBordereau.Focus()
        dteBordereau.Checked = True

        txtHreDebut.Text = hreDebut_
        txtHreFin.Text = hreFin_
        txtPrimeSalissure.Text = PrimeSalissure_
        txtPrimePoidsLourds.Text = PrimePL_
        txtNoBordereau.Focus()
    End Sub

    ''' <summary>
    ''' Leaving the signatory box saves the slip, so the header is stored as soon as its last field
    ''' is left. Because this runs on every focus loss, EnregistrerBordereau shows no success
    ''' message.
    ''' </summary>
    Private Sub cbSignataire_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSignataire.LostFocus
        EnregistrerBordereau()

    End Sub
    ''' <summary>
    ''' Checks the company, slip number and date, derives the weekday and morning/evening flags,
    ''' then writes the header, team and detail tables in that order. Any exception is shown in a
    ''' message box. On success it opens the team and personnel groups and puts focus in the teams
    ''' grid for entry.
    ''' </summary>
    Private Sub EnregistrerBordereau()

        Try
            'Vérifications à faire

            If cbEntreprise.Text = "" Then
                MsgBox("L'entreprise est obligatoire.", MsgBoxStyle.Information, "Sauvegarder")
                Exit Sub
            End If

            If txtNoBordereau.Text = "" Then
                MsgBox("Le numéro du bordereau est obligatoire.", MsgBoxStyle.Information, "Sauvegarder")
                Exit Sub
            End If


            If dteBordereau.Value.ToString = "" Then
                MsgBox("La date du bordereau est obligatoire.", MsgBoxStyle.Information, "Sauvegarder")
                Exit Sub
            End If

            ' The flags are set before Validate and EndEdit so the derived values are part of the
            ' row that gets written. For example, a Wednesday date checks only indMercredi.
            TraitementJournee()
            IndMatinSoir()

            Me.Validate()
            EcrireChamps(Me.DockerBordereauBindingSource)

            Me.DockerBordereauBindingSource.EndEdit()
            Me.Docker_BordereauTableAdapter.Update(Me.DockerDataSet.docker_Bordereau)

            Me.DockerBordereauEquipeBindingSource.EndEdit()
            Me.Docker_BordereauEquipeTableAdapter.Update(Me.DockerDataSet.docker_BordereauEquipe)

            Me.DockerBordereauDetailBindingSource.EndEdit()
            Me.Docker_BordereauDetailTableAdapter.Update(Me.DockerDataSet1.docker_BordereauDetail)
            gbEquipes.Enabled = True
            gbPersonnel.Enabled = True
            dgvEquipes.Focus()
        Catch ex As Exception
            MsgBox(ex.Message())
        End Try
    End Sub

    ''' <summary>
    ''' ToolStripButton16 saves through the same path as leaving the signatory box.
    ''' </summary>
    Private Sub ToolStripButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton16.Click
        EnregistrerBordereau()

    End Sub

    ''' <summary>
    ''' Both time boxes recompute the morning/evening flag when they are validated, though only the
    ''' start time is read.
    ''' </summary>
    Private Sub txtHreFin_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHreFin.Validated
        IndMatinSoir()

    End Sub

    ''' <summary>
    ''' The first two characters of the start time are read as the hour. An hour below 20 sets the
    ''' morning flag to "Oui", otherwise "Non", and ticks Matin or Soir to match. For example,
    ''' "07:30" gives 7, so "Oui", and "21:00" gives "Non". A text shorter than two characters, or
    ''' one that is not numeric, leaves the flag unchanged.
    ''' </summary>
    Private Sub IndMatinSoir()
        Dim sHr, Hrdebut As String
        Dim numHr As Integer

        sHr = txtHreDebut.Text
        If sHr.Length >= 2 Then
            Hrdebut = sHr.Substring(0, 2)

            If IsNumeric(Hrdebut) Then
                numHr = CInt(Hrdebut)
                ' The boundary is 20: "19:59" gives 19 and "Oui", while "20:00" gives 20 and
                ' "Non".
                If numHr < 20 Then
                    cbMatin.Text = "Oui"
                Else
                    cbMatin.Text = "Non"
                End If
                ' Matin and Soir are always set as opposites whenever the hour can be read.
                indMatin.Checked = (numHr < 20)
                indSoir.Checked = Not indMatin.Checked
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selecting the whole start time on entry lets a new time replace it as it is typed.
    ''' </summary>
    Private Sub txtHreDebut_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHreDebut.GotFocus
        txtHreDebut.SelectAll()
    End Sub

    Private Sub txtHreDebut_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHreDebut.Validated
        IndMatinSoir()

    End Sub

    ''' <summary>
    ''' Removes a worker line after confirmation, using the slip number and the worker number in
    ''' cell 2 of the current row. Every detail row of that worker on this slip is deleted, and the
    ''' grid is then reloaded from the database for the slip.
    ''' </summary>
    Private Sub bnPersonnelSupp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnPersonnelSupp.Click
        If Not (Me.Validate()) OrElse (Me.DockerBordereauDetailBindingSource Is Nothing) OrElse (dgvPersonnel.CurrentCell Is Nothing) Then Return

        If MsgBox("Confirmez-vous la suppression de ce enregistrement?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            Dim cmd As New SqlClient.SqlCommand
            Dim codeSQL As String

            OuvrirConnexion()

            codeSQL = "DELETE docker_BordereauDetail WHERE idBordereau=@idBordereau"
            codeSQL = codeSQL & " AND NoMatricule=@NoMatricule"
            cmd = New SqlClient.SqlCommand(codeSQL, Cn)
            cmd.Parameters.AddWithValue("@idBordereau", txtNoBordereau.Text)
            cmd.Parameters.AddWithValue("@NoMatricule", dgvPersonnel.Rows(dgvPersonnel.CurrentCell.RowIndex).Cells(2).Value)
            cmd.ExecuteNonQuery()

            FermerConnexion()

            Docker_BordereauDetailTableAdapter.FillByNoBordereau(DockerDataSet1.docker_BordereauDetail, txtNoBordereau.Text)

            MsgBox("Opération effectuée avec succès!", MsgBoxStyle.Information, "Suppression")

        End If

    End Sub

    ''' <summary>
    ''' Removes a team from the slip after confirmation, using the slip number and the team number
    ''' in cell 1 of the current row. The team table is then reloaded for this slip so the grid
    ''' matches the database.
    ''' </summary>
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        If Not (Me.Validate()) OrElse (Me.DockerBordereauDetailBindingSource Is Nothing) OrElse (dgvEquipes.CurrentCell Is Nothing) Then Return

        If MsgBox("Confirmez-vous la suppression de ce enregistrement?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            Dim cmd As New SqlClient.SqlCommand
            Dim codeSQL As String

            OuvrirConnexion()

            codeSQL = "DELETE docker_BordereauEquipe WHERE idBordereau=@idBordereau"
            codeSQL = codeSQL & " AND idEquipe=@idEquipe"
            cmd = New SqlClient.SqlCommand(codeSQL, Cn)
            cmd.Parameters.AddWithValue("@idBordereau", txtNoBordereau.Text)
            cmd.Parameters.AddWithValue("@idEquipe", dgvEquipes.Rows(dgvEquipes.CurrentCell.RowIndex).Cells(1).Value)
            cmd.ExecuteNonQuery()

            FermerConnexion()
            Docker_BordereauEquipeTableAdapter.FillByNoBordereau(Me.DockerDataSet.docker_BordereauEquipe, txtNoBordereau.Text)

            MsgBox("Opération effectuée avec succès!", MsgBoxStyle.Information, "Suppression")
        End If
    End Sub

    ''' <summary>
    ''' The list buttons only open their dialogs modally and read nothing back afterwards.
    ''' </summary>
    Private Sub LstBordereau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstBordereau.Click

        frmLstBordereau.ShowDialog()

    End Sub

    Private Sub BindingNavigatorImpJournal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorImpJournal.Click
        frmImpEtatSalaire.ShowDialog()
    End Sub

    Private Sub lstPersonnel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPersonnel.Click

        Call frmLstPersonnel.ShowDialog()
    End Sub

    Private Sub BindingNavigatorRechercher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorRechercher.Click
        Dim v_recherche As String

        Try

            ' InputBox returns an empty string when cancelled: the list is then left as it is.
            v_recherche = InputBox("Numéro du bordereau: ", "Recherche par bordereau")
            If v_recherche = "" Then Exit Sub

            ' The typed text is passed unchanged to FillByBordereau as the slip number to load
            ' into the header table.
            Docker_BordereauTableAdapter.FillByBordereau(Me.DockerDataSet.docker_Bordereau, v_recherche)

        Catch ex As Exception
            MessageBox.Show(ex.Message())
        End Try

    End Sub

    Private Sub cbSignataire_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSignataire.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Showing the data loads every table the form uses through Actualiser.
    ''' </summary>
    Private Sub BindingNavigatorAfficher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAfficher.Click
        Actualiser()
    End Sub

    ''' <summary>
    ''' Loads the detail rows into DockerDataSet1 and the teams, ships, slip categories, slips and
    ''' companies into DockerDataSet, all without a filter by slip. It then marks the required
    ''' fields and detaches the navigators' built-in delete and add items.
    ''' </summary>
    Private Sub Actualiser()

        Me.Docker_BordereauDetailTableAdapter.Fill(Me.DockerDataSet1.docker_BordereauDetail)

        Me.Docker_BordereauEquipeTableAdapter.Fill(Me.DockerDataSet.docker_BordereauEquipe)

        Me.NaviresTableAdapter.Fill(Me.DockerDataSet.navires)
        Me.Docker_CategorieBordereauTableAdapter.Fill(Me.DockerDataSet.docker_CategorieBordereau)
        Me.Docker_BordereauTableAdapter.Fill(Me.DockerDataSet.docker_Bordereau)
        Me.Docker_EntrepriseTableAdapter.Fill(Me.DockerDataSet.docker_Entreprise)

        ColorerChampsObligatoires(Me)
        ' Clearing DeleteItem detaches the navigators' built-in delete, which would remove only
        ' the current row. The delete buttons then run only the handlers here, which clear the
        ' team and detail rows in the database first. The worker line is added by its dialog
        ' alone, so the built-in AddNew, which left a blank line after it, is detached too.
        bnBordereau.DeleteItem = Nothing
        bnPersonnel.DeleteItem = Nothing
        bnPersonnel.AddNewItem = Nothing
        bnEquipe.DeleteItem = Nothing

    End Sub

    ''' <summary>
    ''' Checks exactly one weekday box, the one matching the date in dteBordereau, and unchecks the
    ''' other six. For example, a Saturday date leaves only indSamedi checked.
    ''' </summary>
    Private Sub TraitementJournee()
        Select Case dteBordereau.Value.DayOfWeek
            Case DayOfWeek.Sunday
                indLundi.Checked = False
                indMardi.Checked = False
                indMercredi.Checked = False
                indJeudi.Checked = False
                indVendredi.Checked = False
                indSamedi.Checked = False
                indDimanche.Checked = True
            Case DayOfWeek.Monday
                indLundi.Checked = True
                indMardi.Checked = False
                indMercredi.Checked = False
                indJeudi.Checked = False
                indVendredi.Checked = False
                indSamedi.Checked = False
                indDimanche.Checked = False
            Case DayOfWeek.Tuesday
                indLundi.Checked = False
                indMardi.Checked = True
                indMercredi.Checked = False
                indJeudi.Checked = False
                indVendredi.Checked = False
                indSamedi.Checked = False
                indDimanche.Checked = False
            Case DayOfWeek.Wednesday
                indLundi.Checked = False
                indMardi.Checked = False
                indMercredi.Checked = True
                indJeudi.Checked = False
                indVendredi.Checked = False
                indSamedi.Checked = False
                indDimanche.Checked = False
            Case DayOfWeek.Thursday
                indLundi.Checked = False
                indMardi.Checked = False
                indMercredi.Checked = False
                indJeudi.Checked = True
                indVendredi.Checked = False
                indSamedi.Checked = False
                indDimanche.Checked = False
            Case DayOfWeek.Friday
                indLundi.Checked = False
                indMardi.Checked = False
                indMercredi.Checked = False
                indJeudi.Checked = False
                indVendredi.Checked = True
                indSamedi.Checked = False
                indDimanche.Checked = False
            Case DayOfWeek.Saturday
                indLundi.Checked = False
                indMardi.Checked = False
                indMercredi.Checked = False
                indJeudi.Checked = False
                indVendredi.Checked = False
                indSamedi.Checked = True
                indDimanche.Checked = False
        End Select
    End Sub

    ''' <summary>
    ''' A non-blank dossier number is looked up with NavireDossier, and a result of 0 means it was
    ''' not found. Setting e.Cancel then keeps focus in the box until a valid number or a blank is
    ''' typed. Otherwise the ship box is set to the returned ship. A blank dossier is accepted
    ''' without a lookup.
    ''' </summary>
    Private Sub txtNoDossier_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNoDossier.Validating
        Dim numNavire As Integer
        If Not txtNoDossier.Text.Trim = "" Then
            numNavire = NavireDossier(txtNoDossier.Text.Trim)
            If numNavire = 0 Then
                MsgBox("Le dossier Consignation/Manutention N° " & txtNoDossier.Text & " n'existe pas dans TorriRia.", MsgBoxStyle.Critical, "Validation N° Dossier")
                e.Cancel = True
            Else
                cbNavire.SelectedValue = numNavire
            End If
        End If
    End Sub

    ''' <summary>
    ''' As with the start time, selecting the whole end time on entry lets a new time replace it.
    ''' </summary>
    Private Sub txtHreFin_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHreFin.GotFocus
        txtHreFin.SelectAll()

    End Sub
End Class
