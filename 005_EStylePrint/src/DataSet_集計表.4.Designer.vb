Partial Public Class DataSet_集計表
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl集計表DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl集計表Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl集計表Row(ByVal 月度 As Date, ByVal 集計月度 As Date, ByVal 患者ID As String, ByVal 患者名 As String, ByVal ﾌﾘｶﾞﾅ As String, ByVal 施術種別 As Short, ByVal 性別 As Short, ByVal 生年月日_年号 As Short, ByVal 生年月日 As String, ByVal 保険種別ｺｰﾄﾞ As Short, ByVal 保険種別名 As String, ByVal 保険種別略名 As String, ByVal 法定FLG As Short, ByVal 総括表FLG As Short, ByVal 本人家族FLG As Short, ByVal 負担割合 As Short, ByVal 本家区分 As String, ByVal 国保組合FLG As Short, ByVal 年齢FLG As Short, ByVal 料金FLG As Short, ByVal まる福種別 As Short, ByVal まる福略称 As String, ByVal まる福公費負担者番号 As String, ByVal まる福市町村名 As String, ByVal まる福受給者番号 As String, ByVal まる福自己負担 As Short, ByVal まる福自己負担額 As Short, ByVal まる福償還払FLG As Short, ByVal 保険者番号 As String, ByVal 保険者名 As String, ByVal 市町村名 As String, ByVal 被保険者証記号 As String, ByVal 被保険者証番号 As String, ByVal 被保険者名 As String, ByVal 家族名 As String, ByVal 転帰 As Short, ByVal 初療年月日 As String, ByVal ﾏｯｻｰｼﾞ部位数 As Short, ByVal ﾏｯｻｰｼﾞ部位数2 As Short, ByVal 変形徒手肢数 As Short, ByVal 鍼灸施術内容 As Short, ByVal 温罨法等 As Short, ByVal _鍼灸_電気針_ As Short, ByVal _鍼灸_電気温灸器_ As Short, ByVal _鍼灸_電気光線器具_ As Short, ByVal 往療種別 As Short, ByVal 保険種別_料金FLG As Short, ByVal 保険種別_料金端数処理 As Short, ByVal 傷病名 As String, ByVal 請求先番号 As String, ByVal 請求先名 As String, ByVal 施術所距離 As Double, ByVal 施術所特別地域FLG As Short, ByVal 県番号 As String, ByVal 返戻FLG As Short, ByVal 初療FLG As Short, ByVal 請求回数 As Short, ByVal 施術日数 As Short, ByVal 往療日数 As Short, ByVal 施術金額 As Decimal, ByVal 往療金額 As Decimal, ByVal 特別地域回数 As Short, ByVal 特別地域金額 As Decimal, ByVal 施術報告書交付日 As Short, ByVal 施術報告書交付料 As Decimal, ByVal 施術合計額 As Decimal, ByVal 一部負担金 As Decimal, ByVal まる福負担額 As Decimal, ByVal 自己負担額 As Decimal, ByVal 初検料FLG As Short, ByVal 支給申請総括票FLG As Short, ByVal 委任代理人FLG As Short) As tbl集計表Row
            Dim rowtbl集計表Row As tbl集計表Row = CType(Me.NewRow,tbl集計表Row)
            Dim columnValuesArray() As Object = New Object() {月度, 集計月度, 患者ID, 患者名, ﾌﾘｶﾞﾅ, 施術種別, 性別, 生年月日_年号, 生年月日, 保険種別ｺｰﾄﾞ, 保険種別名, 保険種別略名, 法定FLG, 総括表FLG, 本人家族FLG, 負担割合, 本家区分, 国保組合FLG, 年齢FLG, 料金FLG, まる福種別, まる福略称, まる福公費負担者番号, まる福市町村名, まる福受給者番号, まる福自己負担, まる福自己負担額, まる福償還払FLG, 保険者番号, 保険者名, 市町村名, 被保険者証記号, 被保険者証番号, 被保険者名, 家族名, 転帰, 初療年月日, ﾏｯｻｰｼﾞ部位数, ﾏｯｻｰｼﾞ部位数2, 変形徒手肢数, 鍼灸施術内容, 温罨法等, _鍼灸_電気針_, _鍼灸_電気温灸器_, _鍼灸_電気光線器具_, 往療種別, 保険種別_料金FLG, 保険種別_料金端数処理, 傷病名, 請求先番号, 請求先名, 施術所距離, 施術所特別地域FLG, 県番号, 返戻FLG, 初療FLG, 請求回数, 施術日数, 往療日数, 施術金額, 往療金額, 特別地域回数, 特別地域金額, 施術報告書交付日, 施術報告書交付料, 施術合計額, 一部負担金, まる福負担額, 自己負担額, 初検料FLG, 支給申請総括票FLG, 委任代理人FLG}
            rowtbl集計表Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl集計表Row)
            Return rowtbl集計表Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBy月度患者ID(ByVal 月度 As Date, ByVal 患者ID As String) As tbl集計表Row
            Return CType(Me.Rows.Find(New Object() {月度, 患者ID}),tbl集計表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl集計表DataTable = CType(MyBase.Clone,tbl集計表DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl集計表DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column月度 = MyBase.Columns("月度")
            Me.column集計月度 = MyBase.Columns("集計月度")
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column患者名 = MyBase.Columns("患者名")
            Me.columnﾌﾘｶﾞﾅ = MyBase.Columns("ﾌﾘｶﾞﾅ")
            Me.column施術種別 = MyBase.Columns("施術種別")
            Me.column性別 = MyBase.Columns("性別")
            Me.column生年月日_年号 = MyBase.Columns("生年月日_年号")
            Me.column生年月日 = MyBase.Columns("生年月日")
            Me.column保険種別ｺｰﾄﾞ = MyBase.Columns("保険種別ｺｰﾄﾞ")
            Me.column保険種別名 = MyBase.Columns("保険種別名")
            Me.column保険種別略名 = MyBase.Columns("保険種別略名")
            Me.column法定FLG = MyBase.Columns("法定FLG")
            Me.column総括表FLG = MyBase.Columns("総括表FLG")
            Me.column本人家族FLG = MyBase.Columns("本人家族FLG")
            Me.column負担割合 = MyBase.Columns("負担割合")
            Me.column本家区分 = MyBase.Columns("本家区分")
            Me.column国保組合FLG = MyBase.Columns("国保組合FLG")
            Me.column年齢FLG = MyBase.Columns("年齢FLG")
            Me.column料金FLG = MyBase.Columns("料金FLG")
            Me.columnまる福種別 = MyBase.Columns("まる福種別")
            Me.columnまる福略称 = MyBase.Columns("まる福略称")
            Me.columnまる福公費負担者番号 = MyBase.Columns("まる福公費負担者番号")
            Me.columnまる福市町村名 = MyBase.Columns("まる福市町村名")
            Me.columnまる福受給者番号 = MyBase.Columns("まる福受給者番号")
            Me.columnまる福自己負担 = MyBase.Columns("まる福自己負担")
            Me.columnまる福自己負担額 = MyBase.Columns("まる福自己負担額")
            Me.columnまる福償還払FLG = MyBase.Columns("まる福償還払FLG")
            Me.column保険者番号 = MyBase.Columns("保険者番号")
            Me.column保険者名 = MyBase.Columns("保険者名")
            Me.column市町村名 = MyBase.Columns("市町村名")
            Me.column被保険者証記号 = MyBase.Columns("被保険者証記号")
            Me.column被保険者証番号 = MyBase.Columns("被保険者証番号")
            Me.column被保険者名 = MyBase.Columns("被保険者名")
            Me.column家族名 = MyBase.Columns("家族名")
            Me.column転帰 = MyBase.Columns("転帰")
            Me.column初療年月日 = MyBase.Columns("初療年月日")
            Me.columnﾏｯｻｰｼﾞ部位数 = MyBase.Columns("ﾏｯｻｰｼﾞ部位数")
            Me.columnﾏｯｻｰｼﾞ部位数2 = MyBase.Columns("ﾏｯｻｰｼﾞ部位数2")
            Me.column変形徒手肢数 = MyBase.Columns("変形徒手肢数")
            Me.column鍼灸施術内容 = MyBase.Columns("鍼灸施術内容")
            Me.column温罨法等 = MyBase.Columns("温罨法等")
            Me._column鍼灸_電気針_ = MyBase.Columns("鍼灸（電気針）")
            Me._column鍼灸_電気温灸器_ = MyBase.Columns("鍼灸（電気温灸器）")
            Me._column鍼灸_電気光線器具_ = MyBase.Columns("鍼灸（電気光線器具）")
            Me.column往療種別 = MyBase.Columns("往療種別")
            Me.column保険種別_料金FLG = MyBase.Columns("保険種別_料金FLG")
            Me.column保険種別_料金端数処理 = MyBase.Columns("保険種別_料金端数処理")
            Me.column傷病名 = MyBase.Columns("傷病名")
            Me.column請求先番号 = MyBase.Columns("請求先番号")
            Me.column請求先名 = MyBase.Columns("請求先名")
            Me.column施術所距離 = MyBase.Columns("施術所距離")
            Me.column施術所特別地域FLG = MyBase.Columns("施術所特別地域FLG")
            Me.column県番号 = MyBase.Columns("県番号")
            Me.column返戻FLG = MyBase.Columns("返戻FLG")
            Me.column初療FLG = MyBase.Columns("初療FLG")
            Me.column請求回数 = MyBase.Columns("請求回数")
            Me.column施術日数 = MyBase.Columns("施術日数")
            Me.column往療日数 = MyBase.Columns("往療日数")
            Me.column施術金額 = MyBase.Columns("施術金額")
            Me.column往療金額 = MyBase.Columns("往療金額")
            Me.column特別地域回数 = MyBase.Columns("特別地域回数")
            Me.column特別地域金額 = MyBase.Columns("特別地域金額")
            Me.column施術報告書交付日 = MyBase.Columns("施術報告書交付日")
            Me.column施術報告書交付料 = MyBase.Columns("施術報告書交付料")
            Me.column施術合計額 = MyBase.Columns("施術合計額")
            Me.column一部負担金 = MyBase.Columns("一部負担金")
            Me.columnまる福負担額 = MyBase.Columns("まる福負担額")
            Me.column自己負担額 = MyBase.Columns("自己負担額")
            Me.column初検料FLG = MyBase.Columns("初検料FLG")
            Me.column支給申請総括票FLG = MyBase.Columns("支給申請総括票FLG")
            Me.column委任代理人FLG = MyBase.Columns("委任代理人FLG")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column月度 = New Global.System.Data.DataColumn("月度", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column月度)
            Me.column集計月度 = New Global.System.Data.DataColumn("集計月度", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column集計月度)
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column患者名 = New Global.System.Data.DataColumn("患者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者名)
            Me.columnﾌﾘｶﾞﾅ = New Global.System.Data.DataColumn("ﾌﾘｶﾞﾅ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾌﾘｶﾞﾅ)
            Me.column施術種別 = New Global.System.Data.DataColumn("施術種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術種別)
            Me.column性別 = New Global.System.Data.DataColumn("性別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column性別)
            Me.column生年月日_年号 = New Global.System.Data.DataColumn("生年月日_年号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日_年号)
            Me.column生年月日 = New Global.System.Data.DataColumn("生年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日)
            Me.column保険種別ｺｰﾄﾞ = New Global.System.Data.DataColumn("保険種別ｺｰﾄﾞ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険種別ｺｰﾄﾞ)
            Me.column保険種別名 = New Global.System.Data.DataColumn("保険種別名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険種別名)
            Me.column保険種別略名 = New Global.System.Data.DataColumn("保険種別略名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険種別略名)
            Me.column法定FLG = New Global.System.Data.DataColumn("法定FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column法定FLG)
            Me.column総括表FLG = New Global.System.Data.DataColumn("総括表FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column総括表FLG)
            Me.column本人家族FLG = New Global.System.Data.DataColumn("本人家族FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本人家族FLG)
            Me.column負担割合 = New Global.System.Data.DataColumn("負担割合", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column負担割合)
            Me.column本家区分 = New Global.System.Data.DataColumn("本家区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本家区分)
            Me.column国保組合FLG = New Global.System.Data.DataColumn("国保組合FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column国保組合FLG)
            Me.column年齢FLG = New Global.System.Data.DataColumn("年齢FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年齢FLG)
            Me.column料金FLG = New Global.System.Data.DataColumn("料金FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column料金FLG)
            Me.columnまる福種別 = New Global.System.Data.DataColumn("まる福種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福種別)
            Me.columnまる福略称 = New Global.System.Data.DataColumn("まる福略称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福略称)
            Me.columnまる福公費負担者番号 = New Global.System.Data.DataColumn("まる福公費負担者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福公費負担者番号)
            Me.columnまる福市町村名 = New Global.System.Data.DataColumn("まる福市町村名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福市町村名)
            Me.columnまる福受給者番号 = New Global.System.Data.DataColumn("まる福受給者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福受給者番号)
            Me.columnまる福自己負担 = New Global.System.Data.DataColumn("まる福自己負担", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福自己負担)
            Me.columnまる福自己負担額 = New Global.System.Data.DataColumn("まる福自己負担額", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福自己負担額)
            Me.columnまる福償還払FLG = New Global.System.Data.DataColumn("まる福償還払FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福償還払FLG)
            Me.column保険者番号 = New Global.System.Data.DataColumn("保険者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険者番号)
            Me.column保険者名 = New Global.System.Data.DataColumn("保険者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険者名)
            Me.column市町村名 = New Global.System.Data.DataColumn("市町村名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column市町村名)
            Me.column被保険者証記号 = New Global.System.Data.DataColumn("被保険者証記号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者証記号)
            Me.column被保険者証番号 = New Global.System.Data.DataColumn("被保険者証番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者証番号)
            Me.column被保険者名 = New Global.System.Data.DataColumn("被保険者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者名)
            Me.column家族名 = New Global.System.Data.DataColumn("家族名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column家族名)
            Me.column転帰 = New Global.System.Data.DataColumn("転帰", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column転帰)
            Me.column初療年月日 = New Global.System.Data.DataColumn("初療年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初療年月日)
            Me.columnﾏｯｻｰｼﾞ部位数 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ部位数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ部位数)
            Me.columnﾏｯｻｰｼﾞ部位数2 = New Global.System.Data.DataColumn("ﾏｯｻｰｼﾞ部位数2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnﾏｯｻｰｼﾞ部位数2)
            Me.column変形徒手肢数 = New Global.System.Data.DataColumn("変形徒手肢数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変形徒手肢数)
            Me.column鍼灸施術内容 = New Global.System.Data.DataColumn("鍼灸施術内容", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鍼灸施術内容)
            Me.column温罨法等 = New Global.System.Data.DataColumn("温罨法等", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column温罨法等)
            Me._column鍼灸_電気針_ = New Global.System.Data.DataColumn("鍼灸（電気針）", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column鍼灸_電気針_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column鍼灸_電気針_")
            Me._column鍼灸_電気針_.ExtendedProperties.Add("Generator_UserColumnName", "鍼灸（電気針）")
            MyBase.Columns.Add(Me._column鍼灸_電気針_)
            Me._column鍼灸_電気温灸器_ = New Global.System.Data.DataColumn("鍼灸（電気温灸器）", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column鍼灸_電気温灸器_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column鍼灸_電気温灸器_")
            Me._column鍼灸_電気温灸器_.ExtendedProperties.Add("Generator_UserColumnName", "鍼灸（電気温灸器）")
            MyBase.Columns.Add(Me._column鍼灸_電気温灸器_)
            Me._column鍼灸_電気光線器具_ = New Global.System.Data.DataColumn("鍼灸（電気光線器具）", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._column鍼灸_電気光線器具_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column鍼灸_電気光線器具_")
            Me._column鍼灸_電気光線器具_.ExtendedProperties.Add("Generator_UserColumnName", "鍼灸（電気光線器具）")
            MyBase.Columns.Add(Me._column鍼灸_電気光線器具_)
            Me.column往療種別 = New Global.System.Data.DataColumn("往療種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療種別)
            Me.column保険種別_料金FLG = New Global.System.Data.DataColumn("保険種別_料金FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険種別_料金FLG)
            Me.column保険種別_料金端数処理 = New Global.System.Data.DataColumn("保険種別_料金端数処理", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険種別_料金端数処理)
            Me.column傷病名 = New Global.System.Data.DataColumn("傷病名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column傷病名)
            Me.column請求先番号 = New Global.System.Data.DataColumn("請求先番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column請求先番号)
            Me.column請求先名 = New Global.System.Data.DataColumn("請求先名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column請求先名)
            Me.column施術所距離 = New Global.System.Data.DataColumn("施術所距離", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所距離)
            Me.column施術所特別地域FLG = New Global.System.Data.DataColumn("施術所特別地域FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術所特別地域FLG)
            Me.column県番号 = New Global.System.Data.DataColumn("県番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column県番号)
            Me.column返戻FLG = New Global.System.Data.DataColumn("返戻FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column返戻FLG)
            Me.column初療FLG = New Global.System.Data.DataColumn("初療FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初療FLG)
            Me.column請求回数 = New Global.System.Data.DataColumn("請求回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column請求回数)
            Me.column施術日数 = New Global.System.Data.DataColumn("施術日数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術日数)
            Me.column往療日数 = New Global.System.Data.DataColumn("往療日数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療日数)
            Me.column施術金額 = New Global.System.Data.DataColumn("施術金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術金額)
            Me.column往療金額 = New Global.System.Data.DataColumn("往療金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column往療金額)
            Me.column特別地域回数 = New Global.System.Data.DataColumn("特別地域回数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域回数)
            Me.column特別地域金額 = New Global.System.Data.DataColumn("特別地域金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特別地域金額)
            Me.column施術報告書交付日 = New Global.System.Data.DataColumn("施術報告書交付日", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術報告書交付日)
            Me.column施術報告書交付料 = New Global.System.Data.DataColumn("施術報告書交付料", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術報告書交付料)
            Me.column施術合計額 = New Global.System.Data.DataColumn("施術合計額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術合計額)
            Me.column一部負担金 = New Global.System.Data.DataColumn("一部負担金", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一部負担金)
            Me.columnまる福負担額 = New Global.System.Data.DataColumn("まる福負担額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福負担額)
            Me.column自己負担額 = New Global.System.Data.DataColumn("自己負担額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自己負担額)
            Me.column初検料FLG = New Global.System.Data.DataColumn("初検料FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column初検料FLG)
            Me.column支給申請総括票FLG = New Global.System.Data.DataColumn("支給申請総括票FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支給申請総括票FLG)
            Me.column委任代理人FLG = New Global.System.Data.DataColumn("委任代理人FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column委任代理人FLG)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column月度, Me.column患者ID}, true))
            Me.column月度.AllowDBNull = false
            Me.column患者ID.AllowDBNull = false
            Me.column患者ID.MaxLength = 4
            Me.column患者名.MaxLength = 20
            Me.columnﾌﾘｶﾞﾅ.MaxLength = 20
            Me.column施術種別.DefaultValue = CType(0,Short)
            Me.column性別.DefaultValue = CType(0,Short)
            Me.column生年月日_年号.DefaultValue = CType(0,Short)
            Me.column生年月日.Caption = "保険種別名"
            Me.column生年月日.MaxLength = 20
            Me.column保険種別ｺｰﾄﾞ.DefaultValue = CType(0,Short)
            Me.column保険種別名.MaxLength = 10
            Me.column保険種別略名.MaxLength = 10
            Me.column法定FLG.DefaultValue = CType(0,Short)
            Me.column総括表FLG.DefaultValue = CType(0,Short)
            Me.column本人家族FLG.DefaultValue = CType(0,Short)
            Me.column負担割合.DefaultValue = CType(0,Short)
            Me.column本家区分.MaxLength = 1
            Me.column国保組合FLG.DefaultValue = CType(0,Short)
            Me.column年齢FLG.DefaultValue = CType(0,Short)
            Me.column料金FLG.DefaultValue = CType(0,Short)
            Me.columnまる福種別.DefaultValue = CType(0,Short)
            Me.columnまる福略称.Caption = "まる福公費負担者番号"
            Me.columnまる福略称.MaxLength = 2
            Me.columnまる福公費負担者番号.MaxLength = 8
            Me.columnまる福市町村名.MaxLength = 20
            Me.columnまる福受給者番号.MaxLength = 11
            Me.columnまる福自己負担.DefaultValue = CType(0,Short)
            Me.columnまる福自己負担額.DefaultValue = CType(0,Short)
            Me.columnまる福償還払FLG.DefaultValue = CType(0,Short)
            Me.column保険者番号.MaxLength = 10
            Me.column保険者名.MaxLength = 50
            Me.column市町村名.MaxLength = 50
            Me.column被保険者証記号.MaxLength = 10
            Me.column被保険者証番号.MaxLength = 20
            Me.column被保険者名.MaxLength = 20
            Me.column家族名.MaxLength = 20
            Me.column転帰.DefaultValue = CType(0,Short)
            Me.column初療年月日.MaxLength = 10
            Me.columnﾏｯｻｰｼﾞ部位数.DefaultValue = CType(0,Short)
            Me.columnﾏｯｻｰｼﾞ部位数2.DefaultValue = CType(0,Short)
            Me.column変形徒手肢数.DefaultValue = CType(0,Short)
            Me.column鍼灸施術内容.DefaultValue = CType(0,Short)
            Me.column温罨法等.DefaultValue = CType(0,Short)
            Me._column鍼灸_電気針_.DefaultValue = CType(0,Short)
            Me._column鍼灸_電気温灸器_.DefaultValue = CType(0,Short)
            Me._column鍼灸_電気光線器具_.DefaultValue = CType(0,Short)
            Me.column往療種別.DefaultValue = CType(0,Short)
            Me.column保険種別_料金FLG.DefaultValue = CType(0,Short)
            Me.column保険種別_料金端数処理.DefaultValue = CType(0,Short)
            Me.column傷病名.MaxLength = 90
            Me.column請求先番号.MaxLength = 10
            Me.column施術所距離.DefaultValue = CType(0,Double)
            Me.column施術所特別地域FLG.DefaultValue = CType(0,Short)
            Me.column県番号.MaxLength = 2
            Me.column返戻FLG.DefaultValue = CType(0,Short)
            Me.column初療FLG.DefaultValue = CType(0,Short)
            Me.column請求回数.DefaultValue = CType(0,Short)
            Me.column施術日数.DefaultValue = CType(0,Short)
            Me.column往療日数.DefaultValue = CType(0,Short)
            Me.column施術金額.DefaultValue = CType(0,Decimal)
            Me.column往療金額.DefaultValue = CType(0,Decimal)
            Me.column特別地域回数.DefaultValue = CType(0,Short)
            Me.column特別地域金額.DefaultValue = CType(0,Decimal)
            Me.column施術報告書交付日.DefaultValue = CType(0,Short)
            Me.column施術報告書交付料.DefaultValue = CType(0,Decimal)
            Me.column施術合計額.DefaultValue = CType(0,Decimal)
            Me.column一部負担金.DefaultValue = CType(0,Decimal)
            Me.columnまる福負担額.DefaultValue = CType(0,Decimal)
            Me.column自己負担額.DefaultValue = CType(0,Decimal)
            Me.column初検料FLG.DefaultValue = CType(0,Short)
            Me.column支給申請総括票FLG.DefaultValue = CType(0,Short)
            Me.column委任代理人FLG.DefaultValue = CType(0,Short)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl集計表Row() As tbl集計表Row
            Return CType(Me.NewRow,tbl集計表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl集計表Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl集計表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl集計表RowChanged(Me, New tbl集計表RowChangeEvent(CType(e.Row,tbl集計表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl集計表RowChanging(Me, New tbl集計表RowChangeEvent(CType(e.Row,tbl集計表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl集計表RowDeleted(Me, New tbl集計表RowChangeEvent(CType(e.Row,tbl集計表Row), e.Action))
        End Sub
        
    End Class
    
End Class
