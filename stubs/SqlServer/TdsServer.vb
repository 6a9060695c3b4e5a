' SQL Server stand-in (not SQL Server): a small TDS server (MS-TDS) on 127.0.0.1 for the program's
' System.Data.SqlClient, keeping its data in a SQLite file through Microsoft.Data.Sqlite.
' It answers PRELOGIN (no encryption), LOGIN7, SQL batches and RPC sp_executesql with nvarchar, int and
' datetime parameters, and sends result sets, row counts and errors. T-SQL's DateAdd with the dateparts
' mi and hh is turned into SQLite's strftime; the rest of the SQL runs on SQLite as it is.
' Usage: dotnet run --project stubs/SqlServer -- [port (1433)] [database file (hotel.db)] [schema (src/schema.sql)]
' A database file that does not exist yet is created from the schema file.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module TdsServer
    ''' <summary>
    ''' The login reply announces this case-insensitive collation, yet every comparison runs on
    ''' SQLite, whose default text comparison is case-sensitive. In SQL Server under this collation,
    ''' 'A' = 'a' holds.
    ''' </summary>
    Private ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}   ' SQL_Latin1_General_CP1_CI_AS
    Private ReadOnly Day0 As New DateTime(1900, 1, 1)

    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 1433)
        Dim dbFile As String = If(args.Length > 1, args(1), "hotel.db")
        Dim schema As String = If(args.Length > 2, args(2), Path.Combine("src", "schema.sql"))
        If Not File.Exists(dbFile) Then
            Using db As New SqliteConnection("Data Source=" & dbFile), cmd As SqliteCommand = db.CreateCommand()
                db.Open()
                cmd.CommandText = File.ReadAllText(schema)
                cmd.ExecuteNonQuery()
            End Using
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", data in " & dbFile)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Serve(client, dbFile))
            t.IsBackground = True
            t.Start()
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient, ByVal dbFile As String)
        Try
            Using stream As NetworkStream = client.GetStream(), db As New SqliteConnection("Data Source=" & dbFile)
                db.Open()
                Do
                    Dim type As Byte, status As Byte
                    Dim msg As Byte() = ReadMessage(stream, type, status)
                    If msg Is Nothing Then Exit Do
                    Dim r As New BinaryWriter(New MemoryStream())
                    ' A reset-connection request is only acknowledged. The client's SQLite
                    ' connection keeps whatever state it has, unlike SQL Server, which resets the
                    ' session.
                    If (status And &H18) <> 0 Then EnvChange(r, 18, BVarByte(New Byte() {}), BVarByte(New Byte() {}))
                    Select Case type
                        Case 18 : Prelogin(r)
                        Case 16 : Login(r, msg)
                        Case 1 : Batch(r, db, msg)
                        Case 3 : Rpc(r, db, msg)
                        Case 6 : Done(r, &HFD, &H20, 0, 0)
                        Case Else
                            ErrorToken(r, "TDS message type " & type & " is not supported")
                            Done(r, &HFD, 2, 0, 0)
                    End Select
                    Send(stream, CType(r.BaseStream, MemoryStream).ToArray())
                Loop
            End Using
        Catch ex As IOException
        Finally
            client.Close()
        End Try
    End Sub

    ' Reads the packets of one message up to the one marked end of message.
    Private Function ReadMessage(ByVal s As Stream, ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim all As New MemoryStream()
        Dim head(7) As Byte
        Do
            If s.ReadAtLeast(head, 8, False) < 8 Then Return Nothing
            type = head(0)
            If all.Length = 0 Then status = head(1)
            Dim body((head(2) * 256 + head(3)) - 9) As Byte
            s.ReadExactly(body, 0, body.Length)
            all.Write(body, 0, body.Length)
        Loop Until (head(1) And 1) = 1
        Return all.ToArray()
    End Function

    Private Sub Send(ByVal s As Stream, ByVal data As Byte())
        Dim pos As Integer = 0, id As Byte = 1
        Do
            Dim n As Integer = Math.Min(4088, data.Length - pos)
            Dim last As Boolean = pos + n = data.Length
            s.Write(New Byte() {4, If(last, 1, 0), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, id, 0}, 0, 8)
            s.Write(data, pos, n)
            pos += n
            id = CByte((id + 1) And 255)
            If last Then Exit Do
        Loop
    End Sub

    Private Sub Prelogin(ByVal r As BinaryWriter)
        ' Options VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS (off); then their data.
        Dim lengths As Integer() = {6, 1, 1, 4, 1}
        Dim offset As Integer = lengths.Length * 5 + 1
        For i As Integer = 0 To lengths.Length - 1
            r.Write(New Byte() {CByte(i), CByte(offset >> 8), CByte(offset And 255), 0, CByte(lengths(i))})
            offset += lengths(i)
        Next
        r.Write(CByte(&HFF))
        r.Write(New Byte() {15, 0, 7, &HD0, 0, 0, 2, 0, 0, 0, 0, 0, 0})
    End Sub

    Private Sub Login(ByVal r As BinaryWriter, ByVal msg As Byte())
        ' Only the database name is read from LOGIN7, and the user and password are ignored, so
        ' every login succeeds. Every database name reaches the same SQLite file, unlike SQL
        ' Server, which checks credentials and refuses an unknown database.
        Dim database As String = Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, 68), 2 * BitConverter.ToUInt16(msg, 70))
        EnvChange(r, 1, BVarChar(If(database = "", "master", database)), BVarChar("master"))
        EnvChange(r, 7, BVarByte(Collation), BVarByte(New Byte() {}))
        EnvChange(r, 4, BVarChar("4096"), BVarChar("4096"))
        Dim ack As New BinaryWriter(New MemoryStream())
        ack.Write(New Byte() {1, &H74, 0, 0, 4})
        ack.Write(BVarChar("Microsoft SQL Server"))
        ack.Write(New Byte() {15, 0, 7, &HD0})
        Token(r, &HAD, ack)
        Done(r, &HFD, 0, 0, 0)
    End Sub

    Private Sub Batch(ByVal r As BinaryWriter, ByVal db As SqliteConnection, ByVal msg As Byte())
        Dim start As Integer = BitConverter.ToInt32(msg, 0)   ' ALL_HEADERS
        Dim sql As String = Encoding.Unicode.GetString(msg, start, msg.Length - start)
        Done(r, &HFD, Execute(r, db, sql, New Dictionary(Of String, Object), &HFD), 0, 0)
    End Sub

    Private Sub Rpc(ByVal r As BinaryWriter, ByVal db As SqliteConnection, ByVal msg As Byte())
        Dim b As New BinaryReader(New MemoryStream(msg))
        b.BaseStream.Position = BitConverter.ToInt32(msg, 0)   ' ALL_HEADERS
        Dim nameLength As Integer = b.ReadUInt16()
        Dim proc As String = If(nameLength = &HFFFF, "#" & b.ReadUInt16(), Encoding.Unicode.GetString(b.ReadBytes(2 * nameLength)))
        b.ReadUInt16()   ' option flags
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While b.BaseStream.Position < msg.Length
            Dim name As String = Encoding.Unicode.GetString(b.ReadBytes(2 * b.ReadByte()))
            b.ReadByte()   ' status flags
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(b)))
        End While
        Dim status As Integer = 2
        If proc = "#10" OrElse proc.ToLowerInvariant() = "sp_executesql" Then
            Dim parameters As New Dictionary(Of String, Object)
            ' The declaration string in the second value is ignored, and parameters are bound by
            ' name from the third value on. SQL Server's sp_executesql instead checks each passed
            ' parameter against that declaration.
            For i As Integer = 2 To values.Count - 1
                parameters(values(i).Key) = values(i).Value
            Next
            status = Execute(r, db, CStr(values(0).Value), parameters, &HFF)
        Else
            ErrorToken(r, "Only sp_executesql is supported, not " & proc)
        End If
        r.Write(CByte(&H79))
        r.Write(If(status = 0, 0, 1))
        Done(r, &HFE, status, 0, 0)
    End Sub

    ' A parameter's TYPE_INFO and value: nvarchar and nchar, int (INTN), datetime (DATETIMN).
    Private Function ReadValue(ByVal b As BinaryReader) As Object
        Dim type As Byte = b.ReadByte()
        Select Case type
            Case &HE7, &HEF
                Dim max As Integer = b.ReadUInt16()
                b.ReadBytes(5)   ' collation
                If max <> &HFFFF Then
                    Dim n As Integer = b.ReadUInt16()
                    Return If(n = &HFFFF, DBNull.Value, Encoding.Unicode.GetString(b.ReadBytes(n)))
                End If
                If b.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return DBNull.Value
                Dim text As New MemoryStream()
                Do
                    Dim chunk As Integer = b.ReadInt32()
                    If chunk = 0 Then Exit Do
                    text.Write(b.ReadBytes(chunk), 0, chunk)
                Loop
                Return Encoding.Unicode.GetString(text.ToArray())
            Case &H26
                b.ReadByte()
                Select Case b.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 1 : Return CLng(b.ReadByte())
                    Case 2 : Return CLng(b.ReadInt16())
                    Case 4 : Return CLng(b.ReadInt32())
                    Case Else : Return b.ReadInt64()
                End Select
            Case &H6F
                b.ReadByte()
                Select Case b.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 4 : Return DateText(Day0.AddDays(b.ReadUInt16()).AddMinutes(b.ReadUInt16()))
                    Case Else : Return DateText(Day0.AddDays(b.ReadInt32()).AddMilliseconds(Math.Round(b.ReadUInt32() / 0.3)))
                End Select
            Case Else
                Throw New NotSupportedException("parameter type 0x" & Hex(type))
        End Select
    End Function

    Private Function DateText(ByVal d As DateTime) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture)
    End Function

    ' Runs the SQL on SQLite and writes its result sets and row count; returns the final DONE status.
    Private Function Execute(ByVal r As BinaryWriter, ByVal db As SqliteConnection, ByVal sql As String,
                             ByVal parameters As Dictionary(Of String, Object), ByVal doneToken As Byte) As Integer
        Try
            Using cmd As SqliteCommand = db.CreateCommand()
                cmd.CommandText = Translate(sql)
                For Each p As KeyValuePair(Of String, Object) In parameters
                    cmd.Parameters.AddWithValue(p.Key, p.Value)
                Next
                Using rd As SqliteDataReader = cmd.ExecuteReader()
                    Do
                        If rd.FieldCount > 0 Then WriteResult(r, rd, doneToken)
                    Loop While rd.NextResult()
                    If rd.RecordsAffected >= 0 Then Done(r, doneToken, &H11, &HC5, rd.RecordsAffected)
                End Using
            End Using
            Return 0
        Catch ex As Exception
            ErrorToken(r, ex.Message)
            Return 2
        End Try
    End Function

    Private Sub WriteResult(ByVal r As BinaryWriter, ByVal rd As SqliteDataReader, ByVal doneToken As Byte)
        Dim kinds(rd.FieldCount - 1) As String
        r.Write(CByte(&H81))
        r.Write(CUShort(rd.FieldCount))
        For i As Integer = 0 To rd.FieldCount - 1
            Dim t As String = rd.GetDataTypeName(i).ToUpperInvariant()
            ' Column types are guessed from SQLite's type names, and any name that passes none of
            ' these tests goes out as nvarchar(4000). SQL Server reports each column's actual
            ' type.
            kinds(i) = If(t = "INT", "int", If(t.Contains("INT"), "bigint", If(t.Contains("DATE") OrElse t.Contains("TIME"), "datetime", If(t = "REAL" OrElse t.Contains("FLOA") OrElse t.Contains("DOUB"), "float", "nvarchar"))))
            r.Write(0)                 ' user type
            r.Write(CUShort(1))        ' flags: nullable
            Select Case kinds(i)
                Case "int" : r.Write(New Byte() {&H26, 4})
                Case "bigint" : r.Write(New Byte() {&H26, 8})
                Case "datetime" : r.Write(New Byte() {&H6F, 8})
                Case "float" : r.Write(New Byte() {&H6D, 8})
                Case Else
                    r.Write(New Byte() {&HE7, &H40, &H1F})   ' nvarchar(4000)
                    r.Write(Collation)
            End Select
            r.Write(BVarChar(rd.GetName(i)))
        Next
        Dim rows As Long = 0
        While rd.Read()
            rows += 1
            r.Write(CByte(&HD1))
            For i As Integer = 0 To rd.FieldCount - 1
                Dim isNull As Boolean = rd.IsDBNull(i)
                Select Case kinds(i)
                    Case "int" : If isNull Then r.Write(CByte(0)) Else r.Write(CByte(4)) : r.Write(CInt(rd.GetInt64(i)))
                    Case "bigint" : If isNull Then r.Write(CByte(0)) Else r.Write(CByte(8)) : r.Write(rd.GetInt64(i))
                    Case "float" : If isNull Then r.Write(CByte(0)) Else r.Write(CByte(8)) : r.Write(rd.GetDouble(i))
                    Case "datetime"
                        If isNull Then
                            r.Write(CByte(0))
                        Else
                            Dim d As DateTime = DateTime.Parse(rd.GetString(i), Globalization.CultureInfo.InvariantCulture)
                            r.Write(CByte(8))
                            r.Write((d.Date - Day0).Days)
                            r.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                        End If
                    Case Else
                        If isNull Then
                            r.Write(CUShort(&HFFFF))
                        Else
                            Dim text As Byte() = Encoding.Unicode.GetBytes(rd.GetValue(i).ToString())
                            r.Write(CUShort(text.Length))
                            r.Write(text)
                        End If
                End Select
            Next
        End While
        Done(r, doneToken, &H11, &HC1, rows)
    End Sub

    ' T-SQL's DateAdd(datepart, number, date) as SQLite's strftime with a modifier, inner calls first.
    Function Translate(ByVal sql As String) As String
        ' DateAdd is found anywhere in the text, so an occurrence inside a quoted string literal
        ' is rewritten too, unlike SQL Server, which leaves literals alone.
        Dim i As Integer = sql.IndexOf("DateAdd(", StringComparison.OrdinalIgnoreCase)
        If i < 0 Then Return sql
        Dim parts As New List(Of String), depth As Integer = 0, start As Integer = i + 8, j As Integer
        For j = start To sql.Length - 1
            If sql(j) = "("c Then depth += 1
            If sql(j) = ")"c Then depth -= 1
            If depth < 0 OrElse (depth = 0 AndAlso sql(j) = ","c) Then
                parts.Add(sql.Substring(start, j - start))
                start = j + 1
                If depth < 0 Then Exit For
            End If
        Next
        If parts.Count <> 3 Then Throw New NotSupportedException("DateAdd needs three arguments")
        Dim unit As String
        Select Case parts(0).Trim().ToLowerInvariant()
            Case "mi" : unit = "minutes"
            Case "hh" : unit = "hours"
            Case Else : Throw New NotSupportedException("DateAdd datepart " & parts(0))
        End Select
        Return sql.Substring(0, i) & "strftime('%Y-%m-%d %H:%M:%f', " & Translate(parts(2)) & ", (" &
            Translate(parts(1)) & ") || ' " & unit & "')" & Translate(sql.Substring(j + 1))
    End Function

    Private Sub Done(ByVal r As BinaryWriter, ByVal token As Byte, ByVal status As Integer, ByVal command As Integer, ByVal count As Long)
        r.Write(token)
        r.Write(CUShort(status))
        r.Write(CUShort(command))
        r.Write(count)
    End Sub

    Private Sub ErrorToken(ByVal r As BinaryWriter, ByVal message As String)
        Dim e As New BinaryWriter(New MemoryStream())
        e.Write(50000)
        e.Write(New Byte() {1, 16})   ' state, class
        e.Write(CUShort(message.Length))
        e.Write(Encoding.Unicode.GetBytes(message))
        e.Write(BVarChar("sqlserver-stub"))
        e.Write(BVarChar(""))
        e.Write(1)                     ' line number
        Token(r, &HAA, e)
    End Sub

    Private Sub EnvChange(ByVal r As BinaryWriter, ByVal type As Byte, ByVal newValue As Byte(), ByVal oldValue As Byte())
        Dim e As New BinaryWriter(New MemoryStream())
        e.Write(type)
        e.Write(newValue)
        e.Write(oldValue)
        Token(r, &HE3, e)
    End Sub

    ' A token whose body follows a two-byte length.
    Private Sub Token(ByVal r As BinaryWriter, ByVal token As Byte, ByVal body As BinaryWriter)
        Dim data As Byte() = CType(body.BaseStream, MemoryStream).ToArray()
        r.Write(token)
        r.Write(CUShort(data.Length))
        r.Write(data)
    End Sub

    Private Function BVarChar(ByVal text As String) As Byte()
        Dim data As Byte() = Encoding.Unicode.GetBytes(text)
        Return BVarByte(data, text.Length)
    End Function

    Private Function BVarByte(ByVal data As Byte(), Optional ByVal length As Integer = -1) As Byte()
        Dim result(data.Length) As Byte
        result(0) = CByte(If(length < 0, data.Length, length))
        data.CopyTo(result, 1)
        Return result
    End Function
End Module
