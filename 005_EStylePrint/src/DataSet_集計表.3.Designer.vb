Option Strict Off
Option Explicit On

Partial Public Class DataSet_集計表
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl集計表_支給申請総括票2DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl集計表_支給申請総括票2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 請求先県番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column請求先県番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 請求先番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column請求先番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 請求先名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column請求先名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 本人家族FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column本人家族FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 件数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column件数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 施術料金Column() As Global.System.Data.DataColumn
            Get
                Return Me.column施術料金
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 一部負担額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column一部負担額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 法定FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column法定FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl集計表_支給申請総括票2Row
            Get
                Return CType(Me.Rows(index),tbl集計表_支給申請総括票2Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl集計表_支給申請総括票2Row(ByVal row As tbl集計表_支給申請総括票2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl集計表_支給申請総括票2Row(ByVal 請求先県番号 As String, ByVal 請求先番号 As String, ByVal 請求先名 As String, ByVal 施術種別 As Short, ByVal 本人家族FLG As Short, ByVal 件数 As Short, ByVal 施術料金 As Decimal, ByVal 一部負担額 As Decimal, ByVal 法定FLG As Short) As tbl集計表_支給申請総括票2Row
            Dim rowtbl集計表_支給申請総括票2Row As tbl集計表_支給申請総括票2Row = CType(Me.NewRow,tbl集計表_支給申請総括票2Row)
            Dim columnValuesArray() As Object = New Object() {請求先県番号, 請求先番号, 請求先名, 施術種別, 本人家族FLG, 件数, 施術料金, 一部負担額, 法定FLG}
            rowtbl集計表_支給申請総括票2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl集計表_支給申請総括票2Row)
            Return rowtbl集計表_支給申請総括票2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl集計表_支給申請総括票2DataTable = CType(MyBase.Clone,tbl集計表_支給申請総括票2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl集計表_支給申請総括票2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column請求先県番号 = MyBase.Columns("請求先県番号")
            Me.column請求先番号 = MyBase.Columns("請求先番号")
            Me.column請求先名 = MyBase.Columns("請求先名")
            Me.column施術種別 = MyBase.Columns("施術種別")
            Me.column本人家族FLG = MyBase.Columns("本人家族FLG")
            Me.column件数 = MyBase.Columns("件数")
            Me.column施術料金 = MyBase.Columns("施術料金")
            Me.column一部負担額 = MyBase.Columns("一部負担額")
            Me.column法定FLG = MyBase.Columns("法定FLG")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column請求先県番号 = New Global.System.Data.DataColumn("請求先県番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column請求先県番号)
            Me.column請求先番号 = New Global.System.Data.DataColumn("請求先番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column請求先番号)
            Me.column請求先名 = New Global.System.Data.DataColumn("請求先名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column請求先名)
            Me.column施術種別 = New Global.System.Data.DataColumn("施術種別", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術種別)
            Me.column本人家族FLG = New Global.System.Data.DataColumn("本人家族FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本人家族FLG)
            Me.column件数 = New Global.System.Data.DataColumn("件数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column件数)
            Me.column施術料金 = New Global.System.Data.DataColumn("施術料金", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column施術料金)
            Me.column一部負担額 = New Global.System.Data.DataColumn("一部負担額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一部負担額)
            Me.column法定FLG = New Global.System.Data.DataColumn("法定FLG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column法定FLG)
            Me.column請求先県番号.MaxLength = 2
            Me.column請求先番号.MaxLength = 10
            Me.column施術種別.DefaultValue = CType(0,Short)
            Me.column本人家族FLG.DefaultValue = CType(0,Short)
            Me.column件数.DefaultValue = CType(0,Short)
            Me.column施術料金.DefaultValue = CType(0,Decimal)
            Me.column一部負担額.DefaultValue = CType(0,Decimal)
            Me.column法定FLG.DefaultValue = CType(0,Short)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl集計表_支給申請総括票2Row() As tbl集計表_支給申請総括票2Row
            Return CType(Me.NewRow,tbl集計表_支給申請総括票2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl集計表_支給申請総括票2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl集計表_支給申請総括票2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl集計表_支給申請総括票2RowChanged(Me, New tbl集計表_支給申請総括票2RowChangeEvent(CType(e.Row,tbl集計表_支給申請総括票2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl集計表_支給申請総括票2RowChanging(Me, New tbl集計表_支給申請総括票2RowChangeEvent(CType(e.Row,tbl集計表_支給申請総括票2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl集計表_支給申請総括票2RowDeleted(Me, New tbl集計表_支給申請総括票2RowChangeEvent(CType(e.Row,tbl集計表_支給申請総括票2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl集計表_支給申請総括票2RowDeleting(Me, New tbl集計表_支給申請総括票2RowChangeEvent(CType(e.Row,tbl集計表_支給申請総括票2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl集計表_支給申請総括票2Row(ByVal row As tbl集計表_支給申請総括票2Row)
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
            attribute2.FixedValue = "tbl集計表_支給申請総括票2DataTable"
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
    Partial Public Class tbl集計表DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl集計表Row)
        
        Private column月度 As Global.System.Data.DataColumn
        
        Private column集計月度 As Global.System.Data.DataColumn
        
        Private column患者ID As Global.System.Data.DataColumn
        
        Private column患者名 As Global.System.Data.DataColumn
        
        Private columnﾌﾘｶﾞﾅ As Global.System.Data.DataColumn
        
        Private column施術種別 As Global.System.Data.DataColumn
        
        Private column性別 As Global.System.Data.DataColumn
        
        Private column生年月日_年号 As Global.System.Data.DataColumn
        
        Private column生年月日 As Global.System.Data.DataColumn
        
        Private column保険種別ｺｰﾄﾞ As Global.System.Data.DataColumn
        
        Private column保険種別名 As Global.System.Data.DataColumn
        
        Private column保険種別略名 As Global.System.Data.DataColumn
        
        Private column法定FLG As Global.System.Data.DataColumn
        
        Private column総括表FLG As Global.System.Data.DataColumn
        
        Private column本人家族FLG As Global.System.Data.DataColumn
        
        Private column負担割合 As Global.System.Data.DataColumn
        
        Private column本家区分 As Global.System.Data.DataColumn
        
        Private column国保組合FLG As Global.System.Data.DataColumn
        
        Private column年齢FLG As Global.System.Data.DataColumn
        
        Private column料金FLG As Global.System.Data.DataColumn
        
        Private columnまる福種別 As Global.System.Data.DataColumn
        
        Private columnまる福略称 As Global.System.Data.DataColumn
        
        Private columnまる福公費負担者番号 As Global.System.Data.DataColumn
        
        Private columnまる福市町村名 As Global.System.Data.DataColumn
        
        Private columnまる福受給者番号 As Global.System.Data.DataColumn
        
        Private columnまる福自己負担 As Global.System.Data.DataColumn
        
        Private columnまる福自己負担額 As Global.System.Data.DataColumn
        
        Private columnまる福償還払FLG As Global.System.Data.DataColumn
        
        Private column保険者番号 As Global.System.Data.DataColumn
        
        Private column保険者名 As Global.System.Data.DataColumn
        
        Private column市町村名 As Global.System.Data.DataColumn
        
        Private column被保険者証記号 As Global.System.Data.DataColumn
        
        Private column被保険者証番号 As Global.System.Data.DataColumn
        
        Private column被保険者名 As Global.System.Data.DataColumn
        
        Private column家族名 As Global.System.Data.DataColumn
        
        Private column転帰 As Global.System.Data.DataColumn
        
        Private column初療年月日 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ部位数 As Global.System.Data.DataColumn
        
        Private columnﾏｯｻｰｼﾞ部位数2 As Global.System.Data.DataColumn
        
        Private column変形徒手肢数 As Global.System.Data.DataColumn
        
        Private column鍼灸施術内容 As Global.System.Data.DataColumn
        
        Private column温罨法等 As Global.System.Data.DataColumn
        
        Private _column鍼灸_電気針_ As Global.System.Data.DataColumn
        
        Private _column鍼灸_電気温灸器_ As Global.System.Data.DataColumn
        
        Private _column鍼灸_電気光線器具_ As Global.System.Data.DataColumn
        
        Private column往療種別 As Global.System.Data.DataColumn
        
        Private column保険種別_料金FLG As Global.System.Data.DataColumn
        
        Private column保険種別_料金端数処理 As Global.System.Data.DataColumn
        
        Private column傷病名 As Global.System.Data.DataColumn
        
        Private column請求先番号 As Global.System.Data.DataColumn
        
        Private column請求先名 As Global.System.Data.DataColumn
        
        Private column施術所距離 As Global.System.Data.DataColumn
        
        Private column施術所特別地域FLG As Global.System.Data.DataColumn
        
        Private column県番号 As Global.System.Data.DataColumn
        
        Private column返戻FLG As Global.System.Data.DataColumn
        
        Private column初療FLG As Global.System.Data.DataColumn
        
        Private column請求回数 As Global.System.Data.DataColumn
        
        Private column施術日数 As Global.System.Data.DataColumn
        
        Private column往療日数 As Global.System.Data.DataColumn
        
        Private column施術金額 As Global.System.Data.DataColumn
        
        Private column往療金額 As Global.System.Data.DataColumn
        
        Private column特別地域回数 As Global.System.Data.DataColumn
        
        Private column特別地域金額 As Global.System.Data.DataColumn
        
        Private column施術報告書交付日 As Global.System.Data.DataColumn
        
        Private column施術報告書交付料 As Global.System.Data.DataColumn
        
        Private column施術合計額 As Global.System.Data.DataColumn
        
        Private column一部負担金 As Global.System.Data.DataColumn
        
        Private columnまる福負担額 As Global.System.Data.DataColumn
        
        Private column自己負担額 As Global.System.Data.DataColumn
        
        Private column初検料FLG As Global.System.Data.DataColumn
        
        Private column支給申請総括票FLG As Global.System.Data.DataColumn
        
        Private column委任代理人FLG As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl集計表"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
    End Class
    
End Class
