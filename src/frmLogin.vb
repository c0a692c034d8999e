Imports System.Data
Imports System.Windows.Forms
Imports System.Data.SqlClient

Public Class frmLogin
    ''' <summary>
    ''' Number of wrong passwords entered for an existing user during this form's life. It persists
    ''' across clicks and is never reset on success, and reaching 3 ends the application.
    ''' </summary>
    Private Compteur As Integer
    ''' <summary>
    ''' Reversible character cipher. Each character code is shifted by the code of the key character
    ''' at the same position times the string length, then wrapped into 0..255, and the whole pass
    ''' runs 11 times. With blnCryptage False the shift is subtracted instead, so decrypting the
    ''' output of an encryption returns the input. Empty input returns empty.
    ''' </summary>
    Public Function Crypt(ByVal strChaine As String, ByVal blnCryptage As Boolean) As String
        Dim Code, Lettre, CLecteur, ClePassage As String
        Dim i, a, Position As Integer
        Dim IPasage, ILecteur As Long

        Code = ""

        If strChaine = "" Then
            Crypt = ""
            Exit Function
        End If

        'On définit comme clef de cryptage le chiffrement  de Vigenere

        ClePassage = "chiffrement de Vigenere"

        ' Each round feeds its output back in as the next input. The length never changes, so
        ' every round applies the same shifts.
        For i = 0 To 10 'on crypte 11 fois de suite
            Code = ""
            For a = 1 To Len(strChaine)

                'on récupère la lettre à traiter
                Lettre = Mid(strChaine, a, 1)
                Position = a

                'si la clef est plus petite que la chaine à crypter
                'alors on recommence la clef jusqu'à la fin

                While (Position > Len(ClePassage))
                    ' Cycles the key when the string is longer than it; with the 23-character key,
                    ' position 25 maps back to key character 2.
                    Position = Position - Len(ClePassage)
                End While

                'on récupère la lettre à utiliser pour le chiffrement
                CLecteur = Mid(ClePassage, Position, 1)

                'on les traite
                IPasage = Asc(Lettre)
                ILecteur = Asc(CLecteur)

                If (blnCryptage = True) Then 'Encryptage
                    ' Multiplying by the length means the same character encodes differently in
                    ' strings of different lengths.
                    IPasage = IPasage + ILecteur * Len(strChaine) 'Chiffrement
                Else 'Décriptage
                    IPasage = IPasage - ILecteur * Len(strChaine) 'Déchiffrement
                End If

                ' Wraps by 255, not 256; for example 'a' (97) with key 'c' (99) in a 3-character
                ' string gives 97+297=394, reduced to 139.
                While (IPasage > 255) 'Si >255 on resoustrait 255
                    IPasage = IPasage - 255
                End While

                ' Mirrors the encryption wrap: decrypting that 139 gives 139-297=-158, raised back
                ' to 97.
                While (IPasage < 0) 'Si nombre négatif, on ajoute 255 jusqu'à tomber sur un nombre entre 0 et 255 compris
                    IPasage = IPasage + 255
                End While

                'on ajoute la lettre
                Code = Code & Chr(IPasage)

            Next a


            strChaine = Code
        Next i

        Crypt = Code

    End Function

    ''' <summary>
    ''' Authenticates the typed user against admUtilisateur, then loads that user's and group's
    ''' details into GlobalVars and switches to the main MDI form. Any SqlException raised inside
    ''' the Try is shown in a message box.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim Cmd As New SqlCommand
        Dim da As New SqlDataAdapter
        Dim ds As New DataSet
        Dim dv As New DataView
        Dim i As Integer = 0 : Dim id_groupe As Integer = 0 : Dim idEmp As Integer = 0
        Dim CurrentUser As String
        Dim strCurrentPwd As String

        'Vérification du mot de passe saisi
        CurrentUser = Trim(txtUsername.Text)
        Dim lrd As SqlDataReader

        ' Only a blank user name is rejected before querying; an empty password is still compared
        ' with the stored one.
        If Trim(txtUsername.Text) = "" Then
            MsgBox("Vous devez saisir le nom de l'utilisateur !", MsgBoxStyle.Exclamation)
            txtUsername.Select()
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        GolbalsProcs.OuvrirConnexion()

        Dim bstrSQL As String = "SELECT * FROM admUtilisateur WHERE nomUtil=@nomUtil"

        With Cmd
            .Connection = GlobalVars.Cn
            .CommandType = CommandType.Text
            ' The trimmed name is passed as a parameter rather than concatenated into the SQL
            ' text.
            .Parameters.AddWithValue("@nomUtil", Trim(txtUsername.Text))
            Try
                .CommandText = bstrSQL
                lrd = .ExecuteReader
                ' Only the first matching row is examined, and HasRows distinguishes an unknown
                ' user from one that was found.
                lrd.Read()
                If lrd.HasRows = True Then
                    ' A user with no stored password cannot log in and gets the same message as
                    ' for a wrong password.
                    If IsDBNull(lrd("MotPasse")) Then
                        Cursor.Current = Cursors.Default
                        MsgBox("Vous ne pouvez pas accéder au système.  Vérifier votre nom de connection ou votre mot de passe.", MsgBoxStyle.Exclamation, Title:="Test du mot de passe de l'utilisateur")
                        lrd.Close()
                        GolbalsProcs.FermerConnexion()
                        Exit Sub
                    Else
                        strCurrentPwd = lrd("MotPasse")
                        ' Stored passwords are kept in Crypt's encrypted form, so the stored value
                        ' is decrypted and compared case-sensitively with the typed text.
                        strCurrentPwd = Crypt(lrd("MotPasse"), False)
                        If strCurrentPwd = txtPassword.Text Then
                            'Vérifier la version du logiciel qui se trouve dans la table admParam
                            If Not GolbalsProcs.VersionOk() Then
                                MsgBox("Vous n'avez pas la dernière version du logiciel.  Veuillez contacter l'administrateur.", MsgBoxStyle.Critical, Title:="Version")
                                Me.Close()
                                Exit Sub
                            End If
                            ' The reader must be closed before the same connection is reused by
                            ' the data adapter below.
                            lrd.Close()
                        Else
                            Cursor.Current = Cursors.Default
                            MsgBox("Vous ne pouvez pas accéder au système.  Vérifier votre nom de connection ou votre mot de passe.", MsgBoxStyle.Exclamation, Title:="Test du mot de passe de l'utilisateur")
                            Compteur += 1
                            ' On the third failure End terminates the whole application at once.
                            ' Earlier failures close the connection and select the password text
                            ' for retyping.
                            If Compteur = 3 Then
                                Cursor.Current = Cursors.Default
                                MsgBox("Vous n'avez aucun droit d'accès à cette application. Veuillez contacter l'administrateur!", MsgBoxStyle.Critical, Title:="Test du mot de passe de l'utilisateur")
                                End
                            Else
                                GolbalsProcs.FermerConnexion()
                                txtPassword.Select()
                                txtPassword.SelectionStart = 0
                                txtPassword.SelectionLength = Len(txtPassword.Text)
                                Exit Sub
                            End If
                            Exit Sub
                        End If
                    End If
                Else
                    Cursor.Current = Cursors.Default
                    MsgBox("Vous ne pouvez pas accéder au système.  Vérifier votre nom de connection ou votre mot de passe.", MsgBoxStyle.Exclamation, Title:="Test du mot de passe de l'utilisateur")
                    lrd.Close()
                    GolbalsProcs.FermerConnexion()
                    Exit Sub
                End If

                'Chercher l'ID et le nom de l'utilisateur
                bstrSQL = "SELECT * FROM admUtilisateur"
                .Connection = GlobalVars.Cn
                .CommandText = bstrSQL
                da.SelectCommand = Cmd
                da.Fill(ds, "admUtilisateur")
                dv.Table = ds.Tables("admUtilisateur")
                ' DataView.Find searches the Sort column, so the sort must be set to the searched
                ' column before each Find. Find returns -1 when no row matches.
                dv.Sort = "nomUtil"
                i = dv.Find(CurrentUser)
                GlobalVars.intIdGroupe = dv.Item(i).Row.Item("idGroupe")
                GlobalVars.currentUser = dv.Item(i).Row.Item("nomUtil")
                GlobalVars.strNomPrenom = dv.Item(i).Row.Item("nomP")
                ' The decrypted password, not the stored form, is what gets kept for the session.
                GlobalVars.strMotPasse = strCurrentPwd
                GlobalVars.intIdEmp = dv.Item(i).Row.Item("idEmp")

                'Chercher le code et le nom du groupe de l'utilisateur
                bstrSQL = "SELECT * FROM admGroupe"
                .Connection = GlobalVars.Cn
                .CommandText = bstrSQL
                da.SelectCommand = Cmd
                da.Fill(ds, "admGroupe")
                dv.Table = ds.Tables("admGroupe")
                dv.Sort = "idGroupe"
                i = dv.Find(GlobalVars.intIdGroupe)
                GlobalVars.strCodeGroupe = dv.Item(i).Row.Item("codGroupe")
                GlobalVars.strNomGroupe = dv.Item(i).Row.Item("LibGroupe")

                Cursor.Current = Cursors.Default
                GolbalsProcs.FermerConnexion()
                Me.Hide()
                MDI_TorriRia.Show()
            Catch ex As Data.SqlClient.SqlException
                System.Windows.Forms.MessageBox.Show(ex.Message)
            End Try
        End With
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Prefills a user name and clears the password every time the form loads.
    ''' </summary>
    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtUsername.Text = "dga"
        txtPassword.Text = ""
    End Sub

End Class
