''' <summary>
''' Form for entering or editing one detail line of a slip. On load it fills the function list, then
''' acts on the shared vp values: with a slip number and no matricule it adds a prefilled row and
''' computes hour buckets, and with both it loads the existing row. Saving assigns a sequence if
''' none exists, writes the row through the table adapter and closes. Saving and closing both reset
''' vpNoBordereau to 0. Validating the matricule pads it, checks that it exists and warns on excess
''' consecutive hours.
''' </summary>
Public Class frmDocker_BordereauDetail

    Private Sub frmDocker_BordereauDetail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter acts like Tab, so the operator moves from field to field with Enter.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub btnFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFermer.Click
        ' Discards the pending added or edited row, so closing leaves the dataset unchanged.
        DockerBordereauDetailBindingSource.CancelEdit()
        vpNoBordereau = 0
        Me.Close()
    End Sub

    Private Sub frmDocker_BordereauDetail_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtMatricule.Focus()
    End Sub

    Private Sub frmDocker_BordereauDetail_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmDocker_BordereauDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Docker_FonctionTableAdapter.Fill(Me.DockerDataSet.docker_Fonction)

        ' With vpNoBordereau at 0, no row is added or loaded and the form stays empty.
        If vpNoBordereau <> 0 Then
            If vpNoMatricule = 0 Then
                Me.DockerBordereauDetailBindingSource.AddNew()
                txtNoBordereau.Text = vpNoBordereau
                cbFonction.SelectedValue = vpidFonction
                txtHrDebut.Text = vpHrDebut
                txtHrFin.Text = vpHrFin
                dteBordereau.Value = vpDteBordereau

                ' The shared hour values are zeroed before NbHeures and read back into the six
                ' boxes after it, so values from an earlier line cannot carry over.
                vpHreN = 0
                vpHre30 = 0
                vpHre60 = 0
                vpHre100 = 0
                vpHre60plus20 = 0
                vpHre100plus20 = 0

                ' The date comes from the dteBordereau control on the frmDocker_Bordereau default
                ' instance, not from vpDteBordereau.
                NbHeures(frmDocker_Bordereau.dteBordereau.Value, vpHrDebut, vpHrFin, vpFerie)

                txtHN.Text = vpHreN
                txt30pc.Text = vpHre30
                txt60pc.Text = vpHre60
                txt100pc.Text = vpHre100
                txt60plus20pc.Text = vpHre60plus20
                txt100plus20pc.Text = vpHre100plus20

            Else
                ' Loads only the row matching this slip and matricule.
                Me.Docker_BordereauDetailTableAdapter.FillByMatricule(Me.DockerDataSet.docker_BordereauDetail, vpNoBordereau, vpNoMatricule)
            End If
        End If


        txtMatricule.Focus()
        txtMatricule.SelectionStart = txtMatricule.TextLength
    End Sub

    Private Sub btnEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnregistrer.Click
        Try
            If txtSeq.Text = "" Then
                ' A blank sequence marks a new row, which gets the next NoSequence number counted
                ' within this slip only.
                txtSeq.Text = ProchainNum("docker_BordereauDetail", "NoSequence", "idBordereau=" & txtNoBordereau.Text)
            End If
            ' Runs pending validation, including the matricule check below, before the row is
            ' written.
            Me.Validate()
            ' The slip number, sequence and hours are set by code, so each field is written.
            EcrireChamps(Me.DockerBordereauDetailBindingSource)
            Me.DockerBordereauDetailBindingSource.EndEdit()
            Me.Docker_BordereauDetailTableAdapter.Update(Me.DockerDataSet.docker_BordereauDetail)

            ' Resetting to 0 tells later code that no slip line is in progress.
            vpNoBordereau = 0
            Me.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub txtMatricule_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMatricule.Leave
        ' Leaving the matricule box sends focus straight to the save button.
        btnEnregistrer.Focus()
    End Sub

    Private Sub txtMatricule_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMatricule.Validating
        Dim msg, mess As String
        Dim NbHre, MaxHreAuth As Decimal
        Dim indMatin As String

        ' Padding runs before the existence check, so "42" is looked up as "0042".
        txtMatricule.Text = txtMatricule.Text.PadLeft(4, "0"c)
        ' The start time must begin with a two-digit hour, for example "08:00" gives 8. A start
        ' hour below 20 sends indMatin "Oui" to EmpNbHre.
        If MatriculeValide(txtMatricule.Text) Then
            ' Contrôle du nombre d'heures consécutives
            Select Case CInt(txtHrDebut.Text.Substring(0, 2))
                Case Is < 20
                    indMatin = "Oui"
                Case Else
                    indMatin = "Non"
            End Select

            'Vérifier le nombre d'heures admises au maximum consécutives
            MaxHreAuth = ValParam("DOCKER_HMAX_J")

            NbHre = EmpNbHre(txtMatricule.Text, dteBordereau.Value, indMatin)

            ' This is only a warning and does not cancel. For example, with 12 hours worked and a
            ' maximum of 12, the message still appears because the test is >=.
            If NbHre >= MaxHreAuth Then

                mess = "Cet employé a travaillé " & NbHre & " heures consécutives." & _
                        "  Le maximum est " & MaxHreAuth & " heures consécutives."

                MsgBox(mess, MsgBoxStyle.Critical, "Contrôle des heures travaillées")
            End If
        Else
            msg = "Le matricule " & txtMatricule.Text & " n'existe pas dans la base de données.  Veuillez vérifier les informations du bordereau."
            MsgBox(msg, MsgBoxStyle.Critical, "Validation Matricule")
            ' Cancelling keeps focus in the matricule box until a known matricule is entered.
            e.Cancel = True

        End If
    End Sub

    Private Sub txtMatricule_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMatricule.TextChanged

    End Sub

End Class
