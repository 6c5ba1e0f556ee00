' Stand-in for System.Data.OleDb.OleDbCommand (System.Data.dll; Mono does not implement OleDb).
' Runs the Jet statement on the connection's SQLite file after OleDbJetSql has translated it;
' markers bind by position, surplus parameters are ignored. The transaction is the connection's,
' so Transaction is only kept. ALTER TABLE ... ADD COLUMN leaves the rows already there Null, and
' DROP COLUMN runs with the views set aside (Jet does not check saved queries), as in Jet.
Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Implements IDisposable

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Property CommandText As String = ""
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Function CreateParameter() As OleDbParameter
            Return New OleDbParameter()
        End Function

        Private Function Prepare() As Mono.Data.Sqlite.SqliteCommand
            If Connection Is Nothing OrElse Connection.Sqlite Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
            Dim values As New List(Of Object)
            Dim c = Connection.Sqlite.CreateCommand()
            c.CommandText = OleDbJetSql.Translate(CommandText, Parameters.List, Connection, values)
            For i = 0 To values.Count - 1
                c.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("@p" & (i + 1), values(i)))
            Next
            Return c
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using c = Prepare()
                Dim add = Text.RegularExpressions.Regex.Match(CommandText, "^\s*ALTER\s+TABLE\s+(\[[^\]]+\]|\S+)\s+ADD\s+COLUMN\s+(\[[^\]]+\]|\S+)", Text.RegularExpressions.RegexOptions.IgnoreCase)
                If add.Success Then
                    ' Jet's ADD COLUMN ... DEFAULT leaves the rows already there Null (010 fills them after,
                    ' and its older months take Null as "not yet converted"); SQLite gives them the default.
                    c.ExecuteNonQuery()
                    Connection.Run("UPDATE " & add.Groups(1).Value & " SET " & add.Groups(2).Value & " = NULL")
                    Return 0
                End If
                If Not Text.RegularExpressions.Regex.IsMatch(CommandText, "^\s*ALTER\s+TABLE\s.*\sDROP\s+COLUMN\s", Text.RegularExpressions.RegexOptions.IgnoreCase) Then Return c.ExecuteNonQuery()
                ' Jet drops a column that saved queries read (they fail only when run). SQLite refuses
                ' while any view fails its check, which also rejects the nested joins of 010's
                ' Q_連続印刷（状態記入書）, so the views stand aside meanwhile (010's DROP COLUMN steps).
                Dim views As New List(Of String())
                Using v = Connection.Sqlite.CreateCommand()
                    v.CommandText = "SELECT name, sql FROM sqlite_master WHERE type='view' ORDER BY rowid"
                    Using r = v.ExecuteReader()
                        While r.Read() : views.Add({r.GetString(0), r.GetString(1)}) : End While
                    End Using
                End Using
                Connection.Run("SAVEPOINT dropcolumn")
                views.ForEach(Sub(x) Connection.Run("DROP VIEW [" & x(0) & "]"))
                Try
                    Return c.ExecuteNonQuery()
                Finally
                    views.ForEach(Sub(x) Connection.Run(x(1)))
                    Connection.Run("RELEASE dropcolumn")
                End Try
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Using c = Prepare()
                Using r = c.ExecuteReader()
                    Return New OleDbDataReader(r)
                End Using
            End Using
        End Function

        ''' <summary>The first column of the first row; Nothing when there is no row.</summary>
        Public Function ExecuteScalar() As Object
            Dim r = ExecuteReader()
            If r.Rows.Count = 0 OrElse r.FieldCount = 0 Then Return Nothing
            Return r.Rows(0)(0)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

End Namespace
