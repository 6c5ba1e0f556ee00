''' <summary>
''' The report data set (Module_Calculate's repDataSet): one table per report section, filled by
''' Module_Calculate and the printing code of 002-005 and handed to the reports with SetDataSource.
''' Columns are in the order the positional Rows.Add and the index writes fill them; the names are
''' those the code reads and writes. Columns hold what the code puts in them (Object), except
''' tbl施術明細, whose amounts are summed with Compute.
''' </summary>
Public Class DataSet_Print
    Inherits DataSet

    ''' <summary>
    ''' Each AddTable call adds its table to this DataSet's Tables as the field is set, so the
    ''' tables are added in declaration order. A table name used twice would make Tables.Add throw.
    ''' Each column list is split at every comma, so a column name cannot contain one.
    ''' </summary>
    Public ReadOnly tblレセプト患者 As PrintTable = AddTable(New PrintTable("tblレセプト患者",
        "患者ID,患者名,ﾌﾘｶﾞﾅ,施術種別,性別,生年月日年号ｺｰﾄﾞ,生年月日年号,生年月日年,生年月日月,生年月日日,生年月日,続柄,世帯主でない本人,保険種別ｺｰﾄﾞ,保険種別名,保種略称," &
        "法定FLG,負担割合,世帯主でない本人FLG,給付区分,往療理由,保険者番号,保険者名,保険者名カッコ,保険者所在地,被保険者証記号,被保険者証番号,被保険者名,被保険者ｶﾅ," &
        "被保険者生年月日年号ｺｰﾄﾞ,被保険者生年月日年号,被保険者生年月日,被保険者性別,被保険者郵便番号,被保険者住所,被保険者住所ｶﾅ,被保険者電話番号,事業所名称,事業所所在地,資格取得年月日," &
        "まる福種別,まる福種別名,まる福自己負担,まる福自己負担額,まる福償還払FLG,福祉番号,福祉市町村名,受給者番号,申請年号,申請年,申請月,申請日,請求年号,請求年,請求月,請求日,委任年号," &
        "委任年,委任月,委任日,申請者郵便番号,申請者住所,申請者名,申請者電話番号,請求者住所,請求者名,患者郵便番号,患者住所,患者電話番号,代理人名,代理人郵便番号,代理人住所,機関CD,施術所名," &
        "施術者名,登録記号番号,登録番号,施術所郵便番号,施術所住所,施術所電話番号,施術所FAX番号,保健所登録区分,預金種別,金融機関名,金融機関種別,支店名,支店種別,口座番号,口座名義人," &
        "口座名義人ｶﾅ,福_預金種別,福_金融機関名,福_金融機関種別,福_支店名,福_支店種別,福_口座番号,福_口座名義人,福_口座名義人ｶﾅ,まる福申請者名,福_委任年号,福_委任年,福_委任月," &
        "福_委任日,福_申請者郵便番号,福_申請者住所,福_申請者名,福_申請者電話番号,福_代理人名,福_代理人住所,県番号,印刷FLG,ﾚｾ代理人FLG,申請欄氏名FLG,委任欄氏名FLG," &
        "施術欄氏名FLG,まる福申請欄氏名FLG,まる福委任欄氏名FLG,まる福施術欄氏名FLG,往療種別,往療理由ｺｰﾄﾞ1,往療理由ｺｰﾄﾞ2,往療理由ｺｰﾄﾞ3,要介護度,施術終了FLG,会社名1," &
        "会社名2,印刷順,予備,連合会FLG,連合会福祉番号FLG"))
    Public ReadOnly tblレセプト傷病 As PrintTable = AddTable(New PrintTable("tblレセプト傷病",
        "患者ID,傷病名,傷病種別1,傷病種別2,傷病種別3,傷病種別4,傷病種別5,傷病種別6,傷病種別7,傷病種別名7,主要症状,業務上外,業務上その他,発病原因,摘要,摘要_その他,従事施術者名," &
        "既往症,症状,経過等1,経過等2,施術録備考,施術経過所見,発病年号,発病年,発病月,発病日,初療年月日,初療年号,初療年,初療月,初療日,転帰,同意区別,同意医師名,同意医師ｶﾅ,同意病院名," &
        "同意所在地,同意年月日_年号,同意年月日,同意要加療期間_自,同意要加療期間_至,同意期間,同意区分,同意傷病名,施術報告書交付FLG,前回交付年号,前回交付年,前回交付月"))
    Public ReadOnly tblレセプト施術 As PrintTable = AddTable(New PrintTable("tblレセプト施術",
        "患者ID,施術期間_年号,施術期間_年,施術期間_月,施術期間_日自,施術期間_日至,初検FLG,レセプト回数,施術日数,施術報告書交付料,施術合計額,一部負担金,まる福負担金,自己負担金," &
        "代理人FLG,マッサージFLG,変形徒手FLG,温罨法FLG,鍼灸,鍼FLG,灸FLG,電療FLG,電気鍼FLG,電気温灸器FLG,電気光線器具FLG,往療種別,施術所距離,領収年号,領収年," &
        "領収月,領収日"))
    Public ReadOnly tblレセプト人体図 As PrintTable = AddTable(New PrintTable("tblレセプト人体図",
        "患者ID,前右腕,前右足,前体幹,前左腕,前左足,後右肩,後右腕,後右足,後首,後体幹,後腰,後左肩,後左腕,後左足,治療部位1,前右腕2,前右足2,前体幹2,前左腕2,前左足2,後右肩2," &
        "後右腕2,後右足2,後首2,後体幹2,後腰2,後左肩2,後左腕2,後左足2,治療部位2,変形徒手（右上肢）,変形徒手（左上肢）,変形徒手（右下肢）,変形徒手（左下肢）"))
    Public ReadOnly tblレセプト施術内容 As PrintTable = AddTable(New PrintTable("tblレセプト施術内容",
        "患者ID,施術区分,初検料,施術料0単価,施術料0回数,施術料0金額,施術料1単価,施術料1回数,施術料1金額,施術料2単価,施術料2回数,施術料2金額,施術料3単価,施術料3回数,施術料3金額," &
        "施術料4単価,施術料4回数,施術料4金額,施術料0単価2,施術料0回数2,施術料0金額2,施術料1単価2,施術料1回数2,施術料1金額2,施術料2単価2,施術料2回数2,施術料2金額2," &
        "施術料3単価2,施術料3回数2,施術料3金額2,施術料4単価2,施術料4回数2,施術料4金額2,マ部位数,マ部位数2,マ部位単価,マ躰幹回数,マ右上肢回数,マ左上肢回数,マ右下肢回数,マ左下肢回数," &
        "マ躰幹金額,マ右上肢金額,マ左上肢金額,マ右下肢金額,マ左下肢金額,変形徒手肢数,変形徒手単価,変形徒手回数,変形徒手金額,変形徒手料金,変右上肢回数,変左上肢回数,変右下肢回数,変左下肢回数," &
        "変右上肢金額,変左上肢金額,変右下肢金額,変左下肢金額,温罨単価,温罨回数,温罨金額,温電単価,温電回数,温電金額,鍼単価,鍼回数,鍼金額,灸単価,灸回数,灸金額,鍼灸単価,鍼灸回数,鍼灸金額," &
        "電気鍼FLG,電気温灸器FLG,電気光線器具FLG,電療単価,電療回数,電療金額"))
    ''' <summary>
    ''' Holds one column per day, 日1 to 日31, after 患者ID, making 32 columns.
    ''' </summary>
    Public ReadOnly tblレセプト施術日 As PrintTable = AddTable(New PrintTable("tblレセプト施術日",
        "患者ID,日1,日2,日3,日4,日5,日6,日7,日8,日9,日10,日11,日12,日13,日14,日15,日16,日17,日18,日19,日20,日21,日22,日23,日24,日25," &
        "日26,日27,日28,日29,日30,日31"))
    Public ReadOnly tblレセプト往療 As PrintTable = AddTable(New PrintTable("tblレセプト往療",
        "患者ID,往療距離,往療料金,往療回数,往療金額,往療距離_加算,往療料金_加算,往療回数_加算,往療金額_加算,特別地域単価,特別地域回数,特別地域金額"))
    Public ReadOnly tblレセプト旧往療 As PrintTable = AddTable(New PrintTable("tblレセプト旧往療",
        "患者ID,往療名1,往療日1,往療距離1,往療名2,往療日2,往療距離2,往療名3,往療日3,往療距離3,往療名4,往療日4,往療距離4,往療名5,往療日5,往療距離5,往療名6,往療日6," &
        "往療距離6,往療名7,往療日7,往療距離7"))
    ''' <summary>
    ''' AddTable infers its type argument as tbl施術明細DataTable, which widens to PrintTable. The field
    ''' therefore exposes the indexer and For Each, while the table keeps the typed columns set up
    ''' in its constructor.
    ''' </summary>
    Public ReadOnly tbl施術明細 As PrintTable = AddTable(New tbl施術明細DataTable)
    ''' <summary>
    ''' This field keeps its own type, unlike tbl施術明細. Rows made by its NewRow come back as
    ''' tbl施術往療明細Row through the override in that class.
    ''' </summary>
    Public ReadOnly tbl施術往療明細 As tbl施術往療明細DataTable = AddTable(New tbl施術往療明細DataTable)
    Public ReadOnly tbl往療内訳表 As PrintTable = AddTable(New PrintTable("tbl往療内訳表",
        "患者ID,行,患者名,ﾌﾘｶﾞﾅ,法定FLG,県番号,保険者番号,被保険者住所,施術期間_年号,施術期間_年,施術期間_月,往療理由ｺｰﾄﾞ1,往療理由ｺｰﾄﾞ2,往療理由ｺｰﾄﾞ3,往療理由," &
        "要介護度,保健所登録区分,日,往療区分,実施者,施術先,往療住所,印刷順"))
    Public ReadOnly tbl一部負担金明細書 As PrintTable = AddTable(New PrintTable("tbl一部負担金明細書",
        "患者ID,患者名,ﾌﾘｶﾞﾅ,施術種別,法定FLG,県番号,保険者番号,申請年号,申請年,申請月,申請日,施術期間_年号,施術期間_年,施術期間_月,施術日数,施術所名,施術者名,施術所郵便番号," &
        "施術所住所,施術所電話番号,施術所FAX番号,施術料0回数,施術料0金額,施術料1回数,施術料1金額,施術料2回数,施術料2金額,施術料3回数,施術料3金額,施術料4回数,施術料4金額," &
        "特別地域回数,特別地域金額,往療回数,往療金額,施術報告書交付FLG,施術報告書交付料,施術合計額,一部負担金,初検料,鍼回数,鍼金額,灸回数,灸金額,鍼灸回数,鍼灸金額,電療回数,電療金額," &
        "マッサージ回数,マッサージ金額,温罨回数,温罨金額,温電回数,温電金額,変形徒手回数,変形徒手金額,印刷順"))
    Public ReadOnly tbl領収書 As PrintTable = AddTable(New PrintTable("tbl領収書",
        "患者ID,領収年号,領収年,領収月,領収日,施術期間_年号,施術期間_年,施術期間_月,施術期間_日自,施術期間_日至,施術日数,施術合計額,一部負担金,ﾏｯｻｰｼﾞ金額,初検料,鍼灸金額," &
        "特別地域金額,往療金額,施術報告書交付料,ﾚｾ代理人FLG,保険外名,保険外料金,備考,償還払FLG"))
    Public ReadOnly tbl施術報告書 As PrintTable = AddTable(New PrintTable("tbl施術報告書",
        "患者ID,患者名,ﾌﾘｶﾞﾅ,生年月日年号,生年月日,住所,法定FLG,県番号,保険者番号,同意医師名,同意病院名,報告内容,報告平均,報告経過,報告特記,交付年号,交付年,交付月,交付日," &
        "機関CD,施術所名,施術者名,施術所郵便番号,施術所住所,施術所電話番号,施術所FAX番号"))
    Public ReadOnly tbl状態記入書 As PrintTable = AddTable(New PrintTable("tbl状態記入書",
        "患者ID,評価年号,評価年,評価月,評価日,症状（筋麻痺）,症状（関節拘縮）,症状その他FLG,症状（その他）,基本動作（寝返り）,基本動作（起き上がり）,基本動作（座位）,基本動作（立ち上がり）," &
        "基本動作（立位）,痛みの強さ,前月の評価,改善の変化,必要な理由,頻回年号1,頻回年1,頻回月1,頻回年号2,頻回年2,頻回月2,頻回年号3,頻回年3,頻回月3,頻回年号4,頻回年4,頻回月4," &
        "頻回年号5,頻回年5,頻回月5"))
    Public ReadOnly tbl同意依頼書 As PrintTable = AddTable(New PrintTable("tbl同意依頼書",
        "患者ID,患者名,ﾌﾘｶﾞﾅ,生年月日年号,生年月日,年齢,施術種別,住所,同意医師名,同意病院名,依頼書症状,依頼書施術内容,紹介状,紹介年号,紹介年,紹介月,紹介日,施術所名,施術者名," &
        "施術所郵便番号,施術所住所,施術所電話番号"))
    ''' <summary>
    ''' Unlike tblレセプト施術日, this sheet carries day columns 日1 to 日37.
    ''' </summary>
    Public ReadOnly tblデータ入力用シート As PrintTable = AddTable(New PrintTable("tblデータ入力用シート",
        "患者ID,日1,日2,日3,日4,日5,日6,日7,日8,日9,日10,日11,日12,日13,日14,日15,日16,日17,日18,日19,日20,日21,日22,日23,日24,日25," &
        "日26,日27,日28,日29,日30,日31,日32,日33,日34,日35,日36,日37"))
    Public ReadOnly tblデータ入力用シート往療 As PrintTable = AddTable(New PrintTable("tblデータ入力用シート往療",
        "患者ID,行,前患家名,住所,距離"))
    ''' <summary>
    ''' The generic parameter returns the same static type it receives, so one helper can initialise
    ''' both the PrintTable fields and the fields typed as subclasses. Tables.Add throws if the
    ''' table already belongs to another DataSet.
    ''' </summary>
    Private Function AddTable(Of T As DataTable)(table As T) As T
        Tables.Add(table)
        Return table
    End Function

    ''' <summary>A report table; rows by index (tbl領収書(0)) and For Each over its rows.</summary>
    Public Class PrintTable
        Inherits DataTable
        Implements IEnumerable

        ''' <summary>
        ''' Every column is created as Object, so a cell keeps whatever value is assigned and no
        ''' conversion is applied. A name with surrounding spaces is kept with those spaces, because
        ''' the split does no trimming.
        ''' </summary>
        Public Sub New(name As String, columns As String)
            MyBase.New(name)
            For Each c In columns.Split(","c)
                Me.Columns.Add(c, GetType(Object))
            Next
        End Sub

        ''' <summary>
        ''' DataTable itself has no default indexer, so this makes table(0) mean Rows(0). An index
        ''' outside 0 to Rows.Count - 1 throws from the Rows collection. On an empty table, even
        ''' table(0) fails.
        ''' </summary>
        Default Public ReadOnly Property Item(index As Integer) As DataRow
            Get
                Return Rows(index)
            End Get
        End Property

        ''' <summary>
        ''' DataTable does not implement IEnumerable, so For Each over a PrintTable relies on this
        ''' method. The loop yields the DataRow objects as Object.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function
    End Class

    ''' <summary>One row per charged day (施術明細集計), typed for the SUM and COUNT of Compute.</summary>
    Public Class tbl施術明細DataTable
        Inherits PrintTable

        ''' <summary>
        ''' The base constructor creates 患者ID as Object. The column is then retyped here, which is
        ''' only allowed while the table has no rows.
        ''' </summary>
        Public Sub New()
            MyBase.New("tbl施術明細", "患者ID")
            Columns("患者ID").DataType = GetType(String)
            Columns.Add("行", GetType(Integer))
            Columns.Add("月度", GetType(String))
            Columns.Add("日", GetType(Integer))
            ' Typed columns convert values on assignment. For example, the string "350" is stored
            ' in 料金1 as Decimal 350, while text that cannot be converted throws ArgumentException.
            ' A Compute SUM over a Decimal column returns a Decimal total.
            For Each c In {"初検料", "料金1", "料金2", "料金3", "料金4", "施術料"}
                Columns.Add(c, GetType(Decimal))
            Next
            Columns.Add("往療名", GetType(String))
            Columns.Add("往療住所", GetType(String))
            ' Distance is the only Double here, so a SUM over it can carry binary rounding that
            ' the Decimal amounts avoid.
            Columns.Add("往療距離", GetType(Double))
            Columns.Add("往療料金", GetType(Decimal))
            Columns.Add("特別地域料金", GetType(Decimal))
            Columns.Add("訪問FLG", GetType(Integer))
            Columns.Add("施術者番号", GetType(Integer))
            For Each c In {"施術報告書交付料", "合計金額", "領収金額", "まる福負担額"}
                Columns.Add(c, GetType(Decimal))
            Next
        End Sub
    End Class

    ''' <summary>One row per visit address: 患者ID, 行, 前患家名, 住所, 距離, then the days 日1-日31.</summary>
    Public Class tbl施術往療明細DataTable
        Inherits PrintTable

        ''' <summary>
        ''' The list gives 5 leading columns plus 31 day columns, 36 in all, all of type Object.
        ''' </summary>
        Public Sub New()
            MyBase.New("tbl施術往療明細", "患者ID,行,前患家名,住所,距離," &
                "日1,日2,日3,日4,日5,日6,日7,日8,日9,日10,日11,日12,日13,日14,日15,日16,日17,日18,日19,日20," &
                "日21,日22,日23,日24,日25,日26,日27,日28,日29,日30,日31")
        End Sub

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, through NewRow or when loading. This
        ''' override makes every row of the table a tbl施術往療明細Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New tbl施術往療明細Row(builder)
        End Function

        ''' <summary>
        ''' This must name the same class that NewRowFromBuilder creates, since DataTable uses it
        ''' when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(tbl施術往療明細Row)
        End Function
    End Class

    Public Class tbl施術往療明細Row
        Inherits DataRow

        ''' <summary>
        ''' DataRowBuilder cannot be created outside System.Data, so the only way to obtain these
        ''' rows is through the table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub
    End Class

End Class
