' Stand-in for SQL Server, written from the program's calls: one TDS session, served by one MariaDB connection.
Imports System.Net.Sockets

Public Class RpcParam
    Public Name As String
    Public IsOutput As Boolean
    Public Value As Object
    Public Kind As String
    Public Scale As Integer
End Class

Public Class TdsSession
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly spid As Integer
    Private packetSize As Integer = 4096
    Private db As MySqlConnection
    Private loginDb As String = ""
    Private tranId As Long = 0

    Public Sub New(client As TcpClient, spid As Integer)
        Me.client = client
        Me.stream = client.GetStream()
        Me.spid = spid
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Integer, status As Integer
                Dim msg As Byte() = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                Dim w As New TdsWriter
                If (status And &H18) <> 0 Then ResetConnection(w, (status And &H8) <> 0)
                Select Case type
                    Case &H12 : PreLogin(w)
                    Case &H10 : Login(msg, w)
                    Case &H1 : Batch(msg, w)
                    Case &H3 : Rpc(msg, w)
                    Case &HE : TransactionRequest(msg, w)
                    ' An attention is only acknowledged and nothing is cancelled, while SQL Server
                    ' stops the running request.
                    Case &H6 : w.Done(&HFD, &H20, 0, 0)
                    Case Else
                        w.ErrorToken(50000, "TDS message type " & type & " is not handled by the stand-in")
                        w.Done(&HFD, 2, 0, 0)
                End Select
                Send(w)
            Loop
        Catch ex As Exception
            If Not TypeOf ex Is IOException Then Log("session " & spid & ": " & ex.ToString())
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---- packets ----

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got As Integer = 0
        While got < n
            Dim k As Integer = stream.Read(b, got, n - got)
            If k = 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ' One client message, joined from its packets; status is the first packet's status byte.
    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim ms As New MemoryStream
        Dim first As Boolean = True
        Do
            Dim h As Byte() = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            Dim length As Integer = h(2) * 256 + h(3)
            Dim body As Byte() = ReadExact(length - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) = 1 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Private Sub Send(w As TdsWriter)
        Dim data As Byte() = w.Buf.ToArray()
        Dim size As Integer = packetSize - 8
        Dim offset As Integer = 0
        Dim id As Integer = 1
        Do
            Dim n As Integer = Math.Min(size, data.Length - offset)
            Dim last As Boolean = offset + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = 4
            p(1) = CByte(If(last, 1, 0))
            p(2) = CByte((n + 8) >> 8)
            p(3) = CByte((n + 8) And &HFF)
            p(4) = CByte(spid >> 8)
            p(5) = CByte(spid And &HFF)
            p(6) = CByte(id And &HFF)
            Array.Copy(data, offset, p, 8, n)
            stream.Write(p, 0, p.Length)
            offset += n
            id += 1
            If last Then Exit Do
        Loop
    End Sub

    ' ---- login ----

    ' Pre-login answer: version, no encryption (ENCRYPT_NOT_SUP), no instance, no MARS.
    Private Sub PreLogin(w As TdsWriter)
        ' Encryption is always declined, so a client that requires it cannot connect, unlike SQL
        ' Server, which can negotiate encryption.
        Dim options As Integer()() = {New Integer() {0, 6}, New Integer() {1, 1}, New Integer() {2, 1}, New Integer() {3, 0}, New Integer() {4, 1}}
        Dim offset As Integer = options.Length * 5 + 1
        For Each o In options
            w.WriteByte(o(0))
            w.WriteByte(offset >> 8) : w.WriteByte(offset)
            w.WriteByte(o(1) >> 8) : w.WriteByte(o(1))
            offset += o(1)
        Next
        w.WriteByte(&HFF)
        w.WriteBytes(New Byte() {11, 0, 0, 1, 0, 0})
        w.WriteByte(2)
        w.WriteByte(0)
        w.WriteByte(0)
    End Sub

    Private Sub Login(msg As Byte(), w As TdsWriter)
        Dim r As New TdsReader(msg, 8)
        Dim size As Integer = r.ReadInt()
        If size >= 512 And size <= 32767 Then packetSize = size
        ' Only the packet size and database name are taken from LOGIN7. The user name and password
        ' are ignored, and MariaDB is reached as root with an empty password, while SQL Server
        ' checks the client's credentials.
        Dim dbOffset As Integer = BitConverter.ToUInt16(msg, 68)
        Dim dbLength As Integer = BitConverter.ToUInt16(msg, 70)
        loginDb = Encoding.Unicode.GetString(msg, dbOffset, dbLength * 2)
        Try
            Dim cs As New MySqlConnectionStringBuilder()
            cs.Server = "127.0.0.1"
            cs.Port = CUInt(MariaDbPort)
            cs.UserID = "root"
            cs.Password = ""
            cs.Database = loginDb
            cs.AllowUserVariables = True
            cs.TreatTinyAsBoolean = False
            cs.ConvertZeroDateTime = True
            cs.IgnoreCommandTransaction = True
            cs.Pooling = False
            cs.CharacterSet = "utf8mb4"
            cs.DefaultCommandTimeout = 0
            db = New MySqlConnection(cs.ConnectionString)
            db.Open()
        Catch ex As Exception
            Log("login to database '" & loginDb & "' failed: " & ex.Message)
            w.ErrorToken(4060, ex.Message)
            w.Done(&HFD, 2, 0, 0)
            Return
        End Try
        If Trace Then Log("session " & spid & " login, database " & loginDb)
        w.EnvChange(1, loginDb, "master")
        w.EnvChangeBytes(7, TdsWriter.Collation, New Byte() {})
        w.EnvChange(2, "us_english", "")
        w.LoginAck()
        w.EnvChange(4, packetSize.ToString(), packetSize.ToString())
        w.Done(&HFD, 0, 0, 0)
    End Sub

    ' A pooled connection taken again: its open transaction is rolled back and the database restored.
    Private Sub ResetConnection(w As TdsWriter, rollback As Boolean)
        Try
            If db IsNot Nothing Then
                ' Only the open transaction and the database are restored; SQL Server's reset also
                ' clears other session state, such as temporary tables and SET options.
                If rollback Then Execute("ROLLBACK")
                If loginDb <> "" Then db.ChangeDatabase(loginDb)
            End If
        Catch ex As Exception
            Log("reset: " & ex.Message)
        End Try
        w.EnvChangeBytes(18, New Byte() {}, New Byte() {})
    End Sub

    ' ---- requests ----

    Private Shared Function SkipAllHeaders(msg As Byte()) As TdsReader
        Return New TdsReader(msg, BitConverter.ToInt32(msg, 0))
    End Function

    Private Sub Execute(sql As String)
        Using cmd As New MySqlCommand(sql, db)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub Batch(msg As Byte(), w As TdsWriter)
        Dim r As TdsReader = SkipAllHeaders(msg)
        Dim sql As String = r.ReadUnicode((msg.Length - r.Pos) \ 2)
        If Trace Then Log("batch: " & sql)
        ' A batch that starts this way runs only a ROLLBACK, and the rest of its text is ignored;
        ' SQL Server runs the whole batch.
        If Regex.IsMatch(sql, "^\s*IF\s+@@TRANCOUNT\s*>\s*0\s+ROLLBACK", RegexOptions.IgnoreCase) Then
            Execute("ROLLBACK")
            w.Done(&HFD, 0, 0, 0)
            Return
        End If
        Using cmd As New MySqlCommand(TSql.Rewrite(sql), db)
            RunCommand(cmd, w, &HFD, False)
        End Using
    End Sub

    ' Runs a command, writing each result set and a DONE-kind token after each; the last DONE
    ' carries the affected rows and, when more follows, the "more" bit. Errors become ERROR tokens.
    Private Function RunCommand(cmd As MySqlCommand, w As TdsWriter, doneToken As Integer, more As Boolean) As Boolean
        Dim moreBit As Integer = If(more, 1, 0)
        Try
            Using rdr As MySqlDataReader = cmd.ExecuteReader()
                Do
                    If rdr.FieldCount > 0 Then
                        Dim rows As Long = w.ResultSet(rdr)
                        ' These DONE tokens carry fixed command codes, and the final one carries
                        ' the reader's combined affected-row count, where SQL Server sends a DONE
                        ' for each statement with that statement's own values.
                        w.Done(doneToken, &H11, &HC1, rows)
                    End If
                Loop While rdr.NextResult()
                Dim affected As Integer = rdr.RecordsAffected
                w.Done(doneToken, If(affected >= 0, &H10, 0) Or moreBit, &HC3, Math.Max(affected, 0))
            End Using
            Return True
        Catch ex As Exception
            Dim number As Integer = If(TypeOf ex Is MySqlException, CType(ex, MySqlException).Number, 50000)
            If Trace Or Not TypeOf ex Is MySqlException Then Log("error: " & ex.Message & " in: " & cmd.CommandText)
            w.ErrorToken(number, ex.Message)
            w.Done(doneToken, 2 Or moreBit, 0, 0)
            Return False
        End Try
    End Function

    Private Sub Rpc(msg As Byte(), w As TdsWriter)
        Dim r As TdsReader = SkipAllHeaders(msg)
        Do
            Dim nameLength As Integer = r.ReadUShort()
            Dim name As String = ""
            Dim procId As Integer = 0
            If nameLength = &HFFFF Then procId = r.ReadUShort() Else name = r.ReadUnicode(nameLength)
            r.ReadUShort()
            Dim params As New List(Of RpcParam)
            While Not r.AtEnd() AndAlso r.Data(r.Pos) <> &HFF AndAlso r.Data(r.Pos) <> &H80
                Dim p As New RpcParam
                p.Name = r.ReadBVarChar()
                p.IsOutput = (r.ReadByte() And 1) = 1
                p.Value = r.ReadTypedValue(p.Kind, p.Scale)
                params.Add(p)
            End While
            Dim more As Boolean = Not r.AtEnd()
            If procId = 10 Or name.Trim("["c, "]"c).ToLower() = "sp_executesql" Then
                ExecuteSql(params, w)
            Else
                CallProcedure(name, params, w)
            End If
            w.Done(&HFE, If(more, 1, 0), 0, 0)
            If Not more Then Exit Do
            r.ReadByte()
        Loop
    End Sub

    ' sp_executesql: statement, declarations, then the named parameters.
    Private Sub ExecuteSql(params As List(Of RpcParam), w As TdsWriter)
        Dim sql As String = CStr(params(0).Value)
        If Trace Then Log("sp_executesql: " & sql)
        Using cmd As New MySqlCommand(TSql.Rewrite(sql), db)
            ' The declarations parameter at index 1 is skipped, and output parameters get no
            ' RETURNVALUE tokens, unlike SQL Server's sp_executesql.
            For i As Integer = 2 To params.Count - 1
                cmd.Parameters.AddWithValue(params(i).Name, params(i).Value)
            Next
            RunCommand(cmd, w, &HFF, True)
        End Using
        w.WriteByte(&H79)
        w.WriteInt(0)
    End Sub

    ' A stored procedure by name: the MariaDB procedure's parameters, in their order, get the
    ' client's parameters of the same name (without @, any case), NULL for missing ones; OUT and
    ' INOUT parameters go through user variables read back for the RETURNVALUE tokens.
    Private Sub CallProcedure(name As String, params As List(Of RpcParam), w As TdsWriter)
        Dim proc As String = name.Replace("[", "").Replace("]", "").Split("."c).Last()
        If Trace Then Log("procedure " & proc & "(" & String.Join(", ", params.Select(Function(p) p.Name & "=" & Convert.ToString(p.Value))) & ")")
        Dim outVars As New Dictionary(Of RpcParam, String)
        Dim ok As Boolean
        Try
            Dim procParams As New List(Of String())
            Using q As New MySqlCommand("SELECT PARAMETER_NAME, PARAMETER_MODE FROM information_schema.PARAMETERS " &
                                        "WHERE SPECIFIC_SCHEMA = DATABASE() AND LOWER(SPECIFIC_NAME) = LOWER(@n) AND ROUTINE_TYPE = 'PROCEDURE' " &
                                        "AND PARAMETER_NAME IS NOT NULL ORDER BY ORDINAL_POSITION", db)
                q.Parameters.AddWithValue("@n", proc)
                Using rdr = q.ExecuteReader()
                    While rdr.Read()
                        procParams.Add(New String() {rdr.GetString(0), rdr.GetString(1)})
                    End While
                End Using
            End Using
            Dim args As New List(Of String)
            Dim sets As New List(Of String)
            Using cmd As New MySqlCommand("", db)
                For k As Integer = 0 To procParams.Count - 1
                    Dim pname As String = procParams(k)(0)
                    Dim p As RpcParam = params.FirstOrDefault(Function(x) String.Equals(x.Name.TrimStart("@"c), pname, StringComparison.OrdinalIgnoreCase))
                    Dim valueText As String = "NULL"
                    If p IsNot Nothing AndAlso Not TypeOf p.Value Is DBNull Then
                        cmd.Parameters.AddWithValue("@tdsp" & k, p.Value)
                        valueText = "@tdsp" & k
                    End If
                    If procParams(k)(1) = "IN" Then
                        args.Add(valueText)
                    Else
                        args.Add("@tdsout" & k)
                        sets.Add("@tdsout" & k & " = " & valueText)
                        If p IsNot Nothing AndAlso p.IsOutput Then outVars(p) = "@tdsout" & k
                    End If
                Next
                If sets.Count > 0 Then
                    cmd.CommandText = "SET " & String.Join(", ", sets)
                    cmd.ExecuteNonQuery()
                End If
                cmd.CommandText = "CALL " & proc & "(" & String.Join(", ", args) & ")"
                ok = RunCommand(cmd, w, &HFF, True)
            End Using
        Catch ex As Exception
            w.ErrorToken(If(TypeOf ex Is MySqlException, CType(ex, MySqlException).Number, 50000), ex.Message)
            w.Done(&HFF, 3, 0, 0)
            ok = False
        End Try
        Dim values As New Dictionary(Of RpcParam, Object)
        If ok And outVars.Count > 0 Then
            Using cmd As New MySqlCommand("SELECT " & String.Join(", ", outVars.Values), db)
                Using rdr = cmd.ExecuteReader()
                    rdr.Read()
                    Dim i As Integer = 0
                    For Each p In outVars.Keys
                        values(p) = rdr.GetValue(i)
                        i += 1
                    Next
                End Using
            End Using
        End If
        w.WriteByte(&H79)
        ' The status is 0 on success or -6 on failure, never a value set by the procedure as on
        ' SQL Server.
        w.WriteInt(If(ok, 0, -6))
        For i As Integer = 0 To params.Count - 1
            If params(i).IsOutput Then
                Dim v As Object = If(values.ContainsKey(params(i)), values(params(i)), DBNull.Value)
                If TypeOf v Is Byte() And params(i).Kind = "S" Then v = Encoding.UTF8.GetString(CType(v, Byte()))
                w.ReturnValue(i, params(i).Name, params(i).Kind, params(i).Scale, v)
            End If
        Next
    End Sub

    ' Transaction manager: begin (5), commit (7), rollback (8), save (9), as SqlTransaction sends them.
    Private Sub TransactionRequest(msg As Byte(), w As TdsWriter)
        Dim r As TdsReader = SkipAllHeaders(msg)
        Dim request As Integer = r.ReadUShort()
        Try
            Dim oldId As Byte() = BitConverter.GetBytes(tranId)
            Select Case request
                Case 5
                    ' The isolation-level byte is read and ignored, and any transaction name is
                    ' left unread; SQL Server applies the requested level.
                    r.ReadByte()
                    Execute("START TRANSACTION")
                    tranId += 1
                    w.EnvChangeBytes(8, BitConverter.GetBytes(tranId), New Byte() {})
                Case 7
                    Execute("COMMIT")
                    w.EnvChangeBytes(9, New Byte() {}, oldId)
                Case 8
                    Dim savepoint As String = r.ReadBVarChar()
                    If savepoint <> "" Then
                        Execute("ROLLBACK TO SAVEPOINT " & savepoint)
                    Else
                        Execute("ROLLBACK")
                        w.EnvChangeBytes(10, New Byte() {}, oldId)
                    End If
                Case 9
                    Execute("SAVEPOINT " & r.ReadBVarChar())
                Case Else
                    Throw New NotSupportedException("transaction request " & request & " is not handled by the stand-in")
            End Select
            If Trace Then Log("transaction request " & request)
            w.Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            w.ErrorToken(If(TypeOf ex Is MySqlException, CType(ex, MySqlException).Number, 50000), ex.Message)
            w.Done(&HFD, 2, 0, 0)
        End Try
    End Sub

End Class
