' Stand-in for System.Data.OleDb.OleDbConnection (System.Data.dll), which Mono does not implement
' ("OleDb is not implemented"). The Access file named by DATA SOURCE is a SQLite file here, opened
' through Mono.Data.Sqlite; PROVIDER, the database password and OLE DB Services are ignored.
' Only the members the code calls (design.md, Stand-ins 1; db-inventory.md §1).

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend Sqlite As Mono.Data.Sqlite.SqliteConnection
        ''' <summary>The transaction begun on this connection and not yet finished, if any.</summary>
        Friend OpenTransaction As OleDbTransaction

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String = ""

        ''' <summary>The file DATA SOURCE names, with backslashes made slashes and each part's case as on disk.</summary>
        Private Function DataSource() As String
            For Each part In ConnectionString.Split(";"c)
                Dim eq = part.IndexOf("="c)
                If eq > 0 AndAlso part.Substring(0, eq).Trim().Equals("DATA SOURCE", StringComparison.OrdinalIgnoreCase) Then
                    Return OnDisk(part.Substring(eq + 1).Trim().Replace("\", "/"))
                End If
            Next
            Return ""
        End Function

        ''' <summary>Windows file names ignore case; the native SQLite library does not.</summary>
        Private Shared Function OnDisk(path As String) As String
            Dim found As String = If(path.StartsWith("/"), "/", "")
            For Each name In path.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
                Dim exact = IO.Path.Combine(found, name)
                Dim match As String = Nothing
                If IO.Directory.Exists(found) OrElse found = "" Then
                    For Each entry In IO.Directory.GetFileSystemEntries(If(found = "", ".", found))
                        If IO.Path.GetFileName(entry) = name Then match = Nothing : Exit For
                        If IO.Path.GetFileName(entry).Equals(name, StringComparison.OrdinalIgnoreCase) Then match = IO.Path.GetFileName(entry)
                    Next
                End If
                found = IO.Path.Combine(found, If(match, name))
            Next
            Return found
        End Function

        Public Sub Open()
            Dim file = DataSource()
            If Not IO.File.Exists(file) Then Throw New IO.FileNotFoundException("Could not find file '" & file & "'.", file)
            Sqlite = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite Is Nothing Then Return
            If OpenTransaction IsNot Nothing Then OpenTransaction.Rollback()
            Sqlite.Close()
            Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Public Function BeginTransaction() As OleDbTransaction
            OpenTransaction = New OleDbTransaction(Me)
            Return OpenTransaction
        End Function

        ''' <summary>Runs one SQLite statement with no parameters.</summary>
        Friend Sub Run(sql As String)
            Using c = Sqlite.CreateCommand()
                c.CommandText = sql
                c.ExecuteNonQuery()
            End Using
        End Sub

    End Class

End Namespace
