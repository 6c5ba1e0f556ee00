''' <summary>
''' Holds state shared by the whole program: OleDb connection and command objects, install-relative
''' folder and INI paths, print flags, and practitioner, bank and agent details that any form can
''' read or overwrite. GetAppPath reads the install root from the registry and derives every path
''' field from it. It must succeed before 余白設定読込 is called, because that function reads the margin
''' INI through 余白INI_Path. GetAllControls is a separate helper that flattens a form's control tree.
''' </summary>
Module Module_ALL


    'ほとんどのフォームで有効
    Public Cnn As Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Cnn/Cmd and CnnZ/CmdZ start as Nothing and must be assigned before use.
    ''' </summary>
    Public Cmd As Data.OleDb.OleDbCommand

    Public CnnZ As Data.OleDb.OleDbConnection
    Public CmdZ As Data.OleDb.OleDbCommand

    '新効率システム条件
    Public Const RECPASW = "YOUR_DB_PASSWORD"


    '通常使用予定
    Public Rdr As Data.OleDb.OleDbDataReader  'Reader


    'IFReaderで稼動中
    Public OLETxn As Data.OleDb.OleDbTransaction              'OleDbトランザクション設定


    'アクセスの単位
    Public mRdr As Data.OleDb.OleDbDataReader

    'INIファイル読込み
    <System.Runtime.InteropServices.DllImport("KERNEL32.DLL", EntryPoint:="WritePrivateProfileString")> _
    Public Function WritePrivateProfileString _
    (ByVal lpAppName As String, ByVal lpKeyName As String, _
     ByVal lpString As String, ByVal lpFileName As String) As Integer
    End Function

    <System.Runtime.InteropServices.DllImport("KERNEL32.DLL", _
    CharSet:=System.Runtime.InteropServices.CharSet.Auto)> _
    Public Function GetPrivateProfileString(ByVal lpAppName As String, _
     ByVal lpKeyName As String, ByVal lpDefault As String, _
     ByVal lpReturnedString As System.Text.StringBuilder, _
     ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    End Function


    ''' <summary>
    ''' These path fields stay Nothing until GetAppPath succeeds.
    ''' </summary>
    Public SYS_Path As String            '自己カレントパス情報
    Public 環境INI_Path As String         '環境情報INIフォルダパス
    Public 余白INI_Path As String         '余白情報INIフォルダパス
    Public VerINI_Path As String             'バージョンINIフォルダパス
    Public DATA_Path As String             'DATAフォルダパス(Access)
    Public ZIP_Path As String             'ZIPコードデータパス
    Public PLACE_Path As String           '施術所DIRデータパス
    Public Report_Path As String           'レポートデータパス
    Public Exe_Path As String            'Exeフォルダパス
    Public SRe_Path As String
    '新ＤＢ用
    Public Ret As Short                  '作業用Short


    Public SQL As String                    '汎用変数（SQL設定）用
    Public w_Affected As Short              '戻りRecordCount


    Public 検索結果CD As String              '検索結果変数（Search_Ｘで検索）
    Public 検索結果名 As String
    Public 検索結果名ｶﾅ As String
    Public 患者検索SQL As String            '選択SQLを示す



    Public Const EncodeType As Integer = 932


    Public Const Limit As String = "9999/99"

    '年度判定用
    Public M月度 As String


    Public M機関ID As Integer         'INTEGER
    Public M最大距離 As Decimal      'MONEY

    Public M会社名1 As String        'TEXT 50
    Public M会社名2 As String        'TEXT 50
    Public M特別会費率 As Decimal   'MONEY
    Public M特別会費上限額 As Long  'MONEY
    Public M特別会費上限率 As Decimal   'MONEY

    'アプリケーション内使用変数
    Public w_RC As Double


    Public CRレポート名 As String = ""

    ''' <summary>
    ''' Walks the tree depth first, and each control is added before its descendants. For example, a
    ''' form holding a panel that contains a button yields [panel, button]. The top control itself
    ''' is not included. A control with no children contributes only itself.
    ''' </summary>
    Public Function GetAllControls(ByVal top As System.Windows.Forms.Control) As System.Windows.Forms.Control()

        Dim allCtls As New System.Collections.ArrayList
        For Each ctl As System.Windows.Forms.Control In top.Controls
            'System.Windows.Forms.Control[]にしたいので、
            '一旦配列を格納できるArrayListにする
            allCtls.Add(ctl)
            ' The recursion returns an empty array for leaf controls, so AddRange adds nothing
            ' there.
            allCtls.AddRange(GetAllControls(ctl))
        Next ctl

        'System.Windows.Forms.Control[]にキャストする
        Return DirectCast( _
            allCtls.ToArray(GetType(System.Windows.Forms.Control)), _
            System.Windows.Forms.Control())
    End Function

    'レポート印刷設定関連
    Public Mレセ往療内訳印字FLG = 0
    Public M機関コード印字FLG = 1
    ''' <summary>
    ''' A bound of 4 gives five elements, indexed 0 to 4.
    ''' </summary>
    Public M従事施術者名(4) As String
    Public M従事施術者FLG As Integer = 0
    Public M福祉医療申請FLG As Integer = 0
    Public M福祉償還払連動FLG As Integer = 0
    Public M世帯主本人FLG As Integer = 0
    Public Mまる福償還払FLG As Integer = 0
    Public M同意書区分FLG As Integer = 0
    Public M同意傷病名FLG As Integer = 0
    Public M要加療期間FLG As Integer = 0
    Public M月次経過所見FLG As Integer = 1

    Public F施術開始日 As Integer = 2
    Public F施術終了日 As Integer = 0
    Public F施術証明日 As Integer = 0
    Public F申請日 As Integer = 0
    Public F委任日 As Integer = 0

    Public M印刷設定0 As Integer = 1
    Public M印刷設定1 As Integer = 0
    Public M印刷設定2 As Integer = 0
    Public M印刷設定3 As Integer = 0
    Public M要加療期間1 As Integer = 5
    Public M要加療期間2 As Integer = 6


    ''' <summary>
    ''' Unlike Cnn and Cmd, these objects are created when the module initialises, so they are never
    ''' Nothing, although the connection has no connection string yet.
    ''' </summary>
    Public mCnn As New System.Data.OleDb.OleDbConnection
    Public mCmd As New System.Data.OleDb.OleDbCommand

    ''' <summary>
    ''' A fixed ja-JP culture, so formatting that uses it does not depend on the machine's regional
    ''' settings.
    ''' </summary>
    Public CI_jaJP As System.Globalization.CultureInfo = _
                        System.Globalization.CultureInfo.CreateSpecificCulture("ja-JP")

    'グリッド選択色
    Public 選択BackColor As System.Drawing.Color = _
                System.Drawing.Color.LemonChiffon

    ''' <summary>
    ''' A system colour, so it follows the user's Windows colour scheme rather than being fixed.
    ''' </summary>
    Public 選択ForeColor As System.Drawing.Color = _
           System.Drawing.SystemColors.WindowText

    'アプリケーション内使用変数
    Public M機関CD_鍼 As String = ""
    Public M機関CD_マ As String = ""
    Public M施術所名 As String = ""
    Public M登録記号番号 As String = ""
    Public M施術者登録番号 As String = ""
    Public M免許番号_鍼 As String = ""
    Public M免許番号_灸 As String = ""
    Public M免許番号_マ As String = ""
    Public M施術者名 As String = ""
    Public M施術者名ｶﾅ As String = ""
    Public M施術所郵便番号 As String = ""
    Public M施術所住所 As String = ""
    Public M施術所電話番号 As String = ""
    Public M施術所FAX番号 As String = ""
    Public M保健所登録区分 As Integer = 0
    Public M支部 As String = ""
    Public M地区 As String = ""
    Public M県番号 As String = ""
    Public M預金種別 As Integer = 0
    Public M金融機関名 As String = ""
    Public M金融機関種別 As Integer = 0
    Public M金融機関CD As String = ""
    Public M支店名 As String = ""
    Public M支店種別 As Integer = 0
    Public M支店CD As String = ""
    Public M口座番号 As String = ""
    Public M口座名義人 As String = ""
    Public M口座名義金額ｶﾅ As String = ""
    Public M委任人名 As String = ""
    Public M委任人郵便番号 As String = ""
    Public M委任人住所 As String = ""
    Public M代理人名 As String = ""
    Public M代理人郵便番号 As String = ""
    Public M代理人住所 As String = ""

    Public M代理人預金種別 As Integer = 0
    Public M代理人金融機関名 As String = ""
    Public M代理人金融機関種別 As Integer = 0
    Public M代理人金融機関CD As String = ""
    Public M代理人支店名 As String = ""
    Public M代理人支店種別 As Integer = 0
    Public M代理人支店CD As String = ""
    Public M代理人口座番号 As String = ""
    Public M代理人口座名義人 As String = ""
    Public M代理人口座名義金額ｶﾅ As String = ""

    '遠方理由対応（６１・２１比較警告）
    Public M機関県外_機関CD1 As String = ""
    Public M機関県外_機関CD2 As String = ""
    Public M機関県外_県番号1 As String = ""
    Public M機関県外_県番号2 As String = ""
    Public M機関県外_表別1 As String = ""
    Public M機関県外_表別2 As String = ""

    ''' <summary>
    ''' Returns 0 after setting every path field, or -1 when the registry value is missing. On
    ''' failure all path fields keep their previous values.
    ''' </summary>
    Public Function GetAppPath() As Integer
        Dim pathObj As Object

        pathObj = My.Computer.Registry.GetValue( _
                    "HKEY_LOCAL_MACHINE\SOFTWARE\FOREST\Symphony", _
                    "ApplicationPath", Nothing)
        If pathObj Is Nothing Then
            Return -1
        End If

        Dim path As Object = pathObj
        ' Guarantees exactly one trailing backslash before concatenation. "C:\App" becomes
        ' "C:\App\", so DATA_Path becomes "C:\App\Data\".
        If Right(path, 1) <> "\" Then
            path = path & "\"
        End If
        SYS_Path = path
        余白INI_Path = path & "Exe\Z_Margin.INI"
        環境INI_Path = path & "Exe\Z_Configuration.INI"
        VerINI_Path = path & "Exe\Z_Version.INI"
        DATA_Path = path & "Data\"
        ZIP_Path = path & "Exe\Zipcode.dat"
        Report_Path = path & "Reports\"
        ' Exe_Path and SRe_Path have no trailing backslash, unlike DATA_Path and Report_Path, so
        ' callers must add one themselves.
        Exe_Path = path & "Exe"
        SRe_Path = path & "SysRestore"

        Return 0
    End Function
    ''' <summary>
    ''' Returns the margin value from the section named by 用紙種類 and the key named by 余白名, or -1 when
    ''' the entry is absent or empty. A stored value of "-1" therefore looks the same as a missing
    ''' entry. The ByRef arguments are never modified.
    ''' </summary>
    Public Function 余白設定読込(ByRef 用紙種類 As String,
                            ByRef 余白名 As String, ByRef MODE As Short) As Double

        Dim retVal As New System.Text.StringBuilder
        ' Capacity is also passed as nSize, so at most 9 characters plus the terminator are read,
        ' and longer INI values are cut short.
        retVal.Capacity = 10

        ' The API's return count is ignored. Emptiness of the buffer is the only test for a
        ' missing key, because the default passed is "".
        Module_ALL.GetPrivateProfileString(用紙種類, 余白名, "",
                                            retVal, retVal.Capacity, 余白INI_Path)
        If String.IsNullOrEmpty(retVal.ToString) Then
            Return -1
        End If

        ' With MODE 1, the stored number is scaled by 567. For example, "1.5" returns 850.5, while
        ' any other MODE returns 1.5 unchanged. Double.Parse throws on non-numeric text and uses
        ' the current culture's decimal separator.
        If MODE = 1 Then Return Double.Parse(retVal.ToString) * 567
        Return Double.Parse(retVal.ToString)

    End Function

End Module
