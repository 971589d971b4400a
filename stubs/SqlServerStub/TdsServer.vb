' Stand-in for SQL Server, for this machine only (SQL Server can't be had here).
' A small TDS 7.4 listener on 127.0.0.1 that speaks the part of the protocol that
' System.Data.SqlClient uses for ClientesTableAdapter: PRELOGIN, LOGIN7, SQL batches and
' RPC calls to sp_executesql. The T-SQL is handed to SQLite (Microsoft.Data.Sqlite) in one
' database file; every answer is what SQLite computed there.
' Usage: SqlServerStub <port> <database file> <schema script for a new database file>

Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Threading

Module TdsServer

    Private Const PacketSize As Integer = 4096
    ' Collation SQL_Latin1_General_CP1_CI_AS: LCID 0x0409 with its flags, then the sort id.
    Private ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Sub Main(args As String())
        Dim port As Integer = Integer.Parse(args(0))
        Dim database As String = Path.GetFullPath(args(1))
        If Not File.Exists(database) Then
            Using connection As SqliteConnection = Open(database)
                For Each statement As String In Statements(File.ReadAllText(args(2)))
                    Using command As New SqliteCommand(statement, connection)
                        command.ExecuteNonQuery()
                    End Using
                Next
            End Using
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SqlServerStub: 127.0.0.1," & port & " -> " & database)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New Thread(Sub() Serve(client, database))
            session.IsBackground = True
            session.Start()
        Loop
    End Sub

    Private Function Open(database As String) As SqliteConnection
        Dim connection As New SqliteConnection("Data Source=" & database)
        connection.Open()
        Return connection
    End Function

    Private Sub Serve(client As TcpClient, database As String)
        Using client
            Using connection As SqliteConnection = Open(database)
                Dim stream As NetworkStream = client.GetStream()
                Do
                    Try
                        Dim type As Byte
                        Dim message As Byte() = ReadMessage(stream, type)
                        If message Is Nothing Then Return
                        Dim reply As New MemoryStream()
                        Dim w As New BinaryWriter(reply, Encoding.Unicode)
                        Select Case type
                            Case &H12 ' PRELOGIN: VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS
                                w.Write(New Byte() {0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 0, 4, 0, 34, 0, 1, &HFF,
                                                    11, 0, 0, 0, 0, 0, 2, 0, 0})
                            Case &H10 ' LOGIN7: the login is accepted as given
                                Dim name As String = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), BitConverter.ToUInt16(message, 70) * 2)
                                EnvChange(w, 1, BVarChar(name), BVarChar(name))
                                EnvChange(w, 7, New Byte() {5}.Concat(Collation).ToArray(), New Byte() {0})
                                EnvChange(w, 4, BVarChar(PacketSize.ToString()), BVarChar(PacketSize.ToString()))
                                Dim program As Byte() = BVarChar("SqlServerStub")
                                w.Write(CByte(&HAD))
                                w.Write(CUShort(1 + 4 + program.Length + 4))
                                w.Write(New Byte() {1, &H74, 0, 0, 4})
                                w.Write(program)
                                w.Write(New Byte() {11, 0, 0, 0})
                                Done(w, &HFD, 0, 0, 0)
                            Case &H1 ' SQL batch
                                Dim offset As Integer = BitConverter.ToInt32(message, 0)
                                Execute(connection, w, Encoding.Unicode.GetString(message, offset, message.Length - offset), New Dictionary(Of String, Object), False)
                            Case &H3 ' RPC
                                Rpc(connection, w, message)
                            Case &H6 ' attention
                                Done(w, &HFD, &H20, 0, 0)
                            Case Else
                                Fail(w, "SqlServerStub: TDS message type " & type & " is not supported", &HFD)
                        End Select
                        w.Flush()
                        Send(stream, reply.ToArray())
                    Catch e As IOException
                        Return
                    End Try
                Loop
            End Using
        End Using
    End Sub

    Private Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim body As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(stream, header) Then Return Nothing
            type = header(0)
            Dim data(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadFully(stream, data) Then Return Nothing
            body.Write(data, 0, data.Length)
        Loop While (header(1) And 1) = 0
        Return body.ToArray()
    End Function

    Private Function ReadFully(stream As Stream, buffer As Byte()) As Boolean
        Dim count As Integer = 0
        While count < buffer.Length
            Dim n As Integer = stream.Read(buffer, count, buffer.Length - count)
            If n = 0 Then Return False
            count += n
        End While
        Return True
    End Function

    ' Splits a reply into packets of type 4 (tabular result); the last one carries EOM.
    Private Sub Send(stream As Stream, data As Byte())
        Dim offset As Integer = 0
        Dim id As Integer = 1
        Do
            Dim n As Integer = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last As Boolean = offset + n = data.Length
            stream.Write(New Byte() {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, CByte(id And 255), 0}, 0, 8)
            stream.Write(data, offset, n)
            offset += n
            id += 1
            If last Then Exit Do
        Loop
    End Sub

    ' An RPC call to sp_executesql: @stmt, @params, then the statement's parameters.
    Private Sub Rpc(connection As SqliteConnection, w As BinaryWriter, message As Byte())
        Dim r As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
        r.BaseStream.Position = r.ReadInt32()
        Dim nameLength As Integer = r.ReadUInt16()
        Dim procedure As String = If(nameLength = &HFFFF, "#" & r.ReadUInt16(), New String(r.ReadChars(nameLength)))
        r.ReadUInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Try
            ' Only sp_executesql is run here, and any other procedure gets an error; SQL Server
            ' runs any procedure its database has.
            If procedure <> "#10" AndAlso Not procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("SqlServerStub: procedure " & procedure & " is not supported")
            End If
            While r.BaseStream.Position < message.Length
                Dim name As String = New String(r.ReadChars(r.ReadByte()))
                r.ReadByte()
                values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
            End While
        Catch e As Exception
            Fail(w, e.Message, &HFE)
            Return
        End Try
        Dim parameters As New Dictionary(Of String, Object)
        For Each value As KeyValuePair(Of String, Object) In values.Skip(2)
            parameters(value.Key) = value.Value
        Next
        If Execute(connection, w, CStr(values(0).Value), parameters, True) Then
            w.Write(CByte(&H79))
            w.Write(0)
            Done(w, &HFE, 0, &HE0, 0)
        End If
    End Sub

    ' TYPE_INFO and value of an RPC parameter: int (INTN) and nvarchar, NULL included.
    Private Function ReadValue(r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Select Case type
            Case &H26
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 1 : Return CLng(r.ReadByte())
                    Case 2 : Return CLng(r.ReadInt16())
                    Case 4 : Return CLng(r.ReadInt32())
                    Case Else : Return r.ReadInt64()
                End Select
            Case &HE7
                Dim maximum As Integer = r.ReadUInt16()
                r.ReadBytes(5)
                If maximum <> &HFFFF Then
                    Dim length As Integer = r.ReadUInt16()
                    Return If(length = &HFFFF, DBNull.Value, Encoding.Unicode.GetString(r.ReadBytes(length)))
                End If
                If r.ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
                Dim text As New MemoryStream()
                Do
                    Dim chunk As Integer = r.ReadInt32()
                    If chunk = 0 Then Exit Do
                    text.Write(r.ReadBytes(chunk), 0, chunk)
                Loop
                Return Encoding.Unicode.GetString(text.ToArray())
            Case Else
                ' A parameter of any other type ends the call with an error; SQL Server accepts
                ' every TDS parameter type.
                Throw New NotSupportedException("SqlServerStub: parameter type " & type & " is not supported")
        End Select
    End Function

    ' Runs each statement of the T-SQL in SQLite; answers with result sets and DONE tokens
    ' (DONEINPROC inside an RPC). Returns False when a statement failed.
    Private Function Execute(connection As SqliteConnection, w As BinaryWriter, sql As String, parameters As Dictionary(Of String, Object), inProc As Boolean) As Boolean
        Dim token As Byte = If(inProc, CByte(&HFF), CByte(&HFD))
        Dim list As List(Of String) = Statements(sql)
        If list.Count = 0 AndAlso Not inProc Then Done(w, token, 0, 0, 0)
        For i As Integer = 0 To list.Count - 1
            Dim more As Integer = If(inProc OrElse i < list.Count - 1, 1, 0)
            Try
                Using command As New SqliteCommand(list(i), connection)
                    For Each parameter As KeyValuePair(Of String, Object) In parameters
                        command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                    Next
                    Dim reader As SqliteDataReader = command.ExecuteReader()
                    If reader.FieldCount > 0 Then
                        Done(w, token, more Or &H10, &HC1, WriteResult(w, reader))
                        reader.Close()
                        Continue For
                    End If
                    reader.Close()
                    Select Case list(i).Split(" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf)(0).ToUpperInvariant()
                        Case "INSERT" : Done(w, token, more Or &H10, &HC3, reader.RecordsAffected)
                        Case "DELETE" : Done(w, token, more Or &H10, &HC4, reader.RecordsAffected)
                        Case "UPDATE" : Done(w, token, more Or &H10, &HC5, reader.RecordsAffected)
                        Case Else : Done(w, token, more, 0, 0)
                    End Select
                End Using
            Catch e As Exception
                Fail(w, e.Message, If(inProc, CByte(&HFE), CByte(&HFD)))
                Return False
            End Try
        Next
        Return True
    End Function

    ' COLMETADATA and ROW tokens: integer columns as int (INTN 4), the others as nvarchar(max).
    Private Function WriteResult(w As BinaryWriter, reader As SqliteDataReader) As Integer
        Dim integers(reader.FieldCount - 1) As Boolean
        w.Write(CByte(&H81))
        w.Write(CUShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            ' The column type comes from SQLite's declared type name: any name containing INT goes
            ' out as int and every other column as nvarchar(max), so the client sees neither the
            ' declared SQL Server types nor their lengths.
            integers(i) = reader.GetDataTypeName(i).ToUpperInvariant().Contains("INT")
            w.Write(0)
            w.Write(CUShort(1))
            If integers(i) Then
                w.Write(New Byte() {&H26, 4})
            Else
                w.Write(New Byte() {&HE7, &HFF, &HFF})
                w.Write(Collation)
            End If
            w.Write(BVarChar(reader.GetName(i)))
        Next
        Dim rows As Integer = 0
        While reader.Read()
            w.Write(CByte(&HD1))
            For i As Integer = 0 To reader.FieldCount - 1
                If integers(i) Then
                    If reader.IsDBNull(i) Then
                        w.Write(CByte(0))
                    Else
                        w.Write(CByte(4))
                        w.Write(Convert.ToInt32(reader.GetValue(i)))
                    End If
                ElseIf reader.IsDBNull(i) Then
                    w.Write(ULong.MaxValue)
                Else
                    Dim text As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(reader.GetValue(i), Globalization.CultureInfo.InvariantCulture))
                    w.Write(CULng(text.Length))
                    If text.Length > 0 Then
                        w.Write(text.Length)
                        w.Write(text)
                    End If
                    w.Write(0)
                End If
            Next
            rows += 1
        End While
        Return rows
    End Function

    Private Sub Done(w As BinaryWriter, token As Byte, status As Integer, command As Integer, rows As Long)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(rows)
    End Sub

    ' An ERROR token (class 16, so that the caller gets a SqlException), then the final DONE.
    Private Sub Fail(w As BinaryWriter, message As String, token As Byte)
        Dim text As Byte() = Encoding.Unicode.GetBytes(message)
        Dim server As Byte() = BVarChar("SqlServerStub")
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + text.Length + server.Length + 1 + 4))
        w.Write(50000)
        w.Write(New Byte() {1, 16})
        w.Write(CUShort(message.Length))
        w.Write(text)
        w.Write(server)
        w.Write(CByte(0))
        w.Write(1)
        Done(w, token, 2, 0, 0)
    End Sub

    Private Sub EnvChange(w As BinaryWriter, type As Byte, newValue As Byte(), oldValue As Byte())
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + newValue.Length + oldValue.Length))
        w.Write(type)
        w.Write(newValue)
        w.Write(oldValue)
    End Sub

    Private Function BVarChar(text As String) As Byte()
        Return New Byte() {CByte(text.Length)}.Concat(Encoding.Unicode.GetBytes(text)).ToArray()
    End Function

    ' The T-SQL as SQLite takes it: [dbo].[Clientes] and dbo.Clientes name the one table,
    ' SCOPE_IDENTITY() is the id that the last INSERT made, INT IDENTITY is SQLite's rowid;
    ' split into its statements at each semicolon outside quotes.
    Private Function Statements(sql As String) As List(Of String)
        sql = Regex.Replace(sql, "(\[dbo\]|\bdbo)\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bINT\s+IDENTITY\s*(\(\s*\d+\s*,\s*\d+\s*\))?", "INTEGER", RegexOptions.IgnoreCase)
        Dim list As New List(Of String)
        Dim quoted As Boolean = False
        Dim start As Integer = 0
        For i As Integer = 0 To sql.Length
            If i < sql.Length AndAlso sql(i) = "'"c Then quoted = Not quoted
            If i = sql.Length OrElse (sql(i) = ";"c AndAlso Not quoted) Then
                Dim statement As String = sql.Substring(start, i - start).Trim()
                If statement.Length > 0 Then list.Add(statement)
                start = i + 1
            End If
        Next
        Return list
    End Function
End Module
