' SQL Server stand-in for CytaTra's tests and tries. SQL Server can't be had here, so this small
' console server listens on 127.0.0.1 (port from the first argument, else CYTATRA_TDS_PORT, else
' 1433), speaks TDS 7.4 as System.Data.SqlClient sends it (PRELOGIN without encryption, LOGIN7,
' SQL batches, RPC sp_executesql, transaction requests, ATTENTION) and hands every statement on to
' MariaDB through MySqlConnector, with the login's user, password and database. MariaDB is found
' through CYTATRA_MARIADB (a MySqlConnector connection string without user/database; default
' Server=127.0.0.1;Port=3307). Its result sets, row counts and errors go back as TDS tokens.
' CYTATRA_TDS_TRACE=1 writes every message in and out (hex) to stderr. Started by db.sh beside it.
Imports System.Data.Common
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports MySqlConnector

Namespace SqlServerStandIn

    Module Program
        Public MariaDb As String

        Function Main(args As String()) As Integer
            Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
            Dim port = 1433
            Dim p = If(args.Length > 0, args(0), Environment.GetEnvironmentVariable("CYTATRA_TDS_PORT"))
            If Not String.IsNullOrEmpty(p) Then port = Integer.Parse(p)
            MariaDb = If(Environment.GetEnvironmentVariable("CYTATRA_MARIADB"), "Server=127.0.0.1;Port=3307")
            Dim listener As New TcpListener(IPAddress.Loopback, port)
            listener.Start()
            Console.WriteLine($"SQL Server stand-in on 127.0.0.1:{port}, statements go to MariaDB ({MariaDb})")
            Do
                Dim client = listener.AcceptTcpClient()
                Dim t As New Thread(Sub() Call New Session(client).Run()) With {.IsBackground = True}
                t.Start()
            Loop
        End Function
    End Module

    ''' <summary>One client connection and the MariaDB connection opened by its login.</summary>
    Friend Class Session
        Private Const PreLogin As Byte = &H12, Login7 As Byte = &H10, SqlBatch As Byte = 1, Rpc As Byte = 3,
            Attention As Byte = 6, TransactionManager As Byte = &HE, Reply As Byte = 4
        Private Const DoneMore = 1, DoneError = 2, DoneInXact = 4, DoneCount = &H10, DoneAttn = &H20

        Private ReadOnly _client As TcpClient
        Private _io As TdsChannel
        Private _db As MySqlConnection
        Private _tx As MySqlTransaction
        Private _noCount As Boolean
        Private _txId As Long

        Public Sub New(client As TcpClient)
            _client = client
        End Sub

        Public Sub Run()
            Try
                _client.NoDelay = True
                _io = New TdsChannel(_client.GetStream())
                Dim type As Byte
                Do
                    Dim msg = _io.ReadMessage(type)
                    If msg Is Nothing Then Exit Do
                    ' Only NOCOUNT and the open transaction are reset here, while SQL Server's
                    ' reset also returns the session to its login database and clears its other
                    ' state.
                    If _io.ResetConnection AndAlso _db IsNot Nothing Then ' as sp_reset_connection: session settings and open transaction dropped
                        _noCount = False
                        If _tx IsNot Nothing Then _tx.Rollback() : _tx.Dispose() : _tx = Nothing
                    End If
                    Select Case type
                        Case PreLogin : _io.WriteMessage(Reply, PreLoginReply())
                        Case Login7 : If Not DoLogin(msg) Then Exit Do
                        Case SqlBatch, Rpc
                            Dim w As New TdsWriter()
                            If type = SqlBatch Then DoBatch(msg, w) Else DoRpc(msg, w)
                            _io.WriteMessage(Reply, w.Finish())
                        Case TransactionManager
                            Dim w As New TdsWriter()
                            DoTransaction(msg, w)
                            _io.WriteMessage(Reply, w.Finish())
                        Case Attention
                            Dim w As New TdsWriter()
                            ' Messages are handled one at a time on this thread, so an ATTENTION
                            ' is read only after the previous reply has gone out and nothing is
                            ' cancelled. SQL Server stops the running request before it
                            ' acknowledges.
                            w.Done(&HFD, DoneAttn, 0, 0)
                            _io.WriteMessage(Reply, w.Finish())
                        Case Else
                            Console.Error.WriteLine($"unknown TDS message type {type}")
                            Exit Do
                    End Select
                Loop
            Catch ex As IOException
            Catch ex As Exception
                Console.Error.WriteLine("session: " & ex.ToString())
            Finally
                If _db IsNot Nothing Then _db.Dispose()
                _client.Close()
            End Try
        End Sub

        ''' <summary>PRELOGIN answer: version, encryption not supported, instance OK, no MARS.</summary>
        Private Shared Function PreLoginReply() As Byte()
            ' Option 1 answers 2 (encryption not supported) and option 4 answers 0 (no MARS),
            ' where SQL Server can offer both.
            Dim opts = {(0, New Byte() {11, 0, 0, 1, 0, 0}), (1, New Byte() {2}), (2, New Byte() {0}), (3, New Byte() {}), (4, New Byte() {0})}
            Dim ms As New MemoryStream()
            Dim offset = opts.Length * 5 + 1
            For Each o In opts
                ms.WriteByte(CByte(o.Item1))
                ms.WriteByte(CByte(offset >> 8)) : ms.WriteByte(CByte(offset And &HFF))
                ms.WriteByte(0) : ms.WriteByte(CByte(o.Item2.Length))
                offset += o.Item2.Length
            Next
            ms.WriteByte(&HFF)
            For Each o In opts : ms.Write(o.Item2, 0, o.Item2.Length) : Next
            Return ms.ToArray()
        End Function

        ''' <summary>LOGIN7: opens MariaDB with the login's user, password and database.</summary>
        Private Function DoLogin(msg As Byte()) As Boolean
            Dim r As New TdsReader(msg)
            Dim str = Function(at As Integer) r.UnicodeAt(BitConverter.ToUInt16(msg, at), BitConverter.ToUInt16(msg, at + 2))
            Dim packetSize = BitConverter.ToInt32(msg, 8)
            Dim user = str(40)
            Dim pwBytes = New TdsReader(msg, BitConverter.ToUInt16(msg, 44)).Bytes(BitConverter.ToUInt16(msg, 46) * 2)
            For i = 0 To pwBytes.Length - 1
                Dim b = pwBytes(i) Xor &HA5
                pwBytes(i) = CByte(((b << 4) And &HF0) Or (b >> 4))
            Next
            Dim password = Encoding.Unicode.GetString(pwBytes)
            Dim database = str(68)
            Dim w As New TdsWriter()
            Try
                Dim csb As New MySqlConnectionStringBuilder(Program.MariaDb) With {
                    .UserID = user, .Password = password, .Database = database, .AllowUserVariables = True,
                    .ConvertZeroDateTime = True, .CharacterSet = "utf8mb4", .Pooling = False, .UseAffectedRows = False,
                    .DefaultCommandTimeout = 0}
                _db = New MySqlConnection(csb.ConnectionString)
                _db.Open()
            Catch ex As Exception
                Console.Error.WriteLine($"login of '{user}' failed: {ex.Message}")
                w.Message(True, 18456, 14, $"Login failed for user '{user}'.")
                w.Done(&HFD, DoneError, 0, 0)
                _io.WriteMessage(Reply, w.Finish())
                Return False
            End Try
            If packetSize >= 512 AndAlso packetSize <= 32767 Then _io.PacketSize = packetSize
            w.EnvChange(1, If(database = "", _db.Database, database), "master")
            w.Message(False, 5701, 0, $"Changed database context to '{_db.Database}'.")
            w.EnvChangeBytes(7, TdsWriter.Collation, {})
            w.EnvChange(2, "us_english", "")
            w.LoginAck()
            w.EnvChange(4, _io.PacketSize.ToString(), "4096")
            w.Done(&HFD, 0, 0, 0)
            _io.WriteMessage(Reply, w.Finish())
            Return True
        End Function

        Private Sub DoBatch(msg As Byte(), w As TdsWriter)
            Dim r As New TdsReader(msg)
            r.SkipAllHeaders()
            Dim sql = Encoding.Unicode.GetString(msg, r.Pos, msg.Length - r.Pos)
            Execute(sql, New List(Of MySqlParameter), w, &HFD)
        End Sub

        ''' <summary>RPC: sp_executesql (by name or ProcID 10) with its typed parameters; other procedures are CALLed.</summary>
        Private Sub DoRpc(msg As Byte(), w As TdsWriter)
            Dim r As New TdsReader(msg)
            r.SkipAllHeaders()
            Do
                Dim nameLen = r.U16()
                Dim proc = If(nameLen = &HFFFF, "#" & r.U16().ToString(), Encoding.Unicode.GetString(r.Bytes(nameLen * 2)))
                r.U16() ' option flags
                Dim values As New List(Of (String, Object))
                Try
                    While Not r.AtEnd AndAlso r.Peek() < &H80
                        Dim name = r.BStr()
                        r.U8() ' status flags (output parameters are not sent back)
                        values.Add((name, r.TypedValue()))
                    End While
                Catch ex As NotSupportedException
                    Console.Error.WriteLine(ex.Message)
                    w.Message(True, 8016, 16, ex.Message)
                    w.Done(&HFE, DoneError, 0, 0)
                    Return
                End Try
                Dim isExec = proc = "#10" OrElse proc.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase)
                Dim sql As String
                Dim pars As New List(Of MySqlParameter)
                If isExec Then
                    sql = Convert.ToString(values(0).Item2)
                    For Each v In values.Skip(2)
                        pars.Add(New MySqlParameter(v.Item1, v.Item2))
                    Next
                Else
                    For Each v In values
                        pars.Add(New MySqlParameter(v.Item1, v.Item2))
                    Next
                    sql = $"CALL {proc}({String.Join(",", pars.Select(Function(x) x.ParameterName))})"
                End If
                Dim ok = Execute(sql, pars, w, &HFF)
                ' The return status is 0 or 1 by success alone, not the RETURN value of the
                ' procedure as SQL Server sends it.
                w.U8(&H79) : w.I32(If(ok, 0, 1)) ' RETURNSTATUS
                w.Done(&HFE, DoneMore Or If(ok, 0, DoneError), 0, 0)
                If r.AtEnd Then Exit Do
                If r.Peek() = &H80 OrElse r.Peek() = &HFF Then r.U8() ' batch separator between RPCs
            Loop While Not r.AtEnd
        End Sub

        ''' <summary>Transaction manager request: begin, commit, rollback.</summary>
        Private Sub DoTransaction(msg As Byte(), w As TdsWriter)
            Dim r As New TdsReader(msg)
            r.SkipAllHeaders()
            Dim kind = r.U16()
            Try
                Select Case kind
                    Case 5 ' TM_BEGIN_XACT
                        ' The isolation level and the transaction name carried in the request are
                        ' not read.
                        _tx = _db.BeginTransaction()
                        _txId += 1
                        w.EnvChangeBytes(8, BitConverter.GetBytes(_txId), {})
                    Case 7, 8 ' TM_COMMIT_XACT, TM_ROLLBACK_XACT
                        If _tx IsNot Nothing Then
                            If kind = 7 Then _tx.Commit() Else _tx.Rollback()
                            _tx.Dispose() : _tx = Nothing
                        End If
                        w.EnvChangeBytes(If(kind = 7, 10, 9), {}, BitConverter.GetBytes(_txId))
                    Case 0 ' TM_GET_DTC_ADDRESS: no distributed transactions here
                        w.Message(True, 8501, 16, "Distributed transactions are not supported by the stand-in.")
                End Select
                ' Any other request kind, such as a savepoint, does nothing here and gets a plain
                ' DONE, where SQL Server would carry it out.
                w.Done(&HFD, 0, 0, 0)
            Catch ex As Exception
                w.Message(True, 3902, 16, ex.Message)
                w.Done(&HFD, DoneError, 0, 0)
            End Try
        End Sub

        ''' <summary>Runs each statement of a batch on MariaDB and writes its results as TDS tokens.
        ''' Stops at the first error, which becomes an ERROR token. Returns False after an error.</summary>
        Private Function Execute(sql As String, pars As List(Of MySqlParameter), w As TdsWriter, doneTok As Integer) As Boolean
            Dim inTx = If(_tx IsNot Nothing, DoneInXact, 0)
            For Each stmt In TSql.SplitBatch(sql)
                If TSql.IsSessionSet(stmt, _noCount) Then
                    w.Done(doneTok, DoneMore Or inTx, 0, 0)
                    Continue For
                End If
                Dim text = TSql.Rewrite(stmt)
                Dim curCmd = TSql.CurCmd(text)
                Try
                    Using cmd As New MySqlCommand(text, _db, _tx)
                        For Each p In pars
                            cmd.Parameters.Add(p.Clone())
                        Next
                        Using rd = cmd.ExecuteReader()
                            Dim sets = 0
                            Do
                                If rd.FieldCount > 0 Then
                                    Dim n = SendRows(rd, w)
                                    w.Done(doneTok, DoneMore Or inTx Or If(_noCount, 0, DoneCount), &HC1, n)
                                    sets += 1
                                End If
                            Loop While rd.NextResult()
                            If sets = 0 Then
                                Dim affected = rd.RecordsAffected
                                w.Done(doneTok, DoneMore Or inTx Or If(_noCount OrElse affected < 0, 0, DoneCount), curCmd, Math.Max(affected, 0))
                            End If
                        End Using
                    End Using
                Catch ex As MySqlException
                    Console.Error.WriteLine($"MariaDB error {ex.Number} on: {text}{vbLf}  {ex.Message}")
                    ' Every error goes out with severity 16, whatever severity SQL Server would
                    ' give it.
                    w.Message(True, ex.Number, 16, ex.Message) ' MariaDB's error number
                    w.Done(doneTok, DoneMore Or DoneError Or inTx, curCmd, 0)
                    Return False
                Catch ex As Exception
                    Console.Error.WriteLine($"error on: {text}{vbLf}  {ex}")
                    w.Message(True, 50000, 16, ex.Message)
                    w.Done(doneTok, DoneMore Or DoneError Or inTx, curCmd, 0)
                    Return False
                End Try
            Next
            If w.LastDone < 0 Then w.Done(doneTok, DoneMore, 0, 0)
            Return True
        End Function

        ''' <summary>COLMETADATA and ROW tokens of the reader's current result set; returns the row count.</summary>
        Private Shared Function SendRows(rd As DbDataReader, w As TdsWriter) As Long
            Dim schema = rd.GetColumnSchema()
            ' SQL Server gives an expression without an alias (COUNT(*)) no name; MariaDB names it by its text.
            Dim cols = schema.Select(Function(c) TdsColumn.FromSchema(If(String.IsNullOrEmpty(c.BaseColumnName) AndAlso c.ColumnName.Contains("("), "", c.ColumnName), c.DataType, c.ColumnSize, c.NumericPrecision, c.NumericScale)).ToList()
            w.U8(&H81) : w.U16(cols.Count)
            For Each c In cols : c.WriteMeta(w) : Next
            Dim n = 0L
            While rd.Read()
                w.U8(&HD1)
                For i = 0 To cols.Count - 1
                    Dim v As Object
                    Try
                        v = rd.GetValue(i)
                    Catch ex As InvalidCastException
                        v = DBNull.Value
                    End Try
                    cols(i).WriteValue(w, v)
                Next
                n += 1
            End While
            Return n
        End Function
    End Class
End Namespace
