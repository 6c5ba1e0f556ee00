Option Strict Off
Option Explicit On

Partial Public Class DataSet_集計表
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl集計表_子ども一覧表Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 負担割合() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_子ども一覧表.負担割合Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_子ども一覧表' にある列 '負担割合' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_子ども一覧表.負担割合Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 本家区分() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_子ども一覧表.本家区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_子ども一覧表' にある列 '本家区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_子ども一覧表.本家区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術日数() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_子ども一覧表.施術日数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_子ども一覧表' にある列 '施術日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_子ども一覧表.施術日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術金額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_子ども一覧表.施術金額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_子ども一覧表' にある列 '施術金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_子ども一覧表.施術金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 一部負担金() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_子ども一覧表.一部負担金Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_子ども一覧表' にある列 '一部負担金' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_子ども一覧表.一部負担金Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福負担額() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_子ども一覧表.まる福負担額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_子ども一覧表' にある列 'まる福負担額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_子ども一覧表.まる福負担額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is市町村ｺｰﾄﾞNull() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.市町村ｺｰﾄﾞColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set市町村ｺｰﾄﾞNull()
            Me(Me.tabletbl集計表_子ども一覧表.市町村ｺｰﾄﾞColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is市町村名Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.市町村名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set市町村名Null()
            Me(Me.tabletbl集計表_子ども一覧表.市町村名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is患者IDNull() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.患者IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set患者IDNull()
            Me(Me.tabletbl集計表_子ども一覧表.患者IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is患者名Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.患者名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set患者名Null()
            Me(Me.tabletbl集計表_子ども一覧表.患者名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is月度Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.月度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set月度Null()
            Me(Me.tabletbl集計表_子ども一覧表.月度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isまる福公費負担者番号Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.まる福公費負担者番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setまる福公費負担者番号Null()
            Me(Me.tabletbl集計表_子ども一覧表.まる福公費負担者番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isまる福受給者番号Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.まる福受給者番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setまる福受給者番号Null()
            Me(Me.tabletbl集計表_子ども一覧表.まる福受給者番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is保険者番号Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.保険者番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set保険者番号Null()
            Me(Me.tabletbl集計表_子ども一覧表.保険者番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is被保険者証記号Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.被保険者証記号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set被保険者証記号Null()
            Me(Me.tabletbl集計表_子ども一覧表.被保険者証記号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is被保険者証番号Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.被保険者証番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set被保険者証番号Null()
            Me(Me.tabletbl集計表_子ども一覧表.被保険者証番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is生年月日Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.生年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set生年月日Null()
            Me(Me.tabletbl集計表_子ども一覧表.生年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is性別Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.性別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set性別Null()
            Me(Me.tabletbl集計表_子ども一覧表.性別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is負担割合Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.負担割合Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set負担割合Null()
            Me(Me.tabletbl集計表_子ども一覧表.負担割合Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is本家区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.本家区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set本家区分Null()
            Me(Me.tabletbl集計表_子ども一覧表.本家区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術日数Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.施術日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術日数Null()
            Me(Me.tabletbl集計表_子ども一覧表.施術日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is施術金額Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.施術金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set施術金額Null()
            Me(Me.tabletbl集計表_子ども一覧表.施術金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is一部負担金Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.一部負担金Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set一部負担金Null()
            Me(Me.tabletbl集計表_子ども一覧表.一部負担金Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isまる福負担額Null() As Boolean
            Return Me.IsNull(Me.tabletbl集計表_子ども一覧表.まる福負担額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setまる福負担額Null()
            Me(Me.tabletbl集計表_子ども一覧表.まる福負担額Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl集計表_福祉一覧表Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl集計表_福祉一覧表 As tbl集計表_福祉一覧表DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl集計表_福祉一覧表 = CType(Me.Table,tbl集計表_福祉一覧表DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 市町村ｺｰﾄﾞ() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_福祉一覧表.市町村ｺｰﾄﾞColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_福祉一覧表' にある列 '市町村ｺｰﾄﾞ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_福祉一覧表.市町村ｺｰﾄﾞColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 市町村名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_福祉一覧表.市町村名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_福祉一覧表' にある列 '市町村名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_福祉一覧表.市町村名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者ID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_福祉一覧表.患者IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_福祉一覧表' にある列 '患者ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_福祉一覧表.患者IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 患者名() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_福祉一覧表.患者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_福祉一覧表' にある列 '患者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_福祉一覧表.患者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 月度() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_福祉一覧表.月度Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_福祉一覧表' にある列 '月度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_福祉一覧表.月度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福公費負担者番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_福祉一覧表.まる福公費負担者番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_福祉一覧表' にある列 'まる福公費負担者番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_福祉一覧表.まる福公費負担者番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property まる福受給者番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_福祉一覧表.まる福受給者番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_福祉一覧表' にある列 'まる福受給者番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_福祉一覧表.まる福受給者番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険者番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_福祉一覧表.保険者番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_福祉一覧表' にある列 '保険者番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_福祉一覧表.保険者番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者証記号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_福祉一覧表.被保険者証記号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_福祉一覧表' にある列 '被保険者証記号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_福祉一覧表.被保険者証記号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 被保険者証番号() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_福祉一覧表.被保険者証番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_福祉一覧表' にある列 '被保険者証番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_福祉一覧表.被保険者証番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 生年月日_年号() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_福祉一覧表.生年月日_年号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_福祉一覧表' にある列 '生年月日_年号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_福祉一覧表.生年月日_年号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 生年月日() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_福祉一覧表.生年月日Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_福祉一覧表' にある列 '生年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_福祉一覧表.生年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 負担割合() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_福祉一覧表.負担割合Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_福祉一覧表' にある列 '負担割合' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_福祉一覧表.負担割合Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 本家区分() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_福祉一覧表.本家区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_福祉一覧表' にある列 '本家区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_福祉一覧表.本家区分Column) = value
            End Set
        End Property
        
    End Class
    
End Class
