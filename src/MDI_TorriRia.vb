' Main MDI window of the application: on load it shows the user, group and date in the status bar,
' fills the module table from the menu tree if that table is empty, then shows or hides menu items
' according to the current group's rights. Seeding must come before the rights check, because
' rights are looked up by matching each menu item's Name against cmdModule.codeModule. Both steps
' use the shared connection Cn through OuvrirConnexion and FermerConnexion. Menu clicks open other
' forms modally, and closing the window asks for confirmation.
Imports System.Data.SqlClient

Public Class MDI_TorriRia

    Private Sub MDI_TorriRia_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The status strip items are read by index 0 to 2, so the strip needs at least three
        ' items.
        StatusStrip.Items(0).Text = "Utilisateur : " & strNomPrenom
        StatusStrip.Items(1).Text = "Service :  " & strNomGroupe
        ' The format uses the current culture, so the weekday and month appear as full names.
        StatusStrip.Items(2).Text = Date.Now.ToString("dddd dd MMMM yyyy")
        Me.Text = Me.Text & " Version 2.1"

        'Chargement des droits d'accès du User
        mnuOutilsInitialisation()
        GesMenu(strCodeGroupe)

    End Sub

    Private Sub MDI_TorriRia_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim rep As Integer = 0
        ' Button2 ("No") is the default button, so pressing Enter keeps the application open.
        rep = MessageBox.Show("Voulez-vous vraiment quitter cette application ?", "Quitter l'application", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        ' End stops the process at once, so no further closing events run for any open form.
        If rep = System.Windows.Forms.DialogResult.Yes Then
            End
        Else
            ' Cancelling the close event keeps the window open when the user answers No.
            e.Cancel = True
        End If
    End Sub

    Private Sub mnuQuitter_Click(sender As System.Object, e As System.EventArgs) Handles mnuQuitter.Click
        ' Close raises FormClosing, so quitting from the menu goes through the same confirmation.
        Me.Close()
    End Sub

    Private Sub mnuTDB_Click(sender As System.Object, e As System.EventArgs) Handles mnuTDB.Click
        ' ShowDialog opens the form modally, so the main window is blocked until that form closes.
        frmTableauGestion.ShowDialog()


    End Sub

    Private Sub mnuGesDocker_Click(sender As System.Object, e As System.EventArgs) Handles mnuGesDocker.Click
        frmDocker_Bordereau.ShowDialog()
    End Sub

    Private Sub mnuPersonnelDocker_Click(sender As System.Object, e As System.EventArgs) Handles mnuPersonnelDocker.Click
        frmDocker_Personnel_Liste.ShowDialog()
    End Sub

    Private Sub mnuListePersonnel_Click(sender As System.Object, e As System.EventArgs) Handles mnuListePersonnel.Click
        frmLstPersonnel.ShowDialog()
    End Sub

    Private Sub mnuListeBordereau_Click(sender As System.Object, e As System.EventArgs) Handles mnuListeBordereau.Click
        frmLstBordereau.ShowDialog()
    End Sub

    Private Sub mnuHresTravailles_Click(sender As System.Object, e As System.EventArgs) Handles mnuHresTravailles.Click
        frmImpEtatSalaire.ShowDialog()
    End Sub

    'Mise en place des droits d'accès du User
    Private Sub GesMenu(ByVal strCodeGroupe As String)
        ' Opens the connection, then applies rights for the shared group id intIdGroupe.
        OuvrirConnexion()
        DroitAcces(intIdGroupe)
    End Sub

    ''' <summary>
    ''' For each top-level menu item and each of its direct dropdown items, runs a query for a
    ''' privilege row that matches the item's Name and the group id. The item is visible only when
    ''' Acces equals "O". If no row is found, or Acces holds any other value, the item is hidden.
    ''' Only two menu levels are checked here.
    ''' </summary>
    Private Sub DroitAcces(ByVal idGroupe As Integer)
        Dim sqlCmd As New SqlClient.SqlCommand
        Dim chrAcces As String
        Dim rsDroitAcces As SqlClient.SqlDataReader
        Dim ItemGeneral As New ToolStripMenuItem
        Dim ItemSubMenu As New ToolStripMenuItem
        Dim strSQL As String = ""
        Dim strCodeModule As String = ""
        OuvrirConnexion()
        ' For Each casts every top-level item to ToolStripMenuItem, so the strip must hold only
        ' that item type.
        For Each ItemGeneral In Me.MenuStrip1.Items
            sqlCmd.Connection = Cn
            sqlCmd.CommandType = CommandType.Text
            strSQL = "Select  mgp.idGroupe,  mgp.idModule, m.codeModule, mgp.Acces "
            strSQL = strSQL & " From cmdModuleGroupePrivilege mgp"
            strSQL = strSQL & " INNER JOIN admGroupe g ON mgp.idGroupe = g.idGroupe "
            strSQL = strSQL & " INNER JOIN cmdModule m ON mgp.idModule = m.idModule"
            strSQL = strSQL & " Where m.codeModule=@codeModule"
            strSQL = strSQL + " And mgp.idGroupe = " & intIdGroupe
            sqlCmd.CommandText = strSQL
            sqlCmd.Parameters.Clear()
            ' The menu item's Name, not its Text, is the key. Renaming an item in the designer
            ' breaks its link to its cmdModule row.
            sqlCmd.Parameters.AddWithValue("@codeModule", ItemGeneral.Name)
            rsDroitAcces = sqlCmd.ExecuteReader()
            ' Read is called once, so only the first matching row decides visibility.
            rsDroitAcces.Read()
            If rsDroitAcces.HasRows Then
                chrAcces = rsDroitAcces.Item("Acces")
                If chrAcces = "O" Then
                    ItemGeneral.Visible = True
                Else
                    ItemGeneral.Visible = False
                End If
            Else
                ItemGeneral.Visible = False
            End If
            ' The reader must be closed before the next ExecuteReader on the same command and
            ' connection, because SqlClient allows only one open reader per connection unless
            ' multiple active result sets are enabled.
            rsDroitAcces.Close()

            ' Runs the same query for each dropdown item. Parameters are cleared first so that
            ' only one @codeModule value is bound.
            For Each ItemSubMenu In ItemGeneral.DropDownItems
                sqlCmd.Connection = Cn
                sqlCmd.CommandType = CommandType.Text
                strSQL = "Select  mgp.idGroupe,  mgp.idModule, m.codeModule, mgp.Acces "
                strSQL = strSQL & " From cmdModuleGroupePrivilege mgp"
                strSQL = strSQL & " INNER JOIN admGroupe g ON mgp.idGroupe = g.idGroupe "
                strSQL = strSQL & " INNER JOIN cmdModule m ON mgp.idModule = m.idModule"
                strSQL = strSQL & " Where m.codeModule=@codeModule"
                strSQL = strSQL + " And mgp.idGroupe = " & intIdGroupe
                sqlCmd.CommandText = strSQL
                sqlCmd.Parameters.Clear()
                sqlCmd.Parameters.AddWithValue("@codeModule", ItemSubMenu.Name)
                rsDroitAcces = sqlCmd.ExecuteReader()
                rsDroitAcces.Read()
                If rsDroitAcces.HasRows Then
                    chrAcces = rsDroitAcces.Item("Acces")
                    If chrAcces = "O" Then
                        ItemSubMenu.Visible = True
                    Else
                        ItemSubMenu.Visible = False
                    End If
                Else
                    ItemSubMenu.Visible = False
                End If
                rsDroitAcces.Close()
            Next
        Next
        ' Closes the shared connection once, after all items have been checked.
        FermerConnexion()
    End Sub

#Region "Traiter le chargement des menu... pour le 1er User"
    ''' <summary>
    ''' Counts the rows in cmdModule and seeds the table with GererMenu only when the count is zero.
    ''' The connection is closed before GererMenu, which opens it again. A SqlException is shown in
    ''' a message box, and loading then goes on to GesMenu.
    ''' </summary>
    Private Sub mnuOutilsInitialisation()
        Dim objCmd As New SqlClient.SqlCommand
        Dim nbModules As Integer = 0
        OuvrirConnexion()
        Try
            'Nbre de record des modules
            objCmd.Connection = Cn
            objCmd.CommandType = CommandType.Text
            Dim strSQL As String = "SELECT count(*) FROM cmdModule"
            objCmd.CommandText = strSQL
            ' ExecuteScalar returns an Object, which is converted implicitly to Integer here.
            nbModules = objCmd.ExecuteScalar
            FermerConnexion()

            If nbModules = 0 Then
                GererMenu()
            End If
        Catch exp As SqlException
            MessageBox.Show(exp.Message)
        End Try
    End Sub
    'Chargement du 1er User
    Private Sub GererMenu()
        ' Walks the menu tree depth-first through four levels, from the top level down to three
        ' nested levels. Each item gets one cmdModule row with idTypeModule 1 and an id taken from
        ' a running counter that starts at 1. For example, top item A with children A1 and A2,
        ' followed by top item B, gives A=1, A1=2, A2=3 and B=4. No privilege rows are written, so
        ' DroitAcces hides every item until rows exist in cmdModuleGroupePrivilege.
        Dim ItemGeneral As New ToolStripMenuItem
        Dim ItemSubMenu1 As New ToolStripMenuItem
        Dim ItemSubMenu2 As New ToolStripMenuItem
        Dim ItemSubMenu3 As New ToolStripMenuItem
        Dim ItemSubMenu4 As New ToolStripMenuItem
        Dim ItemSubMenu5 As New ToolStripMenuItem

        Dim intId As Integer = 0
        Dim intParent As Integer = 0
        Dim intLibelle As Integer = 0

        Dim objCmd As New SqlClient.SqlCommand

        OuvrirConnexion()
        For Each ItemGeneral In Me.MenuStrip1.Items
            intParent = Me.MenuStrip1.Items.Count
            intId = intId + 1
            Dim strSQL As String = "INSERT INTO cmdModule (idModule,codeModule,libModule, idTypeModule)"
            ' The id comes from the local counter, not from the database. Only the code and label
            ' are passed as parameters.
            strSQL = strSQL & " values (" & intId & ",@codeModule,@libModule,1)"

            objCmd.Connection = Cn
            objCmd.CommandType = CommandType.Text
            objCmd.CommandText = strSQL
            objCmd.Parameters.Clear()
            objCmd.Parameters.AddWithValue("@codeModule", ItemGeneral.Name)
            objCmd.Parameters.AddWithValue("@libModule", ItemGeneral.Text)
            objCmd.ExecuteNonQuery()

            ' The nested loops also cast each dropdown item to ToolStripMenuItem.
            For Each ItemSubMenu1 In ItemGeneral.DropDownItems
                intParent = ItemGeneral.DropDownItems.Count
                intId = intId + 1
                strSQL = "INSERT INTO cmdModule (idModule,codeModule,libModule, idTypeModule)"
                strSQL = strSQL & " values (" & intId & ",@codeModule,@libModule,1)"

                objCmd.Connection = Cn
                objCmd.CommandType = CommandType.Text
                objCmd.CommandText = strSQL
                objCmd.Parameters.Clear()
                objCmd.Parameters.AddWithValue("@codeModule", ItemSubMenu1.Name)
                objCmd.Parameters.AddWithValue("@libModule", ItemSubMenu1.Text)
                objCmd.ExecuteNonQuery()

                For Each ItemSubMenu2 In ItemSubMenu1.DropDownItems
                    intParent = ItemGeneral.DropDownItems.Count
                    intId = intId + 1
                    strSQL = "INSERT INTO cmdModule (idModule,codeModule,libModule, idTypeModule)"
                    strSQL = strSQL & " values (" & intId & ",@codeModule,@libModule,1)"

                    objCmd.Connection = Cn
                    objCmd.CommandType = CommandType.Text
                    objCmd.CommandText = strSQL
                    objCmd.Parameters.Clear()
                    objCmd.Parameters.AddWithValue("@codeModule", ItemSubMenu2.Name)
                    objCmd.Parameters.AddWithValue("@libModule", ItemSubMenu2.Text)
                    objCmd.ExecuteNonQuery()

                    For Each ItemSubMenu3 In ItemSubMenu2.DropDownItems
                        intParent = ItemGeneral.DropDownItems.Count
                        intId = intId + 1
                        strSQL = "INSERT INTO cmdModule (idModule,codeModule,libModule, idTypeModule)"
                        strSQL = strSQL & " values (" & intId & ",@codeModule,@libModule,1)"

                        objCmd.Connection = Cn
                        objCmd.CommandType = CommandType.Text
                        objCmd.CommandText = strSQL
                        objCmd.Parameters.Clear()
                        objCmd.Parameters.AddWithValue("@codeModule", ItemSubMenu3.Name)
                        objCmd.Parameters.AddWithValue("@libModule", ItemSubMenu3.Text)
                        objCmd.ExecuteNonQuery()

                    Next
                Next
            Next
        Next
        ' No exception handling here, so a failed insert goes up to the Catch in
        ' mnuOutilsInitialisation.
        FermerConnexion()
    End Sub
#End Region

    Private Sub mnuResumeDossier_Click(sender As System.Object, e As System.EventArgs) Handles mnuResumeDossier.Click
        ' Opens the summary form modally, like the other menu entries.
        frmDockerDossierResume.ShowDialog()
    End Sub
End Class
