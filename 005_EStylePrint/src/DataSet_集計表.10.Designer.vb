Option Strict Off
Option Explicit On

Partial Public Class DataSet_集計表
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl集計表_福祉一覧表DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl集計表_福祉一覧表Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_福祉一覧表RowChanged As tbl集計表_福祉一覧表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_福祉一覧表RowDeleted As tbl集計表_福祉一覧表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl集計表_福祉一覧表RowDeleting As tbl集計表_福祉一覧表RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl集計表_福祉一覧表Row(ByVal row As tbl集計表_福祉一覧表Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl集計表_福祉一覧表Row( _
                    ByVal 市町村ｺｰﾄﾞ As String,  _
                    ByVal 市町村名 As String,  _
                    ByVal 患者ID As String,  _
                    ByVal 患者名 As String,  _
                    ByVal 月度 As Date,  _
                    ByVal まる福公費負担者番号 As String,  _
                    ByVal まる福受給者番号 As String,  _
                    ByVal 保険者番号 As String,  _
                    ByVal 被保険者証記号 As String,  _
                    ByVal 被保険者証番号 As String,  _
                    ByVal 生年月日_年号 As Short,  _
                    ByVal 生年月日 As String,  _
                    ByVal 負担割合 As Short,  _
                    ByVal 本家区分 As String,  _
                    ByVal 施術日数 As Short,  _
                    ByVal 施術金額 As Decimal,  _
                    ByVal 一部負担金 As Decimal,  _
                    ByVal まる福負担額 As Decimal) As tbl集計表_福祉一覧表Row
            Dim rowtbl集計表_福祉一覧表Row As tbl集計表_福祉一覧表Row = CType(Me.NewRow,tbl集計表_福祉一覧表Row)
            Dim columnValuesArray() As Object = New Object() {市町村ｺｰﾄﾞ, 市町村名, 患者ID, 患者名, 月度, まる福公費負担者番号, まる福受給者番号, 保険者番号, 被保険者証記号, 被保険者証番号, 生年月日_年号, 生年月日, 負担割合, 本家区分, 施術日数, 施術金額, 一部負担金, まる福負担額}
            rowtbl集計表_福祉一覧表Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl集計表_福祉一覧表Row)
            Return rowtbl集計表_福祉一覧表Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl集計表_福祉一覧表DataTable = CType(MyBase.Clone,tbl集計表_福祉一覧表DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl集計表_福祉一覧表DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column市町村ｺｰﾄﾞ = MyBase.Columns("市町村ｺｰﾄﾞ")
            Me.column市町村名 = MyBase.Columns("市町村名")
            Me.column患者ID = MyBase.Columns("患者ID")
            Me.column患者名 = MyBase.Columns("患者名")
            Me.column月度 = MyBase.Columns("月度")
            Me.columnまる福公費負担者番号 = MyBase.Columns("まる福公費負担者番号")
            Me.columnまる福受給者番号 = MyBase.Columns("まる福受給者番号")
            Me.column保険者番号 = MyBase.Columns("保険者番号")
            Me.column被保険者証記号 = MyBase.Columns("被保険者証記号")
            Me.column被保険者証番号 = MyBase.Columns("被保険者証番号")
            Me.column生年月日_年号 = MyBase.Columns("生年月日_年号")
            Me.column生年月日 = MyBase.Columns("生年月日")
            Me.column負担割合 = MyBase.Columns("負担割合")
            Me.column本家区分 = MyBase.Columns("本家区分")
            Me.column施術日数 = MyBase.Columns("施術日数")
            Me.column施術金額 = MyBase.Columns("施術金額")
            Me.column一部負担金 = MyBase.Columns("一部負担金")
            Me.columnまる福負担額 = MyBase.Columns("まる福負担額")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column市町村ｺｰﾄﾞ = New Global.System.Data.DataColumn("市町村ｺｰﾄﾞ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column市町村ｺｰﾄﾞ)
            Me.column市町村名 = New Global.System.Data.DataColumn("市町村名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column市町村名)
            Me.column患者ID = New Global.System.Data.DataColumn("患者ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者ID)
            Me.column患者名 = New Global.System.Data.DataColumn("患者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column患者名)
            Me.column月度 = New Global.System.Data.DataColumn("月度", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column月度)
            Me.columnまる福公費負担者番号 = New Global.System.Data.DataColumn("まる福公費負担者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福公費負担者番号)
            Me.columnまる福受給者番号 = New Global.System.Data.DataColumn("まる福受給者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福受給者番号)
            Me.column保険者番号 = New Global.System.Data.DataColumn("保険者番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険者番号)
            Me.column被保険者証記号 = New Global.System.Data.DataColumn("被保険者証記号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者証記号)
            Me.column被保険者証番号 = New Global.System.Data.DataColumn("被保険者証番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column被保険者証番号)
            Me.column生年月日_年号 = New Global.System.Data.DataColumn("生年月日_年号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日_年号)
            Me.column生年月日 = New Global.System.Data.DataColumn("生年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日)
            Me.column負担割合 = New Global.System.Data.DataColumn("負担割合", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column負担割合)
            Me.column本家区分 = New Global.System.Data.DataColumn("本家区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本家区分)
            Me.column施術日数 = New Global.System.Data.DataColumn("施術日数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術日数)
            Me.column施術金額 = New Global.System.Data.DataColumn("施術金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術金額)
            Me.column一部負担金 = New Global.System.Data.DataColumn("一部負担金", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一部負担金)
            Me.columnまる福負担額 = New Global.System.Data.DataColumn("まる福負担額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnまる福負担額)
            Me.column市町村ｺｰﾄﾞ.MaxLength = 10
            Me.column市町村名.MaxLength = 30
            Me.column患者ID.MaxLength = 4
            Me.column患者名.MaxLength = 20
            Me.columnまる福公費負担者番号.MaxLength = 8
            Me.columnまる福受給者番号.MaxLength = 11
            Me.column保険者番号.MaxLength = 10
            Me.column被保険者証記号.MaxLength = 10
            Me.column被保険者証番号.MaxLength = 20
            Me.column生年月日_年号.DefaultValue = CType(0,Short)
            Me.column生年月日.Caption = "保険種別名"
            Me.column生年月日.MaxLength = 10
            Me.column負担割合.DefaultValue = CType(0,Short)
            Me.column本家区分.MaxLength = 1
            Me.column施術日数.DefaultValue = CType(0,Short)
            Me.column施術金額.DefaultValue = CType(0,Decimal)
            Me.column一部負担金.DefaultValue = CType(0,Decimal)
            Me.columnまる福負担額.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl集計表_福祉一覧表Row() As tbl集計表_福祉一覧表Row
            Return CType(Me.NewRow,tbl集計表_福祉一覧表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl集計表_福祉一覧表Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl集計表_福祉一覧表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl集計表_福祉一覧表RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl集計表_福祉一覧表RowChanged(Me, New tbl集計表_福祉一覧表RowChangeEvent(CType(e.Row,tbl集計表_福祉一覧表Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl集計表_福祉一覧表RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl集計表_福祉一覧表RowChanging(Me, New tbl集計表_福祉一覧表RowChangeEvent(CType(e.Row,tbl集計表_福祉一覧表Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl集計表_福祉一覧表RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl集計表_福祉一覧表RowDeleted(Me, New tbl集計表_福祉一覧表RowChangeEvent(CType(e.Row,tbl集計表_福祉一覧表Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl集計表_福祉一覧表RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl集計表_福祉一覧表RowDeleting(Me, New tbl集計表_福祉一覧表RowChangeEvent(CType(e.Row,tbl集計表_福祉一覧表Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl集計表_福祉一覧表Row(ByVal row As tbl集計表_福祉一覧表Row)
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
            attribute2.FixedValue = "tbl集計表_福祉一覧表DataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl集計表_支給申請総括票1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl集計表_支給申請総括票1 As tbl集計表_支給申請総括票1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl集計表_支給申請総括票1 = CType(Me.Table,tbl集計表_支給申請総括票1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 請求先県番号 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_支給申請総括票1.請求先県番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_支給申請総括票1' にある列 '請求先県番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_支給申請総括票1.請求先県番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 請求先番号 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_支給申請総括票1.請求先番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_支給申請総括票1' にある列 '請求先番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_支給申請総括票1.請求先番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険者番号 As String
            Get
                Return CType(Me(Me.tabletbl集計表_支給申請総括票1.保険者番号Column),String)
            End Get
            Set
                Me(Me.tabletbl集計表_支給申請総括票1.保険者番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 保険者名 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_支給申請総括票1.保険者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_支給申請総括票1' にある列 '保険者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_支給申請総括票1.保険者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 施術種別 As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_支給申請総括票1.施術種別Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_支給申請総括票1' にある列 '施術種別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_支給申請総括票1.施術種別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 本人件数 As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_支給申請総括票1.本人件数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_支給申請総括票1' にある列 '本人件数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_支給申請総括票1.本人件数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 本人費用額 As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_支給申請総括票1.本人費用額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_支給申請総括票1' にある列 '本人費用額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_支給申請総括票1.本人費用額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 家族件数 As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_支給申請総括票1.家族件数Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_支給申請総括票1' にある列 '家族件数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_支給申請総括票1.家族件数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 家族費用額 As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_支給申請総括票1.家族費用額Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_支給申請総括票1' にある列 '家族費用額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_支給申請総括票1.家族費用額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property 法定FLG As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl集計表_支給申請総括票1.法定FLGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl集計表_支給申請総括票1' にある列 '法定FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl集計表_支給申請総括票1.法定FLGColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
