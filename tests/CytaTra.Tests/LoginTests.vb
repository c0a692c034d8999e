' Log in, and the main window with rights per group.
Imports CytaTra.My

Public Class LoginTests
    Inherits ProgramTest
    Implements IDisposable

    ''' <summary>
    ''' Text of each dialog met during the test, in order. LogIn appends to it, and the Quitter test
    ''' does too; the assertions read it.
    ''' </summary>
    Private ReadOnly Messages As New List(Of String)

    Private Function LogIn(user As String, password As String) As frmLogin
        ' The default instance is reused, so several LogIn calls in one test drive the same login
        ' window.
        Dim window = MyProject.Forms.frmLogin
        window.Show()
        window.txtUsername.Text = user
        window.txtPassword.Text = password
        ' Each dialog that opens while OK is clicked is recorded, even one with no message, which
        ' adds "". A dialog with a message is then closed with OK.
        Ui.Answering(Sub(f)
                         Messages.Add(Ui.Message(f))
                         If Ui.Message(f) <> "" Then f.DialogResult = DialogResult.OK
                     End Sub, Sub() window.OK.PerformClick())
        Ui.Pump()
        Return window
    End Function

    ''' <summary>
    ''' Default forms from MyProject.Forms outlive a single test. Hiding the main window and setting
    ''' both entries to Nothing disposes them, so the next test gets fresh instances.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If MyProject.Forms.MDI_TorriRia.Visible Then MyProject.Forms.MDI_TorriRia.Hide()
        MyProject.Forms.MDI_TorriRia = Nothing
        MyProject.Forms.frmLogin = Nothing
    End Sub

    <Fact>
    Public Sub Dga_logs_in_and_sees_every_menu()
        ' With cmdModule empty, this login behaves as a first start, which the count of 13 below
        ' depends on.
        Ui.Sql("DELETE FROM cmdModule")
        LogIn("dga", "dga")
        Dim mdi = MyProject.Forms.MDI_TorriRia
        Assert.True(mdi.Visible)
        Assert.Contains("Utilisateur : ", mdi.StatusStrip.Items(0).Text)
        Assert.Contains("Administrateurs", mdi.StatusStrip.Items(1).Text)
        ' The first start records every menu item (GererMenu), and the group sees each of them.
        Assert.Equal(13, CInt(Ui.Sql("SELECT COUNT(*) FROM cmdModule")))
        Assert.True(mdi.mnuTraitement.Available AndAlso mdi.mnuTDB.Available AndAlso mdi.mnuGesDocker.Available)
        Assert.True(mdi.mnuConsultation.Available AndAlso mdi.mnuResumeDossier.Available)
    End Sub

    <Fact>
    Public Sub A_group_sees_only_the_menus_it_is_granted()
        ' Rows left by an earlier run are removed first, so the fixed ids 9 and 90 and the name
        ' 'caisse' can be inserted again.
        Ui.Sql("DELETE FROM cmdModuleGroupePrivilege WHERE idGroupe = 9")
        Ui.Sql("DELETE FROM admUtilisateur WHERE nomUtil = 'caisse'")
        Ui.Sql("DELETE FROM admGroupe WHERE idGroupe = 9")
        Ui.Sql("INSERT INTO admGroupe (idGroupe, codGroupe, LibGroupe) VALUES (9, 'CAI', 'Caisse')")
        ' The password is stored as frmLogin.Crypt produces it and is passed as the parameter @p0.
        Ui.Sql("INSERT INTO admUtilisateur (IDEmp, idGroupe, nomP, nomUtil, MotPasse) VALUES (90, 9, 'Caissier', 'caisse', @p0)",
               New frmLogin().Crypt("secret", True))
        ' Group 9 is granted four menus with 'O' and refused mnuHresTravailles with 'N'.
        ' mnuTraitement and mnuListePersonnel get no row at all, and the asserts expect those to
        ' be hidden too.
        Ui.Sql("INSERT INTO cmdModuleGroupePrivilege (idGroupe, idModule, Acces) SELECT 9, idModule, 'O' FROM cmdModule WHERE codeModule IN ('mnuFichier', 'mnuQuitter', 'mnuConsultation', 'mnuListeBordereau')")
        Ui.Sql("INSERT INTO cmdModuleGroupePrivilege (idGroupe, idModule, Acces) SELECT 9, idModule, 'N' FROM cmdModule WHERE codeModule = 'mnuHresTravailles'")
        LogIn("caisse", "secret")
        Dim mdi = MyProject.Forms.MDI_TorriRia
        Assert.True(mdi.Visible)
        Assert.True(mdi.mnuConsultation.Available AndAlso mdi.mnuListeBordereau.Available)
        Assert.False(mdi.mnuTraitement.Available)
        Assert.False(mdi.mnuHresTravailles.Available)
        Assert.False(mdi.mnuListePersonnel.Available)
    End Sub

    <Fact>
    Public Sub An_empty_name_or_a_wrong_password_is_refused()
        Dim window = LogIn("", "x")
        ' An empty name is refused before any password check, with exactly one message.
        Assert.Equal("Vous devez saisir le nom de l'utilisateur !", Messages.Single())
        LogIn("dga", "faux")
        LogIn("inconnu", "dga")
        ' Skip(1) passes over the empty-name message. A wrong password and an unknown user both
        ' give the same message prefix.
        Assert.All(Messages.Skip(1), Sub(m) Assert.StartsWith("Vous ne pouvez pas accéder au système.", m))
        Assert.Equal(3, Messages.Count)
        Assert.False(MyProject.Forms.MDI_TorriRia.Visible)
        ' After three refusals the login window is still open, and the main window was never
        ' shown.
        Assert.True(window.Visible)
    End Sub

    <Fact>
    Public Sub A_server_that_does_not_answer_stops_the_login_at_its_connection()
        Dim programme = MySettings.Default.dbfentelinConnectionString
        ' Port 1 on the loopback address with a two-second timeout makes the connection fail
        ' quickly instead of waiting for the default timeout.
        Dim injoignable As New System.Data.SqlClient.SqlConnectionStringBuilder(programme) With {.DataSource = "127.0.0.1,1", .ConnectTimeout = 2}
        ' The indexer changes the setting in memory for the whole process, so Finally puts the
        ' original string back before any other test runs.
        MySettings.Default("dbfentelinConnectionString") = injoignable.ConnectionString
        Try
            ' The server's error is shown, then it stops the login: no command runs on a closed connection.
            Assert.Throws(Of System.Data.SqlClient.SqlException)(Sub() LogIn("dga", "dga"))
        Finally
            MySettings.Default("dbfentelinConnectionString") = programme
        End Try
        ' Single() requires exactly one dialog, and that dialog must have carried the server's
        ' error text.
        Assert.NotEqual("", Messages.Single())
        Assert.False(MyProject.Forms.MDI_TorriRia.Visible)
    End Sub

    <Fact>
    Public Sub Quitter_asks_and_Non_keeps_the_main_window()
        LogIn("dga", "dga")
        Dim mdi = MyProject.Forms.MDI_TorriRia
        Ui.Answering(Sub(f)
                         Messages.Add(Ui.Message(f))
                         ' The confirmation is answered No, so the main window must stay visible.
                         f.DialogResult = DialogResult.No
                     End Sub, Sub() mdi.mnuQuitter.PerformClick())
        Assert.Equal("Voulez-vous vraiment quitter cette application ?", Messages.Last())
        Assert.True(mdi.Visible)
    End Sub
End Class
