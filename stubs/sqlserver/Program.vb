' Stands in for SQL Server, which can't be had here: listens on 127.0.0.1 and speaks the part of TDS that
' System.Data.SqlClient uses, and hands the SQL to SQLite. One SQLite file for each database (catalog),
' made in the data folder from that catalog's schema script (the script's file name names the catalog).
'
' usage: sqlserver PORT DATAFOLDER SCHEMA.sql [SCHEMA.sql ...]
Module Program

    Function Main(args As String()) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: sqlserver PORT DATAFOLDER SCHEMA.sql [SCHEMA.sql ...]")
            Return 2
        End If
        Dim catalogs As New Catalogs(args(1), args.Skip(2))
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & args(0))
        Do
            Dim session As New TdsSession(listener.AcceptTcpClient(), catalogs)
            Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Function

End Module

' Stands in for SQL Server's databases: opens a catalog's SQLite file, made from its schema script on first use.
Public Class Catalogs

    Private ReadOnly _folder As String
    Private ReadOnly _scripts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(folder As String, scripts As IEnumerable(Of String))
        _folder = Path.GetFullPath(folder)
        Directory.CreateDirectory(_folder)
        For Each script In scripts
            _scripts(Path.GetFileNameWithoutExtension(script)) = Path.GetFullPath(script)
        Next
    End Sub

    ' Returns Nothing for a catalog that has no schema script.
    Public Function Open(catalog As String) As SqliteConnection
        If Not _scripts.ContainsKey(catalog) Then Return Nothing
        Dim file = Path.Combine(_folder, catalog & ".db")
        SyncLock _scripts
            Dim isNew = Not System.IO.File.Exists(file)
            Dim connection As New SqliteConnection("Data Source=" & file & ";Default Timeout=30;Pooling=False")
            connection.Open()
            If isNew Then
                ' SQL Server refuses a string longer than its column's declared length; a CHECK has SQLite refuse it too.
                Dim schema = Regex.Replace(SqlText.Rewrite(System.IO.File.ReadAllText(_scripts(catalog))), "\[(\w+)\]\s+N?(?:VAR)?CHAR\s*\(\s*(\d+)\s*\)[^,\r\n]*", "$& CHECK (length([$1]) <= $2)", RegexOptions.IgnoreCase)
                For Each statement In SqlText.Split(schema)
                    Using command = connection.CreateCommand()
                        command.CommandText = statement
                        command.ExecuteNonQuery()
                    End Using
                Next
            End If
            Return connection
        End SyncLock
    End Function

End Class

' The few rewrites that T-SQL needs before SQLite runs it.
Public Module SqlText

    ' SQLite has no dbo schema.
    Public Function Rewrite(sql As String) As String
        Return Regex.Replace(sql, "(\[dbo\]|\bdbo)\.", "", RegexOptions.IgnoreCase)
    End Function

    ' Splits a batch into its statements at the semicolons outside strings, brackets and comments.
    Public Function Split(sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim start = 0
        Dim i = 0
        Do While i < sql.Length
            Select Case sql(i)
                Case "'"c, """"c, "["c
                    Dim closing = If(sql(i) = "["c, "]"c, sql(i))
                    i = sql.IndexOf(closing, i + 1)
                    If i < 0 Then i = sql.Length
                Case "-"c
                    If i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                        i = sql.IndexOf(vbLf, i)
                        If i < 0 Then i = sql.Length
                    End If
                Case ";"c
                    statements.Add(sql.Substring(start, i - start))
                    start = i + 1
            End Select
            i += 1
        Loop
        If start < sql.Length Then statements.Add(sql.Substring(start))
        statements.RemoveAll(Function(s) Regex.Replace(s, "--[^\n]*", "").Trim() = "")
        Return statements
    End Function

End Module
