' Holds the program's shared state: paths under the install root, OleDb connection, command and
' reader fields, and many M-prefixed settings that other code reads and writes. GetAppPath has to
' succeed before any path-based member is used. 余白設定読込 reads from 余白INI_Path, and M管理取得 opens the
' database under DATA_Path and Dataフォルダ. Both of those paths are set only by GetAppPath and by
' other code. M管理取得 replaces the shared Cnn, Cmd and Rdr fields with its own objects.
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Globalization

Module Module_ALL
    Public Cnn As OleDb.OleDbConnection
    Public Cmd As OleDb.OleDbCommand
    Public CnnZ As OleDb.OleDbConnection
    Public CmdZ As OleDb.OleDbCommand
    Public Rdr As OleDb.OleDbDataReader
    Public OLETxn As OleDb.OleDbTransaction

    ''' <summary>
    ''' This is declared without Auto, so its strings are marshalled as ANSI, unlike
    ''' GetPrivateProfileString below.
    ''' </summary>
    Public Declare Function WritePrivateProfileString Lib "KERNEL32.DLL" Alias _
          "WritePrivateProfileString" (ByVal lpAppName As String, _
          ByVal lpKeyName As String, ByVal lpString As String, _
          ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' The function copies at most nSize characters, including the terminator, into
    ''' lpReturnedString, and returns the default when the key is absent.
    ''' </summary>
    Declare Auto Function GetPrivateProfileString Lib "KERNEL32.DLL" _
    (ByVal lpAppName As String, _
    ByVal lpKeyName As String, _
    ByVal lpDefault As String, _
    ByVal lpReturnedString As StringBuilder, _
    ByVal nSize As Integer, _
    ByVal lpFileName As String) As Integer

    Public SYS_Path As String
    Public 環境INI_Path As String
    Public 余白INI_Path As String
    Public VerINI_Path As String
    Public DATA_Path As String
    Public ZIP_Path As String
    Public PLACE_Path As String
    Public Report_Path As String
    Public Exe_Path As String
    Public SRe_Path As String
    Public Ret As Short
    Public SQL As String
    Public w_Affected As Short

    ''' <summary>
    ''' Returns 0 when the paths were set and -1 when the registry value is missing. On -1 every
    ''' path field keeps its earlier value.
    ''' </summary>
    Public Function GetAppPath() As Integer
        Dim AppPATH As Object
        AppPATH = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\FOREST\Symphony", "ApplicationPath", Nothing)
        If AppPATH Is Nothing Then
            'レジストリー環境変数無し。エラー終了 
            GetAppPath = -1
            Exit Function
        End If

        ' This guarantees a trailing backslash so that plain concatenation works; for example,
        ' "C:\App" becomes "C:\App\" and DATA_Path becomes "C:\App\Data\".
        If Microsoft.VisualBasic.Right(AppPATH, 1) <> "\" Then
            AppPATH = AppPATH & "\"
        End If
        SYS_Path = AppPATH
        余白INI_Path = AppPATH & "Exe\Z_Margin.INI"
        環境INI_Path = AppPATH & "Exe\Z_Configuration.INI"
        VerINI_Path = AppPATH & "Exe\Z_Version.INI"
        DATA_Path = AppPATH & "Data\"
        ZIP_Path = AppPATH & "Exe\Zipcode.dat"
        Report_Path = AppPATH & "Reports\"
        ' Exe_Path and SRe_Path have no trailing backslash, unlike DATA_Path and Report_Path, so
        ' callers must add one.
        Exe_Path = AppPATH & "Exe"
        SRe_Path = AppPATH & "SysRestore"
        GetAppPath = 0

    End Function
    Public 検索結果CD As String
    Public 検索結果名 As String
    Public 検索結果名ｶﾅ As String
    Public 患者検索SQL As String

    Public Const Limit As String = "9999/99"

    ''' <summary>
    ''' 932 is the Windows code page for Shift_JIS.
    ''' </summary>
    Public Const EncodeType As Integer = 932

    Public Const RECPASW As String = "YOUR_PASSWORD"

    Public Mレセ往療内訳印字FLG = 0
    ''' <summary>
    ''' New String(4) allocates five elements, indexed 0 to 4.
    ''' </summary>
    Public M従事施術者名() As String = New String(4) {}
    Public M従事施術者FLG As Integer = 0
    Public M福祉医療申請FLG As Integer = 0
    Public M福祉償還払連動FLG As Integer = 0
    Public M月度 As String
    Public M世帯主本人FLG As Integer = 0

    Public Mまる福償還払FLG As Integer = 0
    Public M同意傷病名FLG As Integer = 0
    Public M要加療期間FLG As Integer = 1
    Public M月次経過所見FLG As Integer = 1

    Public F施術開始日 As Integer = 2
    Public F施術終了日 As Integer = 0
    Public F施術証明日 As Integer = 0
    Public F申請日 As Integer = 0
    Public F委任日 As Integer = 0

    Public M印刷設定0 As Integer = 0
    Public M印刷設定1 As Integer = 0
    Public M印刷設定2 As Integer = 0
    Public M印刷設定3 As Integer = 1

    Public CRレポート名 As String = ""

    Public M機関ID As Integer
    Public M最大距離 As Decimal
    Public M会社名1 As String
    Public M会社名2 As String
    Public M特別会費率 As Decimal
    Public M特別会費上限額 As Long
    Public M特別会費上限率 As Decimal

    Public CI_jaJP As CultureInfo = CultureInfo.CreateSpecificCulture("ja-JP")

    Public 選択BackColor As Color = Color.LemonChiffon
    Public 選択ForeColor As Color = SystemColors.WindowText

    Public w_RC As Double

    Public M要加療期間1 As Integer = 5
    Public M要加療期間2 As Integer = 6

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
    Public M機関県外_機関CD1 As String = ""
    Public M機関県外_機関CD2 As String = ""
    Public M機関県外_県番号1 As String = ""
    Public M機関県外_県番号2 As String = ""
    Public M機関県外_表別1 As String = ""
    Public M機関県外_表別2 As String = ""

    ''' <summary>
    ''' Walks the tree depth-first in pre-order, so each child follows its parent. A form holding a
    ''' Panel that contains a Button yields {Panel, Button}, and a control with no children yields
    ''' an empty array.
    ''' </summary>
    Public Function GetAllControls(ByVal top As Control) As Control()
        Dim controls As ArrayList = New ArrayList()
        For Each c As Control In top.Controls
            controls.Add(c)
            controls.AddRange(GetAllControls(c))
        Next

        Return DirectCast(controls.ToArray(GetType(Control)), Control())
    End Function

    Public Function 余白設定読込(ByRef 用紙種類 As String, ByRef 余白名 As String, ByRef MODE As Short) As Double
        Dim sb As StringBuilder = New StringBuilder()
        ' The capacity of 10 is passed as nSize, so a stored value longer than nine characters
        ' comes back truncated before parsing.
        sb.Capacity = 10
        GetPrivateProfileString(用紙種類, 余白名, "", sb, sb.Capacity, 余白INI_Path)
        ' Returns -1 when the key or section is missing or the value is empty, which callers can
        ' tell apart from a real margin.
        If sb.ToString() = "" Then
            Return -1
        End If
        If MODE = 1 Then
            ' With MODE 1 the value is scaled by 567; for example, "2.5" returns 1417.5. Any other
            ' MODE returns the parsed value unchanged. Double.Parse throws on non-numeric text.
            Return (Double.Parse(sb.ToString()) * 567)
        End If
        Return Double.Parse(sb.ToString())

    End Function

    ''' <summary>
    ''' The current month folder (yyyyMM) under DATA_Path; 月度切替FLG is the folder 月度切替Dialog switched to.
    ''' </summary>
    Public Dataフォルダ As String
    Public 月度切替FLG As String = ""

    ''' <summary>
    ''' Reads the first row of Q_施術者 in the current month's database into M月度, M機関ID and M施術者名.
    ''' </summary>
    Public Sub M管理取得()
        ' Dataフォルダ must already name the month folder, or the path resolves to DATA_Path &
        ' "\Data.dat".
        Cnn = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & Dataフォルダ & "\Data.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        Cnn.Open()
        Cmd = Cnn.CreateCommand()
        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        Rdr = Cmd.ExecuteReader()
        ' Only the first row is used. When the query returns no rows, M月度, M機関ID and M施術者名 keep
        ' their previous values.
        If Rdr.Read() Then
            ' The value is parsed and reformatted, so any parseable date text becomes a fixed
            ' year/month/day form.
            M月度 = Date.Parse(Rdr("月度")).ToString("yyyy/MM/dd")
            M施術者名 = ""
            ' A null @機関ID converts to "", which leaves M機関ID unchanged and M施術者名 empty.
            If Not String.IsNullOrEmpty(Rdr("@機関ID").ToString) Then
                M機関ID = Rdr("@機関ID")
                M施術者名 = Rdr("施術者名").ToString
            End If
        End If
        Rdr.Close()
        Cmd.Dispose()
        Cnn.Close()
    End Sub

End Module
