' Stand-in for System.Data.OleDb.OleDbParameter, OleDbParameterCollection and OleDbType
' (System.Data.dll; Mono does not implement OleDb). The parameters bind by position, whatever
' their names, as OleDb does; see OleDbCommand.
Namespace Global.System.Data.OleDb

    ''' <summary>The members the code names, with OleDb's values.</summary>
    Public Enum OleDbType
        [Integer] = 3
        [Double] = 5
        VarChar = 200
    End Enum

    Public Class OleDbParameter
        Implements IDbDataParameter

        ''' <summary>Nothing when the parameter came from AddWithValue or CreateParameter.</summary>
        Friend Type As OleDbType?

        Public Property ParameterName As String = "" Implements IDataParameter.ParameterName
        Public Property Value As Object Implements IDataParameter.Value
        Public Property DbType As DbType Implements IDataParameter.DbType
        Public Property Direction As ParameterDirection = ParameterDirection.Input Implements IDataParameter.Direction
        ''' <summary>
        ''' Read-only and always False here; OleDb's OleDbParameter lets IsNullable be set.
        ''' </summary>
        Public ReadOnly Property IsNullable As Boolean Implements IDataParameter.IsNullable
        Public Property SourceColumn As String = "" Implements IDataParameter.SourceColumn
        Public Property SourceVersion As DataRowVersion = DataRowVersion.Current Implements IDataParameter.SourceVersion
        Public Property Precision As Byte Implements IDbDataParameter.Precision
        Public Property Scale As Byte Implements IDbDataParameter.Scale
        Public Property Size As Integer Implements IDbDataParameter.Size

    End Class

    Public Class OleDbParameterCollection

        Friend ReadOnly List As New List(Of OleDbParameter)

        ''' <summary>
        ''' DbType is left unset here; OleDb sets it from the OleDbType.
        ''' </summary>
        Public Function Add(parameterName As String, oleDbType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter With {.ParameterName = parameterName, .Type = oleDbType})
        End Function

        ''' <summary>
        ''' Neither this Add nor Add(Object) checks its argument: Nothing, or a parameter already
        ''' held by a collection, is simply listed, where OleDb throws.
        ''' </summary>
        Public Function Add(value As OleDbParameter) As OleDbParameter
            List.Add(value)
            Return value
        End Function

        Public Function Add(value As Object) As Integer
            List.Add(DirectCast(value, OleDbParameter))
            Return List.Count - 1
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Return Add(New OleDbParameter With {.ParameterName = parameterName, .Value = value})
        End Function

        Public Sub Clear()
            List.Clear()
        End Sub

        ''' <summary>The first parameter of that name (several may share one).</summary>
        Default Public ReadOnly Property Item(parameterName As String) As OleDbParameter
            Get
                Dim p = List.Find(Function(x) String.Equals(x.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
                If p Is Nothing Then Throw New IndexOutOfRangeException("An OleDbParameter with ParameterName '" & parameterName & "' is not contained by this OleDbParameterCollection.")
                Return p
            End Get
        End Property

    End Class

End Namespace
