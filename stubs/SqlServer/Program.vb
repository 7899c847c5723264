' Stands in for SQL Server: a TDS server on 127.0.0.1:1433 keeping each database in a SQLite file.
' Usage: SqlServer <dataFolder> NAME=schema.sql ... user:password ... seed.sql ...
' Seed files run after start-up in the first database; a `USE name` line switches database.
Module Program
    Public Logins As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Sub Main(args As String())
        Globalization.CultureInfo.DefaultThreadCurrentCulture = Globalization.CultureInfo.InvariantCulture
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Session.DataDir = Directory.CreateDirectory(args(0)).FullName
        Dim schemas As New Dictionary(Of String, String), seeds As New List(Of String)
        For Each a In args.Skip(1)
            If a.Contains("="c) Then
                Dim name = a.Substring(0, a.IndexOf("="c))
                Session.Databases.Add(name)
                schemas(name) = a.Substring(name.Length + 1)
            ElseIf a.EndsWith(".sql", StringComparison.OrdinalIgnoreCase) Then
                seeds.Add(a)
            ElseIf a.Contains(":"c) Then
                Logins(a.Substring(0, a.IndexOf(":"c))) = a.Substring(a.IndexOf(":"c) + 1)
            End If
        Next
        Try
            For Each db In Session.Databases.Where(Function(d) Not File.Exists(Session.FileOf(d)))
                Try
                    RunScript(db, schemas(db), False)
                Catch
                    File.Delete(Session.FileOf(db))
                    Throw
                End Try
            Next
            ' Only the loopback address and port 1433 are served, and the port cannot be changed
            ' as it can be in SQL Server.
            Dim listener As New TcpListener(IPAddress.Loopback, 1433)
            listener.Start()
            For Each s In seeds
                RunScript(Session.Databases(0), s, True)
            Next
            Console.WriteLine("listening on 127.0.0.1:1433")
            For spid = 51 To Integer.MaxValue
                Dim c As New TdsConnection(listener.AcceptTcpClient(), spid And &H7FFF)
                Call New Threading.Thread(AddressOf c.Serve) With {.IsBackground = True}.Start()
            Next
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Environment.Exit(1)
        End Try
    End Sub

    ''' <summary>Runs a T-SQL file, batch by batch (batches end at GO lines).</summary>
    Private Sub RunScript(db As String, script As String, attach As Boolean)
        Using s As New Session(db, attach)
            For Each batch In Regex.Split(File.ReadAllText(script), "^[ \t]*GO[ \t]*\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                Try
                    s.RunBatch(batch, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), New List(Of Result))
                Catch ex As Exception
                    Throw New Exception($"{script}: {ex.Message}")
                End Try
            Next
        End Using
    End Sub
End Module
