''' <summary>
''' The data set of the two lists of 連続印刷 (発行一覧表 → R_IssueList, 患者一覧表 → R_PatientList),
''' filled row by row with positional Rows.Add from Q_連続印刷（発行一覧表） and Q_連続印刷（患者一覧表）.
''' Columns are in the order of those Rows.Add calls.
''' </summary>
Public Class DataSet_連続印刷
    Inherits DataSet

    ''' <summary>
    ''' 保険者県番号 and 保険者番号 are the sort keys of the 保険種別順 (0 for フリガナ順); 保険者県番号 is the
    ''' 3rd-4th digits of the insurer number padded to 8.
    ''' </summary>
    Public ReadOnly tbl発行一覧表 As DataSet_Print.PrintTable = AddTable(New DataSet_Print.PrintTable("tbl発行一覧表",
        "患者ID,患者名,ﾌﾘｶﾞﾅ,施術種別,法定FLG,保険者県番号,保険種別ｺｰﾄﾞ,保険種別名,保険者番号,続柄,まる福,施術日数"))
    Public ReadOnly tbl患者一覧表 As DataSet_Print.PrintTable = AddTable(New DataSet_Print.PrintTable("tbl患者一覧表",
        "患者ID,患者名,ﾌﾘｶﾞﾅ,施術種別,生年月日（年号名）,生年月日（年）,生年月日（月）,生年月日（日）,法定FLG,保険種別ｺｰﾄﾞ,保険種別名,保険者番号,保険者名," &
        "被保険者証記号,被保険者証番号,発病年月日（年号）,発病年月日（年）,発病年月日（月）,発病年月日（日）,初療年月日（年号）,初療年月日（年）,初療年月日（月）,初療年月日（日）"))

    Private Function AddTable(Of T As DataTable)(table As T) As T
        Tables.Add(table)
        Return table
    End Function

End Class
