Option Strict Off
Option Explicit On

Partial Public Class DataSet_集計表
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl集計表Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 請求先番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.請求先番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '請求先番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.請求先番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 請求先名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.請求先名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '請求先名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.請求先名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所距離() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.施術所距離Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '施術所距離' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.施術所距離Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術所特別地域FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.施術所特別地域FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '施術所特別地域FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.施術所特別地域FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 県番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.県番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '県番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.県番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 返戻FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.返戻FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '返戻FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.返戻FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初療FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.初療FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '初療FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.初療FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 請求回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.請求回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '請求回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.請求回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術日数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.施術日数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '施術日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.施術日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療日数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.往療日数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '往療日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.往療日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.施術金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '施術金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.施術金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 往療金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.往療金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '往療金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.往療金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 特別地域回数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.特別地域回数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '特別地域回数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.特別地域回数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 特別地域金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.特別地域金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '特別地域金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.特別地域金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術報告書交付日() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.施術報告書交付日Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '施術報告書交付日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.施術報告書交付日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術報告書交付料() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.施術報告書交付料Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '施術報告書交付料' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.施術報告書交付料Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術合計額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.施術合計額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '施術合計額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.施術合計額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 一部負担金() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.一部負担金Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '一部負担金' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.一部負担金Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福負担額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.まる福負担額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 'まる福負担額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.まる福負担額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 自己負担額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.自己負担額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '自己負担額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.自己負担額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 初検料FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.初検料FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '初検料FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.初検料FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 支給申請総括票FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.支給申請総括票FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '支給申請総括票FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.支給申請総括票FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 委任代理人FLG() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表.委任代理人FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表' にある列 '委任代理人FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表.委任代理人FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is集計月度Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.集計月度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set集計月度Null()
            Me(Me.tabletbl集計表.集計月度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is患者名Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.患者名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set患者名Null()
            Me(Me.tabletbl集計表.患者名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsﾌﾘｶﾞﾅNull() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.ﾌﾘｶﾞﾅColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetﾌﾘｶﾞﾅNull()
            Me(Me.tabletbl集計表.ﾌﾘｶﾞﾅColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術種別Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.施術種別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術種別Null()
            Me(Me.tabletbl集計表.施術種別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is性別Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.性別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set性別Null()
            Me(Me.tabletbl集計表.性別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is生年月日_年号Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.生年月日_年号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set生年月日_年号Null()
            Me(Me.tabletbl集計表.生年月日_年号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is生年月日Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.生年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set生年月日Null()
            Me(Me.tabletbl集計表.生年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is保険種別ｺｰﾄﾞNull() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.保険種別ｺｰﾄﾞColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set保険種別ｺｰﾄﾞNull()
            Me(Me.tabletbl集計表.保険種別ｺｰﾄﾞColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is保険種別名Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.保険種別名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set保険種別名Null()
            Me(Me.tabletbl集計表.保険種別名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is保険種別略名Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.保険種別略名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set保険種別略名Null()
            Me(Me.tabletbl集計表.保険種別略名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is法定FLGNull() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.法定FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set法定FLGNull()
            Me(Me.tabletbl集計表.法定FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is総括表FLGNull() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.総括表FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set総括表FLGNull()
            Me(Me.tabletbl集計表.総括表FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is本人家族FLGNull() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.本人家族FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set本人家族FLGNull()
            Me(Me.tabletbl集計表.本人家族FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is負担割合Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.負担割合Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set負担割合Null()
            Me(Me.tabletbl集計表.負担割合Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is本家区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.本家区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set本家区分Null()
            Me(Me.tabletbl集計表.本家区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is国保組合FLGNull() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.国保組合FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set国保組合FLGNull()
            Me(Me.tabletbl集計表.国保組合FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is年齢FLGNull() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.年齢FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set年齢FLGNull()
            Me(Me.tabletbl集計表.年齢FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is料金FLGNull() As Boolean
            Return Me.IsNull(Me.tabletbl集計表.料金FLGColumn)
        End Function
        
    End Class
    
End Class
