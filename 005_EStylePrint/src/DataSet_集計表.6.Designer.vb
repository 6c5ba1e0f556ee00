Option Strict Off
Option Explicit On

Partial Public Class DataSet_集計表
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl集計表_総計DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl集計表_総計Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl集計表_総計Row(ByVal 件数 As Short, ByVal ﾏｯｻｰｼﾞ回数 As Short, ByVal ﾏｯｻｰｼﾞ金額 As Decimal, ByVal 変形徒手回数 As Short, ByVal 変形徒手金額 As Decimal, ByVal 温罨回数 As Short, ByVal 温罨金額 As Decimal, ByVal 温電回数 As Short, ByVal 温電金額 As Decimal, ByVal 鍼初回数 As Short, ByVal 鍼初金額 As Decimal, ByVal 鍼回数 As Short, ByVal 鍼金額 As Decimal, ByVal 灸初回数 As Short, ByVal 灸初金額 As Decimal, ByVal 灸回数 As Short, ByVal 灸金額 As Decimal, ByVal 鍼灸初回数 As Short, ByVal 鍼灸初金額 As Decimal, ByVal 鍼灸回数 As Short, ByVal 鍼灸金額 As Decimal, ByVal 電療回数 As Short, ByVal 電療金額 As Decimal, ByVal 労災_ﾏｯｻｰｼﾞ回数 As Short, ByVal 労災_ﾏｯｻｰｼﾞ金額 As Decimal, ByVal 労災_変形徒手単価 As Short, ByVal 労災_変形徒手金額 As Decimal, ByVal 労災_温罨回数 As Short, ByVal 労災_温罨金額 As Decimal, ByVal 労災_温電回数 As Short, ByVal 労災_温電金額 As Decimal, ByVal 労災_鍼初回数 As Short, ByVal 労災_鍼初金額 As Decimal, ByVal 労災_鍼回数 As Short, ByVal 労災_鍼金額 As Decimal, ByVal 労災_灸初回数 As Short, ByVal 労災_灸初金額 As Decimal, ByVal 労災_灸回数 As Short, ByVal 労災_灸金額 As Decimal, ByVal 労災_鍼灸初回数 As Short, ByVal 労災_鍼灸初金額 As Decimal, ByVal 労災_鍼灸回数 As Short, ByVal 労災_鍼灸金額 As Decimal, ByVal 労災_電療回数 As Short, ByVal 労災_電療金額 As Decimal, ByVal 特別地域回数 As Short, ByVal 特別地域金額 As Decimal, ByVal 往療回数 As Short, ByVal 往療金額 As Decimal, ByVal 施術報告書交付回数 As Short, ByVal 施術報告書交付料 As Decimal) As tbl集計表_総計Row
            Dim rowtbl集計表_総計Row As tbl集計表_総計Row = CType(Me.NewRow,tbl集計表_総計Row)
            Dim columnValuesArray() As Object = New Object() {件数, ﾏｯｻｰｼﾞ回数, ﾏｯｻｰｼﾞ金額, 変形徒手回数, 変形徒手金額, 温罨回数, 温罨金額, 温電回数, 温電金額, 鍼初回数, 鍼初金額, 鍼回数, 鍼金額, 灸初回数, 灸初金額, 灸回数, 灸金額, 鍼灸初回数, 鍼灸初金額, 鍼灸回数, 鍼灸金額, 電療回数, 電療金額, 労災_ﾏｯｻｰｼﾞ回数, 労災_ﾏｯｻｰｼﾞ金額, 労災_変形徒手単価, 労災_変形徒手金額, 労災_温罨回数, 労災_温罨金額, 労災_温電回数, 労災_温電金額, 労災_鍼初回数, 労災_鍼初金額, 労災_鍼回数, 労災_鍼金額, 労災_灸初回数, 労災_灸初金額, 労災_灸回数, 労災_灸金額, 労災_鍼灸初回数, 労災_鍼灸初金額, 労災_鍼灸回数, 労災_鍼灸金額, 労災_電療回数, 労災_電療金額, 特別地域回数, 特別地域金額, 往療回数, 往療金額, 施術報告書交付回数, 施術報告書交付料}
            rowtbl集計表_総計Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl集計表_総計Row)
            Return rowtbl集計表_総計Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy件数(ByVal 件数 As Short) As tbl集計表_総計Row
            Return CType(Me.Rows.Find(New Object() {件数}),tbl集計表_総計Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl集計表_総計DataTable = CType(MyBase.Clone,tbl集計表_総計DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl集計表_総計DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column件数 = MyBase.Columns("件数")
            Me.columnﾏｯｻｰｼﾞ回数 = MyBase.Columns("ﾏｯｻｰｼﾞ回数")
            Me.columnﾏｯｻｰｼﾞ金額 = MyBase.Columns("ﾏｯｻｰｼﾞ金額")
            Me.column変形徒手回数 = MyBase.Columns("変形徒手回数")
            Me.column変形徒手金額 = MyBase.Columns("変形徒手金額")
            Me.column温罨回数 = MyBase.Columns("温罨回数")
            Me.column温罨金額 = MyBase.Columns("温罨金額")
            Me.column温電回数 = MyBase.Columns("温電回数")
            Me.column温電金額 = MyBase.Columns("温電金額")
            Me.column鍼初回数 = MyBase.Columns("鍼初回数")
            Me.column鍼初金額 = MyBase.Columns("鍼初金額")
            Me.column鍼回数 = MyBase.Columns("鍼回数")
            Me.column鍼金額 = MyBase.Columns("鍼金額")
            Me.column灸初回数 = MyBase.Columns("灸初回数")
            Me.column灸初金額 = MyBase.Columns("灸初金額")
            Me.column灸回数 = MyBase.Columns("灸回数")
            Me.column灸金額 = MyBase.Columns("灸金額")
            Me.column鍼灸初回数 = MyBase.Columns("鍼灸初回数")
            Me.column鍼灸初金額 = MyBase.Columns("鍼灸初金額")
            Me.column鍼灸回数 = MyBase.Columns("鍼灸回数")
            Me.column鍼灸金額 = MyBase.Columns("鍼灸金額")
            Me.column電療回数 = MyBase.Columns("電療回数")
            Me.column電療金額 = MyBase.Columns("電療金額")
            Me.column労災_ﾏｯｻｰｼﾞ回数 = MyBase.Columns("労災_ﾏｯｻｰｼﾞ回数")
            Me.column労災_ﾏｯｻｰｼﾞ金額 = MyBase.Columns("労災_ﾏｯｻｰｼﾞ金額")
            Me.column労災_変形徒手単価 = MyBase.Columns("労災_変形徒手単価")
            Me.column労災_変形徒手金額 = MyBase.Columns("労災_変形徒手金額")
            Me.column労災_温罨回数 = MyBase.Columns("労災_温罨回数")
            Me.column労災_温罨金額 = MyBase.Columns("労災_温罨金額")
            Me.column労災_温電回数 = MyBase.Columns("労災_温電回数")
            Me.column労災_温電金額 = MyBase.Columns("労災_温電金額")
            Me.column労災_鍼初回数 = MyBase.Columns("労災_鍼初回数")
            Me.column労災_鍼初金額 = MyBase.Columns("労災_鍼初金額")
            Me.column労災_鍼回数 = MyBase.Columns("労災_鍼回数")
            Me.column労災_鍼金額 = MyBase.Columns("労災_鍼金額")
            Me.column労災_灸初回数 = MyBase.Columns("労災_灸初回数")
            Me.column労災_灸初金額 = MyBase.Columns("労災_灸初金額")
            Me.column労災_灸回数 = MyBase.Columns("労災_灸回数")
            Me.column労災_灸金額 = MyBase.Columns("労災_灸金額")
            Me.column労災_鍼灸初回数 = MyBase.Columns("労災_鍼灸初回数")
            Me.column労災_鍼灸初金額 = MyBase.Columns("労災_鍼灸初金額")
            Me.column労災_鍼灸回数 = MyBase.Columns("労災_鍼灸回数")
            Me.column労災_鍼灸金額 = MyBase.Columns("労災_鍼灸金額")
            Me.column労災_電療回数 = MyBase.Columns("労災_電療回数")
            Me.column労災_電療金額 = MyBase.Columns("労災_電療金額")
            Me.column特別地域回数 = MyBase.Columns("特別地域回数")
            Me.column特別地域金額 = MyBase.Columns("特別地域金額")
            Me.column往療回数 = MyBase.Columns("往療回数")
            Me.column往療金額 = MyBase.Columns("往療金額")
            Me.column施術報告書交付回数 = MyBase.Columns("施術報告書交付回数")
            Me.column施術報告書交付料 = MyBase.Columns("施術報告書交付料")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column件数 = New Global.System.Data.DataColumn("件数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column件数)
            Me.columnﾏｯｻｰｼﾞ回数 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ回数)
            Me.columnﾏｯｻｰｼﾞ金額 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ金額)
            Me.column変形徒手回数 = New Global.System.Data.DataColumn("変形徒手回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手回数)
            Me.column変形徒手金額 = New Global.System.Data.DataColumn("変形徒手金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手金額)
            Me.column温罨回数 = New Global.System.Data.DataColumn("温罨回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温罨回数)
            Me.column温罨金額 = New Global.System.Data.DataColumn("温罨金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温罨金額)
            Me.column温電回数 = New Global.System.Data.DataColumn("温電回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温電回数)
            Me.column温電金額 = New Global.System.Data.DataColumn("温電金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温電金額)
            Me.column鍼初回数 = New Global.System.Data.DataColumn("鍼初回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼初回数)
            Me.column鍼初金額 = New Global.System.Data.DataColumn("鍼初金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼初金額)
            Me.column鍼回数 = New Global.System.Data.DataColumn("鍼回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼回数)
            Me.column鍼金額 = New Global.System.Data.DataColumn("鍼金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼金額)
            Me.column灸初回数 = New Global.System.Data.DataColumn("灸初回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column灸初回数)
            Me.column灸初金額 = New Global.System.Data.DataColumn("灸初金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column灸初金額)
            Me.column灸回数 = New Global.System.Data.DataColumn("灸回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column灸回数)
            Me.column灸金額 = New Global.System.Data.DataColumn("灸金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column灸金額)
            Me.column鍼灸初回数 = New Global.System.Data.DataColumn("鍼灸初回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸初回数)
            Me.column鍼灸初金額 = New Global.System.Data.DataColumn("鍼灸初金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸初金額)
            Me.column鍼灸回数 = New Global.System.Data.DataColumn("鍼灸回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸回数)
            Me.column鍼灸金額 = New Global.System.Data.DataColumn("鍼灸金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸金額)
            Me.column電療回数 = New Global.System.Data.DataColumn("電療回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電療回数)
            Me.column電療金額 = New Global.System.Data.DataColumn("電療金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電療金額)
            Me.column労災_ﾏｯｻｰｼﾞ回数 = New Global.System.Data.DataColumn("労災_ﾏｯｻｰｼﾞ回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_ﾏｯｻｰｼﾞ回数)
            Me.column労災_ﾏｯｻｰｼﾞ金額 = New Global.System.Data.DataColumn("労災_ﾏｯｻｰｼﾞ金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_ﾏｯｻｰｼﾞ金額)
            Me.column労災_変形徒手単価 = New Global.System.Data.DataColumn("労災_変形徒手単価", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_変形徒手単価)
            Me.column労災_変形徒手金額 = New Global.System.Data.DataColumn("労災_変形徒手金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_変形徒手金額)
            Me.column労災_温罨回数 = New Global.System.Data.DataColumn("労災_温罨回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_温罨回数)
            Me.column労災_温罨金額 = New Global.System.Data.DataColumn("労災_温罨金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_温罨金額)
            Me.column労災_温電回数 = New Global.System.Data.DataColumn("労災_温電回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_温電回数)
            Me.column労災_温電金額 = New Global.System.Data.DataColumn("労災_温電金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_温電金額)
            Me.column労災_鍼初回数 = New Global.System.Data.DataColumn("労災_鍼初回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼初回数)
            Me.column労災_鍼初金額 = New Global.System.Data.DataColumn("労災_鍼初金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼初金額)
            Me.column労災_鍼回数 = New Global.System.Data.DataColumn("労災_鍼回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼回数)
            Me.column労災_鍼金額 = New Global.System.Data.DataColumn("労災_鍼金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼金額)
            Me.column労災_灸初回数 = New Global.System.Data.DataColumn("労災_灸初回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_灸初回数)
            Me.column労災_灸初金額 = New Global.System.Data.DataColumn("労災_灸初金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_灸初金額)
            Me.column労災_灸回数 = New Global.System.Data.DataColumn("労災_灸回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_灸回数)
            Me.column労災_灸金額 = New Global.System.Data.DataColumn("労災_灸金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_灸金額)
            Me.column労災_鍼灸初回数 = New Global.System.Data.DataColumn("労災_鍼灸初回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼灸初回数)
            Me.column労災_鍼灸初金額 = New Global.System.Data.DataColumn("労災_鍼灸初金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼灸初金額)
            Me.column労災_鍼灸回数 = New Global.System.Data.DataColumn("労災_鍼灸回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼灸回数)
            Me.column労災_鍼灸金額 = New Global.System.Data.DataColumn("労災_鍼灸金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_鍼灸金額)
            Me.column労災_電療回数 = New Global.System.Data.DataColumn("労災_電療回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_電療回数)
            Me.column労災_電療金額 = New Global.System.Data.DataColumn("労災_電療金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column労災_電療金額)
            Me.column特別地域回数 = New Global.System.Data.DataColumn("特別地域回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域回数)
            Me.column特別地域金額 = New Global.System.Data.DataColumn("特別地域金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域金額)
            Me.column往療回数 = New Global.System.Data.DataColumn("往療回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療回数)
            Me.column往療金額 = New Global.System.Data.DataColumn("往療金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療金額)
            Me.column施術報告書交付回数 = New Global.System.Data.DataColumn("施術報告書交付回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術報告書交付回数)
            Me.column施術報告書交付料 = New Global.System.Data.DataColumn("施術報告書交付料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術報告書交付料)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column件数}, true))
            Me.column件数.AllowDBNull = false
            Me.column件数.Unique = true
            Me.column件数.DefaultValue = CType(CType(0,Short),Short)
            Me.columnﾏｯｻｰｼﾞ回数.DefaultValue = CType(CType(0,Short),Short)
            Me.columnﾏｯｻｰｼﾞ金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column変形徒手回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column変形徒手金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column温罨回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column温罨金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column温電回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column温電金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column鍼初回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column鍼初金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column鍼回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column鍼金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column灸初回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column灸初金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column灸回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column灸金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column鍼灸初回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column鍼灸初金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column鍼灸回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column鍼灸金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column電療回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column電療金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column労災_ﾏｯｻｰｼﾞ回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column労災_ﾏｯｻｰｼﾞ金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column労災_変形徒手単価.DefaultValue = CType(CType(0,Short),Short)
            Me.column労災_変形徒手金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column労災_温罨回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column労災_温罨金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column労災_温電回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column労災_温電金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column労災_鍼初回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column労災_鍼初金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column労災_鍼回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column労災_鍼金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column労災_灸初回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column労災_灸初金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column労災_灸回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column労災_灸金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column労災_鍼灸初回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column労災_鍼灸初金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column労災_鍼灸回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column労災_鍼灸金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column労災_電療回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column労災_電療金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column特別地域回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column特別地域金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column往療回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column往療金額.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.column施術報告書交付回数.DefaultValue = CType(CType(0,Short),Short)
            Me.column施術報告書交付料.DefaultValue = CType(CType(0,Decimal),Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl集計表_総計Row() As tbl集計表_総計Row
            Return CType(Me.NewRow,tbl集計表_総計Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl集計表_総計Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl集計表_総計Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl集計表_総計RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl集計表_総計RowChanged(Me, New tbl集計表_総計RowChangeEvent(CType(e.Row,tbl集計表_総計Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl集計表_総計RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl集計表_総計RowChanging(Me, New tbl集計表_総計RowChangeEvent(CType(e.Row,tbl集計表_総計Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl集計表_総計RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl集計表_総計RowDeleted(Me, New tbl集計表_総計RowChangeEvent(CType(e.Row,tbl集計表_総計Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl集計表_総計RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl集計表_総計RowDeleting(Me, New tbl集計表_総計RowChangeEvent(CType(e.Row,tbl集計表_総計Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl集計表_総計Row(ByVal row As tbl集計表_総計Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_集計表 = New DataSet_集計表()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl集計表_総計DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl集計表_後期総括表DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl集計表_後期総括表Row)
        
        Private column保険者番号 As Global.System.Data.DataColumn
        
        Private column保険者名 As Global.System.Data.DataColumn
        
        Private column市町村名 As Global.System.Data.DataColumn
        
        Private column負担割合 As Global.System.Data.DataColumn
        
        Private column件数 As Global.System.Data.DataColumn
        
        Private column日数 As Global.System.Data.DataColumn
        
        Private column費用額 As Global.System.Data.DataColumn
        
        Private column一部負担金 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl集計表_後期総括表"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_後期総括表RowChanging As tbl集計表_後期総括表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_後期総括表RowChanged As tbl集計表_後期総括表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_後期総括表RowDeleting As tbl集計表_後期総括表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_後期総括表RowDeleted As tbl集計表_後期総括表RowChangeEventHandler
        
    End Class
    
End Class
