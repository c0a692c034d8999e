' Every query of both DataSets' TableAdapters runs on the database through the stand-in
' without a database error.
Imports System.Reflection

Public Class DatabaseTests
    Inherits ProgramTest

    ''' <summary>
    ''' Sample gives one small argument for a query parameter. A nullable type is unwrapped first,
    ''' so Integer? gets 1 just as Integer does; a type that is not listed and cannot be converted
    ''' from 1 throws here, outside the Try below.
    ''' </summary>
    Private Shared Function Sample(t As Type) As Object
        t = If(Nullable.GetUnderlyingType(t), t)
        If t Is GetType(String) Then Return "1"
        If t Is GetType(Date) Then Return Date.Today
        If t Is GetType(Boolean) Then Return True
        If t Is GetType(Guid) Then Return Guid.Empty
        Return Convert.ChangeType(1, t)
    End Function

    <Fact>
    Public Sub Every_adapter_query_fills_without_a_database_error()
        Dim failures As New List(Of String)
        Dim calls = 0
        ' Adapters are found by name alone: the type name must end in TableAdapter and its
        ' namespace in TableAdapters.
        For Each adapterType In GetType(CytaTra.frmLogin).Assembly.GetTypes().Where(Function(t) t.Name.EndsWith("TableAdapter") AndAlso t.Namespace.EndsWith("TableAdapters"))
            Dim adapter = Activator.CreateInstance(adapterType)
            For Each m In adapterType.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Where(Function(x) x.Name.StartsWith("Fill") OrElse x.Name.StartsWith("GetData"))
                Dim ps = m.GetParameters()
                ' For a Fill method the first parameter is the table to fill, so a new empty
                ' instance of its type is passed. Every other parameter gets a Sample value:
                ' Fill(table, String, Integer) is called with (new table, "1", 1).
                Dim args = ps.Select(Function(p, i) If(i = 0 AndAlso m.Name.StartsWith("Fill"), Activator.CreateInstance(p.ParameterType), Sample(p.ParameterType))).ToArray()
                Try
                    m.Invoke(adapter, args)
                    calls += 1
                Catch ex As TargetInvocationException
                    ' Only a SqlException from inside the query counts as a failure. Any other
                    ' inner exception is ignored, and that call is not counted.
                    If TypeOf ex.InnerException Is Data.SqlClient.SqlException Then failures.Add(adapterType.Name & "." & m.Name & ": " & ex.InnerException.Message)
                End Try
            Next
        Next
        Assert.Empty(failures)
        ' The count makes sure the name-based scan really reached the queries, rather than passing
        ' because it found almost none.
        Assert.True(calls > 200)
    End Sub
End Class
