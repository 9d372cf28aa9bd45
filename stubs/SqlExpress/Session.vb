' One client connection of the SQL Server Express stand-in: TDS 7.4 messages in, SQLite work, TDS
' tokens out. T-SQL that SQLite lacks (identity columns, procedures, USE, DBCC CHECKIDENT, BACKUP,
' RESTORE, sp_attach_db) is carried out here.
Imports System.Globalization
Imports Microsoft.Data.Sqlite

Class Session
    Private Const DoneMore As Integer = 1, DoneError As Integer = 2, DoneCount As Integer = &H10
    Private ReadOnly net As Stream
    Private ReadOnly cat As Catalog
    Private ReadOnly out As New MemoryStream
    Private ReadOnly w As New BinaryWriter(out, Encoding.Unicode)
    Private loginDb As String, db As String
    Public Conn As SqliteConnection
    Public LastError As String

    Sub New(net As Stream, cat As Catalog)
        Me.net = net
        Me.cat = cat
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim m = Receive(type, status)
                If m Is Nothing Then Exit Do
                ' A connection taken again from the client's pool starts in its login database.
                If (status And 8) <> 0 AndAlso loginDb IsNot Nothing AndAlso db <> loginDb Then Use(loginDb)
                Select Case type
                    Case &H12
                        PreLogin()
                    Case &H10
                        Login(m)
                    Case 1
                        Dim pos = BitConverter.ToInt32(m, 0)
                        Run(Encoding.Unicode.GetString(m, pos, m.Length - pos), Nothing, False)
                    Case 3
                        Rpc(m)
                    Case 6
                        Done(&HFD, &H20, 0)
                    Case Else
                        Fail(0, "Unsupported TDS message " & type)
                        Done(&HFD, DoneError, 0)
                End Select
                Send()
                If type = &H10 AndAlso loginDb Is Nothing Then Exit Do
            Loop
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
        Finally
            If Conn IsNot Nothing Then Conn.Dispose()
            net.Dispose()
        End Try
    End Sub

    Private Function Receive(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream
        Dim head(7) As Byte
        Do
            If Not Fill(head) Then Return Nothing
            type = head(0)
            status = status Or head(1)
            Dim part((head(2) * 256 + head(3)) - 9) As Byte
            If Not Fill(part) Then Return Nothing
            body.Write(part, 0, part.Length)
        Loop Until (head(1) And 1) <> 0
        Return body.ToArray()
    End Function

    Private Function Fill(buf As Byte()) As Boolean
        Dim got = 0
        While got < buf.Length
            Dim n = net.Read(buf, got, buf.Length - got)
            If n = 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ''' <summary>
    ''' Sends the tokens written so far as one tabular-result message, in packets of at most 4096 bytes.
    ''' </summary>
    Private Sub Send()
        Dim data = out.ToArray()
        out.SetLength(0)
        Dim pos = 0, id = 1
        Do
            Dim n = Math.Min(4088, data.Length - pos)
            Dim last = pos + n = data.Length
            Dim head As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, CByte(id And 255), 0}
            net.Write(head, 0, 8)
            net.Write(data, pos, n)
            pos += n
            id += 1
            If last Then Exit Do
        Loop
    End Sub

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (2: not supported, so the login goes in the clear), INSTOPT, THREADID, MARS
        w.Write(New Byte() {0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 0, 4, 0, 34, 0, 1, &HFF,
                            15, 0, 7, &HD0, 0, 0, 2, 0, 0})
    End Sub

    ''' <summary>
    ''' LOGIN7. The Windows sign-in's SSPI token is taken as it comes; the login's database must exist.
    ''' </summary>
    Private Sub Login(m As Byte())
        Dim name = Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, 68), BitConverter.ToUInt16(m, 70) * 2)
        If name = "" Then name = "master"
        If cat.FileOf(name) Is Nothing Then
            Fail(4060, "Cannot open database """ & name & """ requested by the login. The login failed.", 11)
            Done(&HFD, DoneError, 0)
            Return
        End If
        Use(name)
        loginDb = db
        ' Collation Chinese_PRC_CI_AS, packet size 4096
        w.Write(CByte(&HE3)) : w.Write(CUShort(8)) : w.Write(CByte(7)) : w.Write(CByte(5))
        w.Write(New Byte() {4, 8, &HD0, 0, 0, 0})
        EnvChange(4, "4096", "4096")
        Dim prog = "Microsoft SQL Server"
        w.Write(CByte(&HAD)) : w.Write(CUShort(10 + prog.Length * 2))
        w.Write(New Byte() {1, &H74, 0, 0, 4}) : BVarChar(prog) : w.Write(New Byte() {15, 0, 7, &HD0})
        Done(&HFD, 0, 0)
    End Sub

    Private Sub Use(name As String)
        Dim c = cat.Open(name)
        If Conn IsNot Nothing Then Conn.Dispose()
        Conn = c
        EnvChange(1, name, If(db, ""))
        db = name
    End Sub

    ''' <summary>
    ''' RPC: sp_executesql, sp_attach_db or a procedure made with CREATE PROCEDURE.
    ''' </summary>
    Private Sub Rpc(m As Byte())
        Dim pos = BitConverter.ToInt32(m, 0)
        Dim name As String
        Dim n = BitConverter.ToUInt16(m, pos) : pos += 2
        If n = &HFFFF Then
            name = If(BitConverter.ToUInt16(m, pos) = 10, "sp_executesql", "#" & BitConverter.ToUInt16(m, pos)) : pos += 2
        Else
            name = Encoding.Unicode.GetString(m, pos, n * 2) : pos += n * 2
        End If
        pos += 2
        Dim pars As New Dictionary(Of String, Object)
        Dim values As New List(Of Object)
        While pos < m.Length AndAlso m(pos) <> &H80 AndAlso m(pos) <> &HFF
            Dim pname = Encoding.Unicode.GetString(m, pos + 1, m(pos) * 2)
            pos += 1 + m(pos) * 2 + 1
            Dim v = ReadValue(m, pos)
            values.Add(v)
            If pname <> "" Then pars(pname) = v
        End While
        Try
            Select Case name.ToLowerInvariant()
                Case "sp_executesql"
                    Run(CStr(values(0)), pars, True)
                Case "sp_attach_db"
                    ' Only @dbname and @filename1 are read here, and the first file must already
                    ' be a SQLite file; SQL Server attaches every file named in the call.
                    cat.Attach(CStr(pars("@dbname")), CStr(pars("@filename1")).Replace("\"c, "/"c))
                    Done(&HFF, 0, 0)
                Case Else
                    Dim cmd = Conn.CreateCommand()
                    cmd.CommandText = "select body from __procs where name=@name"
                    cmd.Parameters.AddWithValue("@name", name)
                    Dim body As String = Nothing
                    Try
                        body = TryCast(cmd.ExecuteScalar(), String)
                    Catch ex As SqliteException
                    End Try
                    If body Is Nothing Then Throw New SqlError(2812, "Could not find stored procedure '" & name & "'.")
                    ' The body runs with no parameters: values sent with the call are read above
                    ' but dropped, while SQL Server binds them to the procedure's declared
                    ' parameters.
                    Run(body, Nothing, True)
            End Select
            ' The return status is always 0 in this stub, whereas SQL Server sends the value a
            ' procedure gives with RETURN.
            w.Write(CByte(&H79)) : w.Write(0)
            Done(&HFE, 0, 0)
        Catch ex As Exception
            Report(ex)
            Done(&HFE, DoneError, 0)
        End Try
    End Sub

    Private Function ReadValue(m As Byte(), ByRef pos As Integer) As Object
        Dim type = m(pos)
        Select Case type
            Case &H26, &H6D, &H6F
                Dim len = m(pos + 2)
                pos += 3 + len
                Dim p = pos - len
                If len = 0 Then Return DBNull.Value
                If type = &H26 Then
                    Select Case len
                        Case 1 : Return CLng(m(p))
                        Case 2 : Return CLng(BitConverter.ToInt16(m, p))
                        Case 4 : Return CLng(BitConverter.ToInt32(m, p))
                        Case Else : Return BitConverter.ToInt64(m, p)
                    End Select
                ElseIf type = &H6D Then
                    Return If(len = 4, CDbl(BitConverter.ToSingle(m, p)), BitConverter.ToDouble(m, p))
                End If
                Return #1/1/1900#.AddDays(BitConverter.ToInt32(m, p)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(m, p + 4) / 0.3))
            Case &HE7, &HEF
                Dim max = BitConverter.ToUInt16(m, pos + 1)
                pos += 8
                If max <> &HFFFF Then
                    Dim len = BitConverter.ToUInt16(m, pos)
                    pos += 2
                    If len = &HFFFF Then Return DBNull.Value
                    pos += len
                    Return Encoding.Unicode.GetString(m, pos - len, len)
                End If
                ' nvarchar(max): total length, then chunks up to a zero-length one
                If BitConverter.ToUInt64(m, pos) = ULong.MaxValue Then pos += 8 : Return DBNull.Value
                pos += 8
                Dim text As New StringBuilder
                Do
                    Dim chunk = BitConverter.ToInt32(m, pos) : pos += 4
                    If chunk = 0 Then Exit Do
                    text.Append(Encoding.Unicode.GetString(m, pos, chunk)) : pos += chunk
                Loop
                Return text.ToString()
            Case Else
                Throw New SqlError(0, "Unsupported parameter type 0x" & type.ToString("X2"))
        End Select
    End Function

    ''' <summary>
    ''' Runs one batch. Inside an RPC each statement ends with DONEINPROC and the caller closes with
    ''' DONEPROC; a batch ends with a final DONE.
    ''' </summary>
    Sub Run(sql As String, pars As Dictionary(Of String, Object), inProc As Boolean)
        Dim token As Byte = If(inProc, CByte(&HFF), CByte(&HFD))
        Dim more = If(inProc, DoneMore, 0)
        Try
            Dim affected = Execute(Regex.Replace(sql, "\bN'", "'"), If(pars, New Dictionary(Of String, Object)), token)
            Done(token, more Or If(affected >= 0, DoneCount, 0), Math.Max(affected, 0))
        Catch ex As Exception
            If inProc Then Throw
            Report(ex)
            Done(token, DoneError, 0)
        End Try
    End Sub

    Private Function Execute(sql As String, pars As Dictionary(Of String, Object), token As Byte) As Integer
        Const I = RegexOptions.IgnoreCase Or RegexOptions.Singleline
        ' USE is recognised only as a batch on its own; SQL Server also accepts it followed by
        ' other statements, which here reach SQLite unchanged and fail there.
        Dim m = Regex.Match(sql, "^\s*use\s+\[?(\w+)\]?\s*;?\s*$", I)
        If m.Success Then
            If cat.FileOf(m.Groups(1).Value) Is Nothing Then Throw New SqlError(911, "Database '" & m.Groups(1).Value & "' does not exist.")
            Use(m.Groups(1).Value)
            Return -1
        End If
        m = Regex.Match(sql, "^\s*create\s+proc(?:edure)?\s+\[?(\w+)\]?\s+as\s+(.*)$", I)
        If m.Success Then
            NonQuery(Conn, "create table if not exists __procs (name text primary key collate nocase, body text)")
            Dim cmd = Conn.CreateCommand()
            cmd.CommandText = "insert into __procs (name, body) values (@name, @body)"
            cmd.Parameters.AddWithValue("@name", m.Groups(1).Value)
            cmd.Parameters.AddWithValue("@body", m.Groups(2).Value)
            cmd.ExecuteNonQuery()
            Return -1
        End If
        m = Regex.Match(sql, "^\s*dbcc\s+checkident\s*\(\s*'?(\w+)'?\s*,\s*reseed\s*,\s*(\d+)\s*\)\s*$", I)
        If m.Success Then
            Dim cmd = Conn.CreateCommand()
            cmd.Parameters.AddWithValue("@name", m.Groups(1).Value)
            cmd.Parameters.AddWithValue("@seq", CLng(m.Groups(2).Value))
            cmd.CommandText = "update sqlite_sequence set seq=@seq where name=@name"
            If cmd.ExecuteNonQuery() = 0 Then
                cmd.CommandText = "insert into sqlite_sequence (name, seq) values (@name, @seq)"
                cmd.ExecuteNonQuery()
            End If
            Return -1
        End If
        ' The pattern has no end anchor, so any WITH options after the disk name are ignored,
        ' unlike SQL Server, which applies them.
        m = Regex.Match(sql, "^\s*(backup|restore)\s+database\s+\[?(\w+)\]?\s+(?:to|from)\s+disk\s*=\s*(@\w+|'[^']*')", I)
        If m.Success Then
            Dim file = m.Groups(3).Value
            file = If(file.StartsWith("@"), CStr(pars(file)), file.Trim("'"c)).Replace("\"c, "/"c)
            If cat.FileOf(m.Groups(2).Value) Is Nothing Then Throw New SqlError(911, "Database '" & m.Groups(2).Value & "' does not exist.")
            If m.Groups(1).Value.ToLowerInvariant() = "backup" Then
                ' An existing backup file is replaced; SQL Server by default (NOINIT) appends a
                ' new backup set to the media instead.
                If IO.File.Exists(file) Then IO.File.Delete(file)
                Using source = cat.Open(m.Groups(2).Value), target As New SqliteConnection("Data Source=" & file & ";Pooling=False")
                    source.BackupDatabase(target)
                End Using
            Else
                If Not IO.File.Exists(file) Then Throw New SqlError(3201, "Cannot open backup device '" & file & "'.")
                Using source As New SqliteConnection("Data Source=" & file & ";Mode=ReadOnly;Pooling=False"), target = cat.Open(m.Groups(2).Value)
                    source.Open()
                    NonQuery(source, "select count(*) from sqlite_master")
                    source.BackupDatabase(target)
                End Using
            End If
            Return -1
        End If

        Using cmd = Conn.CreateCommand()
            ' Seed and increment are dropped: SQLite's autoincrement starts at 1 and steps by 1,
            ' whereas SQL Server's IDENTITY(seed, increment) starts at the seed and steps by the
            ' increment.
            cmd.CommandText = Regex.Replace(sql, "\bint\s+identity\s*\(\s*\d+\s*,\s*\d+\s*\)", "integer primary key autoincrement", RegexOptions.IgnoreCase)
            For Each p In pars
                cmd.Parameters.AddWithValue(p.Key, If(TypeOf p.Value Is Date, CDate(p.Value).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture), p.Value))
            Next
            Using rd = cmd.ExecuteReader()
                Do
                    If rd.FieldCount > 0 Then Rows(rd, token)
                Loop While rd.NextResult()
                Return rd.RecordsAffected
            End Using
        End Using
    End Function

    ''' <summary>
    ''' One result set: columns typed from their declared SQLite type (int, datetime, float, else
    ''' nvarchar), then every row, then a DONE with the row count.
    ''' </summary>
    Private Sub Rows(rd As SqliteDataReader, token As Byte)
        Dim kinds(rd.FieldCount - 1) As Char
        For c = 0 To rd.FieldCount - 1
            Dim decl = rd.GetDataTypeName(c).ToUpperInvariant()
            kinds(c) = If(decl.Contains("INT"), "i"c, If(decl.Contains("DATE") OrElse decl.Contains("TIME"), "d"c,
                       If(decl.Contains("REAL") OrElse decl.Contains("FLOA") OrElse decl.Contains("DOUB"), "f"c, "s"c)))
        Next
        Dim body As New MemoryStream
        Dim rw As New BinaryWriter(body, Encoding.Unicode)
        Dim count = 0
        While rd.Read()
            rw.Write(CByte(&HD1))
            For c = 0 To rd.FieldCount - 1
                Dim v = rd.GetValue(c)
                If v Is DBNull.Value Then
                    If kinds(c) = "s"c Then rw.Write(UShort.MaxValue) Else rw.Write(CByte(0))
                    Continue For
                End If
                Select Case kinds(c)
                    Case "i"c : rw.Write(CByte(4)) : rw.Write(Convert.ToInt32(v, CultureInfo.InvariantCulture))
                    Case "f"c : rw.Write(CByte(8)) : rw.Write(Convert.ToDouble(v, CultureInfo.InvariantCulture))
                    Case "d"c
                        Dim d = Date.Parse(CStr(v), CultureInfo.InvariantCulture)
                        Dim ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                        rw.Write(CByte(8)) : rw.Write((d.Date - #1/1/1900#).Days + CInt(ticks \ 25920000)) : rw.Write(CUInt(ticks Mod 25920000))
                    Case Else
                        Dim s = Convert.ToString(v, CultureInfo.InvariantCulture)
                        rw.Write(CUShort(s.Length * 2)) : rw.Write(s.ToCharArray())
                End Select
            Next
            count += 1
        End While
        w.Write(CByte(&H81)) : w.Write(CUShort(rd.FieldCount))
        For c = 0 To rd.FieldCount - 1
            w.Write(0) : w.Write(CUShort(1))
            Select Case kinds(c)
                Case "i"c : w.Write(New Byte() {&H26, 4})
                Case "f"c : w.Write(New Byte() {&H6D, 8})
                Case "d"c : w.Write(New Byte() {&H6F, 8})
                Case Else : w.Write(New Byte() {&HE7, &H40, &H1F, 4, 8, &HD0, 0, 0})
            End Select
            BVarChar(rd.GetName(c))
        Next
        rw.Flush()
        body.WriteTo(out)
        Done(token, DoneMore Or DoneCount, count)
    End Sub

    Shared Sub NonQuery(c As SqliteConnection, sql As String)
        Using cmd = c.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub Report(ex As Exception)
        Dim e = TryCast(ex, SqlError)
        ' Any error that is not a SqlError, such as one from SQLite, goes out as number 50000 with
        ' SQLite's message, not the number SQL Server would give.
        Fail(If(e Is Nothing, 50000, e.Number), ex.Message)
    End Sub

    Private Sub Fail(number As Integer, message As String, Optional severity As Byte = 16)
        LastError = message
        w.Write(CByte(&HAA)) : w.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 21 + 1 + 4))
        w.Write(number) : w.Write(CByte(1)) : w.Write(severity)
        w.Write(CUShort(message.Length)) : w.Write(message.ToCharArray())
        ' The line number is always sent as 1 and the procedure name empty, where SQL Server
        ' reports the procedure and the line within the batch.
        BVarChar("SQLEXPRESS") : BVarChar("") : w.Write(1)
    End Sub

    Private Sub Done(token As Byte, status As Integer, count As Long)
        w.Write(token) : w.Write(CUShort(status)) : w.Write(CUShort(0)) : w.Write(count)
    End Sub

    Private Sub EnvChange(type As Byte, value As String, old As String)
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + 2 * (value.Length + old.Length)))
        w.Write(type) : BVarChar(value) : BVarChar(old)
    End Sub

    Private Sub BVarChar(s As String)
        w.Write(CByte(s.Length)) : w.Write(s.ToCharArray())
    End Sub
End Class

''' <summary>
''' An error with the number SQL Server gives it.
''' </summary>
Class SqlError
    Inherits Exception
    Public ReadOnly Number As Integer

    Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class
