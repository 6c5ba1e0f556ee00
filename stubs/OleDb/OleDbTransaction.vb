' Stand-in for System.Data.OleDb.OleDbTransaction (System.Data.dll; Mono does not implement OleDb).
' A transaction on the SQLite connection (BEGIN / COMMIT / ROLLBACK). Finishing it a second time,
' or a command still pointing at a finished one, does no harm, as the code expects.
Namespace Global.System.Data.OleDb

    Public Class OleDbTransaction
        Implements IDisposable

        Private ReadOnly connection As OleDbConnection

        Friend Sub New(connection As OleDbConnection)
            Me.connection = connection
            connection.Run("BEGIN")
        End Sub

        Public Sub Commit()
            Finish("COMMIT")
        End Sub

        Public Sub Rollback()
            Finish("ROLLBACK")
        End Sub

        Private Sub Finish(sql As String)
            If connection.OpenTransaction IsNot Me Then Return
            connection.OpenTransaction = Nothing
            connection.Run(sql)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Rollback()
        End Sub

    End Class

End Namespace
