' Stand-in for System.Data.OleDb.OleDbDataReader (System.Data.dll; Mono does not implement OleDb).
' The rows are read in full when the command runs, so other commands may update the same
' connection while the code walks them. NULL reads as DBNull.Value; a column declared Date/Time
' (DATETEXT in setup/Data.sql, or any type naming DATE or TIME) reads as DateTime; numbers and
' text come as SQLite holds them ('0001' stays text).

Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly names As New List(Of String)
        Friend ReadOnly Rows As New List(Of Object())
        Private row As Integer = -1
        Private closed As Boolean

        Friend Sub New(r As Mono.Data.Sqlite.SqliteDataReader)
            For i = 0 To r.FieldCount - 1
                names.Add(r.GetName(i))
            Next
            While r.Read()
                Dim values(r.FieldCount - 1) As Object
                For i = 0 To r.FieldCount - 1
                    values(i) = Value(r, i)
                Next
                Rows.Add(values)
            End While
        End Sub

        Private Shared Function Value(r As Mono.Data.Sqlite.SqliteDataReader, i As Integer) As Object
            If r.IsDBNull(i) Then Return DBNull.Value
            Dim declared = If(r.GetDataTypeName(i), "").ToUpperInvariant()
            If declared.Contains("DATE") OrElse declared.Contains("TIME") Then
                Dim text = r.GetString(i)
                Dim d As DateTime
                If DateTime.TryParse(text, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, d) OrElse
                   DateTime.TryParse(text, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
                Return text
            End If
            Return r.GetValue(i)
        End Function

        ''' <summary>
        ''' Read after Close returns False in this stub; the real OleDbDataReader throws
        ''' InvalidOperationException once the reader is closed.
        ''' </summary>
        Public Function Read() As Boolean
            If row < Rows.Count Then row += 1
            Return row < Rows.Count
        End Function

        Public ReadOnly Property HasRows As Boolean
            Get
                Return Rows.Count > 0
            End Get
        End Property

        Public ReadOnly Property FieldCount As Integer
            Get
                Return names.Count
            End Get
        End Property

        Public Function GetName(i As Integer) As String
            Return names(i)
        End Function

        Public Function GetOrdinal(name As String) As Integer
            Dim i = names.IndexOf(name)
            If i < 0 Then i = names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New IndexOutOfRangeException(name)
            Return i
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return Item(GetOrdinal(name))
            End Get
        End Property

        Default Public ReadOnly Property Item(i As Integer) As Object
            Get
                If row < 0 OrElse row >= Rows.Count Then Throw New InvalidOperationException("No data exists for the row/column.")
                Return Rows(row)(i)
            End Get
        End Property

        Public Sub Close()
            row = Rows.Count
            closed = True
        End Sub

        Public ReadOnly Property IsClosed As Boolean
            Get
                Return closed
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

    End Class

End Namespace
