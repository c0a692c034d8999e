' Test helpers: drive the program's windows as a user would. A window that opens while an action
' runs (a dialog, a message box, an input box) is handed to the test's answer on the UI thread.
Imports System.Data.SqlClient
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Base of the tests: under the test host Mono reads the program's settings from no config file, so
' the connection string of this assembly's App.config (the program's own) is handed to My.Settings.
Public MustInherit Class ProgramTest
    Shared Sub New()
        Dim section = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/CytaTra.My.MySettings"), Configuration.ClientSettingsSection)
        CytaTra.My.MySettings.Default("dbfentelinConnectionString") = section.Settings.Get("dbfentelinConnectionString").Value.ValueXml.InnerText
    End Sub
End Class

Public Module Ui
    ' Runs the action; each window that opens meanwhile is passed once to answer.
    Public Sub Answering(answer As Action(Of Form), action As Action)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.Visible AndAlso seen.Add(f) Then f.BeginInvoke(Sub() answer(f))
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub

    ' The text of a message box, or "" for another window.
    Public Function Message(f As Form) As String
        Dim fi = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(fi Is Nothing, "", CStr(fi.GetValue(f)))
    End Function

    ' Types the answer of an input box and presses OK.
    Public Sub Input(f As Form, text As String)
        f.Controls.OfType(Of TextBox)().First().Text = text
        f.DialogResult = DialogResult.OK
    End Sub

    ' Lets the program's pending window messages run.
    Public Sub Pump(Optional ms As Integer = 300)
        Dim until = Date.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    ' Runs SQL on the test database (the program's own connection string), values as parameters.
    Public Function Sql(text As String, ParamArray values() As Object) As Object
        Using cn As New SqlConnection(CytaTra.My.MySettings.Default.dbfentelinConnectionString)
            cn.Open()
            Using cmd As New SqlCommand(text, cn)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
