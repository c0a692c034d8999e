Imports System.Data.SqlClient


''' <summary>
''' Shared helpers for the forms. Each database function fills the shared Cn through
''' OuvrirConnexion, runs its commands on Cn and closes it with FermerConnexion before returning.
''' The form helpers walk the controls of a form and use a Tag of "10" to mark required fields.
''' </summary>
Module GolbalsProcs

    'Procédure chiffrée qui permet de saisir que va chiffre
    Sub Chiffre(ByRef KeyAscii As Integer)
        ' Key codes 48 to 57 are the ASCII digits '0' to '9' and 8 is backspace; these pass
        ' through unchanged, e.g. 53 ('5') stays 53.
        If (KeyAscii >= 48 And KeyAscii <= 57) Or KeyAscii = 8 Then
        Else
            ' Any other code, such as 65 ('A') or 44 (','), is overwritten with 0 through the
            ' ByRef parameter, so the caller gets 0 in place of the pressed key.
            KeyAscii = 0
        End If
    End Sub

    ''' <summary>
    ''' Doubles every single quote so the text can sit inside a quoted SQL literal, e.g. l'agence
    ''' becomes l''agence. A quoted value placed in strWhere for NumCodeFiltre, RechercherValeur or
    ''' ProchainNum needs this, because those functions insert strWhere into the SQL verbatim.
    ''' </summary>
    Public Function traiterApostrophe(ByVal strChaine As String) As String
        traiterApostrophe = Replace(strChaine, "'", "''")
    End Function

    ''' <summary>
    ''' Returns the sum of the Total column over the detail lines of one invoice. numFacture travels
    ''' as a parameter, so it needs no quoting, and an invoice with no lines gives 0.
    ''' </summary>
    Public Function TotalFacture(ByVal numFacture As String) As Long
        Dim cmd As New SqlClient.SqlCommand
        Dim strSql As String
        Dim value As Long
        ' OuvrirConnexion puts a newly opened connection into the shared Cn, and FermerConnexion
        ' below closes that same object. No other database helper may run between the two, because
        ' it would replace Cn.
        OuvrirConnexion()
        With cmd
            .Connection = Cn
            .CommandType = CommandType.Text
            strSql = "Select sum(Total) From Facture_Detail Where idFacture = @idFacture"
            .CommandText = strSql
            ' If(numFacture, "") turns a Nothing argument into an empty string. A parameter whose
            ' value is Nothing is not sent to the server.
            .Parameters.AddWithValue("@idFacture", If(numFacture, ""))
            ' SUM over zero matching rows still returns one row holding NULL, which arrives as
            ' DBNull and becomes 0 here.
            If IsDBNull(.ExecuteScalar) Then
                value = 0
            Else
                ' The scalar is converted implicitly to Long, so a total with a fractional part is
                ' rounded to a whole number.
                value = .ExecuteScalar
            End If
        End With
        FermerConnexion()
        Return value
    End Function

    'PROCEDURE D'OUVERTURE DE CONNEXION 
    Public Sub OuvrirConnexion()
        'définition de la chaine de connexion
        strConnexion = My.Settings.dbfentelinConnectionString

        ' Each call builds a new SqlConnection from the settings string and assigns it to the
        ' shared Cn, replacing the previous connection object instead of reusing it.
        Try
            Cn = New SqlClient.SqlConnection(strConnexion)
            Cn.Open()
        Catch ex As SqlException
            ' Only SqlException is caught here; the message box shows the server or network error
            ' text before the rethrow passes it to the caller.
            MessageBox.Show(ex.Message)
            ' The caller stops here rather than running its commands on a closed connection.
            Throw
        End Try
    End Sub

    'PROCEDURE DE FERMETURE DE CONNEXION 
    Public Sub FermerConnexion()
        ' Closes the shared Cn. A SqlException raised here is shown but not rethrown, so a helper
        ' still returns its computed value when closing fails.
        Try
            Cn.Close()
        Catch ex As SqlException
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the next number for column strNum: the current MAX plus one over rows matching
    ''' strWhere. Table, column and condition are pasted into the SQL text, so strWhere must be a
    ''' complete condition such as Total &gt; 0, and any quoted value in it must go through
    ''' traiterApostrophe.
    ''' </summary>
    Public Function NumCodeFiltre(ByVal strTable As String, ByVal strNum As String, _
                                  ByVal strWhere As String) As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim val As Integer
        Dim strSql As String

        OuvrirConnexion()

        With cmd
            .Connection = Cn
            .CommandType = CommandType.Text

            ' Example: strTable Facture_Detail, strNum idFacture and strWhere Total > 0 build
            ' SELECT MAX(idFacture) FROM Facture_Detail Where Total > 0.
            strSql = "SELECT MAX(" & strNum & ") FROM " & strTable & " Where " & strWhere
            .CommandText = strSql
            ' With no matching rows MAX returns NULL, so val starts at 0 and the function returns
            ' 1, the first number of an empty set.
            If IsDBNull(.ExecuteScalar) Then
                val = 0
            Else
                val = .ExecuteScalar
            End If
        End With

        FermerConnexion()
        ' Example: if the largest matching value is 41, the function returns 42.
        val = val + 1
        Return (val)
    End Function

    ''' <summary>
    ''' Returns one column of the first row matching strWhere as text. Like NumCodeFiltre, it
    ''' inserts the table, the column and the condition verbatim, so strCol may be any expression
    ''' SQL Server accepts in a select list.
    ''' </summary>
    Public Function RechercherValeur(ByVal strTable As String, ByVal strCol As String, _
                                  ByVal strWhere As String) As String
        Dim cmd As New SqlClient.SqlCommand
        Dim strSql As String
        Dim Valeur As String

        OuvrirConnexion()

        With cmd
            .Connection = Cn
            .CommandType = CommandType.Text

            strSql = "SELECT " & strCol & " FROM " & strTable & " Where " & strWhere
            .CommandText = strSql
            ' A NULL in the column comes back as DBNull and becomes an empty string, so callers
            ' cannot tell NULL from a stored empty value.
            If IsDBNull(.ExecuteScalar) Then
                Valeur = ""
            Else
                ' Non-null values of any SQL type become text through ToString, so numbers and
                ' dates follow the current culture's formatting.
                Valeur = .ExecuteScalar.ToString
            End If
        End With
        FermerConnexion()
        Return (Valeur)
    End Function

    ''' <summary>
    ''' Applies the same MAX plus one rule as NumCodeFiltre, but over the whole table with no WHERE
    ''' clause; an empty table gives 1.
    ''' </summary>
    Public Function NumCode(ByVal strTable As String, ByVal strNum As String) As Integer
        Dim cmd As New SqlClient.SqlCommand
        Dim val As Integer
        Dim strSql As String

        OuvrirConnexion()

        With cmd
            .Connection = Cn
            .CommandType = CommandType.Text

            strSql = "SELECT MAX(" & strNum & ") FROM " & strTable & ""
            .CommandText = strSql
            If IsDBNull(.ExecuteScalar) Then
                val = 0
            Else
                val = .ExecuteScalar
            End If
        End With

        FermerConnexion()
        ' Example: a maximum of 7 yields 8, and a NULL maximum yields 1.
        val = val + 1
        Return (val)
    End Function

    'PROCEDURE VERROUILLANT LES CHAMPS D'UNE FORME
    Public Sub Verrouiller(ByVal frm As Form)
        'déclaration de variables 
        Dim ctrl As Control
        ' Only the form's direct children are visited. Controls inside a GroupBox are not disabled
        ' one by one, but disabling the GroupBox makes Windows Forms treat its children as
        ' disabled too. Buttons, check boxes and other control types are left as they are.
        For Each ctrl In frm.Controls
            'si c'est plusieurs type de contrôles
            If TypeOf ctrl Is ComboBox Or TypeOf ctrl Is TextBox Or _
                       TypeOf ctrl Is GroupBox Or TypeOf ctrl Is DateTimePicker Or _
                       TypeOf ctrl Is MaskedTextBox Then
                '..verrouiller...
                ctrl.Enabled = False
            End If
        Next
    End Sub

    'PROCEDURE DEVERROUILLANT LES CHAMPS D'UNE FORME
    Public Sub DeVerrouiller(ByVal frm As Form)
        'déclaration de variables 
        Dim ctrl As Control
        ' Re-enabling a GroupBox makes its children usable again, except a child that was disabled
        ' on its own, since each control keeps its own Enabled value.
        For Each ctrl In frm.Controls
            'si c'est plusieurs type de contrôles
            If TypeOf ctrl Is ComboBox Or TypeOf ctrl Is TextBox Or _
                       TypeOf ctrl Is GroupBox Or TypeOf ctrl Is DateTimePicker Or _
                       TypeOf ctrl Is MaskedTextBox Then
                '..déverrouiller...
                ctrl.Enabled = True
            End If
        Next
    End Sub

    'PROCEDURE ECRIVANT CHAQUE CHAMP LIE DANS LA LIGNE COURANTE
    'Also the fields set by code that the user never left, which ending the edit alone does not
    'take (ship, weekday, morning/evening, sequence). A field that does not convert (a blank
    'bonus) keeps the row's value.
    Public Sub EcrireChamps(ByVal bs As BindingSource)
        ' The CurrencyManager's bindings push values into its current item, so only the row under
        ' the cursor receives the written values.
        For Each b As Binding In bs.CurrencyManager.Bindings
            ' Each binding is written inside its own Try, so a value that fails to convert does
            ' not stop the remaining bindings from being written.
            Try
                b.WriteValue()
            Catch ex As Exception
            End Try
        Next
    End Sub

    'Procédure permettant d'autoriser une opération
    'Procédure permettant de retourner vrai si une opération est autorisée
    Public Function OperationAutorisee(ByVal idCaisse As Integer, ByVal idAgence As Integer, ByVal idEmp As Integer) As Boolean
        ' Returns True when CaissePrivilegeAgence holds at least one row for this cash desk id,
        ' employee id and agency id together.
        Dim strsql As String = ""
        Dim cmd As New SqlClient.SqlCommand
        Dim rs As SqlClient.SqlDataReader

        OuvrirConnexion()

        cmd.Connection = Cn
        cmd.CommandType = CommandType.Text

        ' The three ids are Integers appended as text, so they need no quoting. Example: idCaisse
        ' 2, idEmp 15 and idAgence 1 build Where idCaisse= 2 AND idEmp = 15 AND idAgence = 1.
        strsql = "SELECT * FROM CaissePrivilegeAgence Where idCaisse= " & idCaisse
        strsql = strsql + " AND idEmp = " & idEmp
        strsql = strsql + " AND idAgence = " & idAgence
        cmd.CommandText = strsql
        rs = cmd.ExecuteReader
        Dim HasRow As Boolean
        ' The row contents are never read; only whether a row exists matters. HasRows is captured
        ' before FermerConnexion, because closing the connection also closes the reader.
        HasRow = rs.HasRows
        Call FermerConnexion()
        OperationAutorisee = HasRow
    End Function

    'Vérification de la version du Logiciel / Table des paramètres
    Function VersionOk() As Boolean
        Dim vpVersion As String
        ' Reads the VERSION entry through ValParam, which opens and closes its own connection; a
        ' missing entry yields an empty string and therefore False.
        vpVersion = ValParam("VERSION")
        ' The test is an exact string comparison, so values such as "2.10" or " 2.1" do not count
        ' as a match.
        If vpVersion = "2.1" Then
            VersionOk = True
        Else
            VersionOk = False
        End If
    End Function

    'Procédure permettant de contrôler si tous les champs obligatoires ont été remplis
    Public Sub ValiderChamp(ByVal frm As Form)
        ' Checks that every required field of the form is filled. The result goes into the shared
        ' blnFlag rather than a return value, so a caller must read blnFlag right after the call.
        Dim ctrl As Control
        Dim ctrl1 As Control
        ' blnFlag starts False and becomes True only when a required field is found empty.
        blnFlag = False
        ' Controls are checked in collection order: a top-level control, then the children of a
        ' GroupBox, then the children of a GroupBox nested inside it. The first empty required
        ' field shows the message and ends the whole check, so later fields are not examined.
        For Each ctrl In frm.Controls
            If TypeOf ctrl Is ComboBox Or TypeOf ctrl Is TextBox Or _
              TypeOf ctrl Is GroupBox Or TypeOf ctrl Is DateTimePicker Or _
              TypeOf ctrl Is MaskedTextBox Then
                'si un control est un groupbox
                If TypeOf ctrl Is GroupBox Then
                    'alors parcourez tous les controles à l'interieur de ce groupbox
                    For Each ctrl1 In ctrl.Controls
                        If TypeOf ctrl Is GroupBox Or _
                        TypeOf ctrl1 Is ComboBox Or _
                        TypeOf ctrl1 Is TextBox Or _
                        TypeOf ctrl1 Is GroupBox Or _
                        TypeOf ctrl1 Is DateTimePicker Or _
                        TypeOf ctrl1 Is MaskedTextBox Then
                            'si un control de ce groupbox est un groupbox
                            If TypeOf ctrl1 Is Groupbox Then

                                ' Third level: each field of a GroupBox that sits inside a
                                ' top-level GroupBox is checked for the required marker.
                                For Each ctrl3 In ctrl1.Controls
                                    If TypeOf ctrl3 Is ComboBox Or _
                                        TypeOf ctrl3 Is TextBox Or _
                                        TypeOf ctrl3 Is GroupBox Or _
                                        TypeOf ctrl3 Is DateTimePicker Or _
                                        TypeOf ctrl3 Is MaskedTextBox Then
                                        ' Tag "10" is the marker that ColorerChampsObligatoires
                                        ' paints yellow, so the highlighted fields are the ones
                                        ' checked here.
                                        If ctrl3.Tag = "10" Then
                                            If TypeOf ctrl3 Is DateTimePicker Then
                                                ' A DateTimePicker is judged by whether its text
                                                ' parses as a date, not by whether it is blank.
                                                If IsDate(ctrl3.text) Then
                                                    blnFlag = False
                                                Else
                                                    MsgBox("Vous devez impérativement renseigner tous les champs obligatoires !", MsgBoxStyle.Exclamation, "Champs obligatoires")
                                                    blnFlag = True
                                                    Exit Sub
                                                End If
                                            Else
                                                ' Trim makes a field that holds only spaces count as
                                                ' empty.
                                                If ctrl3.Text.Trim = "" Then
                                                    MsgBox("Vous devez impérativement renseigner tous les champs obligatoires !", MsgBoxStyle.Exclamation, "Champs obligatoires")
                                                    blnFlag = True
                                                    Exit Sub
                                                End If
                                            End If
                                        End If
                                    End If
                                Next
                                ' Continue For moves on to the next child of the outer GroupBox,
                                ' so the nested GroupBox itself is not checked as a field.
                                Continue For
                            End If
                            'si le tag est du bon control
                            If ctrl1.Tag = "10" Then
                                'si c'est une date
                                If TypeOf ctrl1 Is DateTimePicker Then
                                    If IsDate(ctrl1.Text) Then
                                        ' Setting blnFlag back to False here cannot hide an
                                        ' earlier failure, because every failure has already left
                                        ' the Sub with blnFlag True.
                                        blnFlag = False
                                    Else
                                        MsgBox("Vous devez impérativement renseigner tous les champs obligatoires !", MsgBoxStyle.Exclamation, "Champs obligatoires")
                                        blnFlag = True
                                        Exit Sub
                                    End If
                                Else
                                    If ctrl1.Text.Trim = "" Then         'si non

                                        MsgBox("Vous devez impérativement renseigner tous les champs obligatoires !", MsgBoxStyle.Exclamation, "Champs obligatoires")
                                        blnFlag = True
                                        Exit Sub
                                    End If
                                End If
                            End If
                        End If
                    Next
                End If

                ' After a GroupBox's children are checked, the top-level control is tested as
                ' well. For a GroupBox carrying the marker, its caption text is the value tested
                ' for emptiness.
                If ctrl.Tag = 10 Then
                    If TypeOf ctrl Is DateTimePicker Then
                        If IsDate(ctrl.Text) Then
                            blnFlag = False
                        Else
                            MsgBox("Vous devez impérativement renseigner tous les champs obligatoires !", MsgBoxStyle.Exclamation, "Champs obligatoires")
                            blnFlag = True
                            Exit Sub
                        End If

                    Else
                        If ctrl.text.Trim = "" Then
                            MsgBox("Vous devez impérativement renseigner tous les champs obligatoires !", MsgBoxStyle.Exclamation, "Champs obligatoires")
                            blnFlag = True
                            Exit Sub
                        End If
                    End If

                End If
            End If
        Next
    End Sub

    'Procedure colorant les champs obligatoires
    Public Sub ColorerChampsObligatoires(ByVal frm As Form)
        'déclaration des variables
        Dim ctrl As Control
        ' Walks the same three levels as ValiderChamp and paints the background yellow for each
        ' control whose Tag is "10". No color is ever reset here, so a control whose Tag is later
        ' cleared stays yellow.
        Dim ctrl1 As Control

        'pour chaque controle dans la forme
        For Each ctrl In frm.Controls
            'si c'est plusieurs types de controles
            If TypeOf ctrl Is ComboBox Or TypeOf ctrl Is TextBox Or _
              TypeOf ctrl Is GroupBox Or TypeOf ctrl Is DateTimePicker Or _
              TypeOf ctrl Is MaskedTextBox Then

                'si le tag est "10"
                If ctrl.Tag = "10" Then
                    'rendez le surlignez en jaune
                    ctrl.BackColor = Color.Yellow

                End If

                'si un control est un groupbox
                If TypeOf ctrl Is GroupBox Then

                    'alors parcourez tous les controles à l'interieur de ce groupbox
                    For Each ctrl1 In ctrl.Controls
                        If TypeOf ctrl1 Is GroupBox Or _
                        TypeOf ctrl1 Is ComboBox Or _
                        TypeOf ctrl1 Is TextBox Or _
                        TypeOf ctrl Is GroupBox Or _
                        TypeOf ctrl1 Is DateTimePicker Or _
                        TypeOf ctrl1 Is MaskedTextBox Then

                            'si le tag est 10
                            If ctrl1.Tag = "10" Then
                                'alors surlignez-le en jaune
                                ctrl1.BackColor = Color.Yellow
                            End If
                            'si un control de ce groupbox est un groupbox
                            If TypeOf ctrl1 Is GroupBox Then

                                ' This is the deepest level visited. A tagged GroupBox found here
                                ' is painted, but its own children are not reached.
                                For Each ctrl3 In ctrl1.Controls
                                    If TypeOf ctrl3 Is ComboBox Or _
                                   TypeOf ctrl3 Is TextBox Or _
                                   TypeOf ctrl3 Is GroupBox Or _
                                   TypeOf ctrl3 Is DateTimePicker Or _
                                   TypeOf ctrl3 Is MaskedTextBox Then

                                        'si le tag est 10
                                        If ctrl3.Tag = "10" Then
                                            'alors surlignez-le en jaune
                                            ctrl3.BackColor = Color.Yellow
                                        End If
                                    End If
                                Next
                            End If
                        End If
                    Next

                End If

            End If
        Next

    End Sub


    'fonction retournant la date avec le format spécifié dans la variabale globale(EN ou FR)
    Public Function FormatterDate(ByVal laDate As Date) As String
        ' formatDate is shared state. "EN" gives the culture-independent yyyy-MM-dd text; any
        ' other value gives the current culture's short date pattern, so the same date can produce
        ' different text on different machines.
        If formatDate = "EN" Then
            FormatterDate = laDate.ToString("yyyy-MM-dd")
        Else
            FormatterDate = laDate.ToShortDateString
        End If

    End Function

    'FONCTION RETOURNANT LA VALEUR D'UN PARAMETRE
    Public Function ValParam(ByVal p_CodeParam As String) As String

        ' Returns the ValeurParam column of the first Parametre_Sys row whose CodeParam matches,
        ' or an empty string when no row matches.
        Dim cmd As New SqlClient.SqlCommand
        Dim rs As SqlClient.SqlDataReader
        Dim strSql As String

        ' The code travels as a parameter, so quotes inside it need no escaping.
        strSql = "SELECT * FROM Parametre_Sys WHERE CodeParam = @CodeParam"
        cmd.CommandText = strSql
        cmd.Parameters.AddWithValue("@CodeParam", If(p_CodeParam, ""))

        ' The command text and the parameter can be set before the connection opens. Only the
        ' Connection property must be assigned after OuvrirConnexion, because each open puts a new
        ' object in Cn.
        OuvrirConnexion()
        cmd.Connection = Cn
        rs = cmd.ExecuteReader
        ' Read moves to the first row. HasRows then chooses between the empty string and the
        ' column value.
        rs.Read()

        If Not rs.HasRows Then
            ValParam = ""
        Else
            ' ValeurParam is converted implicitly to String. The reader stays open until
            ' FermerConnexion closes the connection, which closes the reader with it.
            ValParam = rs.Item("ValeurParam")
        End If
        Call FermerConnexion()
    End Function

    'FONCTION PERMETTANT DE CONTROLER SI UN UTILISATEUR EST ACTIF
    Public Function CompteActif() As Boolean

        ' Tells whether the account of the employee in the shared intIdEmp is active, so that
        ' variable must hold the employee to check before the call.
        Dim cmd As New SqlClient.SqlCommand
        Dim rs As SqlClient.SqlDataReader
        Dim strSql As String

        ' The id is appended as text; being a number, it needs no quotes.
        strSql = "SELECT Actif FROM admUtilisateur WHERE idEmp=" & intIdEmp
        cmd.CommandText = strSql

        OuvrirConnexion()
        cmd.Connection = Cn
        rs = cmd.ExecuteReader
        rs.Read()

        ' Only the exact text "Non" in Actif marks an account as inactive; any other value, such
        ' as "Oui", counts as active.
        If rs.Item("Actif") = "Non" Then
            Call FermerConnexion()
            CompteActif = False
        Else
            Call FermerConnexion()
            CompteActif = True
        End If

    End Function

    ''' <summary>
    ''' Spells the whole-number part of an amount in French words, e.g. "1234,50" gives " Mille
    ''' Deux Cent Trente Quatre ". Decimals are dropped and words are separated by one or more
    ''' spaces. Zero or a negative value gives an empty string, because the loop below never runs.
    ''' </summary>
    Function chiffre_en_lettres(ByVal nombre As String) As String

        Dim var_nombre, v_chaine1, v_chaine2, Separateur, var_tempo As String
        Dim var_valeur As Long

        Dim t_chaine As String = ""

        '***** verificaton d'existence de virgule dans le chiffre sélectionné ********
        Dim v_virgule As Integer
        Dim V_tempo_nombre As String 'variable tempo de conversion decimal

        V_tempo_nombre = nombre
        '****** y a t-il une virgule dans le nombre sélectionné ? ******
        v_virgule = InStr(nombre, ",")
        ' Only a comma is treated as the decimal separator. For "1234,50" the comma is at position
        ' 5, so Mid keeps the first 4 characters; text without a comma goes whole to CLng.
        If v_virgule > 0 Then
            '**** oui il y a une virgule dans le chiffre => on récupère avant la virgule ******
            var_valeur = CLng(Mid(V_tempo_nombre, 1, v_virgule - 1))
        Else
            '**** non il n'y pas de virgule dans le chffre , on convertit tout le montant ****
            var_valeur = CLng(nombre)
        End If

        '****** preparation de la chaine de conversion
        Dim longueur As Integer = 1
        ' var_nombre holds the digits as text. Leading spaces added below right-align it, so that
        ' each 3-character slice is one group of thousands.
        var_nombre = var_valeur


        '************** ajustement de la longueur des tranches ***************
        If Len(var_nombre) < 6 Then var_nombre = Space(6 - Len(var_nombre)) & var_nombre
        ' The text is padded to 6, 9 or 12 characters: up to 6 digits use a 6-wide frame (1234
        ' becomes two spaces then 1234), 7 to 9 digits use 9, and 10 to 12 digits use 12. The
        ' padded length selects the branches below.
        If Len(var_nombre) > 6 And Len(var_nombre) < 10 Then var_nombre = Space(9 - Len(var_nombre)) & var_nombre
        If Len(var_nombre) > 9 Then var_nombre = Space(12 - Len(var_nombre)) & var_nombre
        '**********************************************************************

        Dim compteur = 0
        Dim var As String
        '************* debut de boucle de traitement ********************
        While var_valeur > 0

            ' Each pass takes the next 3-character group from the left, with longueur advancing by
            ' 3. var_valeur is divided by 1000 at the end of each pass, so the number of passes
            ' equals the number of digit groups in the value.
            var = Mid(var_nombre, longueur, 3)
            ' For a value of at most three digits the first slice is all spaces, e.g. 234 becomes
            ' "   234". The slice is then taken from positions 4 to 6, so the single pass reads
            ' "234".
            If var = Space(3) Then var = Mid(var_nombre, 4, 3)
            ' Within a group, v_chaine1 is the hundreds digit, v_chaine2 the tens digit and
            ' Separateur the units digit. A padding space has a Val of 0 and produces no word.
            v_chaine1 = Mid(var, 1, 1)
            v_chaine2 = Mid(var, 2, 1)
            Separateur = Mid(var, 3, 1)

            ' The hundreds word is the same in all three frame sizes: a hundreds digit of 1 gives
            ' Cent alone, and 2 to 9 put the digit word before Cent, e.g. "2" gives Deux Cent.
            Select Case Len(var_nombre)
                Case 6

                    Select Case Val(v_chaine1)
                        Case 1
                            t_chaine = t_chaine & " Cent "
                        Case Is > 1
                            Select Case v_chaine1
                                Case "2"
                                    t_chaine = t_chaine & " Deux Cent "
                                Case "3"
                                    t_chaine = t_chaine & " Trois Cent "
                                Case "4"
                                    t_chaine = t_chaine & " Quatre Cent "
                                Case "5"
                                    t_chaine = t_chaine & " Cinq Cent "
                                Case "6"
                                    t_chaine = t_chaine & " Six Cent "
                                Case "7"
                                    t_chaine = t_chaine & " Sept Cent "
                                Case "8"
                                    t_chaine = t_chaine & " Huit Cent "
                                Case "9"
                                    t_chaine = t_chaine & " Neuf Cent "
                            End Select

                    End Select

                Case 9
                    Select Case Val(v_chaine1)
                        Case 1
                            t_chaine = t_chaine & " Cent "
                        Case Is > 1
                            Select Case v_chaine1
                                Case "2"
                                    t_chaine = t_chaine & " Deux Cent "
                                Case "3"
                                    t_chaine = t_chaine & " Trois Cent "
                                Case "4"
                                    t_chaine = t_chaine & " Quatre Cent "
                                Case "5"
                                    t_chaine = t_chaine & " Cinq Cent "
                                Case "6"
                                    t_chaine = t_chaine & " Six Cent "
                                Case "7"
                                    t_chaine = t_chaine & " Sept Cent "
                                Case "8"
                                    t_chaine = t_chaine & " Huit Cent "
                                Case "9"
                                    t_chaine = t_chaine & " Neuf Cent "
                            End Select

                    End Select

                Case 12
                    Select Case Val(v_chaine1)
                        Case 1
                            t_chaine = t_chaine & " Cent "
                        Case Is > 1
                            Select Case v_chaine1
                                Case "2"
                                    t_chaine = t_chaine & " Deux Cent "
                                Case "3"
                                    t_chaine = t_chaine & " Trois Cent "
                                Case "4"
                                    t_chaine = t_chaine & " Quatre Cent "
                                Case "5"
                                    t_chaine = t_chaine & " Cinq Cent "
                                Case "6"
                                    t_chaine = t_chaine & " Six Cent "
                                Case "7"
                                    t_chaine = t_chaine & " Sept Cent "
                                Case "8"
                                    t_chaine = t_chaine & " Huit Cent "
                                Case "9"
                                    t_chaine = t_chaine & " Neuf Cent "
                            End Select

                    End Select
            End Select

            var_tempo = IIf(Separateur = "1", " et ", " ")

            ' Tens and units are spelled together: tens 3 with units 4 gives Trente Quatre, and
            ' tens 0 writes only the units word. Tens 0 with units 0 writes nothing, so 500 yields
            ' only Cinq Cent.
            Select Case Val(v_chaine2)
                Case 0
                    Select Case Separateur
                        Case "1" : t_chaine = t_chaine & "Un "
                        Case "2" : t_chaine = t_chaine & "Deux "
                        Case "3" : t_chaine = t_chaine & "Trois "
                        Case "4" : t_chaine = t_chaine & "Quatre "
                        Case "5" : t_chaine = t_chaine & "Cinq "
                        Case "6" : t_chaine = t_chaine & "Six "
                        Case "7" : t_chaine = t_chaine & "Sept "
                        Case "8" : t_chaine = t_chaine & "Huit "
                        Case "9" : t_chaine = t_chaine & "Neuf "
                    End Select
                ' Tens 1 uses dedicated words for 10 to 16 (Dix, Onze to Seize); 17 to 19 are
                ' built as Dix Sept, Dix Huit and Dix Neuf.
                Case 1
                    Select Case Separateur
                        Case "0" : t_chaine = t_chaine & "Dix "
                        Case "1" : t_chaine = t_chaine & "Onze "
                        Case "2" : t_chaine = t_chaine & "Douze "
                        Case "3" : t_chaine = t_chaine & "Treize "
                        Case "4" : t_chaine = t_chaine & "Quatorze "
                        Case "5" : t_chaine = t_chaine & "Quinze "
                        Case "6" : t_chaine = t_chaine & "Seize "
                        Case "7" : t_chaine = t_chaine & "Dix Sept "
                        Case "8" : t_chaine = t_chaine & "Dix Huit "
                        Case "9" : t_chaine = t_chaine & "Dix Neuf "
                    End Select
                Case 2
                    Select Case Separateur
                        Case "0" : t_chaine = t_chaine & "Vingt "
                        Case "1" : t_chaine = t_chaine & "Vingt et Un "
                        Case "2" : t_chaine = t_chaine & "Vingt Deux "
                        Case "3" : t_chaine = t_chaine & "Vingt Trois "
                        Case "4" : t_chaine = t_chaine & "Vingt Quatre "
                        Case "5" : t_chaine = t_chaine & "Vingt Cinq "
                        Case "6" : t_chaine = t_chaine & "Vingt Six "
                        Case "7" : t_chaine = t_chaine & "Vingt Sept "
                        Case "8" : t_chaine = t_chaine & "Vingt Huit "
                        Case "9" : t_chaine = t_chaine & "Vingt Neuf "
                    End Select
                Case 3
                    Select Case Separateur
                        Case "0" : t_chaine = t_chaine & "Trente "
                        Case "1" : t_chaine = t_chaine & "Trente et Un "
                        Case "2" : t_chaine = t_chaine & "Trente Deux "
                        Case "3" : t_chaine = t_chaine & "Trente Trois "
                        Case "4" : t_chaine = t_chaine & "Trente Quatre "
                        Case "5" : t_chaine = t_chaine & "Trente Cinq "
                        Case "6" : t_chaine = t_chaine & "Trente Six "
                        Case "7" : t_chaine = t_chaine & "Trente Sept "
                        Case "8" : t_chaine = t_chaine & "Trente Huit "
                        Case "9" : t_chaine = t_chaine & "Trente Neuf "
                    End Select
                Case 4
                    Select Case Separateur
                        Case "0" : t_chaine = t_chaine & "Quarante "
                        Case "1" : t_chaine = t_chaine & "Quarante et Un "
                        Case "2" : t_chaine = t_chaine & "Quarante Deux "
                        Case "3" : t_chaine = t_chaine & "Quarante Trois "
                        Case "4" : t_chaine = t_chaine & "Quarante Quatre "
                        Case "5" : t_chaine = t_chaine & "Quarante Cinq "
                        Case "6" : t_chaine = t_chaine & "Quarante Six "
                        Case "7" : t_chaine = t_chaine & "Quarante Sept "
                        Case "8" : t_chaine = t_chaine & "Quarante Huit "
                        Case "9" : t_chaine = t_chaine & "Quarante Neuf "
                    End Select
                Case 5
                    Select Case Separateur
                        Case "0" : t_chaine = t_chaine & "Cinquante "
                        Case "1" : t_chaine = t_chaine & "Cinquante et Un"
                        Case "2" : t_chaine = t_chaine & "Cinquante Deux "
                        Case "3" : t_chaine = t_chaine & "Cinquante Trois "
                        Case "4" : t_chaine = t_chaine & "Cinquante Quatre "
                        Case "5" : t_chaine = t_chaine & "Cinquante Cinq "
                        Case "6" : t_chaine = t_chaine & "Cinquante Six "
                        Case "7" : t_chaine = t_chaine & "Cinquante Sept "
                        Case "8" : t_chaine = t_chaine & "Cinquante Huit "
                        Case "9" : t_chaine = t_chaine & "Cinquante Neuf "
                    End Select
                Case 6
                    Select Case Separateur
                        Case "0" : t_chaine = t_chaine & "Soixante"
                        Case "1" : t_chaine = t_chaine & "Soixante et Un"
                        Case "2" : t_chaine = t_chaine & "Soixante Deux "
                        Case "3" : t_chaine = t_chaine & "Soixante Trois "
                        Case "4" : t_chaine = t_chaine & "Soixante Quatre "
                        Case "5" : t_chaine = t_chaine & "Soixante Cinq "
                        Case "6" : t_chaine = t_chaine & "Soixante Six "
                        Case "7" : t_chaine = t_chaine & "Soixante Sept "
                        Case "8" : t_chaine = t_chaine & "Soixante Huit "
                        Case "9" : t_chaine = t_chaine & "Soixante Neuf "
                    End Select
                ' Tens 7 and 9 put the teens after Soixante and Quatre Vingt, so 72 gives Soixante
                ' Douze and 95 gives Quatre Vingt Quinze.
                Case 7
                    Select Case Separateur
                        Case "0" : t_chaine = t_chaine & "Soixante Dix "
                        Case "1" : t_chaine = t_chaine & "Soixante Onze "
                        Case "2" : t_chaine = t_chaine & "Soixante Douze "
                        Case "3" : t_chaine = t_chaine & "Soixante Treize "
                        Case "4" : t_chaine = t_chaine & "Soixante Quatorze "
                        Case "5" : t_chaine = t_chaine & "Soixante Quinze "
                        Case "6" : t_chaine = t_chaine & "Soixante Seize "
                        Case "7" : t_chaine = t_chaine & "Soixante Dix Sept "
                        Case "8" : t_chaine = t_chaine & "Soixante Dix Huit "
                        Case "9" : t_chaine = t_chaine & "Soixante Dix Neuf "
                    End Select
                Case 8
                    Select Case Separateur
                        Case "0" : t_chaine = t_chaine & "Quatre Vingt "
                        Case "1" : t_chaine = t_chaine & "Quatre Vingt et Un"
                        Case "2" : t_chaine = t_chaine & "Quatre Vingt Deux "
                        Case "3" : t_chaine = t_chaine & "Quatre Vingt Trois "
                        Case "4" : t_chaine = t_chaine & "Quatre Vingt Quatre "
                        Case "5" : t_chaine = t_chaine & "Quatre Vingt Cinq "
                        Case "6" : t_chaine = t_chaine & "Quatre Vingt Six "
                        Case "7" : t_chaine = t_chaine & "Quatre Vingt Sept "
                        Case "8" : t_chaine = t_chaine & "Quatre Vingt Huit "
                        Case "9" : t_chaine = t_chaine & "Quatre Vingt Neuf "
                    End Select
                Case 9
                    Select Case Separateur
                        Case "0" : t_chaine = t_chaine & "Quatre Vingt Dix "
                        Case "1" : t_chaine = t_chaine & "Quatre Vingt Onze "
                        Case "2" : t_chaine = t_chaine & "Quatre Vingt Douze "
                        Case "3" : t_chaine = t_chaine & "Quatre Vingt Treize "
                        Case "4" : t_chaine = t_chaine & "Quatre Vingt Quatorze "
                        Case "5" : t_chaine = t_chaine & "Quatre Vingt Quinze "
                        Case "6" : t_chaine = t_chaine & "Quatre Vingt Seize "
                        Case "7" : t_chaine = t_chaine & "Quatre Vingt Dix Sept "
                        Case "8" : t_chaine = t_chaine & "Quatre Vingt Dix Huit "
                        Case "9" : t_chaine = t_chaine & "Quatre Vingt Dix Neuf "
                    End Select
            End Select

            ' Scale words are chosen from var_valeur, which is the full value with one more
            ' rightmost group removed at each pass: 1234 on the first pass, then 1 on the second.
            Select Case Len(var_nombre)

                Case 6
                    If var_valeur >= 2000 Then
                        t_chaine = t_chaine & " Mille "
                    End If

                    If var_valeur >= 1000 And var_valeur < 2000 Then
                        ' For 1000 to 1999 in the 6-wide frame, the text so far is the word Un for
                        ' the leading 1; it is replaced by Mille alone, so 1234 reads Mille Deux
                        ' Cent Trente Quatre. From 2000 up, Mille is appended after the thousands
                        ' words instead.
                        t_chaine = " Mille "
                    End If
                Case 9
                    ' In the 9-wide frame the second pass (compteur 1) reads the thousands group.
                    ' The last three digits of var_valeur are that group, so Mille is added only
                    ' when the group is not 000. Example 2500000: pass one writes Deux and
                    ' Millions, pass two writes Cinq Cent and Mille, and pass three reads 000 and
                    ' adds nothing.
                    If compteur = 1 And (var_valeur Mod 1000 <> 0) Then
                        If var_valeur >= 2000 Then
                            t_chaine = t_chaine & " Mille "
                        End If

                        If var_valeur >= 1000 And var_valeur < 2000 Then
                            t_chaine = t_chaine & " Mille "
                        End If
                    End If

                    ' The million word is decided on the first pass, while var_valeur is still the
                    ' full value: 1000000 to 1999999 gives Million, and larger values give
                    ' Millions. Later passes hold values below one million and skip both tests.
                    If var_valeur >= 1000000 And var_valeur <= 1999999 Then
                        t_chaine = t_chaine & " Million "
                    End If

                    If var_valeur >= 2000000 And var_valeur <= 999999999 Then
                        t_chaine = t_chaine & " Millions "
                    End If

                Case 12

                    ' In the 12-wide frame the second pass reads the millions group and the third
                    ' the thousands group. Each scale word is added only when that group's text is
                    ' non-zero, so a group of 000 adds neither Millions nor Mille.
                    If compteur = 1 And Val(var) <> 0 Then
                        If var_valeur >= 2000 Then
                            t_chaine = t_chaine & " Millions "
                        End If

                        If var_valeur >= 1000 And var_valeur < 2000 Then
                            t_chaine = " Millions "
                        End If
                    End If

                    If compteur = 2 And Val(var) <> 0 Then
                        If var_valeur >= 2000 Then
                            t_chaine = t_chaine & " Mille "
                        End If

                        If var_valeur >= 1000 And var_valeur < 2000 Then
                            t_chaine = t_chaine & " Mille "
                        End If
                    End If

                    ' Milliard or Milliards is chosen on the first pass from the full value;
                    ' 1000000000 to 1999999999 takes the singular.
                    If var_valeur >= 1000000000 And var_valeur <= 1999999999 Then
                        t_chaine = t_chaine & " Milliard "
                    End If

                    If var_valeur >= 2000000000 And var_valeur <= 999999999999 Then
                        t_chaine = t_chaine & " Milliards "
                    End If
            End Select

            ' Int drops the remainder, so 1234 becomes 1 and then 0, which ends the loop.
            ' Meanwhile longueur moves the slice start through 1, 4, 7 and 10.
            var_valeur = Int(var_valeur / 1000)
            compteur = compteur + 1
            longueur = longueur + 3
        End While


        chiffre_en_lettres = t_chaine


    End Function

    ''' <summary>
    ''' Scrambles or restores text with a fixed key. Each character code is shifted by the code of
    ''' the key character at the same position times the text length, then wrapped back into range,
    ''' and the whole pass runs several times. With blnCryptage False, the same shifts are
    ''' subtracted instead of added.
    ''' </summary>
    Public Function Crypt(ByVal strChaine As String, ByVal blnCryptage As Boolean) As String
        'strChaine = la chaine à suerpotiser
        'blncryptage=mode true=codage
        'blncryptage=false mode decodage

        Dim strMot As String = ""
        Dim i As Integer
        Dim lngDecal, lngDepla As Long
        Dim j, k, strCle As String
        Dim nbTours As Integer

        ' An empty input returns an empty string at once, without running any round.
        If strChaine = "" Then Crypt = "" : Exit Function
        'définition de la clé de codage
        strCle = "chiffrement de Vigenere"
        ' nbTours counts the rounds; the loop stops once it exceeds 10, so rounds 0 to 10 run, 11
        ' in all. Each round's output becomes the next round's input through strChaine.
        nbTours = 0
        Do
            strMot = ""
            For i = 1 To Len(strChaine)
                j = Mid(strChaine, i, 1)
                ' l maps text position i onto the key by subtracting the key length until it fits,
                ' so the position one past the key length reuses the key's first character.
                Dim l = i
                Do While l > Len(strCle)
                    l = l - Len(strCle)
                Loop
                k = Mid(strCle, l, 1)
                lngDecal = Asc(j)
                lngDepla = Asc(k)
                'choix crypter ou décrypter
                If blnCryptage Then
                    'recherche ASCII car j et determine ASCII de la lettre à coder. De meme pour k
                    'recuperer le ASCII de j et ajouter lngdepla multiplié par la longeur de la clécode

                    lngDecal = lngDecal + lngDepla * Len(strChaine)
                Else
                    ' The shift is the key character code times the text length. Example: code 65,
                    ' key code 100 and length 3 give 65 + 300 = 365, wrapped to 110; decoding
                    ' gives 110 - 300 = -190, wrapped to 65.
                    lngDecal = lngDecal - lngDepla * Len(strChaine)
                End If
                'Pour boucler sur alphabet si dépasse 255 caractere
                ' if le decal est superieur a 255 =alors attribuer le caractere ascii
                Do While lngDecal > 255
                    ' Repeatedly subtracting 255 brings a large sum back into range; the decode
                    ' path adds 255 the same way for negative results.
                    lngDecal = lngDecal - 255
                Loop
                'while pour eviter les caracteres negatifs
                Do While lngDecal < 0
                    lngDecal = lngDecal + 255
                Loop

                ' Chr turns each wrapped code back into a character, so stored results may contain
                ' control and other non-printing characters.
                strMot = strMot & Chr(lngDecal)

            Next
            ' The round's output is the input of the next round. Its length is unchanged, so the
            ' multiplier stays the same in every round.
            strChaine = strMot
            'maitriser le numbre de répétition de boucle
            nbTours = nbTours + 1
        Loop Until nbTours > 10
        Crypt = strMot

    End Function

    ''' <summary>
    ''' Applies the same MAX plus one rule as NumCodeFiltre, writing straight into the return
    ''' variable; a maximum of 99 under strWhere returns 100, and no matching row returns 1.
    ''' </summary>
    Public Function ProchainNum(ByVal strTable As String, ByVal strNum As String, ByVal strWhere As String) As Integer
        Dim strSql As String
        Dim cmd As New SqlClient.SqlCommand

        OuvrirConnexion()

        cmd.Connection = Cn
        cmd.CommandType = CommandType.Text

        strSql = "SELECT MAX(" & strNum & ") FROM " & strTable & " Where " & strWhere
        cmd.CommandText = strSql
        If IsDBNull(cmd.ExecuteScalar) Then
            ProchainNum = 0
        Else
            ProchainNum = cmd.ExecuteScalar
        End If

        FermerConnexion()
        ProchainNum = ProchainNum + 1
    End Function

    'FONCTION PERMETTANT DE CALCULER LE NOMBRE D'HEURES EFFECTUEES PAR UN EMPLOYE
    Public Sub NbHeures(ByVal dte As Date, ByVal txtHrDebut As String, ByVal txtHrFin As String, ByVal Ferie As Boolean)
        'déclaration de variables
        Dim dte_Ref, dte_Temp, dDebut, dFin As DateTime
        ' Splits one shift into rated hour totals held in the shared vpHre and vpHreN variables,
        ' based on the weekday of dte, the holiday flag and the start and end times. dte should be
        ' a date at midnight, because every boundary is an hour offset added to it.
        Dim nHrDeb, nHrFin, nHrDebMn, nHrFinMn As Integer
        Dim strHreDeb, strHreFin, strHreDebMn, strHreFinMn As String
        Dim indHre As Boolean
        Dim NbHreRes As Integer
        Dim vpJournee As Integer = 99

        'extraire les heures et les minutes
        strHreDeb = txtHrDebut.Substring(0, 2)
        ' Times are read as fixed "HH:mm" text: characters 0-1 are the hours and 3-4 the minutes.
        ' Text that is shorter than 5 characters or not in that shape raises an exception in
        ' Substring or CInt.
        nHrDeb = CInt(strHreDeb)
        ' A start hour below 20 is treated as a day shift ending the same day. A start of 20 or
        ' later is a night shift whose end time falls on the next day.
        If nHrDeb < 20 Then indHre = True Else indHre = False
        strHreFin = txtHrFin.Substring(0, 2)
        nHrFin = CInt(strHreFin)

        strHreDebMn = txtHrDebut.Substring(3, 2)
        nHrDebMn = CInt(strHreDebMn)
        strHreFinMn = txtHrFin.Substring(3, 2)
        nHrFinMn = CInt(strHreFinMn)

        'determiner le nombre d'heures effectuées
        NbHreRes = Math.Abs(DateDiff(DateInterval.Hour, dDebut, dFin))

        'si la date est fériée alors le jour = 0(Dimanche)
        If Ferie Then
            ' A holiday takes the weekend path (0, which is Sunday in DayOfWeek), whatever its
            ' real weekday.
            vpJournee = 0
        Else
            vpJournee = dte.DayOfWeek
        End If

        'determination du type d'heures(HRe30%,60%...)
        Select Case (vpJournee)
            ' Saturday (6) and Sunday (0) share the same rules.
            Case 0, 6
                If indHre = True Then 'l'employé a fini ses heures la même journée
                    dDebut = DateAdd(DateInterval.Hour, nHrDeb, dte)
                    dDebut = DateAdd(DateInterval.Minute, nHrDebMn, dDebut)
                    dFin = DateAdd(DateInterval.Hour, nHrFin, dte)
                    dFin = DateAdd(DateInterval.Minute, nHrFinMn, dFin)

                    dte_Ref = DateAdd(DateInterval.Hour, 8, dte)
                    dte_Temp = dte.AddHours(20)

                    'cas du dimanche
                    If dDebut >= dte_Ref And dDebut <= dte_Temp Then
                        ' A weekend day shift starting between 8:00 and 20:00 puts all its minutes
                        ' in vpHre60, e.g. 9:00 to 13:30 gives 270 / 60 = 4.5. A shift starting
                        ' before 8:00 writes nothing, so the globals keep their earlier values.
                        vpHre60 = Math.Abs(DateDiff(DateInterval.Minute, dDebut, dFin)) / 60
                        vpHreN = 0
                        vpHre100 = 0
                        vpHre60plus20 = 0
                        vpHre100plus20 = 0

                    End If

                Else
                    dDebut = DateAdd(DateInterval.Hour, nHrDeb, dte)
                    dDebut = DateAdd(DateInterval.Minute, nHrDebMn, dDebut)
                    ' For a night shift the end is placed on the next day, so 21:00 to 05:00 spans
                    ' 8 hours rather than going negative.
                    dFin = dte.AddDays(1)
                    dFin = DateAdd(DateInterval.Hour, nHrFin, dFin)
                    dFin = DateAdd(DateInterval.Minute, nHrFinMn, dFin)

                    dte_Ref = DateAdd(DateInterval.Hour, 20, dte)   'Période supp
                    dte_Temp = dte.AddDays(1) 'Période normales
                    dte_Temp = dte_Temp.AddHours(8)


                    'Cas du dimanche
                    If dDebut >= dte_Ref And dDebut <= dte_Temp Then
                        ' A weekend night shift starting between 20:00 and 8:00 the next morning
                        ' is credited entirely to vpHre100plus20, and the other rated totals are
                        ' set to 0.
                        vpHre100 = 0
                        vpHreN = 0
                        vpHre30 = 0
                        vpHre60 = 0
                        vpHre60plus20 = 0
                        vpHre100plus20 = Math.Abs(DateDiff(DateInterval.Minute, dFin, dDebut)) / 60
                    End If
                End If

            ' Monday to Thursday, a day shift is split at 16:30 between vpHreN and vpHre30.
            ' Example 14:00 to 18:00: vpHreN = 150 / 60 = 2.5 for 14:00 to 16:30, and vpHre30 = 90
            ' / 60 = 1.5 for 16:30 to 18:00.
            Case 1, 2, 3, 4
                If indHre = True Then 'l'employé a fini ses heures la même journée
                    dDebut = DateAdd(DateInterval.Hour, nHrDeb, dte)
                    dDebut = DateAdd(DateInterval.Minute, nHrDebMn, dDebut)
                    dFin = DateAdd(DateInterval.Hour, nHrFin, dte)
                    dFin = DateAdd(DateInterval.Minute, nHrFinMn, dFin)

                    dte_Ref = DateAdd(DateInterval.Hour, 8, dte)
                    ' AddHours(16.5) keeps the half hour, so the split falls at 16:30.
                    dte_Temp = dte.AddHours(16.5)

                    If dDebut >= dte_Ref And dDebut <= dte_Temp Then
                        ' A shift ending after 16:30 is cut at 16:30 for the vpHreN part; a shift
                        ' ending earlier counts in full.
                        If dFin > dte_Temp Then 'Nbres Normales
                            vpHreN = Math.Abs(DateDiff(DateInterval.Minute, dDebut, dte_Temp)) / 60
                        Else
                            vpHreN = Math.Abs(DateDiff(DateInterval.Minute, dDebut, dFin)) / 60
                        End If
                        vpHre30 = 0
                        vpHre60 = 0
                        vpHre100 = 0
                        vpHre60plus20 = 0
                        vpHre100plus20 = 0
                    End If

                    dte_Ref = dte.AddHours(16.5)
                    dte_Temp = dte.AddHours(20)


                    ' The vpHre30 part covers the time after 16:30 up to the end. When the start
                    ' itself lies between 16:30 and 20:00 the whole shift counts; otherwise
                    ' counting begins at 16:30.
                    If dFin > dte_Ref Then
                        If dDebut >= dte_Ref And dDebut <= dte_Temp Then

                            vpHre30 = Math.Abs(DateDiff(DateInterval.Minute, dDebut, dFin)) / 60
                            vpHre60 = 0
                            vpHre100 = 0
                            vpHre60plus20 = 0
                            vpHre100plus20 = 0
                        Else
                            vpHre30 = Math.Abs(DateDiff(DateInterval.Minute, dte_Ref, dFin)) / 60
                        End If
                    End If
                Else
                    dDebut = DateAdd(DateInterval.Hour, nHrDeb, dte)
                    dDebut = DateAdd(DateInterval.Minute, nHrDebMn, dDebut)
                    dFin = dte.AddDays(1)
                    dFin = DateAdd(DateInterval.Hour, nHrFin, dFin)
                    dFin = DateAdd(DateInterval.Minute, nHrFinMn, dFin)

                    dte_Ref = DateAdd(DateInterval.Hour, 20, dte)   'Période supp
                    dte_Temp = dte.AddDays(1) 'Période normales
                    dte_Temp = dte_Temp.AddHours(8)


                    ' A weekday night shift starting between 20:00 and 8:00 the next morning goes
                    ' wholly to vpHre60plus20, whereas the weekend path sends the same hours to
                    ' vpHre100plus20. Example: 21:00 to 05:00 gives 480 / 60 = 8.
                    If dDebut >= dte_Ref And dDebut <= dte_Temp Then

                        vpHre60 = 0
                        vpHreN = 0
                        vpHre30 = 0
                        vpHre100 = 0
                        vpHre60plus20 = Math.Abs(DateDiff(DateInterval.Minute, dFin, dDebut)) / 60
                        vpHre100plus20 = 0
                    End If
                End If

            ' Friday follows the Monday-to-Thursday rules with the split moved from 16:30 to
            ' 13:00, e.g. 10:00 to 15:00 gives vpHreN 3 and vpHre30 2.
            Case 5
                If indHre = True Then 'l'employé a fini ses heures la même journée
                    dDebut = DateAdd(DateInterval.Hour, nHrDeb, dte)
                    dDebut = DateAdd(DateInterval.Minute, nHrDebMn, dDebut)
                    dFin = DateAdd(DateInterval.Hour, nHrFin, dte)
                    dFin = DateAdd(DateInterval.Minute, nHrFinMn, dFin)

                    dte_Ref = DateAdd(DateInterval.Hour, 8, dte)
                    dte_Temp = dte.AddHours(13)

                    If dDebut >= dte_Ref And dDebut <= dte_Temp Then
                        If dFin > dte_Temp Then 'Nbres Normales
                            vpHreN = Math.Abs(DateDiff(DateInterval.Minute, dDebut, dte_Temp)) / 60
                        Else
                            vpHreN = Math.Abs(DateDiff(DateInterval.Minute, dDebut, dFin)) / 60
                        End If
                        vpHre30 = 0
                        vpHre60 = 0
                        vpHre100 = 0
                        vpHre60plus20 = 0
                        vpHre100plus20 = 0
                    End If

                    dte_Ref = dte.AddHours(13)
                    dte_Temp = dte.AddHours(20)


                    If dFin > dte_Ref Then
                        If dDebut >= dte_Ref And dDebut <= dte_Temp Then

                            vpHre30 = Math.Abs(DateDiff(DateInterval.Minute, dDebut, dFin)) / 60
                            vpHre60 = 0
                            vpHre100 = 0
                            vpHre60plus20 = 0
                            vpHre100plus20 = 0
                        Else
                            vpHre30 = Math.Abs(DateDiff(DateInterval.Minute, dte_Ref, dFin)) / 60
                        End If
                    End If
                Else
                    dDebut = DateAdd(DateInterval.Hour, nHrDeb, dte)
                    dDebut = DateAdd(DateInterval.Minute, nHrDebMn, dDebut)
                    dFin = dte.AddDays(1)
                    dFin = DateAdd(DateInterval.Hour, nHrFin, dFin)
                    dFin = DateAdd(DateInterval.Minute, nHrFinMn, dFin)

                    dte_Ref = DateAdd(DateInterval.Hour, 20, dte)   'Période supp
                    dte_Temp = dte.AddDays(1) 'Période normales
                    dte_Temp = dte_Temp.AddHours(8)


                    If dDebut >= dte_Ref And dDebut <= dte_Temp Then

                        vpHre60 = 0
                        vpHreN = 0
                        vpHre30 = 0
                        vpHre100 = 0
                        vpHre60plus20 = Math.Abs(DateDiff(DateInterval.Minute, dFin, dDebut)) / 60
                        vpHre100plus20 = 0
                    End If
                End If
        End Select
    End Sub

    'FONCTION PERMETTANT DE CALCULER LE NOMBRE D'HEURES EFFECTUEES PAR UN EMPLOYE
    Public Sub NbHeuresFerie(ByVal dte As Date, ByVal txtHrDebut As String, ByVal txtHrFin As String)
        'déclaration de variables
        Dim dte_Ref, dte_Temp, dDebut, dFin As DateTime
        ' Holiday variant of NbHeures with no weekday split. A day shift starting between 8:00 and
        ' 20:00 goes to vpHre60, and a night shift starting between 20:00 and 8:00 the next day
        ' goes to vpHre100. The plus20 totals are never written here.
        Dim nHrDeb, nHrFin, nHrDebMn, nHrFinMn As Integer
        Dim strHreDeb, strHreFin, strHreDebMn, strHreFinMn As String
        Dim indHre As Boolean
        Dim NbHreRes As Integer

        'extraire les heures et les minutes
        strHreDeb = txtHrDebut.Substring(0, 2)
        nHrDeb = CInt(strHreDeb)
        ' Same day/night rule as NbHeures: a start hour below 20 ends the same day; otherwise the
        ' end time moves to the next day.
        If nHrDeb < 20 Then indHre = True Else indHre = False

        strHreFin = txtHrFin.Substring(0, 2)
        nHrFin = CInt(strHreFin)
        strHreDebMn = txtHrDebut.Substring(3, 2)
        nHrDebMn = CInt(strHreDebMn)
        strHreFinMn = txtHrFin.Substring(3, 2)
        nHrFinMn = CInt(strHreFinMn)

        'determiner le nombre d'heures effectuées
        NbHreRes = Math.Abs(DateDiff(DateInterval.Hour, dDebut, dFin))

        'determination du type d'heures(HRe30%,60%...)
        If indHre = True Then 'l'employé a fini ses heures la même journée
            dDebut = DateAdd(DateInterval.Hour, nHrDeb, dte)
            dDebut = DateAdd(DateInterval.Minute, nHrDebMn, dDebut)
            dFin = DateAdd(DateInterval.Hour, nHrFin, dte)
            dFin = DateAdd(DateInterval.Minute, nHrFinMn, dFin)

            dte_Ref = DateAdd(DateInterval.Hour, 8, dte)
            dte_Temp = dte.AddHours(20)

            'si l'heure de debut est entre 8 Heures et 20 heures alors il(elle) aura Hre 60%
            If dDebut >= dte_Ref And dDebut <= dte_Temp Then
                vpHre60 = Math.Abs(DateDiff(DateInterval.Minute, dDebut, dFin)) / 60
                vpHreN = 0
                vpHre100 = 0
            End If
        Else

            dDebut = DateAdd(DateInterval.Hour, nHrDeb, dte)
            dDebut = DateAdd(DateInterval.Minute, nHrDebMn, dDebut)
            dFin = dte.AddDays(1)
            dFin = DateAdd(DateInterval.Hour, nHrFin, dFin)
            dFin = DateAdd(DateInterval.Minute, nHrFinMn, dFin)

            dte_Ref = DateAdd(DateInterval.Hour, 20, dte)   'Période supp
            dte_Temp = dte.AddDays(1) 'Période normales
            dte_Temp = dte_Temp.AddHours(8)


            If dDebut >= dte_Ref And dDebut <= dte_Temp Then
                ' Night example: 22:00 to 06:00 is 480 minutes apart, so vpHre100 = 8.
                vpHre100 = Math.Abs(DateDiff(DateInterval.Minute, dFin, dDebut)) / 60
                vpHreN = 0
                vpHre30 = 0
                vpHre60 = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True when a Docker_Personnel row has this Matricule and EmpPermanent exactly 'Oui'.
    ''' An unknown matricule and a non-permanent one both give False.
    ''' </summary>
    Public Function EmpPermanent(ByVal strMatricule As String) As Boolean
        Dim cmd As New SqlClient.SqlCommand
        Dim rs As SqlClient.SqlDataReader
        Dim strSql As String

        OuvrirConnexion()
        cmd.Connection = Cn
        cmd.CommandType = CommandType.Text

        strSql = "SELECT Matricule FROM Docker_Personnel WHERE Matricule=@Matricule AND EmpPermanent = 'Oui'"
        cmd.CommandText = strSql
        cmd.Parameters.AddWithValue("@Matricule", If(strMatricule, ""))
        rs = cmd.ExecuteReader
        ' Read is called, but only HasRows decides the result; no column is read.
        rs.Read()

        EmpPermanent = rs.HasRows
        FermerConnexion()
    End Function

    'FONCTION PERMETTANT DE DETERMINER LE NOMBRE D'HEURES EFFECTUEES PAR UN EMPLOYE
    Public Function EmpNbHre(ByVal strMatricule As String, ByVal dteBordereau As DateTime, ByVal indMatin As String) As Decimal
        'déclaration de variables
        Dim cmd As New SqlClient.SqlCommand
        ' Adds two results of the database function dbo.DockerSommeHeures for one employee and
        ' date. The offset argument and the 'Oui'/'Non' argument depend on indMatin, and a NULL
        ' from either call counts as 0.
        Dim NbHre As Decimal = 0
        Dim HreOui As Decimal = 0
        Dim HreNon As Decimal = 0
        Dim strsql As String

        OuvrirConnexion()

        cmd.Connection = Cn
        cmd.CommandType = CommandType.Text
        ' The matricule parameter is added once and reused by every command text set below, since
        ' the parameter collection survives changes to CommandText.
        cmd.Parameters.AddWithValue("@Matricule", If(strMatricule, ""))

        ' Only the exact text "Oui" selects the first branch, which sends offset -1 to both calls.
        ' Any other value sends 0 with 'Oui' and -1 with 'Non'.
        If indMatin = "Oui" Then    'horaire matin
            'recuperer le nombre d'heures s'il y a reprise le lendemain matin
            strsql = " SELECT dbo.DockerSommeHeures(@Matricule,'" & dteBordereau & "',-1,'Oui')"
            ' The date is inserted as quoted text produced by the current culture's formatting, so
            ' the server must be able to parse that format; only the matricule travels as a
            ' parameter.
            cmd.CommandText = strsql
            If IsDBNull(cmd.ExecuteScalar) Then
                HreOui = 0
            Else
                ' CDec keeps fractional hours, so results of 3.5 and 4.25 add up to 7.75.
                HreOui = CDec(cmd.ExecuteScalar)
            End If

            'recuperer le nombre d'heures s'il n'y a pas reprise
            strsql = " SELECT dbo.DockerSommeHeures(@Matricule,'" & dteBordereau & "',-1,'Non')"
            cmd.CommandText = strsql
            If IsDBNull(cmd.ExecuteScalar) Then
                HreNon = 0
            Else
                HreNon = CDec(cmd.ExecuteScalar)
            End If

            'calcul du nombre d'heures total de l'employé
            NbHre = HreOui + HreNon
        Else
            'recuperer le nombre d'heures s'il y a reprise le lendemain après midi
            strsql = " SELECT dbo.DockerSommeHeures(@Matricule,'" & dteBordereau & "',0,'Oui')"
            cmd.CommandText = strsql
            If IsDBNull(cmd.ExecuteScalar) Then
                HreOui = 0
            Else
                HreOui = CDec(cmd.ExecuteScalar)
            End If

            'recuperer le nombre d'heures s'il n'y a pas reprise le lendemain
            strsql = " SELECT dbo.DockerSommeHeures(@Matricule,'" & dteBordereau & "',-1,'Non')"
            cmd.CommandText = strsql
            If IsDBNull(cmd.ExecuteScalar) Then
                HreNon = 0
            Else
                HreNon = CDec(cmd.ExecuteScalar)
            End If

            'calcul du nombre d'heures total de l'employé
            NbHre = HreOui + HreNon
        End If

        FermerConnexion()
        Return NbHre
    End Function

    Public Function NavireDossier(ByVal NoDossier As String) As Integer

        Dim cmd As New SqlClient.SqlCommand
        Dim rs As SqlClient.SqlDataReader
        Dim strsql As String
        ' intIdNav starts at 0, so an unknown dossier number returns 0.
        Dim intIdNav As Integer = 0

        OuvrirConnexion()

        cmd.Connection = Cn
        cmd.CommandType = CommandType.Text

        ' Only the first matching DossierConsManu row is read, and its IdNavire is the value
        ' returned.
        strsql = "SELECT * FROM DossierConsManu WHERE NoDossier=@NoDossier"
        cmd.CommandText = strsql
        cmd.Parameters.AddWithValue("@NoDossier", If(NoDossier, ""))
        rs = cmd.ExecuteReader
        rs.Read()

        If rs.HasRows Then
            intIdNav = rs.Item("IdNavire")
        End If

        FermerConnexion()
        Return intIdNav

    End Function

    Public Function MatriculeValide(ByVal NoMatricule As String) As Boolean

        Dim cmd As New SqlClient.SqlCommand
        Dim rs As SqlClient.SqlDataReader
        Dim strsql As String
        Dim indMat As Boolean = False   'Matricule non trouvé

        OuvrirConnexion()

        cmd.Connection = Cn
        cmd.CommandType = CommandType.Text

        strsql = "SELECT * FROM Docker_Personnel WHERE Matricule=@Matricule"
        cmd.CommandText = strsql
        cmd.Parameters.AddWithValue("@Matricule", If(NoMatricule, ""))
        rs = cmd.ExecuteReader
        rs.Read()

        ' Any matching row makes the matricule valid; unlike EmpPermanent, no status column is
        ' checked.
        If rs.HasRows Then
            indMat = True   'matricule valide
        End If

        FermerConnexion()
        Return indMat
    End Function


    ''' <summary>
    ''' Totals the mntDebours amounts of dossiers with Devis = 'Non' in three families
    ''' (DossierTransit, DossierTransport and DossierConsManu) over one date range, with optional
    ''' filters. It runs three queries on the same command and connection and adds their results.
    ''' </summary>
    Public Function mntDebours(ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Client As String, _
    ByVal Activite As String, ByVal StatutDossier As Integer, ByVal aRefacturer As String, Optional ByVal NoDossier As String = "") As Long

        Dim cmd As New SqlClient.SqlCommand
        Dim total As Long
        Dim TotalTrT As Long = 0
        Dim TotalTrP As Long = 0
        Dim TotalCM As Long = 0
        Dim strsql As String
        Dim rs As SqlClient.SqlDataReader

        OuvrirConnexion()

        cmd.Connection = Cn
        cmd.CommandType = CommandType.Text
        ' The parameters are added once and kept for all three queries. When a condition is not
        ' appended, that query's text simply does not reference its parameter.
        cmd.Parameters.AddWithValue("@Client", If(Client, ""))
        cmd.Parameters.AddWithValue("@Activite", If(Activite, ""))
        cmd.Parameters.AddWithValue("@aRefacturer", If(aRefacturer, ""))
        cmd.Parameters.AddWithValue("@NoDossier", If(NoDossier, ""))

        strsql = "Select SUM(dd.mntDebours) AS MntDebours  "
        strsql = strsql & " From DossierTransit TrT "
        strsql = strsql & " INNER JOIN Client cl ON TrT.IdClient = cl.idClient "
        strsql = strsql & " INNER JOIN TypeDossierTransit tdts ON TrT.idType = tdts.idType "
        strsql = strsql & " INNER JOIN StatutDossierTransit sdt ON trt.idStatutDossier = sdt.idStatut "
        strsql = strsql & " INNER JOIN navires nv ON nv.idNav = TrT.IdNavire "
        strsql = strsql & " INNER JOIN Dossier_Debours dd ON TrT.NoDossier = dd.NoDossier "
        ' The dates are written into the SQL as text in the current culture's format and parsed by
        ' CONVERT style 103, which reads dd/mm/yyyy, so the client culture must produce day-first
        ' dates. BETWEEN includes both ends of the range.
        strsql = strsql & " Where TrT.Devis='Non' And TrT.DateReceptionDoc Between Convert(datetime,'" & dteDebut & "',103) And Convert(datetime,'" & dteFin & "',103)"

        ' The filter values act as switches: Client "0" means every client, and Activite "Non
        ' sélectionné" means every type.
        If Client <> "0" Then strsql = strsql & " And TrT.idClient =@Client "
        If Activite <> "Non sélectionné" Then strsql = strsql & " And tdts.libType =@Activite "
        ' A StatutDossier of 0 equals Nothing for an Integer, so 0 means every status. Any other
        ' status is appended as a literal; being an Integer, it needs no quoting.
        If StatutDossier <> Nothing Then strsql = strsql & " And TrT.idStatutDossier = " & StatutDossier
        ' The aRefacturer condition has no switch value and is always applied, unlike the filters
        ' above.
        strsql = strsql & " And dd.aRefacturer = @aRefacturer "
        If NoDossier <> "" Then strsql = strsql & " And TrT.NoDossier = @NoDossier"
        cmd.CommandText = strsql
        rs = cmd.ExecuteReader
        rs.Read()
        If rs.HasRows Then
            If Not IsDBNull(rs.Item("mntDebours")) Then
                ' CLng rounds a fractional sum to a whole number. When no rows match, the sum is
                ' NULL and TotalTrT stays 0.
                TotalTrT = CLng(rs.Item("mntDebours"))
            End If
        End If
        ' The reader must be closed before the next ExecuteReader, because SqlClient refuses a
        ' second open reader on one connection unless multiple active result sets are enabled.
        rs.Close()

        strsql = " Select  SUM(dd.mntDebours) AS MntDebours "
        strsql = strsql & " From DossierTransport TrP "
        strsql = strsql & " INNER JOIN Client cl ON TrP.IdClient = cl.idClient "
        strsql = strsql & " INNER JOIN TypeDossierTransport tdtp ON TrP.idTypeDossier = tdtp.idType "
        strsql = strsql & " INNER JOIN StatutDossierTransport sdtp ON trp.idStatutDossier = sdtp.idStatut "
        ' The transport query joins navires with LEFT JOIN, so transport dossiers without a ship
        ' still count. The transit and DossierConsManu queries use INNER JOIN and leave such
        ' dossiers out.
        strsql = strsql & " LEFT JOIN navires nv ON nv.idNav = TrP.IdNavire "
        strsql = strsql & " INNER JOIN Dossier_Debours dd ON TrP.NoDossier = dd.NoDossier "
        strsql = strsql & " Where TrP.Devis='Non' And TrP.DateReceptionDoc Between  Convert(datetime,'" & dteDebut & "',103) And Convert(datetime,'" & dteFin & "',103)"

        If Client <> "0" Then strsql = strsql & " And TrP.idClient =@Client "
        If Activite <> "Non sélectionné" Then strsql = strsql & " And tdtp.libType =@Activite "
        If StatutDossier <> Nothing Then strsql = strsql & " And TrP.idStatutDossier = " & StatutDossier
        strsql = strsql & " And dd.aRefacturer = @aRefacturer"
        If NoDossier <> "" Then strsql = strsql & " And TrP.NoDossier = @NoDossier"
        cmd.CommandText = strsql
        rs = cmd.ExecuteReader
        rs.Read()
        If rs.HasRows Then
            If Not IsDBNull(rs.Item("mntDebours")) Then
                TotalTrP = CLng(rs.Item("mntDebours"))
            End If
        End If
        rs.Close()


        strsql = " Select  SUM(dd.mntDebours) AS MntDebours "
        strsql = strsql & " From DossierConsManu CM "
        strsql = strsql & " INNER JOIN Client cl ON CM.IdClient = cl.idClient "
        strsql = strsql & " INNER JOIN TypeDossierConsManu tdcm ON CM.idType = tdcm.idType "
        ' This family filters its status through StatutDossierTransit and applies the date range
        ' to dteSys rather than to DateReceptionDoc, as the other two queries do.
        strsql = strsql & " INNER JOIN StatutDossierTransit sdcm ON CM.idStatutDossier = sdcm.idStatut "
        strsql = strsql & " INNER JOIN navires nv ON nv.idNav = CM.IdNavire "
        strsql = strsql & " INNER JOIN Dossier_Debours dd ON CM.NoDossier = dd.NoDossier "
        strsql = strsql & " Where CM.Devis='Non' And CM.dteSys Between  Convert(datetime,'" & dteDebut & "',103) And Convert(datetime,'" & dteFin & "',103)"
        If Client <> "0" Then strsql = strsql & " And CM.idClient =@Client "
        If Activite <> "Non sélectionné" Then strsql = strsql & " And tdcm.libType =@Activite "
        If StatutDossier <> Nothing Then strsql = strsql & " And CM.idStatutDossier = " & StatutDossier
        strsql = strsql & " And dd.aRefacturer = @aRefacturer"
        If NoDossier <> "" Then strsql = strsql & " And CM.NoDossier = @NoDossier"
        cmd.CommandText = strsql
        rs = cmd.ExecuteReader
        rs.Read()
        If rs.HasRows Then
            If Not IsDBNull(rs.Item("mntDebours")) Then
                TotalCM = CLng(rs.Item("mntDebours"))
            End If
        End If
        rs.Close()

        ' Each family contributes 0 when nothing matches, so the total is the plain sum of the
        ' three parts, e.g. 1500000 + 0 + 250000 = 1750000.
        total = TotalTrT + TotalTrP + TotalCM
        FermerConnexion()
        mntDebours = total
    End Function

    ''' <summary>
    ''' Uses the same three-query shape and switch values as mntDebours, but sums mntGNF from each
    ''' family's own prestation table and has no aRefacturer filter.
    ''' </summary>
    Public Function mntPrestations(ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Client As String, _
    ByVal Activite As String, ByVal StatutDossier As Integer, Optional ByVal NoDossier As String = "") As Long

        Dim cmd As New SqlClient.SqlCommand
        Dim total As Long
        Dim TotalTrT As Long = 0
        Dim TotalTrP As Long = 0
        Dim TotalCM As Long = 0
        Dim strsql As String
        Dim rs As SqlClient.SqlDataReader

        OuvrirConnexion()

        cmd.Connection = Cn
        cmd.CommandType = CommandType.Text
        cmd.Parameters.AddWithValue("@Client", If(Client, ""))
        cmd.Parameters.AddWithValue("@Activite", If(Activite, ""))
        cmd.Parameters.AddWithValue("@NoDossier", If(NoDossier, ""))

        ' The alias MntPrestation is the name rs.Item reads below, so renaming one side without
        ' the other breaks the lookup.
        strsql = "Select SUM(dtsp.mntGNF) AS MntPrestation  "
        strsql = strsql & " From DossierTransit TrT "
        strsql = strsql & " INNER JOIN Client cl ON TrT.IdClient = cl.idClient "
        strsql = strsql & " INNER JOIN TypeDossierTransit tdts ON TrT.idType = tdts.idType "
        strsql = strsql & " INNER JOIN StatutDossierTransit sdt ON trt.idStatutDossier = sdt.idStatut "
        strsql = strsql & " INNER JOIN navires nv ON nv.idNav = TrT.IdNavire "
        strsql = strsql & " INNER JOIN DossierTransit_Prestation dtsp ON TrT.NoDossier = dtsp.NoDossier "
        strsql = strsql & " Where TrT.Devis='Non' And TrT.DateReceptionDoc Between Convert(datetime,'" & dteDebut & "',103) And Convert(datetime,'" & dteFin & "',103)"

        If Client <> "0" Then strsql = strsql & " And TrT.idClient =@Client "
        If Activite <> "Non sélectionné" Then strsql = strsql & " And tdts.libType =@Activite "
        If StatutDossier <> Nothing Then strsql = strsql & " And TrT.idStatutDossier = " & StatutDossier
        If NoDossier <> "" Then strsql = strsql & " And TrT.NoDossier = @NoDossier"
        cmd.CommandText = strsql
        rs = cmd.ExecuteReader
        rs.Read()
        If rs.HasRows Then
            If Not IsDBNull(rs.Item("MntPrestation")) Then
                TotalTrT = CLng(rs.Item("MntPrestation"))
            End If
        End If
        ' Closing the reader frees the connection for the transport query that follows.
        rs.Close()

        strsql = " Select SUM(dtpp.mntGNF) AS MntPrestation  "
        strsql = strsql & " From DossierTransport TrP "
        strsql = strsql & " INNER JOIN Client cl ON TrP.IdClient = cl.idClient "
        strsql = strsql & " INNER JOIN TypeDossierTransport tdtp ON TrP.idTypeDossier = tdtp.idType "
        strsql = strsql & " INNER JOIN StatutDossierTransport sdtp ON trp.idStatutDossier = sdtp.idStatut "
        ' As in mntDebours, this LEFT JOIN keeps transport dossiers that have no ship.
        strsql = strsql & " LEFT JOIN navires nv ON nv.idNav = TrP.IdNavire "
        strsql = strsql & " INNER JOIN DossierTransport_Prestation dtpp ON TrP.NoDossier = dtpp.NoDossier "
        strsql = strsql & " Where TrP.Devis='Non' And TrP.DateReceptionDoc Between  Convert(datetime,'" & dteDebut & "',103) And Convert(datetime,'" & dteFin & "',103)"

        If Client <> "0" Then strsql = strsql & " And TrP.idClient =@Client "
        If Activite <> "Non sélectionné" Then strsql = strsql & " And tdtp.libType =@Activite "
        If StatutDossier <> Nothing Then strsql = strsql & " And TrP.idStatutDossier = " & StatutDossier
        If NoDossier <> "" Then strsql = strsql & " And TrP.NoDossier = @NoDossier"
        cmd.CommandText = strsql
        rs = cmd.ExecuteReader
        rs.Read()
        If rs.HasRows Then
            If Not IsDBNull(rs.Item("MntPrestation")) Then
                TotalTrP = CLng(rs.Item("MntPrestation"))
            End If
        End If
        rs.Close()

        strsql = " Select SUM(dcmp.mntGNF) AS MntPrestation  "
        strsql = strsql & " From DossierConsManu CM "
        strsql = strsql & " INNER JOIN Client cl ON CM.IdClient = cl.idClient "
        strsql = strsql & " INNER JOIN TypeDossierConsManu tdcm ON CM.idType = tdcm.idType "
        strsql = strsql & " INNER JOIN StatutDossierTransit sdcm ON CM.idStatutDossier = sdcm.idStatut "
        strsql = strsql & " INNER JOIN navires nv ON nv.idNav = CM.IdNavire "
        strsql = strsql & " INNER JOIN DossierConsManu_Prestation dcmp ON CM.NoDossier = dcmp.NoDossier "
        strsql = strsql & " Where CM.Devis='Non' And CM.dteSys Between  Convert(datetime,'" & dteDebut & "',103) And Convert(datetime,'" & dteFin & "',103)"
        If Client <> "0" Then strsql = strsql & " And CM.idClient =@Client "
        If Activite <> "Non sélectionné" Then strsql = strsql & " And tdcm.libType =@Activite "
        If StatutDossier <> Nothing Then strsql = strsql & " And CM.idStatutDossier = " & StatutDossier
        If NoDossier <> "" Then strsql = strsql & " And CM.NoDossier = @NoDossier"
        cmd.CommandText = strsql
        rs = cmd.ExecuteReader
        rs.Read()
        If rs.HasRows Then
            If Not IsDBNull(rs.Item("MntPrestation")) Then
                TotalCM = CLng(rs.Item("MntPrestation"))
            End If
        End If
        rs.Close()

        ' Each of the three parts was already rounded by CLng before this sum.
        total = TotalTrT + TotalTrP + TotalCM
        FermerConnexion()
        mntPrestations = total
    End Function

    ''' <summary>
    ''' Counts distinct clients that have at least one dossier with Devis = 'Non' in any of the
    ''' three families within the date range. It uses the same Activite and StatutDossier switches
    ''' as mntDebours but has no client filter.
    ''' </summary>
    Public Function CalculerNbClients(ByVal dteDebut As Date, ByVal dteFin As Date, ByVal Activite As String, ByVal StatutDossier As Integer) As Long

        Dim cmd As New SqlClient.SqlCommand
        Dim NbClients As Long = 0
        Dim strsql As String

        OuvrirConnexion()

        cmd.Connection = Cn
        cmd.CommandType = CommandType.Text
        ' Only @Activite is needed here. It may appear in up to three places of the same text, and
        ' one value serves them all.
        cmd.Parameters.AddWithValue("@Activite", If(Activite, ""))

        ' The query nests three levels: each family lists its distinct clients, UNION ALL stacks
        ' the lists, the middle SELECT DISTINCT removes clients present in more than one family,
        ' and COUNT(*) counts what remains. Example: client 5 in transit and transport plus client
        ' 9 in DossierConsManu give 2.
        strsql = "SELECT COUNT(*) FROM (SELECT DISTINCT idClient FROM ("
        strsql = strsql & " Select Distinct cl.idClient  "
        strsql = strsql & " From DossierTransit TrT "
        strsql = strsql & " INNER JOIN Client cl ON TrT.IdClient = cl.idClient "
        strsql = strsql & " INNER JOIN TypeDossierTransit tdts ON TrT.idType = tdts.idType "
        strsql = strsql & " INNER JOIN StatutDossierTransit sdt ON trt.idStatutDossier = sdt.idStatut "
        strsql = strsql & " INNER JOIN navires nv ON nv.idNav = TrT.IdNavire "
        strsql = strsql & " Where TrT.Devis='Non' And TrT.DateReceptionDoc Between Convert(datetime,'" & dteDebut & "',103) And Convert(datetime,'" & dteFin & "',103)"

        If Activite <> "Non sélectionné" Then strsql = strsql & " And tdts.libType =@Activite "
        If StatutDossier <> Nothing Then strsql = strsql & " And TrT.idStatutDossier = " & StatutDossier
        strsql = strsql & " UNION ALL "
        strsql = strsql & " Select  Distinct cl.idClient "
        strsql = strsql & " From DossierTransport TrP "
        strsql = strsql & " INNER JOIN Client cl ON TrP.IdClient = cl.idClient "
        strsql = strsql & " INNER JOIN TypeDossierTransport tdtp ON TrP.idTypeDossier = tdtp.idType "
        strsql = strsql & " INNER JOIN StatutDossierTransport sdtp ON trp.idStatutDossier = sdtp.idStatut "
        strsql = strsql & " LEFT JOIN navires nv ON nv.idNav = TrP.IdNavire "
        strsql = strsql & " Where TrP.Devis='Non' And TrP.DateReceptionDoc Between  Convert(datetime,'" & dteDebut & "',103) And Convert(datetime,'" & dteFin & "',103)"

        If Activite <> "Non sélectionné" Then strsql = strsql & " And tdtp.libType =@Activite "
        If StatutDossier <> Nothing Then strsql = strsql & " And TrP.idStatutDossier = " & StatutDossier
        strsql = strsql & " UNION ALL"
        strsql = strsql & " Select Distinct cl.idClient "
        strsql = strsql & " From DossierConsManu CM "
        strsql = strsql & " INNER JOIN Client cl ON CM.IdClient = cl.idClient "
        strsql = strsql & " INNER JOIN TypeDossierConsManu tdcm ON CM.idType = tdcm.idType "
        strsql = strsql & " INNER JOIN StatutDossierTransit sdcm ON CM.idStatutDossier = sdcm.idStatut "
        strsql = strsql & " INNER JOIN navires nv ON nv.idNav = CM.IdNavire "
        strsql = strsql & " Where CM.Devis='Non' And CM.dteSys Between  Convert(datetime,'" & dteDebut & "',103) And Convert(datetime,'" & dteFin & "',103)"

        If Activite <> "Non sélectionné" Then strsql = strsql & " And tdcm.libType =@Activite "
        If StatutDossier <> Nothing Then strsql = strsql & " And CM.idStatutDossier = " & StatutDossier
        ' SQL Server requires an alias on every derived table, hence AS idClient and AS Nb;
        ' neither name is used afterwards.
        strsql = strsql & ") AS idClient ) AS Nb"

        cmd.CommandText = strsql
        ' COUNT(*) always returns one row, so ExecuteScalar yields a number, which is 0 when no
        ' client matches.
        NbClients = cmd.ExecuteScalar

        FermerConnexion()
        CalculerNbClients = NbClients
    End Function

End Module
