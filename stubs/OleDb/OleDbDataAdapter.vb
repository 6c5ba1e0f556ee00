' Stand-in for System.Data.OleDb.OleDbDataAdapter (System.Data.dll; Mono does not implement OleDb):
' New(select text, connection), Fill(DataTable) and Dispose, the members the code calls.
Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
        Implements IDisposable

        Private ReadOnly command As OleDbCommand

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            command = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        ''' <summary>Adds the columns the table lacks and one DataRow per row read; returns the row count.</summary>
        Public Function Fill(dataTable As DataTable) As Integer
            Dim r = command.ExecuteReader()
            For i = 0 To r.FieldCount - 1
                If dataTable.Columns.Contains(r.GetName(i)) Then Continue For
                Dim column = i
                Dim first = r.Rows.Find(Function(v) Not IsDBNull(v(column)))
                dataTable.Columns.Add(r.GetName(i), If(first Is Nothing, GetType(String), first(i).GetType()))
            Next
            For Each values In r.Rows
                Dim dr = dataTable.NewRow()
                For i = 0 To r.FieldCount - 1
                    dr(r.GetName(i)) = values(i)
                Next
                dataTable.Rows.Add(dr)
            Next
            Return r.Rows.Count
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            command.Dispose()
        End Sub

    End Class

End Namespace
