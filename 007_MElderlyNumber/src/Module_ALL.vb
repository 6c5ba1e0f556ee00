''' <summary>
''' Holds the program-wide state that every form shares: fixed constants, Win32 INI declarations,
''' change flags, print and date settings, database objects, install paths and the practice,
''' practitioner and bank detail fields. GetAppPath reads the install folder from the registry and
''' fills the path fields. It must therefore run before anything that uses them, such as 余白設定読込,
''' which reads a margin from the file at 余白INI_Path. GetAllControls is a standalone helper that
''' flattens a control tree.
''' </summary>
Module Module_ALL
    '固定データ（削除禁止）
    Public Const Limit As String = "9999/99"

    Public Declare Function WritePrivateProfileString Lib "KERNEL32.DLL" Alias "WritePrivateProfileString" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' With Auto the Unicode entry point is used. It copies at most nSize minus one characters into
    ''' the buffer, truncates longer values and returns the count copied.
    ''' </summary>
    Public Declare Auto Function GetPrivateProfileString Lib "KERNEL32.DLL" Alias "GetPrivateProfileString" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As System.Text.StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    '変更フラグ
    Public Mレセ往療内訳印字FLG = 0
    Public M従事施術者FLG As Integer = 0
    Public M福祉医療申請FLG As Integer = 0
    Public M福祉償還払連動FLG As Integer = 0
    Public M世帯主本人FLG As Integer = 0
    Public Mまる福償還払FLG As Integer = 0
    Public M傷病名付記FLG As Integer = 9
    Public M同意書区分FLG As Integer = 0
    Public M同意傷病名FLG As Integer = 1
    Public M要加療期間FLG As Integer = 1   'V9.0
    Public M温変併施FLG As Integer = 0
    Public M月次経過所見FLG As Integer = 1  'V9.0
    'V35.30 S
    Public F施術開始日 As Integer = 2
    Public F施術終了日 As Integer = 0
    Public F施術証明日 As Integer = 0
    Public F申請日 As Integer = 0
    Public F委任日 As Integer = 0
    Public M印刷設定0 As Integer = 0
    Public M印刷設定1 As Integer = 0
    Public M印刷設定2 As Integer = 0
    Public M印刷設定3 As Integer = 1
    'V35.30 E
    Public M従事施術者名(4) As String  'V15.10
    '国税庁電子納税の戻り値
    Public w_RC As Double

    'ＣＲレポート用
    Public CRレポート名 As String = ""

    '各種プロパティーの値取得
    Public CI_jaJP As System.Globalization.CultureInfo = _
    System.Globalization.CultureInfo.CreateSpecificCulture("ja-JP")

    'フォーカス取得色用
    Public 選択BackColor As System.Drawing.Color = System.Drawing.Color.LemonChiffon
    Public 選択ForeColor As System.Drawing.Color = System.Drawing.SystemColors.WindowText

    '要加療期間文言変更時のデフォルト
    Public M要加療期間1 As Integer = 5
    Public M要加療期間2 As Integer = 6

#Region "その他定数"

    Public Cnn As OleDb.OleDbConnection
    Public CnnZ As OleDb.OleDbConnection
    Public Cmd As OleDb.OleDbCommand
    Public CmdZ As OleDb.OleDbCommand
    Public Rdr As OleDb.OleDbDataReader
    Public OLETxn As OleDb.OleDbTransaction
    Public Const RECPASW As String = "DB_PASSWORD_PLACEHOLDER"

    'システム設定
    Public SYS_Path As String
    Public 環境INI_Path As String
    Public 余白INI_Path As String
    Public VerINI_Path As String
    Public DATA_Path As String
    Public ZIP_Path As String
    Public PLACE_Path As String
    Public Report_Path As String
    Public Exe_Path As String       'バージョン番号取得用
    Public SRe_Path As String       'システム復元
    Public Ret As Short
    Public SQL As String
    Public w_Affected As Short

    '患者検索用
    Public 検索結果CD As String
    Public 検索結果名 As String
    Public 検索結果名ｶﾅ As String
    Public 患者検索SQL As String

    '文字列のバイト数をカウント
    Public Const EncodeType As Integer = 932 'Shift JIS

