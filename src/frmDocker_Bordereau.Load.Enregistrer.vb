' Loads, validates and saves a slip record together with its team and worker detail grids. On
' load, the user table is filled and the slip table is loaded, either for the single number held
' in vpNoBordereau or for every slip. Editing the slip number reloads both grids for that number
' and makes it the default for new team rows. Saving checks three required fields and calls
' TraitementJournee and IndMatinSoir. It then writes the slips, teams and details in that order
' and re-enables the editing controls.
Partial Public Class frmDocker_Bordereau
    Inherits System.Windows.Forms.Form

    Private Sub frmDocker_Bordereau_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter acts like Tab and moves focus to the next control. This works from any control
        ' because Load sets KeyPreview, so the form sees keys first.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub frmDocker_Bordereau_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KeyPreview = True

        Me.AdmUtilisateurTableAdapter.Fill(Me.DockerDataSet.admUtilisateur)
        Actualiser()

        ' A zero vpNoBordereau loads all slips. Any other value restricts the table to that one
        ' slip.
        If vpNoBordereau <> 0 Then
            Me.Docker_BordereauTableAdapter.FillByBordereau(Me.DockerDataSet.docker_Bordereau, vpNoBordereau)
        Else
            Me.Docker_BordereauTableAdapter.Fill(Me.DockerDataSet.docker_Bordereau)
        End If
    End Sub

    Private Sub BindingNavigatorEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorEnregistrer.Click
        Try

            If cbEntreprise.Text = "" Then
                MsgBox("L'entreprise est obligatoire.", MsgBoxStyle.Information, "Sauvegarder")
                Return
            End If

            If txtNoBordereau.Text = "" Then
                MsgBox("Le numéro du bordereau est obligatoire.", MsgBoxStyle.Information, "Sauvegarder")
                Return
            End If

            If dteBordereau.Value.ToString = "" Then
                MsgBox("La date du bordereau est obligatoire.", MsgBoxStyle.Information, "Sauvegarder")
                Return
            End If


            TraitementJournee()
            IndMatinSoir()
            ' Validate and EndEdit push pending control edits into the current row before Update,
            ' so the last typed value reaches the database.
            Me.Validate()
            EcrireChamps(Me.DockerBordereauBindingSource)
            Me.DockerBordereauBindingSource.EndEdit()
            ' Slips are written before teams and details, so rows carrying this slip's number are
            ' saved after the slip itself.
            Me.Docker_BordereauTableAdapter.Update(Me.DockerDataSet.docker_Bordereau)

            Me.DockerBordereauEquipeBindingSource.EndEdit()
            Me.Docker_BordereauEquipeTableAdapter.Update(Me.DockerDataSet.docker_BordereauEquipe)

            Me.DockerBordereauDetailBindingSource.EndEdit()
            ' Detail rows live in DockerDataSet1, a separate dataset from the slip and team
            ' tables.
            Me.Docker_BordereauDetailTableAdapter.Update(Me.DockerDataSet1.docker_BordereauDetail)

            MsgBox("Enregistrement fait avec succès", MsgBoxStyle.Exclamation)

            gbEquipes.Enabled = True
            gbPersonnel.Enabled = True
            BindingNavigatorAddNewItem.Enabled = True
            BindingNavigatorModifier.Enabled = True
            BindingNavigatorEnregistrer.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dteBordereau_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteBordereau.ValueChanged
        TraitementJournee()
    End Sub

    Private Sub txtNoBordereau_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNoBordereau.TextChanged
        If txtNoBordereau.Text.Trim = "" Then
            ' Empty text loads slip number 0 into both grids.
            Me.Docker_BordereauDetailTableAdapter.FillByNoBordereau(DockerDataSet1.docker_BordereauDetail, 0)
            Me.Docker_BordereauEquipeTableAdapter.FillByNoBordereau(Me.DockerDataSet.docker_BordereauEquipe, 0)
        Else
            ' This handler runs on every keystroke, so typing "123" reloads teams and workers for
            ' slips 1, 12 and 123 in turn. Text that CInt cannot convert, such as "12a", leaves
            ' the grids as they are.
            Dim noBordereau As Integer
            Try
                noBordereau = CInt(txtNoBordereau.Text)
            Catch ex As InvalidCastException
                Return
            Catch ex As OverflowException
                Return
            End Try
            Me.Docker_BordereauDetailTableAdapter.FillByNoBordereau(DockerDataSet1.docker_BordereauDetail, noBordereau)
            Me.Docker_BordereauEquipeTableAdapter.FillByNoBordereau(Me.DockerDataSet.docker_BordereauEquipe, noBordereau)
            ' A team typed in the grid belongs to this slip, also where the grid adds its row before
            ' the cell is in edit mode (Mono).
            Me.DockerDataSet.docker_BordereauEquipe.idBordereauColumn.DefaultValue = noBordereau

            TraitementJournee()

            ' Only the exact text "Oui" selects morning. Any other text selects evening, so
            ' exactly one of the two boxes ends up checked.
            If cbMatin.Text = "Oui" Then
                indMatin.Checked = True
                indSoir.Checked = False
            Else
                indMatin.Checked = False
                indSoir.Checked = True
            End If
        End If


    End Sub


End Class
