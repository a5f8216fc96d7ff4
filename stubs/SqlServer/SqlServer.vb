' Stand-in for Microsoft SQL Server, which can't be had here and which no registry serves.
' It listens on loopback port 1433 and speaks TDS 7.4 as Mono's System.Data.SqlClient uses it:
' PRELOGIN (no encryption), LOGIN7, SQL batches, RPC sp_executesql and attention. Every statement
' runs for real on SQLite through Mono.Data.Sqlite; the database file is made from the schema script.
' Usage: SqlServer.exe [schema script, src/SI_DB.sql] [database file, SI_DB.db]
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>
''' Every column of a result is described as int, float or nvarchar by its declared SQLite type
''' name, whereas SQL Server sends each column's own type, so a date or decimal column reaches the
''' client as text.
''' </summary>
Module SqlServer
    ' SQL_Latin1_General_CP1_CI_AS
    ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Dim db As SqliteConnection

    Sub Main(args As String())
        Dim file = If(args.Length > 1, args(1), "SI_DB.db")
        Dim create = Not IO.File.Exists(file)
        db = New SqliteConnection("Data Source=" & file)
        db.Open()
        If create Then
            Using cmd As New SqliteCommand(IO.File.ReadAllText(If(args.Length > 0, args(0), "src/SI_DB.sql")), db)
                cmd.ExecuteNonQuery()
            End Using
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, 1433)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on localhost:1433, database " & file)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim worker As New Threading.Thread(Sub() Serve(client))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim message = Receive(stream, type)
                    If message Is Nothing Then Return
                    Dim reply As New BinaryWriter(New MemoryStream())
                    Try
                        SyncLock db
                            Select Case type
                                Case &H12 : PreLoginReply(reply)
                                Case &H10 : LoginReply(reply, message)
                                ' The batch text and each sp_executesql statement run on SQLite
                                ' rather than as T-SQL, with every dbo. or [dbo]. prefix removed
                                ' first, so only SQL that SQLite accepts succeeds here.
                                Case &H1 : Run(reply, Encoding.Unicode.GetString(message, HeadersLength(message), message.Length - HeadersLength(message)), {}, False)
                                Case &H3 : RunRpc(reply, message)
                                Case &H6 : Done(reply, &HFD, &H20, 0, 0)
                            End Select
                        End SyncLock
                    Catch ex As Exception
                        reply = New BinaryWriter(New MemoryStream())
                        Fail(reply, ex.Message)
                    End Try
                    Send(stream, Bytes(reply))
                Loop
            Catch ex As IOException
            End Try
        End Using
    End Sub

    ' A whole message: the bodies of its packets up to the one marked end of message.
    Function Receive(stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(stream, header) Then Return Nothing
            type = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadFully(stream, body) Then Return Nothing
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Function ReadFully(stream As Stream, buffer As Byte()) As Boolean
        Dim count = 0
        While count < buffer.Length
            Dim n = stream.Read(buffer, count, buffer.Length - count)
            If n = 0 Then Return False
            count += n
        End While
        Return True
    End Function

    ' A reply in packets of 4096 bytes at most, the packet size that the login sets.
    Sub Send(stream As Stream, data As Byte())
        Dim offset = 0, packet = 1
        Do
            Dim size = Math.Min(4088, data.Length - offset)
            Dim header As Byte() = {4, If(offset + size = data.Length, 1, 0), (size + 8) >> 8, (size + 8) And 255, 0, 0, packet And 255, 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, size)
            offset += size
            packet += 1
        Loop Until offset = data.Length
    End Sub

    Sub PreLoginReply(w As BinaryWriter)
        ' Options VERSION, ENCRYPTION, INSTOPT and MARS, then their data: version 15.0, encryption
        ' not supported, no instance error, no MARS.
        w.Write(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                            15, 0, 0, 0, 0, 0, 2, 0, 0})
    End Sub

    Sub LoginReply(w As BinaryWriter, login As Byte())
        ' Any login is accepted; the database is the one that LOGIN7 names.
        Dim database = Encoding.Unicode.GetString(login, BitConverter.ToUInt16(login, 68), 2 * BitConverter.ToUInt16(login, 70))
        EnvChange(w, 1, BVarChar(database), BVarChar("master"))
        EnvChange(w, 7, {CByte(5)}.Concat(Collation).ToArray(), {0})
        Dim ack As New BinaryWriter(New MemoryStream())
        ack.Write(New Byte() {1, &H74, 0, 0, 4})
        ack.Write(BVarChar("SQL Server stand-in"))
        ack.Write(New Byte() {15, 0, 0, 0})
        Token(w, &HAD, Bytes(ack))
        ' The packet size is fixed at 4096 and the size that the client asks for in LOGIN7 is
        ' ignored, unlike SQL Server, which normally accepts the requested size.
        EnvChange(w, 4, BVarChar("4096"), BVarChar("4096"))
        Done(w, &HFD, 0, 0, 0)
    End Sub

    Function HeadersLength(message As Byte()) As Integer
        Return BitConverter.ToInt32(message, 0)
    End Function

    Sub RunRpc(w As BinaryWriter, message As Byte())
        Dim r As New BinaryReader(New MemoryStream(message))
        r.ReadBytes(HeadersLength(message))
        Dim nameLength = r.ReadUInt16()
        Dim procedure = If(nameLength = &HFFFF, If(r.ReadUInt16() = 10, "sp_executesql", "?"), Encoding.Unicode.GetString(r.ReadBytes(2 * nameLength)))
        ' Only sp_executesql is run; any other procedure name fails here, whereas SQL Server runs
        ' any stored procedure that exists.
        If procedure.ToLowerInvariant() <> "sp_executesql" Then Throw New NotSupportedException("Could not find stored procedure '" & procedure & "'.")
        r.ReadUInt16()
        Dim parameters As New List(Of KeyValuePair(Of String, Object))
        While r.BaseStream.Position < message.Length
            Dim name = Encoding.Unicode.GetString(r.ReadBytes(2 * r.ReadByte()))
            r.ReadByte()
            parameters.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
        End While
        ' @stmt and @params come first, then the statement's own parameters.
        Run(w, CStr(parameters(0).Value), parameters.Skip(2), True)
        w.Write(CByte(&H79))
        w.Write(0I)
        Done(w, &HFE, 0, &HE0, 0)
    End Sub

    Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26, &H6D
                ' INTN and FLTN: Int and Float, a length of 0 for NULL.
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 4 : Return If(type = &H26, CObj(r.ReadInt32()), r.ReadSingle())
                    Case Else : Return If(type = &H26, CObj(r.ReadInt64()), r.ReadDouble())
                End Select
            Case &HE7, &HEF, &HA7, &HAF
                ' NVarChar, NChar, VarChar and Char, a length of FFFF for NULL.
                r.ReadUInt16()
                r.ReadBytes(5)
                Dim size = r.ReadUInt16()
                If size = &HFFFF Then Return DBNull.Value
                Dim text = r.ReadBytes(size)
                Return If(type > &HE0, Encoding.Unicode.GetString(text), Encoding.GetEncoding(1252).GetString(text))
        End Select
        Throw New NotSupportedException("Parameter type " & type & " is not supported.")
    End Function

    ' Runs each statement of the SQL in turn, sending its rows and its DONE with the row count.
    Sub Run(w As BinaryWriter, sql As String, parameters As IEnumerable(Of KeyValuePair(Of String, Object)), inProcedure As Boolean)
        Dim statements = SplitStatements(Regex.Replace(sql, "(\[dbo\]|\bdbo)\.", "", RegexOptions.IgnoreCase))
        Dim doneToken As Byte = If(inProcedure, &HFF, &HFD)
        For i = 0 To statements.Count - 1
            Dim more = If(inProcedure OrElse i < statements.Count - 1, 1, 0)
            Using cmd As New SqliteCommand(statements(i), db)
                For Each p In parameters
                    cmd.Parameters.AddWithValue(p.Key, p.Value)
                Next
                Using reader = cmd.ExecuteReader()
                    If reader.FieldCount = 0 Then
                        Done(w, doneToken, &H10 Or more, CommandCode(statements(i)), Math.Max(reader.RecordsAffected, 0))
                    Else
                        Done(w, doneToken, &H10 Or more, &HC1, SendRows(w, reader))
                    End If
                End Using
            End Using
        Next
        If statements.Count = 0 Then Done(w, doneToken, If(inProcedure, 1, 0), 0, 0)
    End Sub

    ' COLMETADATA, then a ROW token a row; each column int, float or nvarchar as it is declared.
    Function SendRows(w As BinaryWriter, reader As SqliteDataReader) As Long
        Dim types(reader.FieldCount - 1) As Byte
        w.Write(CByte(&H81))
        w.Write(CUShort(reader.FieldCount))
        For i = 0 To reader.FieldCount - 1
            Dim declared = reader.GetDataTypeName(i).ToUpperInvariant()
            types(i) = If(declared.Contains("INT"), &H26, If(declared.Contains("FLOA") OrElse declared.Contains("REAL") OrElse declared.Contains("DOUB"), &H6D, &HE7))
            w.Write(0I)
            w.Write(CUShort(1))
            w.Write(types(i))
            If types(i) = &HE7 Then
                w.Write(CUShort(8000))
                w.Write(Collation)
            Else
                w.Write(CByte(If(types(i) = &H26, 4, 8)))
            End If
            w.Write(BVarChar(reader.GetName(i)))
        Next
        Dim rows = 0L
        While reader.Read()
            w.Write(CByte(&HD1))
            For i = 0 To reader.FieldCount - 1
                Dim value = reader.GetValue(i)
                If types(i) = &HE7 Then
                    If IsDBNull(value) Then
                        w.Write(CUShort(&HFFFF))
                    Else
                        Dim text = Encoding.Unicode.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture))
                        w.Write(CUShort(text.Length))
                        w.Write(text)
                    End If
                ElseIf IsDBNull(value) Then
                    w.Write(CByte(0))
                ElseIf types(i) = &H26 Then
                    w.Write(CByte(4))
                    w.Write(Convert.ToInt32(value))
                Else
                    w.Write(CByte(8))
                    w.Write(Convert.ToDouble(value))
                End If
            Next
            rows += 1
        End While
        Return rows
    End Function

    ' Splits at each semicolon outside quotes and brackets.
    Function SplitStatements(sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim start = 0, closing As Char = Nothing
        For i = 0 To sql.Length
            Dim c = If(i < sql.Length, sql(i), ";"c)
            If closing <> Nothing Then
                If c = closing Then closing = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                closing = c
            ElseIf c = "["c Then
                closing = "]"c
            ElseIf c = ";"c Then
                If sql.Substring(start, i - start).Trim() <> "" Then statements.Add(sql.Substring(start, i - start))
                start = i + 1
            End If
        Next
        Return statements
    End Function

    Function CommandCode(statement As String) As Integer
        Select Case statement.Trim().Split(" "c, "("c, ControlChars.Cr, ControlChars.Lf)(0).ToUpperInvariant()
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
        End Select
        Return 0
    End Function

    ' An ERROR token of severity 16, which the client raises as a SqlException, and the closing DONE.
    Sub Fail(w As BinaryWriter, message As String)
        Dim e As New BinaryWriter(New MemoryStream())
        ' Every error carries number 50000, state 1 and severity 16 with SQLite's message, whereas
        ' SQL Server reports each error's own number and text, for example for a duplicate key.
        e.Write(50000I)
        e.Write(New Byte() {1, 16})
        e.Write(CUShort(message.Length))
        e.Write(Encoding.Unicode.GetBytes(message))
        e.Write(BVarChar("localhost"))
        e.Write(BVarChar(""))
        e.Write(1I)
        Token(w, &HAA, Bytes(e))
        Done(w, &HFD, 2, 0, 0)
    End Sub

    Sub Done(w As BinaryWriter, token As Byte, status As Integer, command As Integer, count As Long)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(count)
    End Sub

    Sub EnvChange(w As BinaryWriter, kind As Byte, newValue As Byte(), oldValue As Byte())
        Token(w, &HE3, {kind}.Concat(newValue).Concat(oldValue).ToArray())
    End Sub

    Sub Token(w As BinaryWriter, type As Byte, body As Byte())
        w.Write(type)
        w.Write(CUShort(body.Length))
        w.Write(body)
    End Sub

    Function BVarChar(s As String) As Byte()
        Return {CByte(s.Length)}.Concat(Encoding.Unicode.GetBytes(s)).ToArray()
    End Function

    Function Bytes(w As BinaryWriter) As Byte()
        Return CType(w.BaseStream, MemoryStream).ToArray()
    End Function
End Module
