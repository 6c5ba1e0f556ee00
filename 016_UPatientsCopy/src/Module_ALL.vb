' Holds process-wide state shared by the forms: OleDb connections, commands, a single shared data
' reader and transaction, installation paths, and settings fields for the practice, payment
' accounts and print options. GetAppPath reads the installation root from the registry and derives
' the INI, data, zip and report paths from it, so it must succeed before anything reads those
' paths. 余白設定読込 relies on that, since it reads margin values from the INI path set there through
' the imported kernel32 profile functions. GetAllControls is a standalone recursive walk of a
' control tree.
Option Strict Off

Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.Text
Imports System.Globalization
Imports System.Runtime.InteropServices
Module Module_ALL

   Public Const Limit As String = "9999/99"

   ''' <summary>
   ''' Cmd is the command レコート追加 uses to read the source patient's rows, so its connection has to be
   ''' open whenever a copy runs.
   ''' </summary>
   Public Cnn As OleDbConnection
   Public Cmd As OleDbCommand
   Public CnnZ As OleDbConnection
   Public CmdZ As OleDbCommand
   Public Const RECPASW As String = "YOUR_RECORD_PASSWORD"

   ''' <summary>
   ''' A single reader is shared by every caller: 患者コピー実行 and レコート追加 both assign it, and each closes
   ''' it before the next ExecuteReader replaces it.
   ''' </summary>
   Public Rdr As OleDbDataReader
   ''' <summary>
   ''' 患者コピー実行 assigns this transaction, then commits it or rolls it back in its error handler.
   ''' </summary>
   Public OLETxn As OleDbTransaction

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

   Public 検索結果CD As String
   Public 検索結果名 As String
   Public 検索結果名ｶﾅ As String
   Public 患者検索SQL As String

   Public Const EncodeType = 932


   Public M月度 As String
   '--------------------------------------
   '   環境マスタ
   '--------------------------------------
   Public M機関ID As Integer
   Public M最大距離 As Decimal
   Public M会社名1 As String
   Public M会社名2 As String
   Public M特別会費率 As Decimal
   Public M特別会費上限額 As Long
   Public M特別会費上限率 As Decimal
   

   Public w_RC As Double

   Public Mレセ往療内訳印字FLG = 0
   '--------------------------------------
   '　　施術録内訳　設定情報（パラメータ）
   '--------------------------------------
   Public M従事施術者名(4) As String
   Public M従事施術者FLG As Integer = 0
   Public M福祉医療申請FLG As Integer = 0
   Public M福祉償還払連動FLG As Integer = 0
   Public M世帯主本人FLG As Integer = 0
   Public Mまる福償還払FLG As Integer = 0
   Public M傷病名付記FLG As Integer = 9
   Public M同意書区分FLG As Integer = 0
   Public M同意傷病名FLG As Integer = 1
   Public M要加療期間FLG As Integer = 1
   Public M温変併施FLG As Integer = 0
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



   '**************************************************
   ' 全Control取得ユーザー関数
   '--------------------------------------------------
   '　機能：コントロールの配下に存在するすべての
   '       コントロールの配列を取得する
   '**************************************************
   Public Function GetAllControls(ByVal top As Control) As Control()
      ' Builds the list depth-first, adding each child before its own descendants, so a container
      ' precedes the controls inside it; a control with no children returns an empty array, which
      ' ends the recursion.
      Dim buff As ArrayList = New ArrayList()
      Dim c As Control
      For Each c In top.Controls
         buff.Add(c)
         buff.AddRange(GetAllControls(c))
      Next c
      ' ToArray with an element type yields a typed Control() rather than Object().
      Return CType(buff.ToArray(GetType(Control)), Control())
   End Function

   '**************************************************
   ' アプリケーションパス取得
   '**************************************************
   Public Function GetAppPath() As Integer
      ' GetValue returns Nothing when the value is absent, giving -1 before any path field is
      ' assigned, so they keep whatever they held before.
      Dim wPath As Object = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\FOREST\Symphony", "ApplicationPath", Nothing)
      If wPath Is Nothing Then
         Return -1
      End If
      ' Ensures exactly one trailing backslash, so the concatenations below produce paths like
      ' root\Exe\Z_Margin.INI whether or not the registry value ended with one.
      If Right(wPath, 1) <> "\" Then
         wPath = wPath & "\"
      End If
      SYS_Path = wPath
      余白INI_Path = wPath & "Exe\Z_Margin.INI"
      環境INI_Path = wPath & "Exe\Z_Configuration.INI"
      VerINI_Path = wPath & "Exe\Z_Version.INI"
      DATA_Path = wPath & "Data\"
      ZIP_Path = wPath & "Exe\Zipcode.dat"
      Report_Path = wPath & "Reports\"
      ' Exe_Path and SRe_Path end without a backslash, unlike DATA_Path and Report_Path, so users
      ' of these two must add the separator themselves.
      Exe_Path = wPath & "Exe"
      SRe_Path = wPath & "SysRestore"
      Return 0
   End Function

   '**************************************************
   ' 余白設定読込
   '**************************************************
   Public Function 余白設定読込(ByRef 用紙種類 As String, ByRef 余白名 As String, ByRef MODE As Short) As Double
      Dim sb As New StringBuilder
      ' The capacity is passed as nSize, so at most 9 characters of the value come back (the
      ' buffer also holds the terminating null) and longer values are truncated.
      sb.Capacity = 10
      GetPrivateProfileString(用紙種類, 余白名, "", sb, sb.Capacity, 余白INI_Path)
      ' A missing section or key returns the empty default, reported as -1.
      If String.IsNullOrEmpty(sb.ToString) Then
         Return -1
      End If
      If MODE = 1 Then
         ' MODE 1 scales the value by 567, e.g. a stored 1.5 yields 850.5; Double.Parse uses the
         ' current culture and throws on non-numeric text.
         Return Double.Parse(sb.ToString) * 567
      End If
      Return Double.Parse(sb.ToString)
   End Function

#Region "Window API関連"

   ''' <summary>
   ''' A fixed Japanese culture, for formatting that must not follow the machine's regional
   ''' settings.
   ''' </summary>
   Public CI_jaJP As CultureInfo = CultureInfo.CreateSpecificCulture("ja-JP")

   '**************************************************
   ' INIファイル書込み
   '--------------------------------------------------
   '
   '**************************************************
   Declare Function WritePrivateProfileString Lib "KERNEL32.DLL" ( _
   ByVal lpAppName As String, _
   ByVal lpKeyName As String, _
   ByVal lpString As String, _
   ByVal lpFileName As String) As Integer

   '**************************************************
   ' INIファイル読込み
   '--------------------------------------------------
   '
   '**************************************************
   Declare Auto Function GetPrivateProfileString Lib "KERNEL32.DLL" ( _
   ByVal lpAppName As String, _
   ByVal lpKeyName As String, _
   ByVal lpDefault As String, _
   ByVal lpReturnedString As StringBuilder, _
   ByVal nSize As Integer, _
   ByVal lpFileName As String) As Integer

#End Region


#Region "環境"

   ''' <summary>
   ''' Background and text colours for the selected control.
   ''' </summary>
   Public 選択BackColor As Color = Color.LemonChiffon
   Public 選択ForeColor As Color = SystemColors.WindowText

   ''' <summary>
   ''' Initial values, in effect until other code assigns these fields.
   ''' </summary>
   Public M要加療期間1 As Integer = 5
   Public M要加療期間2 As Integer = 6

   '施術所設定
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
   Public M保健所登録区分 As Integer = 0      '0:県内  1:県外
   Public M支部 As String = ""
   Public M地区 As String = ""
   Public M県番号 As String = ""

   '委任払
   Public M預金種別 As Integer = 0            '0:未設定 1:普通　2:当座   
   Public M金融機関名 As String = ""
   Public M金融機関種別 As Integer = 0        '0:未設定　1:銀行 2:信用金庫 3:労働金庫　4:農協漁協　8:その他
   Public M金融機関CD As String = ""
   Public M支店名 As String = ""
   Public M支店種別 As Integer = 0            '0:本店 1:支店
   Public M支店CD As String = ""
   Public M口座番号 As String = ""
   Public M口座名義人 As String = ""
   Public M口座名義金額ｶﾅ As String = ""
   Public M委任人名 As String = ""
   Public M委任人郵便番号 As String = ""
   Public M委任人住所 As String = ""

   '償還払
   Public M代理人名 As String = ""
   Public M代理人郵便番号 As String = ""
   Public M代理人住所 As String = ""
   Public M代理人預金種別 As Integer = 0            '0:未設定 1:普通　2:当座   
   Public M代理人金融機関名 As String = ""
   Public M代理人金融機関種別 As Integer = 0        '0:未設定　1:銀行 2:信用金庫 3:労働金庫　4:農協漁協　8:その他
   Public M代理人金融機関CD As String = ""
   Public M代理人支店名 As String = ""
   Public M代理人支店種別 As Integer = 0            '0:本店 1:支店
   Public M代理人支店CD As String = ""
   Public M代理人口座番号 As String = ""
   Public M代理人口座名義人 As String = ""
   Public M代理人口座名義金額ｶﾅ As String = ""

   '県外
   Public M機関県外_機関CD1 As String = ""
   Public M機関県外_機関CD2 As String = ""
   Public M機関県外_県番号1 As String = ""
   Public M機関県外_県番号2 As String = ""
   Public M機関県外_表別1 As String = ""
   Public M機関県外_表別2 As String = ""
#End Region

End Module
