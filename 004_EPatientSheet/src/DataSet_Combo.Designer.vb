'''<summary>
'''コンボボックス用データセット（患者シートの年号・保険種別・鍼灸施術・まる福）
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DataSet_Combo
    Inherits Global.System.Data.DataSet

    Private tabletbl生年年号 As ComboDataTable

    Private tabletbl保険種別 As ComboDataTable

    Private tabletbl鍼灸施術 As ComboDataTable

    Private tabletblまる福 As ComboDataTable

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DataSet_Combo"
        Me.tabletbl生年年号 = New ComboDataTable("tbl生年年号", "年号ｺｰﾄﾞ", "年号名")
        Me.tabletbl保険種別 = New ComboDataTable("tbl保険種別", "保険種別ｺｰﾄﾞ", "保険種別名")
        Me.tabletbl鍼灸施術 = New ComboDataTable("tbl鍼灸施術", "鍼灸施術ｺｰﾄﾞ", "鍼灸施術名")
        Me.tabletblまる福 = New ComboDataTable("tblまる福", "種別ｺｰﾄﾞ", "種別名")
        MyBase.Tables.Add(Me.tabletbl生年年号)
        MyBase.Tables.Add(Me.tabletbl保険種別)
        MyBase.Tables.Add(Me.tabletbl鍼灸施術)
        MyBase.Tables.Add(Me.tabletblまる福)
    End Sub

    Public ReadOnly Property tbl生年年号() As ComboDataTable
        Get
            Return Me.tabletbl生年年号
        End Get
    End Property

    Public ReadOnly Property tbl保険種別() As ComboDataTable
        Get
            Return Me.tabletbl保険種別
        End Get
    End Property

    Public ReadOnly Property tbl鍼灸施術() As ComboDataTable
        Get
            Return Me.tabletbl鍼灸施術
        End Get
    End Property

    Public ReadOnly Property tblまる福() As ComboDataTable
        Get
            Return Me.tabletblまる福
        End Get
    End Property

    '''<summary>
    '''コード（数値）と名称（文字）の２列の表
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class ComboDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New(ByVal tableName As String, ByVal codeColumn As String, ByVal nameColumn As String)
            MyBase.New(tableName)
            Me.Columns.Add(New Global.System.Data.DataColumn(codeColumn, GetType(Integer)))
            Me.Columns.Add(New Global.System.Data.DataColumn(nameColumn, GetType(String)))
        End Sub
    End Class
End Class
