' Stand-in for Microsoft SQL Server, for running and testing Pedidos on a machine without one.
' It listens on loopback TCP and speaks the part of the TDS protocol (7.4) that
' System.Data.SqlClient uses for the Pedidos TableAdapters: PRELOGIN without encryption,
' LOGIN7 for any user, SQL batches and sp_executesql RPC requests. The SQL itself runs in SQLite
' (Microsoft.Data.Sqlite): each database is a file named after its Initial Catalog, attached as
' schema dbo, and a new one is built from the T-SQL schema script the stand-in is given.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Public Class Server
    Private ReadOnly listener As TcpListener
    Private ReadOnly folder As String
    Private ReadOnly scriptPath As String

    Public Sub New(port As Integer, folder As String, scriptPath As String)
        Me.listener = New TcpListener(IPAddress.Loopback, port)
        Me.folder = folder
        Me.scriptPath = scriptPath
    End Sub

    Public Sub Start()
        Directory.CreateDirectory(folder)
        listener.Start()
        Dim accepting As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        accepting.Start()
    End Sub

    ' Stops taking connections; open ones end as their clients close them.
    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub AcceptLoop()
        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As SocketException
                Return
            Catch ex As ObjectDisposedException
                Return
            End Try
            Dim worker As New Thread(AddressOf New Session(Me, client).Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Sub

    ' Opens the database named by a login's Initial Catalog; a new one gets the schema script.
    Friend Function OpenDatabase(name As String) As SqliteConnection
        Dim file = Path.Combine(folder, name & ".db")
        Dim db As New SqliteConnection("Data Source=:memory:;Pooling=False")
        db.Open()
        ' The collation that Session announces: text compares without case and trailing spaces.
        db.CreateCollation("SQL_Latin1_General_CP1_CI_AS", Function(x, y) String.Compare(x.TrimEnd(" "c), y.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase))
        SyncLock Me
            Dim isNew = Not IO.File.Exists(file)
            Using attach = db.CreateCommand()
                attach.CommandText = "ATTACH DATABASE @file AS dbo"
                attach.Parameters.AddWithValue("@file", file)
                attach.ExecuteNonQuery()
            End Using
            If isNew AndAlso scriptPath IsNot Nothing Then RunScript(db, IO.File.ReadAllText(scriptPath))
        End SyncLock
        Return db
    End Function

    ' Runs a T-SQL script batch by batch, translating only what SQLite lacks: GO, IDENTITY (the
    ' table's key, which never hands out a number twice), and the collation and length limit of
    ' char(n) and varchar(n) columns.
    Private Shared Sub RunScript(db As SqliteConnection, script As String)
        For Each batch In Regex.Split(script, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            If batch.Trim() = "" Then Continue For
            Using cmd = db.CreateCommand()
                cmd.CommandText = Regex.Replace(batch, "\w+\s*(\([\d\s,]*\))?\s+IDENTITY\s*(\([\d\s,]*\))?", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
                If cmd.CommandText <> batch Then cmd.CommandText = Regex.Replace(cmd.CommandText, ",\s*CONSTRAINT\s+\[\w+\]\s+PRIMARY KEY\s*\([^)]*\)", "", RegexOptions.IgnoreCase)
                cmd.CommandText = Regex.Replace(cmd.CommandText, "(\[\w+\])\s+n?(var)?char\s*\((\d+)\)", "$0 COLLATE SQL_Latin1_General_CP1_CI_AS CHECK (length($1) <= $3)", RegexOptions.IgnoreCase)
                cmd.ExecuteNonQuery()
            End Using
        Next
    End Sub
End Class
