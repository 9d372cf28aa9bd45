' Stand-in for SQL Server Express, instance SQLEXPRESS, on a machine that has none. It answers the
' SQL Server Browser on UDP 127.0.0.1:1434 and speaks the part of TDS 7.4 that SqlClient uses,
' handing the SQL to SQLite: one SQLite file per database, the list of attached databases kept in
' master.sqlite in the data folder. It is not SQL Server.
'   SqlExpress DATAFOLDER                 serve
'   SqlExpress make SCRIPT.sql FILE.mdf   make a database file from a T-SQL script (batches split by GO)
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program
    Function Main(args As String()) As Integer
        If args.Length = 3 AndAlso args(0) = "make" Then Return Make(args(1), args(2))
        Dim cat As New Catalog(Path.GetFullPath(If(args.Length > 0, args(0), "data")))
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        Dim udp As New UdpClient(New IPEndPoint(IPAddress.Loopback, 1434))
        Dim browser As New Thread(Sub() Browse(udp, port)) With {.IsBackground = True}
        browser.Start()
        Console.WriteLine("SQLEXPRESS stand-in listening on 127.0.0.1:" & port)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Call New Session(client.GetStream(), cat).Run()) With {.IsBackground = True}
            worker.Start()
        Loop
    End Function

    ''' <summary>
    ''' SQL Server Browser: a request for instance SQLEXPRESS (0x04) or for all instances (0x03) gets
    ''' 0x05, the length and the instance's description with its TCP port.
    ''' </summary>
    Sub Browse(udp As UdpClient, port As Integer)
        Do
            Dim from As New IPEndPoint(IPAddress.Any, 0)
            Dim req = udp.Receive(from)
            If req.Length = 0 Then Continue Do
            If req(0) = 4 AndAlso Encoding.ASCII.GetString(req, 1, req.Length - 1).TrimEnd(ChrW(0)).ToUpperInvariant() <> "SQLEXPRESS" Then Continue Do
            If req(0) <> 3 AndAlso req(0) <> 4 Then Continue Do
            Dim text = Encoding.ASCII.GetBytes("ServerName;" & Environment.MachineName & ";InstanceName;SQLEXPRESS;IsClustered;No;Version;15.0.2000.5;tcp;" & port & ";;")
            Dim answer(text.Length + 2) As Byte
            answer(0) = 5
            answer(1) = CByte(text.Length And 255)
            answer(2) = CByte(text.Length >> 8)
            text.CopyTo(answer, 3)
            udp.Send(answer, answer.Length, from)
        Loop
    End Sub

    Function Make(script As String, file As String) As Integer
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Dim s As New Session(Nothing, Nothing)
        s.Conn = New SqliteConnection("Data Source=" & file & ";Pooling=False")
        s.Conn.Open()
        For Each batch In Regex.Split(IO.File.ReadAllText(script), "^\s*go\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            If batch.Trim() = "" Then Continue For
            s.Run(batch, Nothing, False)
            If s.LastError IsNot Nothing Then
                Console.Error.WriteLine(s.LastError)
                Return 1
            End If
        Next
        s.Conn.Close()
        Return 0
    End Function
End Module

''' <summary>
''' The databases this instance has attached: master.sqlite maps each name to its file.
''' </summary>
Class Catalog
    Private ReadOnly master As String

    Sub New(folder As String)
        Directory.CreateDirectory(folder)
        master = Path.Combine(folder, "master.sqlite")
        Using c = Open("master")
            Session.NonQuery(c, "create table if not exists sysdatabases (name text primary key collate nocase, filename text)")
        End Using
    End Sub

    Function FileOf(name As String) As String
        If String.Equals(name, "master", StringComparison.OrdinalIgnoreCase) Then Return master
        Using c As New SqliteConnection("Data Source=" & master & ";Pooling=False")
            c.Open()
            Dim cmd = c.CreateCommand()
            cmd.CommandText = "select filename from sysdatabases where name=@name"
            cmd.Parameters.AddWithValue("@name", name)
            Return TryCast(cmd.ExecuteScalar(), String)
        End Using
    End Function

    Function Open(name As String) As SqliteConnection
        Dim c As New SqliteConnection("Data Source=" & FileOf(name) & ";Pooling=False")
        c.Open()
        Return c
    End Function

    Sub Attach(name As String, file As String)
        Using probe As New SqliteConnection("Data Source=" & file & ";Mode=ReadWrite;Pooling=False")
            probe.Open()
            Session.NonQuery(probe, "select count(*) from sqlite_master")
        End Using
        Using c = Open("master")
            Dim cmd = c.CreateCommand()
            cmd.CommandText = "insert or replace into sysdatabases (name, filename) values (@name, @file)"
            cmd.Parameters.AddWithValue("@name", name)
            cmd.Parameters.AddWithValue("@file", file)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class