#End Region

#Region "システム設定値"

    '言語環境情報
    Public M月度 As String

    '施術所の県内郡市区町村
    Public M機関ID As Integer
    Public M最大距離 As Decimal

    Public M会社名1 As String
    Public M会社名2 As String

    '特別会費率
    Public M特別会費率 As Decimal
    '特別会費上級額
    Public M特別会費上限額 As Long
    '特別会費上級率
    Public M特別会費上限率 As Decimal

#Region ""

    Public M機関CD_鍼 As String = ""        '施術所の機関コード１（県） V15.2
    Public M機関CD_マ As String = ""        '施術所の機関コード１（県） V15.2

    Public M施術所名 As String = ""         '施術所の名称
    Public M登録記号番号 As String = ""     '施術所の登録記号番号
    Public M施術者登録番号 As String = ""   'V16.0

    Public M免許番号_鍼 As String = ""      '施術者の免許番号
    Public M免許番号_灸 As String = ""      '施術者の免許番号
    Public M免許番号_マ As String = ""      '施術者の免許番号
    Public M施術者名 As String = ""         '施術者の名称
    Public M施術者名ｶﾅ As String = ""       '施術者名称カナ

    Public M施術所郵便番号 As String = ""   '施術者の郵便番号  
    Public M施術所住所 As String = ""       '施術者の住所
    Public M施術所電話番号 As String = ""   '施術者の電話番号
    Public M施術所FAX番号 As String = ""    'V19.03

    Public M保健所登録区分 As Integer = 0 'V17.02

    Public M支部 As String = ""
    Public M地区 As String = ""
    Public M県番号 As String = ""

    Public M預金種別 As Integer = 0         '預金種別 0:普通,1:当座,2:納期
    Public M金融機関名 As String = ""
    Public M金融機関種別 As Integer = 0    'V17.04
    Public M金融機関CD As String = ""      'V13.0
    Public M支店名 As String = ""
    Public M支店種別 As Integer = 0         'V17.04
    Public M支店CD As String = ""          'V13.0
    Public M口座番号 As String = ""
    Public M口座名義人 As String = ""
    Public M口座名義金額ｶﾅ As String = ""   'V14.0

    Public M委任人名 As String = ""
    Public M委任人郵便番号 As String = ""
    Public M委任人住所 As String = ""

    Public M代理人名 As String = ""
    Public M代理人郵便番号 As String = ""
    Public M代理人住所 As String = ""

    Public M代理人預金種別 As Integer = 0   '預金種別 0:普通,1:当座,2:納期
    Public M代理人金融機関名 As String = ""
    Public M代理人金融機関種別 As Integer = 0    'V17.04
    Public M代理人金融機関CD As String = ""        'V13.0
    Public M代理人支店名 As String = ""
    Public M代理人支店種別 As Integer = 0     'V17.04
    Public M代理人支店CD As String = ""        'V13.0
    Public M代理人口座番号 As String = ""      'V22.05
    Public M代理人口座名義人 As String = ""    'V22.05
    Public M代理人口座名義金額ｶﾅ As String = ""
    ''V16.0の代理人口座情報は削除

    Public M機関県外_機関CD1 As String = ""     'V21.0
    Public M機関県外_機関CD2 As String = ""     'V21.0
    Public M機関県外_県番号1 As String = ""     'V21.0
    Public M機関県外_県番号2 As String = ""     'V21.0
    Public M機関県外_表別1 As String = ""       'V21.0
    Public M機関県外_表別2 As String = ""       'V21.0

#End Region

#End Region

#Region "全コントロール・フォーム再帰的取得"
    ''' <summary>
    ''' Walks the tree depth-first and returns every descendant of top in pre-order, leaving out top
    ''' itself. For a form holding a panel with two text boxes the result is the panel, the first
    ''' box, then the second box. A control with no children yields an empty array.
    ''' </summary>
    Function GetAllControls(ByVal top As Control) As Control()
        Dim mc As New System.Collections.ArrayList()

        Dim ctrl As Control

        For Each ctrl In top.Controls
            mc.Add(ctrl)
            mc.AddRange(GetAllControls(ctrl))
        Next ctrl

        ' ToArray with the Control type builds a typed array, which is what lets DirectCast to
        ' Control() succeed.
        Return DirectCast(mc.ToArray(GetType(System.Windows.Forms.Control)), System.Windows.Forms.Control())
    End Function
#End Region

    ''' <summary>
    ''' Returns -1 and leaves every path field unchanged when the ApplicationPath value is absent.
    ''' Otherwise it sets them and returns 0, so callers must check the result before using any
    ''' path.
    ''' </summary>
    Public Function GetAppPath() As Integer

        Dim AppPath As Object
        Dim s As String

        s = "HKEY_LOCAL_MACHINE\SOFTWARE\FOREST\Symphony"

        'パス取得
        AppPath = My.Computer.Registry.GetValue(s, "ApplicationPath", Nothing)
        ' Registry.GetValue gives Nothing both when the key is missing and when the value name is
        ' missing.
        If AppPath Is Nothing Then
            Return -1
        Else
            '最後に「\」を付加
            If Right(CType(AppPath, String), 1) <> "\" Then
                AppPath = AppPath & "\"
            End If
            SYS_Path = AppPath
            余白INI_Path = AppPath & "Exe\Z_Margin.INI"
            環境INI_Path = AppPath & "Exe\Z_Configuration.INI"
            VerINI_Path = AppPath & "Exe\Z_Version.INI"
            DATA_Path = AppPath & "Data\"
            ZIP_Path = AppPath & "Exe\Zipcode.dat"
            Report_Path = AppPath & "Reports\"
            ' Exe_Path and SRe_Path end without a backslash, unlike DATA_Path and Report_Path, so
            ' code appending file names to them must add the separator.
            Exe_Path = AppPath & "Exe" 'バージョン番号取得用
            SRe_Path = AppPath & "SysRestore" 'システム復元 V12.6
            Return 0
        End If

    End Function

    ''' <summary>
    ''' Reads key 余白名 from section 用紙種類 of the margin INI and parses it as a number. MODE 1 scales
    ''' the value by 567, while any other MODE returns it as stored. A result of -1 signals a
    ''' missing or empty entry.
    ''' </summary>
    Public Function 余白設定読込(ByRef 用紙種類 As String, ByRef 余白名 As String, ByRef MODE As Short) As Double

        Dim lpDefault As String = ""
        Dim lpReturnedString As New System.Text.StringBuilder
        Dim readLen As Integer

        ' The buffer holds 10 characters including the terminator, so stored values longer than 9
        ' characters come back truncated.
        lpReturnedString.Capacity = 10
        readLen = GetPrivateProfileString(用紙種類, 余白名, lpDefault, lpReturnedString, lpReturnedString.Capacity, 余白INI_Path)

        ' A missing key returns lpDefault, which is empty, so absence and an empty value both give
        ' -1.
        If String.IsNullOrEmpty(lpReturnedString.ToString) = True Then
            Return -1
        End If

        If MODE = 1 Then
            ' Double.Parse uses the current culture and throws on non-numeric text. For a stored
            ' 1.5 with MODE 1, the result is 1.5 × 567 = 850.5.
            Return Double.Parse(lpReturnedString.ToString) * 567
        Else
            Return Double.Parse(lpReturnedString.ToString)
        End If

    End Function

End Module
