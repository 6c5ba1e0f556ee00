' Upgrades every monthly database under the install folder's Data directory to the current schema
' and fee tables, then overwrites the installed Exe, Reports and SysRestore files with copies from
' the updater's own folder. Control enters through the form events: Load and Shown check the setup
' path and the INI edition, and the start button drives the rest in order. For each Data subfolder
' the start handler opens that folder's Data.dat, binds the shared Cmd and uCmd fields to the
' connection and reads the month into M月度. It then calls the Ver* steps whose threshold is above
' the INI version, oldest first. Each Ver* step relies on those two fields and on M月度 to choose
' its fee values. A failure that escapes a step shows a message and ends the whole run.
Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' Checks the edition, runs the schema and fee steps on every Data subfolder, then copies program,
''' report and restore files into the install folder.
''' </summary>
Public Class アップデート

  ''' <summary>
  ''' Version read from the INI VERSION key. It is compared as a string against fixed eight-digit
  ''' thresholds, which orders correctly only because every value has the same width and only
  ''' digits. The all-zero default is below every threshold, so a missing key runs every Ver* step.
  ''' </summary>
  Dim Ver番号 As String = "00000000"
  ''' <summary>
  ''' Month of the database now being upgraded, set from M_管理 for each folder. The Ver* steps
  ''' compare ToString("yyyyMM") against fixed strings. When M_管理 has no rows this field is not
  ''' reset, so it keeps the previous folder's month, or the Date default for the first folder.
  ''' </summary>
  Dim M月度 As Date

  ''' <summary>
  ''' Only FormClosed uses this field; the start handler opens its own Using-scoped connection per
  ''' folder.
  ''' </summary>
  Dim Cnn As OleDbConnection
  ''' <summary>
  ''' Cmd and uCmd are re-created for every folder from that folder's connection, and every Ver*
  ''' step issues its SQL through them, so those steps may only run inside the per-folder loop.
  ''' </summary>
  Dim Cmd As OleDbCommand
  Dim uCmd As OleDbCommand

  ''' <summary>
  ''' Late-bound speech object. It stays Nothing when the COM class is not registered, and every
  ''' speech call first checks for Nothing, so the updater also works silently.
  ''' </summary>
  Dim pVoice

  ''' <summary>
  ''' Shows the form before the checks so that the message boxes and spoken text appear with the
  ''' window already on screen.
  ''' </summary>
  Private Sub MyBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.Show()
    Application.DoEvents()

    ' A return of -1 means no setup path. End then stops the whole application, not just this
    ' form.
    If GetAppPath() = -1 Then
      MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Me.Close()
      End
    End If

    ' The COM class is looked up under HKEY_CLASSES_ROOT before CreateObject, so a missing
    ' component skips speech instead of throwing.
    If My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\VbPCTK.Voice", "", Nothing) IsNot Nothing Then
      pVoice = CreateObject("VbPCTK.Voice")
      pVoice.Cancel()
      pVoice.Go("シンフォニー ドット　ネット アップデートを開始しました")
      pVoice.BusyWait()
    End If

    ' The buttons are enabled only after the load checks have passed.
    ToolStripStatusLabel.Text = ""
    Btn_中断.Enabled = True
    Btn_開始.Enabled = True
  End Sub

  ''' <summary>
  ''' Runs after Load has shown the form; a wrong edition closes the form before any update can be
  ''' started.
  ''' </summary>
  Private Sub アップデート_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
    ' Called before the edition check, so it takes effect even when the form then closes.
    Call Process_CloseMainWindow("Symphony")

    Dim W都道府県 As String = ""
    Dim VERsb As New System.Text.StringBuilder()
    VERsb.Capacity = 10
    ' The buffer capacity of 10 is passed as the size limit, so only a short value can be read.
    GetPrivateProfileString("SYSTEM", "PREFECTURE", "", VERsb, VERsb.Capacity, VerINI_Path)
    If String.IsNullOrEmpty(VERsb.ToString()) = False Then
      W都道府県 = VERsb.ToString()
    End If
    ' Any value other than exactly "NAGANO" closes the form, and so does a missing key, which
    ' leaves W都道府県 as "".
    If W都道府県 <> "NAGANO" Then
      MessageBox.Show("このシステムは【長野県バージョン】ではありません。" + vbCrLf + "アップデートは終了します。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Me.Close()
    End If
  End Sub

  ''' <summary>
  ''' Releases the class-level command and connection if they were ever set. It runs on every exit
  ''' path, including the Close calls made after errors.
  ''' </summary>
  Private Sub MyBase_Frm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

    If Cmd IsNot Nothing Then Cmd.Dispose()
    If Cnn IsNot Nothing Then
      Cnn.Close()
      Cnn.Dispose()
    End If

    Me.Dispose()
  End Sub

  ''' <summary>
  ''' Asks for confirmation; any answer other than Yes leaves the form open.
  ''' </summary>
  Private Sub Btn_中断_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_中断.Click
    If MessageBox.Show("アップデートを中断しても　よろしいですか？", "アップデート", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) <> System.Windows.Forms.DialogResult.Yes Then
      Exit Sub
    End If

    Me.Close()
  End Sub

  ''' <summary>
  ''' Main path: resolve the install folder, read the version, upgrade every monthly database, write
  ''' one INI setting and then replace the program files. Each stage runs only if the stages before
  ''' it succeeded.
  ''' </summary>
  Private Sub Btn_開始_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_開始.Click
    Dim WK_Path As String = ""

    If MessageBox.Show("アップデートを開始しますが　よろしいですか？", "アップデート開始", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> System.Windows.Forms.DialogResult.Yes Then
      Exit Sub
    End If

    ' The install folder comes from the machine registry. When the value is missing, nothing is
    ' changed.
    Dim Value As Object = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\FOREST\Symphony_Nagano", "ApplicationPath", Nothing)
    If Value Is Nothing Then
      MessageBox.Show("エラーが発生しました　鍼フォニー アップデートを中断します" + vbCrLf + "鍼フォニーサポートまでご連絡下さい" + vbCrLf + "（鍼フォニー.netレジストリ取得失敗）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Me.Close()
      Exit Sub
    End If
    ' A trailing backslash lets the "Data", "Exe" and other suffixes form paths: "D:\Inst" becomes
    ' "D:\Inst\", then "D:\Inst\Data".
    If Microsoft.VisualBasic.Right(Value, 1) <> "\" Then
      Value = Value & "\"
    End If
    WK_Path = Value

    ' Same 10-character INI read as the edition check. An empty result leaves Ver番号 at its
    ' all-zero default.
    Dim VERsb As New System.Text.StringBuilder()
    VERsb.Capacity = 10
    GetPrivateProfileString("SYSTEM", "VERSION", "", VERsb, VERsb.Capacity, VerINI_Path)
    If String.IsNullOrEmpty(VERsb.ToString()) = False Then
      Ver番号 = VERsb.ToString()
    End If

    If pVoice IsNot Nothing Then
      pVoice.Cancel()
      pVoice.Go("データの更新を実行しています" + CStr(Chr(254)) + "しばらくお待ちください")
      pVoice.BusyWait()
    End If

    'データアップデート処理
    Dim DirAll As New DirectoryInfo(WK_Path + "Data")

    ' Each subfolder of Data holds one month's Data.dat. Characters 1–4 and 5–6 of its name are
    ' used only for the status text: a folder named "ABCDEF" shows " [ABCD年EF月分]". Enumeration
    ' order is not guaranteed.
    For Each dI As DirectoryInfo In DirAll.GetDirectories()
      ToolStripStatusLabel.Text = " [" & Mid(dI.Name, 1, 4) & "年" & Mid(dI.Name, 5, 2) & "月分]　データ更新中..."
      ' DoEvents lets the status label repaint between folders, because the whole loop runs on the
      ' UI thread.
      Application.DoEvents()

      Dim WK_Path2 As String = WK_Path + "Data\" + dI.Name
      Try
        Using Cnn As New OleDbConnection
          ' OLE DB Services=-2 turns off session pooling, so closing the connection releases
          ' Data.dat before the next folder is opened.
          Cnn.ConnectionString = "PROVIDER=Microsoft.ACE.OLEDB.12.0;OLE DB Services=-2;DATA SOURCE=" & WK_Path2 & "\Data.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
          Cnn.Open()

          ' Each folder gets a fresh pair of commands. Ver210301 reads through uCmd while it
          ' writes through Cmd on the same connection.
          Cmd = Cnn.CreateCommand
          uCmd = Cnn.CreateCommand

          ' Only the first row of M_管理 is read; its 月度 value decides the month-specific branches
          ' in every Ver* step for this folder.
          Cmd.CommandText = "SELECT 月度 FROM [M_管理]"
          Rdr = Cmd.ExecuteReader
          If Rdr.HasRows Then
            Rdr.Read()
            M月度 = DateTime.Parse(CStr(Rdr.Item("月度"))).ToString("yyyy/MM/dd")
          End If
          Rdr.Close()

          ' The steps run oldest first, so later steps find the columns earlier steps added;
          ' Ver241001, for example, copies the 料金 values that Ver220601 sets and then drops that
          ' column. A version equal to a threshold skips that step: a version equal to the fourth
          ' threshold runs only Ver220601 and Ver241001.
          If Ver番号 < "20200501" Then
            Ver200501()
          End If
          If Ver番号 < "20201201" Then
            Ver201201()
          End If
          If Ver番号 < "20210301" Then
            Ver210301()
          End If
          If Ver番号 < "20210701" Then
            Ver210701()
          End If
          If Ver番号 < "20220601" Then
            Ver220601()
          End If
          If Ver番号 < "20241001" Then
            Ver241001()
          End If

          ' These explicit disposals repeat what End Using does. They sit inside the Try, so the
          ' exception path relies on the Using block alone.
          Cmd.Dispose()
          uCmd.Dispose()
          Cnn.Close() : Cnn.Dispose()
        End Using
      Catch ex As Exception
        MessageBox.Show("エラーが発生しました　鍼フォニーアップデートを中断します" + vbCrLf + "鍼フォニーサポートまでご連絡下さい" + vbCrLf + "（" + ex.Message + "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Me.Close()
        Exit Sub
      End Try
    Next

    'レセプト様式
    w_RC = WritePrivateProfileString("レセプト様式", "TYPE", "1", 余白INI_Path)

    If pVoice IsNot Nothing Then
      pVoice.Cancel()
      pVoice.Go("ファイルの更新をしています" + CStr(Chr(254)) + "しばらくお待ちください")
      pVoice.BusyWait()
    End If

    ' Read-only flags are cleared first, because CopyFile with overwrite is refused for a
    ' read-only destination file.
    ToolStripStatusLabel.Text = " ファイル更新中(読取属性の変更)..."
    Application.DoEvents()
    Dim EXE_Path As New DirectoryInfo(WK_Path + "Exe")
    RemoveReadonlyAttribute(EXE_Path)
    Dim RPT_Path As New DirectoryInfo(WK_Path + "Reports")
    RemoveReadonlyAttribute(RPT_Path)
    Dim SReW_Path As New DirectoryInfo(WK_Path + "SysRestore")
    RemoveReadonlyAttribute(SReW_Path)

    ToolStripStatusLabel.Text = " Exeファイル更新中..."
    Application.DoEvents()
    ' Sources are the updater's own Exe, Reports and SysRestore folders. Only their top-level
    ' files are copied, and subfolders are not.
    Dim uDir As New DirectoryInfo(My.Application.Info.DirectoryPath + "\Exe")
    For Each dF As FileInfo In uDir.GetFiles
      My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + "\Exe\" + dF.Name, WK_Path + "Exe\" + dF.Name, True)
    Next

    ToolStripStatusLabel.Text = " Reportsファイル更新中..."
    Application.DoEvents()
    Dim Rdir As New DirectoryInfo(My.Application.Info.DirectoryPath + "\Reports")
    For Each dF As FileInfo In Rdir.GetFiles
      My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + "\Reports\" + dF.Name, WK_Path + "Reports\" + dF.Name, True)
    Next

    ToolStripStatusLabel.Text = " SysRestoreファイル更新中..."
    Application.DoEvents()
    Dim uSR As New DirectoryInfo(My.Application.Info.DirectoryPath + "\SysRestore")
    For Each dF As FileInfo In uSR.GetFiles
      My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + "\SysRestore\" + dF.Name, WK_Path + "SysRestore\" + dF.Name, True)
    Next

    ' Copied files keep the attributes of their source, so read-only flags that came with the
    ' copies are cleared again on Exe and Reports.
    ToolStripStatusLabel.Text = " ファイル更新中(読取属性の変更)..."
    Application.DoEvents()
    RemoveReadonlyAttribute(EXE_Path)
    RemoveReadonlyAttribute(RPT_Path)

    ToolStripStatusLabel.Text = ""

    MessageBox.Show("アップデートが完了しました" + vbCrLf + "シンフォニー.netを起動し　正常動作を確認して下さい", "完了報告", MessageBoxButtons.OK, MessageBoxIcon.Information)

    Me.Close()

  End Sub

  ''' <summary>
  ''' Walks the directory tree depth-first. Every file or folder that has ReadOnly set, including
  ''' dirInfo itself, gets its attributes reset.
  ''' </summary>
  Public Shared Sub RemoveReadonlyAttribute(ByVal dirInfo As DirectoryInfo)
    If (dirInfo.Attributes And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
      ' Assigning Normal replaces the whole attribute set, so Hidden, System or Archive on the
      ' same entry are cleared too. Entries without ReadOnly keep their attributes.
      dirInfo.Attributes = FileAttributes.Normal
    End If

    For Each fInfo As FileInfo In dirInfo.GetFiles()
      If (fInfo.Attributes And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
        fInfo.Attributes = FileAttributes.Normal
      End If
    Next

    ' Recursion depth equals the folder nesting depth below dirInfo.
    For Each dInfo As DirectoryInfo In dirInfo.GetDirectories()
      RemoveReadonlyAttribute(dInfo)
    Next
  End Sub

  ''' <summary>
  ''' On focus, stops any running speech and reads the button's hint aloud.
  ''' </summary>
  Private Sub Btn_開始_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_開始.GotFocus
    If pVoice IsNot Nothing Then
      pVoice.Cancel()
      pVoice.Go("アップデート開始" + CStr(Chr(254)) + "Enterキーでアップデートを開始します")
    End If
  End Sub

  Private Sub Btn_中断_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_中断.GotFocus
    If pVoice IsNot Nothing Then
      pVoice.Cancel()
      pVoice.Go("中断" + CStr(Chr(254)) + "Enterキーでアップデートを終了します")
    End If
  End Sub

  ''' <summary>
  ''' Latest schema step. It adds report and flag columns and splits visit treatment into per-day
  ''' 訪問施術 columns derived from 同一建物. It then moves the massage and acupuncture fee tables to
  ''' per-visit-type columns, renumbers 鍼灸施術内容ｺｰﾄﾞ, rebuilds three views and rewrites the fee tables
  ''' for the database's month.
  ''' </summary>
  Private Sub Ver241001()
    '2024/10/10 追記
    Try
      ' Each ADD COLUMN sits in its own Try because it throws when the column already exists.
      ' Swallowing the error lets a repeat run continue to the backfill that follows.
      Cmd.CommandText = "ALTER TABLE [M_保険種別] ADD COLUMN [ﾚｾﾌﾟﾄ支払機関]  smallint DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_保険種別] ADD COLUMN [ﾚｾﾌﾟﾄ保種略称] Varchar(4)"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try

    ' Rows that existed before the ALTER hold Null in the new column, so this UPDATE gives them
    ' the 0 that new rows get from DEFAULT. An UPDATE outside a Try that fails ends the whole run
    ' through the caller's Catch.
    Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ支払機関=0   WHERE (ﾚｾﾌﾟﾄ支払機関 Is Null)"
    Cmd.ExecuteNonQuery()

    ' Only 保険種別ｺｰﾄﾞ 1, 2, 3, 5, 6 and 7 receive a ﾚｾﾌﾟﾄ保種略称; rows with any other code keep Null,
    ' which the rebuilt Q_連続印刷（tblレセプト患者） view passes through unchanged.
    Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ保種略称='後高' WHERE (保険種別ｺｰﾄﾞ=1)"
    Cmd.ExecuteNonQuery()

    Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ保種略称='国保' WHERE (保険種別ｺｰﾄﾞ=2)"
    Cmd.ExecuteNonQuery()

    Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ保種略称='退職' WHERE (保険種別ｺｰﾄﾞ=3)"
    Cmd.ExecuteNonQuery()

    Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ保種略称='社保' WHERE (保険種別ｺｰﾄﾞ=5)"
    Cmd.ExecuteNonQuery()

    Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ保種略称='組合' WHERE (保険種別ｺｰﾄﾞ=6)"
    Cmd.ExecuteNonQuery()

    Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ保種略称='共済' WHERE (保険種別ｺｰﾄﾞ=7)"
    Cmd.ExecuteNonQuery()

    Try
      Cmd.CommandText = "ALTER TABLE [M_まる福] ADD COLUMN [申請者FLG]  smallint DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    ' Same add-then-backfill pattern for the 申請者FLG column of M_まる福, which the rebuilt view reads
    ' through IIf(IsNull(...)).
    Cmd.CommandText = "UPDATE [M_まる福] SET 申請者FLG=0 WHERE (申請者FLG Is Null)"
    Cmd.ExecuteNonQuery()

    Try
      Cmd.CommandText = "ALTER TABLE [E_患者シート] ADD COLUMN [施術所特別地域FLG]  smallint DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Cmd.CommandText = "UPDATE [E_患者シート] SET 施術所特別地域FLG=0 WHERE (施術所特別地域FLG Is Null)"
    Cmd.ExecuteNonQuery()

    Try
      Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [業務上その他]  Varchar(12)"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    ' First replaces Null with '', then marks every row with 業務上外第三者=1 as '不詳'; rows with other
    ' values keep ''.
    Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET 業務上その他='' WHERE (業務上その他 Is Null)"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET 業務上その他='不詳' WHERE (業務上外第三者=1)"
    Cmd.ExecuteNonQuery()

    '訪問施術所を個別化
    For i As Integer = 1 To 31
      Try
        Cmd.CommandText = "ALTER TABLE [E_患者シート（施術）] ADD COLUMN [訪問施術" & i.ToString & "] smallint DEFAULT 0"
        Cmd.ExecuteNonQuery()
      Catch ex As Exception
        Err.Clear()
      End Try
    Next
    '全ての日を訪問以外でセット
    For i As Integer = 1 To 31
      Cmd.CommandText = "UPDATE [E_患者シート（施術）] SET [訪問施術" & i.ToString & "]=0 WHERE ([訪問施術" & i.ToString & "] Is Null)"
      Cmd.ExecuteNonQuery()
    Next
    ' Both branches read the 同一建物n columns, so this Select has to come before those columns are
    ' dropped below. Once they are gone, every statement here fails and its error is swallowed.
    Select Case M月度.ToString("yyyyMM")
      Case "202410"
        '前患家名がありかつ同一建物が0以上の場合は訪問施術所とする
        For i As Integer = 1 To 31
          Try
            ' Marks a day 1 when 前患家名n is non-empty and 同一建物n is 0 or more. The first failing day
            ' triggers Exit Select, which also skips the per-患者ID reset below.
            Cmd.CommandText = "UPDATE [E_患者シート（施術）] SET [訪問施術" & i.ToString & "]=1 WHERE ([前患家名" & i.ToString & "]<>'') AND [同一建物" & i.ToString & "]>=0"
            Cmd.ExecuteNonQuery()
          Catch ex As Exception
            Err.Clear()
            Exit Select
          End Try
        Next

        ' The array has 10000 slots and an empty string marks the end of the list, so a 患者ID whose
        ' text is empty also stops the outer loop early.
        Dim WKareA(9999) As String
        For i As Integer = 0 To WKareA.Length - 1
          WKareA(i) = ""
        Next i
        Dim rec As Integer = 0
        ' Collects the 患者ID values from the query Q_連続印刷（枚数確認）, in the order the reader returns
        ' them.
        Cmd.CommandText = "SELECT 患者ID FROM [Q_連続印刷（枚数確認）]"
        Rdr = Cmd.ExecuteReader
        Do Until Rdr.Read = False
          WKareA(rec) = Rdr.Item("患者ID").ToString()
          rec = rec + 1
        Loop
        Rdr.Close()

        For i As Integer = 0 To WKareA.Length - 1
          If WKareA(i) = "" Then
            Exit For
          End If

          ' For each 患者ID, up to 1000 前患家名 values from 往療 rows with 距離=0. An empty string ends
          ' that list too.
          Dim WKmaeA(999) As String
          For m As Integer = 0 To WKmaeA.Length - 1
            WKmaeA(m) = ""
          Next
          rec = 0
          Cmd.CommandText = "SELECT 前患家名 FROM [E_患者シート（往療）] WHERE (患者ID=?) AND (距離=0)"
          Cmd.Parameters.Clear()
          Cmd.Parameters.AddWithValue("@患者ID", WKareA(i))
          Rdr = Cmd.ExecuteReader
          Do Until Rdr.Read = False
            WKmaeA(rec) = Rdr.Item("前患家名").ToString()
            rec = rec + 1
          Loop
          Rdr.Close()
          Cmd.Parameters.Clear()

          '(施術)日ループパターンでの処理
          For n As Integer = 1 To 31
            'OR句の作成
            Dim WherekugiA As String = ""
            For m As Integer = 0 To WKmaeA.Length - 1
              If WKmaeA(m) = "" Then
                Exit For
              End If
              If WherekugiA <> "" Then
                WherekugiA = WherekugiA & " OR "
              End If
              WherekugiA = WherekugiA & "([前患家名" & n.ToString & "]=?)"
            Next
            ' A 患者ID without any 距離=0 names skips this UPDATE, but the '－' reset below still runs.
            If WherekugiA <> "" Then
              Try
                ' Days whose 前患家名 matches one of this 患者ID's 距離=0 names are set back to 0, undoing
                ' the blanket 1 set above.
                Cmd.CommandText = "UPDATE [E_患者シート（施術）] SET [訪問施術" & n.ToString & "]=0 WHERE (患者ID=?) AND (" & WherekugiA & ")"
                Cmd.Parameters.Clear()
                Cmd.Parameters.AddWithValue("@患者ID", WKareA(i))
                For m As Integer = 0 To WKmaeA.Length - 1
                  If WKmaeA(m) = "" Then
                    Exit For
                  End If
                  ' OleDb binds ? markers by position, not by name. The 患者ID parameter is
                  ' therefore added first and the names follow in the same order as the OR terms,
                  ' e.g. ID, A, B for the example above.
                  Cmd.Parameters.AddWithValue("@前患家名" & m.ToString, WKmaeA(m))
                Next
                Cmd.ExecuteNonQuery()
              Catch ex As Exception
                Err.Clear()
              End Try
              Cmd.Parameters.Clear()
            End If
            Try
              ' A day whose 前患家名 is '－' is also set to 0 for this 患者ID, whatever the 同一建物 value
              ' was.
              Cmd.CommandText = "UPDATE [E_患者シート（施術）] SET [訪問施術" & n.ToString & "]=0 WHERE (患者ID=?) AND ([前患家名" & n.ToString & "]='－')"
              Cmd.Parameters.Clear()
              Cmd.Parameters.AddWithValue("@患者ID", WKareA(i))
              Cmd.ExecuteNonQuery()
            Catch ex As Exception
              Err.Clear()
            End Try
            Cmd.Parameters.Clear()
          Next
        Next
      Case Else
        ' For every other month, a day is marked 2 where 同一建物n is above 0. Days with 0 or Null
        ' keep the 0 set above.
        For i As Integer = 1 To 31
          Try
            Cmd.CommandText = "UPDATE [E_患者シート（施術）] SET [訪問施術" & i.ToString & "]=2 WHERE [同一建物" & i.ToString & "]>0"
            Cmd.ExecuteNonQuery()
          Catch ex As Exception
            Err.Clear()
          End Try
        Next
    End Select

    ' Drops all 31 同一建物 columns after the Select has read them. Each drop is guarded, so missing
    ' columns are skipped.
    For i As Integer = 1 To 31
      Try
        Cmd.CommandText = "ALTER TABLE  [E_患者シート（施術）] DROP COLUMN [同一建物" & i.ToString & "]"
        Cmd.ExecuteNonQuery()
      Catch ex As Exception
        Err.Clear()
      End Try
    Next

    Try
      Cmd.CommandText = "ALTER TABLE [E_患者シート（往療）] ADD COLUMN [特別地域FLG]  smallint DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Cmd.CommandText = "UPDATE [E_患者シート（往療）] SET 特別地域FLG=0 WHERE (特別地域FLG Is Null)"
    Cmd.ExecuteNonQuery()

    Try
      Cmd.CommandText = "ALTER TABLE [M_往療料金] ADD COLUMN [特別地域加算] money DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Cmd.CommandText = "UPDATE [M_往療料金] SET 特別地域加算=0 WHERE (特別地域加算 Is Null)"
    Cmd.ExecuteNonQuery()

    Try
      ' Adds 通所 and 訪問1 to 訪問4 as the per-visit-type prices that replace the single 料金 column
      ' dropped below.
      Cmd.CommandText = "ALTER TABLE [M_マッサージ料金] ADD COLUMN [通所] int DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    For i As Integer = 1 To 4
      Try
        Cmd.CommandText = "ALTER TABLE [M_マッサージ料金] ADD COLUMN [訪問" & i.ToString & "] int DEFAULT 0"
        Cmd.ExecuteNonQuery()
      Catch ex As Exception
        Err.Clear()
      End Try
    Next

    Try
      Cmd.CommandText = "ALTER TABLE [M_マッサージ料金] ADD COLUMN [変形徒手料金] int DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    ' Only months before the cutoff copy the old values. For later months the fee tables are
    ' rewritten wholesale further down, so the old 料金 is simply dropped.
    If M月度.ToString("yyyyMM") < "202406" Then
      ' 450 is used when M_変形徒手料金 has no row with 肢数=1; otherwise the first such row's 料金 replaces
      ' it, and it becomes every row's 変形徒手料金.
      Dim henkei As Integer = 450
      Cmd.CommandText = "SELECT 料金 FROM [M_変形徒手料金] WHERE 肢数=1"
      Rdr = Cmd.ExecuteReader
      If Rdr.HasRows Then
        Rdr.Read()
        henkei = CInt(Rdr.Item("料金"))
      End If
      Rdr.Close()
      Try
        ' Copies 料金 into all five visit columns, for example 700 into 通所 and 訪問1 to 訪問4. Only rows
        ' with 通所 still Null are touched, so rows already converted keep their values.
        Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 通所=料金,訪問1=料金,訪問2=料金,訪問3=料金,訪問4=料金,変形徒手料金=" & henkei & " WHERE (通所 Is Null)"
        Cmd.ExecuteNonQuery()
      Catch ex As Exception
        Err.Clear()
      End Try
    End If
    Try
      ' Dropping 料金 makes the copy above impossible on a later run; that copy is guarded, so its
      ' failure is then swallowed.
      Cmd.CommandText = "ALTER TABLE [M_マッサージ料金] DROP COLUMN [料金]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try


    Try
      Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] ADD COLUMN [術数] int DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] ADD COLUMN [通所] Money DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    For i As Integer = 1 To 4
      Try
        Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] ADD COLUMN [訪問" & i.ToString & "] Money DEFAULT 0"
        Cmd.ExecuteNonQuery()
      Catch ex As Exception
        Err.Clear()
      End Try
    Next
    Try
      Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] ADD COLUMN [電療料金] Money DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    ' The key index is dropped before the table is emptied and refilled with rows that carry only
    ' 料金FLG and 術数.
    Try
      Cmd.CommandText = "DROP INDEX [PrimaryKey] ON [M_鍼灸料金]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    ' Before the cutoff month, the old per-treatment fees are read, the table is emptied and four
    ' rows are written in the new layout. The whole sequence shares one Try, so a failure at any
    ' step silently skips the steps after it.
    If M月度.ToString("yyyyMM") < "202406" Then
      Dim kyouchoukaifu_Gu As Integer = 1780
      Dim touzyotiryou_Gu As Integer = 2970
      Dim kyouchoukaifu_Ha As Integer = 1860
      Dim touzyotiryou_Ha As Integer = 2970
      Dim hari_Gu As Integer = 1550
      Dim kyuu_Gu As Integer = 1610
      Dim denki_Gu As Integer = 34
      Dim hari_Ha As Integer = 2940
      Dim kyuu_Ha As Integer = 4070
      Dim denki_Ha As Integer = 550
      Try
        '旧料金保持（訪問を通所にした時点で）	
        Cmd.CommandText = "SELECT * FROM [M_鍼灸料金] WHERE (鍼灸施術ｺｰﾄﾞ=1)"
        Rdr = Cmd.ExecuteReader
        Do Until Rdr.Read = False
          If Rdr.Item("料金FLG") = 0 Then
            hari_Gu = CInt(Rdr.Item("鍼料金"))
            kyouchoukaifu_Gu = CInt(Rdr.Item("初回料金"))
          End If
          If Rdr.Item("料金FLG") = 1 Then
            hari_Ha = CInt(Rdr.Item("鍼料金"))
            touzyotiryou_Gu = CInt(Rdr.Item("初回料金"))
          End If
        Loop
        Rdr.Close()
        ' Rows with 鍼灸施術ｺｰﾄﾞ=6 supply 鍼灸料金, 初回料金 and 電気料金 for each 料金FLG.
        Cmd.CommandText = "SELECT * FROM [M_鍼灸料金] WHERE (鍼灸施術ｺｰﾄﾞ=6)"
        Rdr = Cmd.ExecuteReader
        Do Until Rdr.Read = False
          If Rdr.Item("料金FLG") = 0 Then
            kyuu_Gu = CInt(Rdr.Item("鍼灸料金"))
            kyouchoukaifu_Ha = CInt(Rdr.Item("初回料金"))
            denki_Gu = CInt(Rdr.Item("電気料金"))
          End If
          If Rdr.Item("料金FLG") = 1 Then
            kyuu_Ha = CInt(Rdr.Item("鍼灸料金"))
            touzyotiryou_Ha = CInt(Rdr.Item("初回料金"))
            denki_Ha = CInt(Rdr.Item("電気料金"))
          End If
        Loop
        Rdr.Close()
        ' All old rows are deleted before the inserts, because the inserted rows are keyed by
        ' 料金FLG and 術数 rather than by 鍼灸施術ｺｰﾄﾞ.
        Cmd.CommandText = "DELETE FROM [M_鍼灸料金]"
        Cmd.ExecuteNonQuery()

        ' With all defaults kept, this row is (0,1) with 初回料金 1780, 通所 and 訪問1 to 訪問4 all 1550,
        ' and 電療料金 34.
        Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数,初回料金,通所,訪問1,訪問2,訪問3,訪問4,電療料金) VALUES(0,1," & kyouchoukaifu_Gu & "," & hari_Gu & "," & hari_Gu & "," & hari_Gu & "," & hari_Gu & "," & hari_Gu & "," & denki_Gu & ")"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数,初回料金,通所,訪問1,訪問2,訪問3,訪問4,電療料金) VALUES(0,2," & kyouchoukaifu_Ha & "," & kyuu_Gu & "," & kyuu_Gu & "," & kyuu_Gu & "," & kyuu_Gu & "," & kyuu_Gu & "," & denki_Gu & ")"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数,初回料金,通所,訪問1,訪問2,訪問3,訪問4,電療料金) VALUES(1,1," & touzyotiryou_Gu & "," & hari_Ha & "," & hari_Ha & "," & hari_Ha & "," & hari_Ha & "," & hari_Ha & "," & denki_Ha & ")"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数,初回料金,通所,訪問1,訪問2,訪問3,訪問4,電療料金) VALUES(1,2," & touzyotiryou_Ha & "," & kyuu_Ha & "," & kyuu_Ha & "," & kyuu_Ha & "," & kyuu_Ha & "," & kyuu_Ha & "," & denki_Ha & ")"
        Cmd.ExecuteNonQuery()
      Catch ex As Exception
        Err.Clear()
      End Try
    End If

    ' The old columns are dropped only after the values above were read from them. Each drop is
    ' guarded, so a column that is already gone is skipped.
    Try
      Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] DROP COLUMN [鍼灸施術ｺｰﾄﾞ]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] DROP COLUMN [鍼料金]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] DROP COLUMN [灸料金]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] DROP COLUMN [鍼灸料金]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] DROP COLUMN [電気料金]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try

    ' The renumbering below runs only while M_鍼灸施術 still has code 6. The rebuild of that table
    ' further down leaves only codes 1 to 3, so the renumbering runs at most once per database.
    Cmd.CommandText = "SELECT * FROM [M_鍼灸施術] WHERE (鍼灸施術ｺｰﾄﾞ=6)"
    Rdr = Cmd.ExecuteReader
    If Rdr.HasRows = False Then
      Rdr.Close()
    Else
      Rdr.Close()
      Try
        ' For 施術種別=1 with 鍼灸施術内容ｺｰﾄﾞ of 3 or more, each day's 施術A value is copied into 施術B before
        ' the codes change.
        Cmd.CommandText = "UPDATE [E_患者シート] AS E患者 INNER JOIN [E_患者シート（施術）] AS E施術 ON E患者.患者ID = E施術.患者ID SET E施術.施術B1 = [施術A1], E施術.施術B2 = [施術A2], E施術.施術B3 = [施術A3], E施術.施術B4 = [施術A4], E施術.施術B5 = [施術A5], E施術.施術B6 = [施術A6], E施術.施術B7 = [施術A7], E施術.施術B8 = [施術A8], E施術.施術B9 = [施術A9], E施術.施術B10 = [施術A10], E施術.施術B11 = [施術A11], E施術.施術B12 = [施術A12], E施術.施術B13 = [施術A13], E施術.施術B14 = [施術A14], E施術.施術B15 = [施術A15], E施術.施術B16 = [施術A16], E施術.施術B17 = [施術A17], E施術.施術B18 = [施術A18], E施術.施術B19 = [施術A19], E施術.施術B20 = [施術A20], E施術.施術B21 = [施術A21], E施術.施術B22 = [施術A22], E施術.施術B23 = [施術A23], E施術.施術B24 = [施術A24], E施術.施術B25 = [施術A25], E施術.施術B26 = [施術A26], E施術.施術B27 = [施術A27], E施術.施術B28 = [施術A28], E施術.施術B29 = [施術A29], E施術.施術B30 = [施術A30], E施術.施術B31 = [施術A31] WHERE (((E患者.施術種別)=1) AND ((E患者.鍼灸施術内容ｺｰﾄﾞ)>=3))"
        Cmd.ExecuteNonQuery()
        ' Only codes 3 and 4 then have 施術A cleared. Codes 5 and 6 keep both A and B, so an old
        ' code 5 ends up with A and B equal.
        Cmd.CommandText = "UPDATE E_患者シート AS E患者 INNER JOIN E_患者シート（施術） AS E施術 ON E患者.患者ID = E施術.患者ID SET E施術.施術A1 = 0, E施術.施術A2 = 0, E施術.施術A3 = 0, E施術.施術A4 = 0, E施術.施術A5 = 0, E施術.施術A6 = 0, E施術.施術A7 = 0, E施術.施術A8 = 0, E施術.施術A9 = 0, E施術.施術A10 = 0, E施術.施術A11 = 0, E施術.施術A12 = 0, E施術.施術A13 = 0, E施術.施術A14 = 0, E施術.施術A15 = 0, E施術.施術A16 = 0, E施術.施術A17 = 0, E施術.施術A18 = 0, E施術.施術A19 = 0, E施術.施術A20 = 0, E施術.施術A21 = 0, E施術.施術A22 = 0, E施術.施術A23 = 0, E施術.施術A24 = 0, E施術.施術A25 = 0, E施術.施術A26 = 0, E施術.施術A27 = 0, E施術.施術A28 = 0, E施術.施術A29 = 0, E施術.施術A30 = 0, E施術.施術A31 = 0 WHERE (((E患者.施術種別)=1) AND ((E患者.鍼灸施術内容ｺｰﾄﾞ)=3 Or (E患者.鍼灸施術内容ｺｰﾄﾞ)=4))"
        Cmd.ExecuteNonQuery()

        ' Order matters: 2 becomes 1 before 3 becomes 2, so rows just set to 2 are not turned into
        ' 1. Old 3 and 4 both end as 2, and old 5 and 6 both end as 3.
        Cmd.CommandText = "UPDATE E_患者シート SET E_患者シート.鍼灸施術内容ｺｰﾄﾞ = 1 WHERE (((E_患者シート.鍼灸施術内容ｺｰﾄﾞ)=2))"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE E_患者シート SET E_患者シート.鍼灸施術内容ｺｰﾄﾞ = 2 WHERE (((E_患者シート.鍼灸施術内容ｺｰﾄﾞ)=3))"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE E_患者シート SET E_患者シート.鍼灸施術内容ｺｰﾄﾞ = 2 WHERE (((E_患者シート.鍼灸施術内容ｺｰﾄﾞ)=4))"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE E_患者シート SET E_患者シート.鍼灸施術内容ｺｰﾄﾞ = 3 WHERE (((E_患者シート.鍼灸施術内容ｺｰﾄﾞ)=5)) OR (((E_患者シート.鍼灸施術内容ｺｰﾄﾞ)=6))"
        Cmd.ExecuteNonQuery()
      Catch ex As Exception
        Err.Clear()
      End Try

    End If

    ' The master is rebuilt with exactly three codes (1 鍼, 2 灸, 3 鍼・灸), matching the renumbered
    ' patient codes.
    Cmd.CommandText = "DELETE FROM [M_鍼灸施術]"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "INSERT INTO [M_鍼灸施術] VALUES(1,'鍼')"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "INSERT INTO [M_鍼灸施術] VALUES(2,'灸')"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "INSERT INTO [M_鍼灸施術] VALUES(3,'鍼・灸')"
    Cmd.ExecuteNonQuery()

    ' Each view is dropped inside a Try because it may not exist. The CREATE statements below are
    ' unguarded, so a failure there ends the run.
    Try
      Cmd.CommandText = "DROP VIEW [Q_M料金設定（マッサージ）]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "DROP VIEW [Q_M料金設定（変形徒手）]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "DROP VIEW [Q_M料金設定（鍼灸）]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "DROP VIEW [Q_連続印刷]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "DROP VIEW [Q_連続印刷（tblレセプト患者）]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "DROP VIEW [Q_集計表]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try


    ' This view reads 施術所特別地域FLG, added above, and the four 変形徒手 columns from Ver210301, so it can
    ' only be created after those columns exist.
    Cmd.CommandText = "CREATE VIEW [Q_連続印刷] AS SELECT E患者.患者ID, E患者.施術種別, E患者.[ﾏｯｻｰｼﾞ部位数], E患者.[ﾏｯｻｰｼﾞ部位数2], E患者.温罨法等, E患者.変形徒手肢数, E患者.鍼灸施術内容ｺｰﾄﾞ, E患者.鍼灸電療, E患者.往療種別, E患者.[まる福種別], E患者.[（まる福）自己負担], E患者.[（まる福）自己負担額], E患者.[（まる福）償還払FLG], IIf([料金FLG] Is Null,0,[料金FLG]) AS 保険種別_料金FLG, E患者.負担割合, E傷病.初療年月日, E患者.施術所距離, E患者.施術所特別地域FLG, E患者.保険種別ｺｰﾄﾞ, E保険証.保険者番号, E患者.初検料FLG, IIf(IsNull([施術報告書交付FLG]),0,[施術報告書交付FLG]) AS [@施術報告書交付FLG], E報告書.交付日（日）, IIf((([前体幹]=1) Or ([後首]=1) Or ([後体幹]=1) Or ([後腰]=1)),1,0) AS [@躰幹], IIf((([前右腕]=1) Or ([後右肩]=1) Or ([後右腕]=1)),1,0) AS [@右上肢], IIf((([前左腕]=1) Or ([後左肩]=1) Or ([後左腕]=1)),1,0) AS [@左上肢], IIf((([前右足]=1) Or ([後右足]=1)),1,0) AS [@右下肢], IIf((([前左足]=1) Or ([後左足]=1)),1,0) AS [@左下肢], IIf((([前体幹2]=1) Or ([後首2]=1) Or ([後体幹2]=1) Or ([後腰2]=1)),1,0) AS [@躰幹2], IIf((([前右腕2]=1) Or ([後右肩2]=1) Or ([後右腕2]=1)),1,0) AS [@右上肢2], IIf((([前左腕2]=1) Or ([後左肩2]=1) Or ([後左腕2]=1)),1,0) AS [@左上肢2], IIf((([前右足2]=1) Or ([後右足2]=1)),1,0) AS [@右下肢2], IIf((([前左足2]=1) Or ([後左足2]=1)),1,0) AS [@左下肢2], E人体図.変形徒手（右上肢）, E人体図.変形徒手（左上肢）, E人体図.変形徒手（右下肢）, E人体図.変形徒手（左下肢） FROM ((((E_患者シート AS E患者 LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ) LEFT JOIN E_患者シート（傷病） AS E傷病 ON E患者.患者ID = E傷病.患者ID) LEFT JOIN E_患者シート（保険証） AS E保険証 ON E患者.患者ID = E保険証.患者ID) LEFT JOIN E_患者シート（人体図） AS E人体図 ON E患者.患者ID = E人体図.患者ID) LEFT JOIN E_患者シート（報告書） AS E報告書 ON E患者.患者ID = E報告書.患者ID"
    Cmd.ExecuteNonQuery()
    ' Reads ﾚｾﾌﾟﾄ保種略称, 申請者FLG and ﾚｾﾌﾟﾄ支払機関, all added earlier in this step. Null flags are mapped
    ' to 0, and missing 施術者番号 and 委任代理人 are mapped to -1.
    Cmd.CommandText = "CREATE VIEW [Q_連続印刷（tblレセプト患者）] AS SELECT E患者.*, M年号.年号名 AS 生年月日（年号名）, M保険種別.保険種別名, M保険種別.[ﾚｾﾌﾟﾄ保種略称], Mまる福.略称 AS まる福略称名, IIf(IsNull([申請者FLG]),0,[申請者FLG]) AS まる福申請者FLG, IIf(IsNull([法定FLG]),0,[法定FLG]) AS [@法定FLG], IIf(IsNull([ﾚｾﾌﾟﾄ施術者番号]),0,[ﾚｾﾌﾟﾄ施術者番号]) AS [@ﾚｾﾌﾟﾄ施術者番号], IIf(IsNull([ﾚｾﾌﾟﾄ支払機関]),0,[ﾚｾﾌﾟﾄ支払機関]) AS [@ﾚｾﾌﾟﾄ支払機関], IIf(IsNull([ﾚｾﾌﾟﾄ委任代理人]),0,[ﾚｾﾌﾟﾄ委任代理人]) AS [@ﾚｾﾌﾟﾄ委任代理人],IIf(IsNull([料金端数処理]),0,[料金端数処理]) AS [@料金端数処理], IIf(IsNull([M印刷設定].[施術者番号]),-1,[M印刷設定].[施術者番号]) AS [@施術者番号], IIf(IsNull([M印刷設定].[委任代理人]),-1,[M印刷設定].[委任代理人]) AS [@委任代理人] FROM ((((E_患者シート AS E患者 LEFT JOIN E_患者シート（保険証） AS E保険証 ON E患者.患者ID = E保険証.患者ID) LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ) LEFT JOIN M_印刷設定 AS M印刷設定 ON E保険証.保険者番号 = M印刷設定.保険者番号) LEFT JOIN M_まる福 AS Mまる福 ON E患者.[まる福種別] = Mまる福.種別ｺｰﾄﾞ) LEFT JOIN M_年号 AS M年号 ON E患者.生年月日（年号） = M年号.年号ｺｰﾄﾞ"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "CREATE VIEW [Q_集計表] AS  SELECT E患者.集計月度, E患者.患者ID, E患者.患者名, E患者.[ﾌﾘｶﾞﾅ], E患者.施術種別, E患者.性別, E患者.生年月日（年号）, E患者.生年月日（年）, E患者.生年月日（月）, E患者.生年月日（日）, E患者.続柄, E患者.世帯主でない本人, E患者.保険種別ｺｰﾄﾞ, M保険種別.保険種別名, M保険種別.法定FLG, M保険種別.総括表FLG, IIf(IsNull(料金FLG),0,料金FLG) AS 保険種別_料金FLG, IIf(IsNull(料金端数処理),0,料金端数処理) AS 保険種別_料金端数処理, M保険請求先番号.請求先番号, IIf(IsNull([ﾚｾﾌﾟﾄ委任代理人]),0,[ﾚｾﾌﾟﾄ委任代理人]) AS ﾚｾﾌﾟﾄ委任代理人FLG, IIf(IsNull([委任代理人]),-1,[委任代理人]) AS 委任代理人FLG, IIf(IsNull([支給申請総括票]),0,[支給申請総括票]) AS 支給申請総括票FLG, M保険請求先番号.請求先名, E患者.負担割合, E患者.[まる福種別], Mまる福.略称 AS まる福略称, E患者.[（まる福）福祉番号], E患者.[（まる福）市町村名], E患者.[（まる福）受給者番号], E患者.[（まる福）自己負担], E患者.[（まる福）自己負担額], E患者.[（まる福）償還払FLG], E患者.[ﾏｯｻｰｼﾞ部位数], E患者.[ﾏｯｻｰｼﾞ部位数2], E患者.温罨法等, E患者.変形徒手肢数, E患者.鍼灸施術内容ｺｰﾄﾞ, E患者.鍼灸電療, E患者.往療種別, E傷病.初療年月日, E患者.施術所距離, E患者.施術所特別地域FLG, E患者.転帰, E患者.返戻FLG, E患者.初検料FLG, E患者.[レセプト回数], E患者.機関ID, E報告書.交付日（日）, E報告書.施術報告書交付FLG, E保険証.保険者番号, E保険証.保険者名, E保険証.被保険者証記号, E保険証.被保険者証番号, E保険証.被保険者名 FROM ((((((E_患者シート AS E患者 LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ) LEFT JOIN E_患者シート（傷病） AS E傷病 ON E患者.患者ID = E傷病.患者ID) LEFT JOIN M_まる福 AS Mまる福 ON E患者.[まる福種別] = Mまる福.種別ｺｰﾄﾞ) LEFT JOIN E_患者シート（保険証） AS E保険証 ON E患者.患者ID = E保険証.患者ID) LEFT JOIN M_保険請求先番号 AS M保険請求先番号 ON E保険証.保険者番号 = M保険請求先番号.保険者番号) LEFT JOIN M_印刷設定 AS M印刷設定 ON E保険証.保険者番号 = M印刷設定.保険者番号) LEFT JOIN E_患者シート（報告書） AS E報告書 ON E患者.患者ID = E報告書.患者ID"
    Cmd.ExecuteNonQuery()


    ' For the four listed months, all six fee row sets (massage, acupuncture and travel, for 料金FLG
    ' 0 and 1) are deleted and rewritten with fixed values. In these months every visit column
    ' equals 通所.
    If M月度.ToString("yyyyMM") = "202406" _
    OrElse M月度.ToString("yyyyMM") = "202407" _
    OrElse M月度.ToString("yyyyMM") = "202408" _
    OrElse M月度.ToString("yyyyMM") = "202409" Then
      Cmd.CommandText = "DELETE * FROM [M_マッサージ料金] WHERE (料金FLG=0)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,5)"
      Cmd.ExecuteNonQuery()
      ' Massage rates scale with 部位数 at 450 each: 1 gives 450 and 5 gives 2250, while 変形徒手料金, 温罨料金
      ' and 温電料金 stay the same for every count.
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=450,  訪問1=450,  訪問2=450,  訪問3=450,  訪問4=450,  変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=900,  訪問1=900,  訪問2=900,  訪問3=900,  訪問4=900,  変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=1350, 訪問1=1350, 訪問2=1350, 訪問3=1350, 訪問4=1350, 変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=1800, 訪問1=1800, 訪問2=1800, 訪問3=1800, 訪問4=1800, 変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=2250, 訪問1=2250, 訪問2=2250, 訪問3=2250, 訪問4=2250, 変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=5)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "DELETE * FROM [M_鍼灸料金] WHERE (料金FLG=0)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(0,1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(0,2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1950, 通所=1610, 訪問1=1610, 訪問2=1610, 訪問3=1610, 訪問4=1610, 電療料金=100  WHERE (料金FLG=0) AND (術数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2230, 通所=1770, 訪問1=1770, 訪問2=1770, 訪問3=1770, 訪問4=1770, 電療料金=100  WHERE (料金FLG=0) AND (術数=2)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "DELETE * FROM [M_往療料金] WHERE (料金FLG=0)"
      Cmd.ExecuteNonQuery()
      ' Two travel bands, 0.1 to 4.0 and 4.1 to 16.0; in these months 料金FLG 0 charges 2300 and
      ' 2550 respectively.
      Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離) VALUES(0,1,0.1,4.0)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離) VALUES(0,2,4.1,16.0)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2300,特別地域加算=0 WHERE (料金FLG=0) AND (料金ID=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550,特別地域加算=0 WHERE (料金FLG=0) AND (料金ID=2)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "DELETE * FROM [M_マッサージ料金] WHERE (料金FLG=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,5)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2980, 通所=2940, 訪問1=2940, 訪問2=2940, 訪問3=2940, 訪問4=2940, 変形徒手料金=470, 温罨料金=550, 温電料金=550 WHERE (料金FLG=1) AND (部位数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2980, 通所=2940, 訪問1=2940, 訪問2=2940, 訪問3=2940, 訪問4=2940, 変形徒手料金=470, 温罨料金=550, 温電料金=550 WHERE (料金FLG=1) AND (部位数=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2980, 通所=2940, 訪問1=2940, 訪問2=2940, 訪問3=2940, 訪問4=2940, 変形徒手料金=470, 温罨料金=550, 温電料金=550 WHERE (料金FLG=1) AND (部位数=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2980, 通所=2940, 訪問1=2940, 訪問2=2940, 訪問3=2940, 訪問4=2940, 変形徒手料金=470, 温罨料金=550, 温電料金=550 WHERE (料金FLG=1) AND (部位数=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2980, 通所=2940, 訪問1=2940, 訪問2=2940, 訪問3=2940, 訪問4=2940, 変形徒手料金=470, 温罨料金=550, 温電料金=550 WHERE (料金FLG=1) AND (部位数=5)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "DELETE * FROM [M_鍼灸料金] WHERE (料金FLG=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(1,1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(1,2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2980, 通所=2940, 訪問1=2940, 訪問2=2940, 訪問3=2940, 訪問4=2940, 電療料金=550  WHERE (料金FLG=1) AND (術数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2980, 通所=4070, 訪問1=4070, 訪問2=4070, 訪問3=4070, 訪問4=4070, 電療料金=550  WHERE (料金FLG=1) AND (術数=2)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "DELETE * FROM [M_往療料金] WHERE (料金FLG=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離,往療料金,特別地域加算) VALUES(1,1,0.1,4.0,2760,0)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離,往療料金,特別地域加算) VALUES(1,2,4.1,16.0,2760,0)"
      Cmd.ExecuteNonQuery()

      ' These M_管理 updates have no WHERE, so every row gets 施術報告書交付料 480 and 往療基準距離 4.
      Cmd.CommandText = "UPDATE [M_管理] SET 施術報告書交付料=480"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_管理] SET 往療基準距離=4"
      Cmd.ExecuteNonQuery()
    End If
    ' From the later cutoff on, the same six row sets are rewritten again, now with visit columns
    ' that differ from 通所.
    If M月度.ToString("yyyyMM") >= "202410" Then
      Cmd.CommandText = "DELETE * FROM [M_マッサージ料金] WHERE (料金FLG=0)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,5)"
      Cmd.ExecuteNonQuery()
      ' Each 訪問 column adds a fixed amount to 通所: for 料金FLG 0 these are 2300, 1150, 460 and 150,
      ' so 部位数=1 gives 2750, 1600, 910 and 600. The 2300 matches this FLG's 往療料金 below.
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=450,  訪問1=2750, 訪問2=1600, 訪問3=910,  訪問4=600,  変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=900,  訪問1=3200, 訪問2=2050, 訪問3=1360, 訪問4=1050, 変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=1350, 訪問1=3650, 訪問2=2500, 訪問3=1810, 訪問4=1500, 変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=1800, 訪問1=4100, 訪問2=2950, 訪問3=2260, 訪問4=1950, 変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=2250, 訪問1=4550, 訪問2=3400, 訪問3=2710, 訪問4=2400, 変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=5)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "DELETE * FROM [M_鍼灸料金] WHERE (料金FLG=0)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(0,1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(0,2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1950, 通所=1610, 訪問1=3910, 訪問2=2760, 訪問3=2070, 訪問4=1760, 電療料金=100 WHERE (料金FLG=0) AND (術数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2230, 通所=1770, 訪問1=4070, 訪問2=2920, 訪問3=2230, 訪問4=1920, 電療料金=100 WHERE (料金FLG=0) AND (術数=2)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "DELETE * FROM [M_往療料金] WHERE (料金FLG=0)"
      Cmd.ExecuteNonQuery()
      ' Both bands now share 2300, with 特別地域加算 250, and 往療基準距離 is set to 16 below.
      Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離,往療料金,特別地域加算) VALUES(0,1,0.1,4.0,2300,250)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離,往療料金,特別地域加算) VALUES(0,2,4.1,16.0,2300,250)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "DELETE * FROM [M_マッサージ料金] WHERE (料金FLG=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,5)"
      Cmd.ExecuteNonQuery()
      ' For 料金FLG 1 the 訪問 additions are 2760, 1380, 550 and 180 over 通所: 3000 gives 5760, 4380,
      ' 3550 and 3180. The 2760 equals this FLG's 往療料金.
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=3000, 訪問1=5760, 訪問2=4380, 訪問3=3550, 訪問4=3180, 変形徒手料金=470, 温罨料金=205, 温電料金=553 WHERE (料金FLG=1) AND (部位数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=3000, 訪問1=5760, 訪問2=4380, 訪問3=3550, 訪問4=3180, 変形徒手料金=470, 温罨料金=205, 温電料金=553 WHERE (料金FLG=1) AND (部位数=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=3000, 訪問1=5760, 訪問2=4380, 訪問3=3550, 訪問4=3180, 変形徒手料金=470, 温罨料金=205, 温電料金=553 WHERE (料金FLG=1) AND (部位数=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=3000, 訪問1=5760, 訪問2=4380, 訪問3=3550, 訪問4=3180, 変形徒手料金=470, 温罨料金=205, 温電料金=553 WHERE (料金FLG=1) AND (部位数=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=3000, 訪問1=5760, 訪問2=4380, 訪問3=3550, 訪問4=3180, 変形徒手料金=470, 温罨料金=205, 温電料金=553 WHERE (料金FLG=1) AND (部位数=5)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "DELETE * FROM [M_鍼灸料金] WHERE (料金FLG=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(1,1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(1,2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=3150, 通所=3000, 訪問1=5760, 訪問2=4380, 訪問3=3550, 訪問4=3180, 電療料金=553  WHERE (料金FLG=1) AND (術数=1)"
      Cmd.ExecuteNonQuery()
      ' The 術数=2 row keeps the same additions: 4230 + 2760 = 6990, down to 4230 + 180 = 4410.
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=3350, 通所=4230, 訪問1=6990, 訪問2=5610, 訪問3=4780, 訪問4=4410, 電療料金=553  WHERE (料金FLG=1) AND (術数=2)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "DELETE * FROM [M_往療料金] WHERE (料金FLG=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離,往療料金,特別地域加算) VALUES(1,1,0.1,4.0,2760,300)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離,往療料金,特別地域加算) VALUES(1,2,4.1,16.0,2760,300)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "UPDATE [M_管理] SET 施術報告書交付料=480"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_管理] SET 往療基準距離=16"
      Cmd.ExecuteNonQuery()


    End If

  End Sub

  ''' <summary>
  ''' Adds two columns to M_管理 with fixed values and, from the cutoff month on, rewrites the fee
  ''' tables in the layout that still has 料金, 鍼料金, 灸料金 and 鍼灸料金.
  ''' </summary>
  Private Sub Ver220601()
    Try
      Cmd.CommandText = "ALTER TABLE [M_管理] ADD COLUMN 特別会費上限額 LONG DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_管理] ADD COLUMN 特別会費上限率 SINGLE DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    ' Has no WHERE, so every M_管理 row is overwritten, including values set earlier.
    Cmd.CommandText = "UPDATE [M_管理] SET 特別会費上限額=9000000,特別会費上限率=0.035"
    Cmd.ExecuteNonQuery()

    ' Only the row with 保険種別ｺｰﾄﾞ=10 is changed.
    Cmd.CommandText = "UPDATE [M_保険種別] SET 総括表FLG=9 WHERE 保険種別ｺｰﾄﾞ=10"
    Cmd.ExecuteNonQuery()

    If M月度.ToString("yyyyMM") >= "202206" Then
      ' 料金FLG 0 massage rate is 350 per 部位数: 1 gives 350 and 5 gives 1750. Ver241001 later copies
      ' these into 通所 and 訪問1 to 訪問4 for months before its cutoff.
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=350,  温罨料金=125, 温電料金=160 WHERE (料金FLG=0) AND (部位数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=700,  温罨料金=125, 温電料金=160 WHERE (料金FLG=0) AND (部位数=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=1050, 温罨料金=125, 温電料金=160 WHERE (料金FLG=0) AND (部位数=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=1400, 温罨料金=125, 温電料金=160 WHERE (料金FLG=0) AND (部位数=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=1750, 温罨料金=125, 温電料金=160 WHERE (料金FLG=0) AND (部位数=5)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=450  WHERE (料金FLG=0) AND (肢数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=900  WHERE (料金FLG=0) AND (肢数=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=1350 WHERE (料金FLG=0) AND (肢数=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=1800 WHERE (料金FLG=0) AND (肢数=4)"
      Cmd.ExecuteNonQuery()
      ' Odd 鍼灸施術ｺｰﾄﾞ rows get 電気料金 0 and even rows 34. Ver241001 reads only rows 1 and 6 of this
      ' layout.
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1780, 鍼料金=1550,   電気料金=0  WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1780, 鍼料金=1550,   電気料金=34 WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1780, 灸料金=1550,   電気料金=0  WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1780, 灸料金=1550,   電気料金=34 WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1860, 鍼灸料金=1610, 電気料金=0  WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=5)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1860, 鍼灸料金=1610, 電気料金=34 WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=6)"
      Cmd.ExecuteNonQuery()
      ' UPDATE only changes rows that exist; a 料金ID without a row is left absent.
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2300 WHERE (料金FLG=0) AND (料金ID=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2300 WHERE (料金FLG=0) AND (料金ID=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=5)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=6)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=7)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=8)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "UPDATE [M_管理] SET 施術報告書交付料=480"
      Cmd.ExecuteNonQuery()
    End If

  End Sub

  ''' <summary>
  ''' Adds 申請者名印字FLG, drops 委任申請者 from M_印刷設定, and rebuilds four views against the new columns.
  ''' </summary>
  Private Sub Ver210701()

    Try
      Cmd.CommandText = "ALTER TABLE [E_患者シート] ADD COLUMN 申請者名印字FLG  smallint DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      ' Guarded, so a column that is already gone does not stop the step.
      Cmd.CommandText = "ALTER TABLE [M_印刷設定] DROP COLUMN 委任申請者"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Cmd.CommandText = "UPDATE [E_患者シート] SET 申請者名印字FLG=0 WHERE (申請者名印字FLG Is Null)"
    Cmd.ExecuteNonQuery()

    ' All four views are dropped before any is recreated, because Q_状態記入書・頻回確認（16回以上） depends on
    ' Q_状態記入書・頻回確認（施術）.
    Try
      Cmd.CommandText = "DROP VIEW [Q_連続印刷（tblレセプト患者）]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "DROP VIEW [Q_状態記入書・頻回確認（施術）]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "DROP VIEW [Q_状態記入書・頻回確認（16回以上）]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "DROP VIEW [Q_連続印刷（状態記入書）]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try

    Cmd.CommandText = "CREATE VIEW [Q_連続印刷（tblレセプト患者）] AS SELECT E患者.*, M年号.年号名 AS 生年月日（年号名）, M保険種別.保険種別名, Mまる福.略称 AS まる福略称名, IIf(IsNull([法定FLG]),0,[法定FLG]) AS [@法定FLG], IIf(IsNull([ﾚｾﾌﾟﾄ施術者番号]),0,[ﾚｾﾌﾟﾄ施術者番号]) AS [@ﾚｾﾌﾟﾄ施術者番号], IIf(IsNull([ﾚｾﾌﾟﾄ委任代理人]),0,[ﾚｾﾌﾟﾄ委任代理人]) AS [@ﾚｾﾌﾟﾄ委任代理人], IIf(IsNull([ﾚｾﾌﾟﾄ委任申請者]),0,[ﾚｾﾌﾟﾄ委任申請者]) AS [@ﾚｾﾌﾟﾄ委任申請者], IIf(IsNull([料金端数処理]),0,[料金端数処理]) AS [@料金端数処理], IIf(IsNull([M印刷設定].[施術者番号]),-1,[M印刷設定].[施術者番号]) AS [@施術者番号], IIf(IsNull([M印刷設定].[委任代理人]),-1,[M印刷設定].[委任代理人]) AS [@委任代理人] FROM ((((E_患者シート AS E患者 LEFT JOIN E_患者シート（保険証） AS E保険証 ON E患者.患者ID = E保険証.患者ID) LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ) LEFT JOIN M_印刷設定 AS M印刷設定 ON E保険証.保険者番号 = M印刷設定.保険者番号) LEFT JOIN M_まる福 AS Mまる福 ON E患者.[まる福種別] = Mまる福.種別ｺｰﾄﾞ) LEFT JOIN M_年号 AS M年号 ON E患者.生年月日（年号） = M年号.年号ｺｰﾄﾞ"
    Cmd.ExecuteNonQuery()
    ' For each day, A is 1 when 施術A plus 施術B is at least 1; a day with A=1 and B=1 still counts 1.
    Cmd.CommandText = "CREATE VIEW [Q_状態記入書・頻回確認（施術）] AS SELECT E_患者シート（施術）.患者ID, IIf([施術A1]+[施術B1]>=1,1,0) AS A1, IIf([施術A2]+[施術B2]>=1,1,0) AS A2, IIf([施術A3]+[施術B3]>=1,1,0) AS A3, IIf([施術A4]+[施術B4]>=1,1,0) AS A4, IIf([施術A5]+[施術B5]>=1,1,0) AS A5, IIf([施術A6]+[施術B6]>=1,1,0) AS A6, IIf([施術A7]+[施術B7]>=1,1,0) AS A7, IIf([施術A8]+[施術B8]>=1,1,0) AS A8, IIf([施術A9]+[施術B9]>=1,1,0) AS A9, IIf([施術A10]+[施術B10]>=1,1,0) AS A10, IIf([施術A11]+[施術B11]>=1,1,0) AS A11, IIf([施術A12]+[施術B12]>=1,1,0) AS A12, IIf([施術A13]+[施術B13]>=1,1,0) AS A13, IIf([施術A14]+[施術B14]>=1,1,0) AS A14, IIf([施術A15]+[施術B15]>=1,1,0) AS A15, IIf([施術A16]+[施術B16]>=1,1,0) AS A16, IIf([施術A17]+[施術B17]>=1,1,0) AS A17, IIf([施術A18]+[施術B18]>=1,1,0) AS A18, IIf([施術A19]+[施術B19]>=1,1,0) AS A19, IIf([施術A20]+[施術B20]>=1,1,0) AS A20, IIf([施術A21]+[施術B21]>=1,1,0) AS A21, IIf([施術A22]+[施術B22]>=1,1,0) AS A22, IIf([施術A23]+[施術B23]>=1,1,0) AS A23, IIf([施術A24]+[施術B24]>=1,1,0) AS A24, IIf([施術A25]+[施術B25]>=1,1,0) AS A25, IIf([施術A26]+[施術B26]>=1,1,0) AS A26, IIf([施術A27]+[施術B27]>=1,1,0) AS A27, IIf([施術A28]+[施術B28]>=1,1,0) AS A28, IIf([施術A29]+[施術B29]>=1,1,0) AS A29, IIf([施術A30]+[施術B30]>=1,1,0) AS A30, IIf([施術A31]+[施術B31]>=1,1,0) AS A31 FROM E_患者シート（施術）"
    Cmd.ExecuteNonQuery()
    ' Must be created after the view it joins. A patient is listed when the day count is 16 or
    ' more: 16 treated days qualify, 15 do not.
    Cmd.CommandText = "CREATE VIEW [Q_状態記入書・頻回確認（16回以上）] AS SELECT E患者シート.患者ID, E患者シート.患者名, [生年月日（年）]+IIf(IsNull([M年号生].[開始西暦]),0,[M年号生].[開始西暦]) & '/' & [生年月日（月）] & '/' & [生年月日（日）] AS [@生年月日], E患者シート.機関ID, [A1]+[A2]+[A3]+[A4]+[A5]+[A6]+[A7]+[A8]+[A9]+[A10]+[A11]+[A12]+[A13]+[A14]+[A15]+[A16]+[A17]+[A18]+[A19]+[A20]+[A21]+[A22]+[A23]+[A24]+[A25]+[A26]+[A27]+[A28]+[A29]+[A30]+[A31] AS 施術 FROM (E_患者シート AS E患者シート LEFT JOIN M_年号 AS M年号生 ON E患者シート.生年月日（年号） = M年号生.年号ｺｰﾄﾞ) INNER JOIN Q_状態記入書・頻回確認（施術） ON E患者シート.患者ID = Q_状態記入書・頻回確認（施術）.患者ID WHERE ((([A1]+[A2]+[A3]+[A4]+[A5]+[A6]+[A7]+[A8]+[A9]+[A10]+[A11]+[A12]+[A13]+[A14]+[A15]+[A16]+[A17]+[A18]+[A19]+[A20]+[A21]+[A22]+[A23]+[A24]+[A25]+[A26]+[A27]+[A28]+[A29]+[A30]+[A31])>=16))"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "CREATE VIEW [Q_連続印刷（状態記入書）] AS SELECT E患者.患者ID, E患者.患者名, [生年月日（年）]+IIf(IsNull([M年号生].[開始西暦]),0,[M年号生].[開始西暦]) & '/' & [生年月日（月）] & '/' & [生年月日（日）] AS [@生年月日], E患者.連続発行FLG, E傷病.初療年月日, E傷病.初療年月日（日） AS 初療日, E報告書.評価日（年号）, E報告書.評価日（年）, E報告書.評価日（月）, E報告書.評価日（日）, E報告書.症状（筋麻痺）, E報告書.症状（関節拘縮）, E報告書.症状（その他）, E報告書.基本動作（寝返り）, E報告書.基本動作（起き上がり）, E報告書.基本動作（座位）, E報告書.基本動作（立ち上がり）, E報告書.基本動作（立位）, E報告書.痛みの強さ, E報告書.前月の評価, E報告書.改善の変化, E報告書.必要な理由, IIf([施術A1]+[施術B1]>=1,1,0) AS A1, IIf([施術A2]+[施術B2]>=1,1,0) AS A2, IIf([施術A3]+[施術B3]>=1,1,0) AS A3, IIf([施術A4]+[施術B4]>=1,1,0) AS A4, IIf([施術A5]+[施術B5]>=1,1,0) AS A5, IIf([施術A6]+[施術B6]>=1,1,0) AS A6, IIf([施術A7]+[施術B7]>=1,1,0) AS A7, IIf([施術A8]+[施術B8]>=1,1,0) AS A8, IIf([施術A9]+[施術B9]>=1,1,0) AS A9, IIf([施術A10]+[施術B10]>=1,1,0) AS A10, IIf([施術A11]+[施術B11]>=1,1,0) AS A11, IIf([施術A12]+[施術B12]>=1,1,0) AS A12, IIf([施術A13]+[施術B13]>=1,1,0) AS A13, IIf([施術A14]+[施術B14]>=1,1,0) AS A14, IIf([施術A15]+[施術B15]>=1,1,0) AS A15, IIf([施術A16]+[施術B16]>=1,1,0) AS A16, IIf([施術A17]+[施術B17]>=1,1,0) AS A17, IIf([施術A18]+[施術B18]>=1,1,0) AS A18, IIf([施術A19]+[施術B19]>=1,1,0) AS A19, IIf([施術A20]+[施術B20]>=1,1,0) AS A20, IIf([施術A21]+[施術B21]>=1,1,0) AS A21, IIf([施術A22]+[施術B22]>=1,1,0) AS A22, IIf([施術A23]+[施術B23]>=1,1,0) AS A23, IIf([施術A24]+[施術B24]>=1,1,0) AS A24, IIf([施術A25]+[施術B25]>=1,1,0) AS A25, IIf([施術A26]+[施術B26]>=1,1,0) AS A26, IIf([施術A27]+[施術B27]>=1,1,0) AS A27, IIf([施術A28]+[施術B28]>=1,1,0) AS A28, IIf([施術A29]+[施術B29]>=1,1,0) AS A29, IIf([施術A30]+[施術B30]>=1,1,0) AS A30, IIf([施術A31]+[施術B31]>=1,1,0) AS A31 FROM ((M_管理 AS M管理 INNER JOIN ((E_患者シート AS E患者 LEFT JOIN E_患者シート（傷病） AS E傷病 ON E患者.患者ID = E傷病.患者ID) LEFT JOIN E_患者シート（施術） AS E施術 ON E患者.患者ID = E施術.患者ID) ON M管理.機関ID = E患者.機関ID) LEFT JOIN E_患者シート（報告書） AS E報告書 ON E患者.患者ID = E報告書.患者ID) LEFT JOIN M_年号 AS M年号生 ON E患者.生年月日（年号） = M年号生.年号ｺｰﾄﾞ"
    Cmd.ExecuteNonQuery()

  End Sub

  ''' <summary>
  ''' Adds four per-limb 変形徒手 flags, fills them from the old count 変形徒手肢数 and, from the cutoff month
  ''' on, sets the 料金FLG 1 fees.
  ''' </summary>
  Private Sub Ver210301()
    Try
      Cmd.CommandText = "ALTER TABLE [E_患者シート（人体図）] ADD COLUMN [変形徒手（右上肢）]  smallint DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [E_患者シート（人体図）] ADD COLUMN [変形徒手（左上肢）]  smallint DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [E_患者シート（人体図）] ADD COLUMN [変形徒手（右下肢）]  smallint DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [E_患者シート（人体図）] ADD COLUMN [変形徒手（左下肢）]  smallint DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Cmd.CommandText = "UPDATE [E_患者シート（人体図）] SET [変形徒手（右上肢）]=0 WHERE ([変形徒手（右上肢）] Is Null)"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "UPDATE [E_患者シート（人体図）] SET [変形徒手（左上肢）]=0 WHERE ([変形徒手（左上肢）] Is Null)"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "UPDATE [E_患者シート（人体図）] SET [変形徒手（右下肢）]=0 WHERE ([変形徒手（右下肢）] Is Null)"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "UPDATE [E_患者シート（人体図）] SET [変形徒手（左下肢）]=0 WHERE ([変形徒手（左下肢）] Is Null)"
    Cmd.ExecuteNonQuery()
    ' The reader runs on uCmd while Cmd executes each per-row UPDATE on the same connection.
    uCmd.CommandText = "SELECT 患者ID,変形徒手肢数 FROM [E_患者シート] WHERE (変形徒手肢数>0)"
    Rdr = uCmd.ExecuteReader
    Do Until Rdr.Read = False
      Dim CMD_Str As String = ""
      ' Limbs are filled in a fixed order (右上肢, 左上肢, 右下肢, 左下肢), so a count of 3 sets the first
      ' three flags and leaves 左下肢 at 0.
      Select Case (Rdr.Item("変形徒手肢数"))
        Case 1
          CMD_Str = "[変形徒手（右上肢）]=1"
        Case 2
          CMD_Str = "[変形徒手（右上肢）]=1,[変形徒手（左上肢）]=1"
        Case 3
          CMD_Str = "[変形徒手（右上肢）]=1,[変形徒手（左上肢）]=1,[変形徒手（右下肢）]=1"
        Case 4
          CMD_Str = "[変形徒手（右上肢）]=1,[変形徒手（左上肢）]=1,[変形徒手（右下肢）]=1,[変形徒手（左下肢）]=1"
      End Select
      ' The all-zero condition leaves rows that already have any limb flag set untouched, so a
      ' repeat run does not overwrite them.
      Cmd.CommandText = "UPDATE [E_患者シート（人体図）] SET " & CMD_Str & " WHERE (患者ID=?) " _
                      & "   AND ([変形徒手（右上肢）]=0 AND [変形徒手（左上肢）]=0 AND [変形徒手（右下肢）]=0 AND [変形徒手（左下肢）]=0)"
      Cmd.Parameters.Clear()
      ' The single ? marker takes the 患者ID of the current reader row; parameters are cleared
      ' before and after so none carry over.
      Cmd.Parameters.AddWithValue("@患者ID", Rdr.Item("患者ID"))
      Cmd.ExecuteNonQuery()
      Cmd.Parameters.Clear()
    Loop
    Rdr.Close()

    ' From the cutoff month on, 料金FLG 1 massage rows all get the same values whatever the 部位数,
    ' unlike 料金FLG 0.
    If M月度.ToString("yyyyMM") >= "202102" Then
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2970, 料金=2940, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2970, 料金=2940, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2970, 料金=2940, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2970, 料金=2940, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2970, 料金=2940, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=5)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 初回料金=0, 料金=450  WHERE (料金FLG=1) AND (肢数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 初回料金=0, 料金=900  WHERE (料金FLG=1) AND (肢数=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 初回料金=0, 料金=1350 WHERE (料金FLG=1) AND (肢数=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 初回料金=0, 料金=1800 WHERE (料金FLG=1) AND (肢数=4)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2970, 鍼料金=2940   WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2970, 鍼料金=2940   WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2970, 灸料金=2940   WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2970, 灸料金=2940   WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=4)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2970, 鍼灸料金=4070 WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=5)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2970, 鍼灸料金=4070 WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=6)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2760 WHERE (料金FLG=1) AND (料金ID=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2760 WHERE (料金FLG=1) AND (料金ID=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3060 WHERE (料金FLG=1) AND (料金ID=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3060 WHERE (料金FLG=1) AND (料金ID=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3060 WHERE (料金FLG=1) AND (料金ID=5)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3060 WHERE (料金FLG=1) AND (料金ID=6)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3060 WHERE (料金FLG=1) AND (料金ID=7)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3060 WHERE (料金FLG=1) AND (料金ID=8)"
      Cmd.ExecuteNonQuery()

    End If
  End Sub

  ''' <summary>
  ''' Adds 現在FLG to M_年号 and sets it according to the month, drops two unused columns, and rebuilds
  ''' five views; from the cutoff month on it also rewrites both fee sets.
  ''' </summary>
  Private Sub Ver201201()
    Try
      Cmd.CommandText = "ALTER TABLE [M_年号] ADD COLUMN [現在FLG]  smallint DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [E_患者シート（報告書）] ADD COLUMN [施術報告書（平均）] Varchar(2)"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    ' Every 現在FLG is first reset to 0, so only the branch below decides which rows are 1.
    Cmd.CommandText = "UPDATE [M_年号] SET [現在FLG]=0"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "UPDATE [E_患者シート（報告書）] SET [施術報告書（平均）]='' WHERE ([施術報告書（平均）] Is Null)"
    Cmd.ExecuteNonQuery()
    ' Three ranges: the latest sets only 年号ｺｰﾄﾞ 5, the middle sets both 4 and 5, and earlier
    ' months set only 4.
    If M月度.ToString("yyyyMM") >= "202001" Then
      Cmd.CommandText = "UPDATE [M_年号] SET [現在FLG]=0 WHERE ([年号ｺｰﾄﾞ]=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_年号] SET [現在FLG]=1 WHERE ([年号ｺｰﾄﾞ]=5)"
      Cmd.ExecuteNonQuery()
    ElseIf M月度.ToString("yyyyMM") >= "201810" Then
      Cmd.CommandText = "UPDATE [M_年号] SET [現在FLG]=1 WHERE ([年号ｺｰﾄﾞ]=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_年号] SET [現在FLG]=1 WHERE ([年号ｺｰﾄﾞ]=5)"
      Cmd.ExecuteNonQuery()
    Else
      Cmd.CommandText = "UPDATE [M_年号] SET [現在FLG]=1 WHERE ([年号ｺｰﾄﾞ]=4)"
      Cmd.ExecuteNonQuery()
    End If
    Try
      Cmd.CommandText = "ALTER TABLE [M_年号] DROP COLUMN [集計FLG]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_管理] DROP COLUMN [往療料印刷FLG]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try

    ' Dependent views are dropped and recreated in order; Q_要加療期間確認（施術日数） is created after
    ' Q_要加療期間確認（施術）, which it joins.
    Try
      Cmd.CommandText = "DROP VIEW [Q_連続印刷（tbl施術報告書）]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "DROP VIEW [Q_Z月次更新（状態記入書）]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "DROP VIEW [Q_要加療期間確認]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try

    Try
      Cmd.CommandText = "DROP VIEW [Q_要加療期間確認（施術日数）]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "DROP VIEW [Q_要加療期間確認（施術）]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try

    ' Adds 保険者番号, 法定FLG and 施術報告書（平均） to the view created by Ver200501, so databases that run both
    ' steps end with this form.
    Cmd.CommandText = "CREATE VIEW [Q_連続印刷（tbl施術報告書）] AS SELECT E_患者シート.患者ID, E_患者シート.患者名, E_患者シート.[ﾌﾘｶﾞﾅ], E_患者シート.施術種別, E_患者シート.生年月日（年号）, E_患者シート.生年月日（年）, E_患者シート.生年月日（月）, E_患者シート.生年月日（日）, E保険証.住所, E保険証.保険者番号, M保険種別.法定FLG, E傷病.同意医師名, E傷病.同意病院名, E報告書.施術報告書交付FLG, E報告書.交付日（年号）, E報告書.交付日（年）, E報告書.交付日（月）, E報告書.交付日（日）, E報告書.施術報告書（内容）, E報告書.施術報告書（経過）, E報告書.施術報告書（特記）, E報告書.施術報告書（平均）, E_患者シート.連続発行FLG FROM ((((E_患者シート LEFT JOIN E_患者シート（傷病） AS E傷病 ON E_患者シート.患者ID = E傷病.患者ID) LEFT JOIN E_患者シート（保険証） AS E保険証 ON E_患者シート.患者ID = E保険証.患者ID) INNER JOIN M_管理 AS M管理 ON E_患者シート.機関ID = M管理.機関ID) LEFT JOIN E_患者シート（報告書） AS E報告書 ON E_患者シート.患者ID = E報告書.患者ID) LEFT JOIN M_保険種別 AS M保険種別 ON E_患者シート.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ WHERE (((E報告書.施術報告書交付FLG)=1))"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "CREATE VIEW [Q_Z月次更新（状態記入書）] AS SELECT E傷病.患者ID, E傷病.初療年月日, E傷病.初療年月日（日） AS 初療日, IIf([施術A1]+[施術B1]>=1,1,0) AS A1, IIf([施術A2]+[施術B2]>=1,1,0) AS A2, IIf([施術A3]+[施術B3]>=1,1,0) AS A3, IIf([施術A4]+[施術B4]>=1,1,0) AS A4, IIf([施術A5]+[施術B5]>=1,1,0) AS A5, IIf([施術A6]+[施術B6]>=1,1,0) AS A6, IIf([施術A7]+[施術B7]>=1,1,0) AS A7, IIf([施術A8]+[施術B8]>=1,1,0) AS A8, IIf([施術A9]+[施術B9]>=1,1,0) AS A9, IIf([施術A10]+[施術B10]>=1,1,0) AS A10, IIf([施術A11]+[施術B11]>=1,1,0) AS A11, IIf([施術A12]+[施術B12]>=1,1,0) AS A12, IIf([施術A13]+[施術B13]>=1,1,0) AS A13, IIf([施術A14]+[施術B14]>=1,1,0) AS A14, IIf([施術A15]+[施術B15]>=1,1,0) AS A15, IIf([施術A16]+[施術B16]>=1,1,0) AS A16, IIf([施術A17]+[施術B17]>=1,1,0) AS A17, IIf([施術A18]+[施術B18]>=1,1,0) AS A18, IIf([施術A19]+[施術B19]>=1,1,0) AS A19, IIf([施術A20]+[施術B20]>=1,1,0) AS A20, IIf([施術A21]+[施術B21]>=1,1,0) AS A21, IIf([施術A22]+[施術B22]>=1,1,0) AS A22, IIf([施術A23]+[施術B23]>=1,1,0) AS A23, IIf([施術A24]+[施術B24]>=1,1,0) AS A24, IIf([施術A25]+[施術B25]>=1,1,0) AS A25, IIf([施術A26]+[施術B26]>=1,1,0) AS A26, IIf([施術A27]+[施術B27]>=1,1,0) AS A27, IIf([施術A28]+[施術B28]>=1,1,0) AS A28, IIf([施術A29]+[施術B29]>=1,1,0) AS A29, IIf([施術A30]+[施術B30]>=1,1,0) AS A30, IIf([施術A31]+[施術B31]>=1,1,0) AS A31 FROM ((E_患者シート AS E患者 INNER JOIN E_患者シート（傷病） AS E傷病 ON E患者.患者ID = E傷病.患者ID) LEFT JOIN E_患者シート（施術） AS E施術 ON E患者.患者ID = E施術.患者ID) INNER JOIN M_管理 AS M管理 ON E患者.機関ID = M管理.機関ID"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "CREATE VIEW [Q_要加療期間確認] AS SELECT E傷病.患者ID, E患者.患者名, E患者.[ﾌﾘｶﾞﾅ], [生年月日（年）]+IIf(IsNull([M年号生].[開始西暦]),0,[M年号生].[開始西暦]) & '/' & [生年月日（月）] & '/' & [生年月日（日）] AS 生年月日, E患者.機関ID, E傷病.加療期間許可FLG, E傷病.同意医師名, IIf(IsDate([@同意自]),Format([@同意自],'yyyy/mm/dd'),'') AS 要加療日S, IIf(IsDate([@同意至]),Format([@同意至],'yyyy/mm/dd'),'') AS 要加療日E, IIf(IsDate([@前回交付]),Format([@前回交付],'yyyy/mm/dd'),'') AS 前回交付日, [同意要加療期間_自（年）]+IIf(IsNull([M年号自].[開始西暦]),0,[M年号自].[開始西暦]) & '/' & [同意要加療期間_自（月）] & '/' & [同意要加療期間_自（日）] AS [@同意自], [同意要加療期間_至（年）]+IIf(IsNull([M年号至].[開始西暦]),0,[M年号至].[開始西暦]) & '/' & [同意要加療期間_至（月）] & '/' & [同意要加療期間_至（日）] AS [@同意至], IIf(IIf(IsNull([M年号前].[開始西暦]),0,[M年号自].[開始西暦])=0,'',[前回交付日（年）]+IIf(IsNull([M年号前].[開始西暦]),0,[M年号前].[開始西暦]) & '/' & [前回交付日（月）] & '/01') AS [@前回交付] FROM ((((M_年号 AS M年号至 RIGHT JOIN (E_患者シート（傷病） AS E傷病 INNER JOIN E_患者シート AS E患者 ON E傷病.患者ID = E患者.患者ID) ON M年号至.年号名 = E傷病.[同意要加療期間_至（年号）]) LEFT JOIN M_年号 AS M年号自 ON E傷病.[同意要加療期間_自（年号）] = M年号自.年号名) INNER JOIN E_患者シート（報告書） AS E報告書 ON E患者.患者ID = E報告書.患者ID) LEFT JOIN M_年号 AS M年号前 ON E報告書.前回交付日（年号） = M年号前.年号名) LEFT JOIN M_年号 AS M年号生 ON E患者.生年月日（年号） = M年号生.年号ｺｰﾄﾞ"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "CREATE VIEW [Q_要加療期間確認（施術）] AS SELECT E_患者シート（施術）.患者ID, IIf([施術A1]+[施術B1]>=1,1,0) AS A1, IIf([施術A2]+[施術B2]>=1,1,0) AS A2, IIf([施術A3]+[施術B3]>=1,1,0) AS A3, IIf([施術A4]+[施術B4]>=1,1,0) AS A4, IIf([施術A5]+[施術B5]>=1,1,0) AS A5, IIf([施術A6]+[施術B6]>=1,1,0) AS A6, IIf([施術A7]+[施術B7]>=1,1,0) AS A7, IIf([施術A8]+[施術B8]>=1,1,0) AS A8, IIf([施術A9]+[施術B9]>=1,1,0) AS A9, IIf([施術A10]+[施術B10]>=1,1,0) AS A10, IIf([施術A11]+[施術B11]>=1,1,0) AS A11, IIf([施術A12]+[施術B12]>=1,1,0) AS A12, IIf([施術A13]+[施術B13]>=1,1,0) AS A13, IIf([施術A14]+[施術B14]>=1,1,0) AS A14, IIf([施術A15]+[施術B15]>=1,1,0) AS A15, IIf([施術A16]+[施術B16]>=1,1,0) AS A16, IIf([施術A17]+[施術B17]>=1,1,0) AS A17, IIf([施術A18]+[施術B18]>=1,1,0) AS A18, IIf([施術A19]+[施術B19]>=1,1,0) AS A19, IIf([施術A20]+[施術B20]>=1,1,0) AS A20, IIf([施術A21]+[施術B21]>=1,1,0) AS A21, IIf([施術A22]+[施術B22]>=1,1,0) AS A22, IIf([施術A23]+[施術B23]>=1,1,0) AS A23, IIf([施術A24]+[施術B24]>=1,1,0) AS A24, IIf([施術A25]+[施術B25]>=1,1,0) AS A25, IIf([施術A26]+[施術B26]>=1,1,0) AS A26, IIf([施術A27]+[施術B27]>=1,1,0) AS A27, IIf([施術A28]+[施術B28]>=1,1,0) AS A28, IIf([施術A29]+[施術B29]>=1,1,0) AS A29, IIf([施術A30]+[施術B30]>=1,1,0) AS A30, IIf([施術A31]+[施術B31]>=1,1,0) AS A31 FROM E_患者シート（施術）"
    Cmd.ExecuteNonQuery()
    ' Unlike the 16-or-more view, this one lists every patient with at least one treated day.
    Cmd.CommandText = "CREATE VIEW [Q_要加療期間確認（施術日数）] AS SELECT E患者シート.患者ID, E患者シート.患者名, [生年月日（年）]+IIf(IsNull([M年号生].[開始西暦]),0,[M年号生].[開始西暦]) & '/' & [生年月日（月）] & '/' & [生年月日（日）] AS [@生年月日], E患者シート.機関ID, [A1]+[A2]+[A3]+[A4]+[A5]+[A6]+[A7]+[A8]+[A9]+[A10]+[A11]+[A12]+[A13]+[A14]+[A15]+[A16]+[A17]+[A18]+[A19]+[A20]+[A21]+[A22]+[A23]+[A24]+[A25]+[A26]+[A27]+[A28]+[A29]+[A30]+[A31] AS 施術 FROM (E_患者シート AS E患者シート LEFT JOIN M_年号 AS M年号生 ON E患者シート.生年月日（年号） = M年号生.年号ｺｰﾄﾞ) INNER JOIN Q_要加療期間確認（施術） ON E患者シート.患者ID = Q_要加療期間確認（施術）.患者ID WHERE ((([A1]+[A2]+[A3]+[A4]+[A5]+[A6]+[A7]+[A8]+[A9]+[A10]+[A11]+[A12]+[A13]+[A14]+[A15]+[A16]+[A17]+[A18]+[A19]+[A20]+[A21]+[A22]+[A23]+[A24]+[A25]+[A26]+[A27]+[A28]+[A29]+[A30]+[A31])>0))"
    Cmd.ExecuteNonQuery()
    ' Same table shapes as Ver220601 with other values; for a database that runs both, the later
    ' step overwrites these rates.
    If M月度.ToString("yyyyMM") >= "202012" Then
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=350,  温罨料金=110, 温電料金=150 WHERE (料金FLG=0) AND (部位数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=700,  温罨料金=110, 温電料金=150 WHERE (料金FLG=0) AND (部位数=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=1050, 温罨料金=110, 温電料金=150 WHERE (料金FLG=0) AND (部位数=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=1400, 温罨料金=110, 温電料金=150 WHERE (料金FLG=0) AND (部位数=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=1750, 温罨料金=110, 温電料金=150 WHERE (料金FLG=0) AND (部位数=5)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=450  WHERE (料金FLG=0) AND (肢数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=900  WHERE (料金FLG=0) AND (肢数=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=1350 WHERE (料金FLG=0) AND (肢数=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=1800 WHERE (料金FLG=0) AND (肢数=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1770, 鍼料金=1550   WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1770, 鍼料金=1550   WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1770, 灸料金=1550   WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1770, 灸料金=1550   WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1850, 鍼灸料金=1610 WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=5)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1850, 鍼灸料金=1610 WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=6)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2300 WHERE (料金FLG=0) AND (料金ID=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2300 WHERE (料金FLG=0) AND (料金ID=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=5)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=6)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=7)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=8)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2910, 料金=2930, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2910, 料金=2930, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2910, 料金=2930, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2910, 料金=2930, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2910, 料金=2930, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=5)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 初回料金=2910, 料金=450  WHERE (料金FLG=1) AND (肢数=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 初回料金=2910, 料金=900  WHERE (料金FLG=1) AND (肢数=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 初回料金=2910, 料金=1350 WHERE (料金FLG=1) AND (肢数=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 初回料金=2910, 料金=1800 WHERE (料金FLG=1) AND (肢数=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2910, 鍼料金=2930   WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2910, 鍼料金=2930   WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2910, 灸料金=2930   WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2910, 灸料金=2930   WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2910, 鍼灸料金=4050 WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=5)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2910, 鍼灸料金=4050 WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=6)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2760 WHERE (料金FLG=1) AND (料金ID=1)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2760 WHERE (料金FLG=1) AND (料金ID=2)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3240 WHERE (料金FLG=1) AND (料金ID=3)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3240 WHERE (料金FLG=1) AND (料金ID=4)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3240 WHERE (料金FLG=1) AND (料金ID=5)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3240 WHERE (料金FLG=1) AND (料金ID=6)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3240 WHERE (料金FLG=1) AND (料金ID=7)"
      Cmd.ExecuteNonQuery()
      Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3240 WHERE (料金FLG=1) AND (料金ID=8)"
      Cmd.ExecuteNonQuery()

      Cmd.CommandText = "UPDATE [M_管理] SET 施術報告書交付料=460"
      Cmd.ExecuteNonQuery()
    End If

  End Sub

  ''' <summary>
  ''' Adds practitioner name and licence columns, fills their Nulls with '', copies 機関ｺｰﾄﾞ into
  ''' empty per-type codes, and rebuilds Q_連続印刷（tbl施術報告書）.
  ''' </summary>
  Private Sub Ver200501()
    Try
      Cmd.CommandText = "ALTER TABLE [M_管理] ADD COLUMN [福祉医療申請FLG] smallint DEFAULT 0"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_機関] ADD COLUMN [従事施術者名5] Varchar(20)"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_機関] ADD COLUMN [従事施術者名6] Varchar(20)"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_機関] ADD COLUMN [従事施術者名7] Varchar(20)"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_機関] ADD COLUMN [従事施術者名8] Varchar(20)"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_機関] ADD COLUMN [免許番号（鍼）] Varchar(20)"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_機関] ADD COLUMN [免許番号（灸）] Varchar(20)"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    Try
      Cmd.CommandText = "ALTER TABLE [M_機関] ADD COLUMN [免許番号（マ）] Varchar(20)"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    If Ver番号 < 20200501 Then
      '訪問委任
      Cmd.CommandText = "UPDATE [M_印刷設定] SET [施術者番号]=2 WHERE (施術者番号=1)"
      Cmd.ExecuteNonQuery()
    End If

    ' Each new column is backfilled because the rows already present hold Null.
    Cmd.CommandText = "UPDATE [M_管理] SET [福祉医療申請FLG]=0 WHERE ([福祉医療申請FLG] Is Null)"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "UPDATE [M_機関] SET [従事施術者名5]='' WHERE ([従事施術者名5] Is Null)"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "UPDATE [M_機関] SET [従事施術者名6]='' WHERE ([従事施術者名6] Is Null)"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "UPDATE [M_機関] SET [従事施術者名7]='' WHERE ([従事施術者名7] Is Null)"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "UPDATE [M_機関] SET [従事施術者名8]='' WHERE ([従事施術者名8] Is Null)"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "UPDATE [M_機関] SET [免許番号（鍼）]='' WHERE ([免許番号（鍼）] Is Null)"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "UPDATE [M_機関] SET [免許番号（灸）]='' WHERE ([免許番号（灸）] Is Null)"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "UPDATE [M_機関] SET [免許番号（マ）]='' WHERE ([免許番号（マ）] Is Null)"
    Cmd.ExecuteNonQuery()

    ' Only empty per-type codes are filled, so codes already entered are kept.
    Cmd.CommandText = "UPDATE [M_機関] SET [機関ｺｰﾄﾞ（ﾏｯｻｰｼﾞ）]=[機関ｺｰﾄﾞ] WHERE ([機関ｺｰﾄﾞ（ﾏｯｻｰｼﾞ）]='')"
    Cmd.ExecuteNonQuery()
    Cmd.CommandText = "UPDATE [M_機関] SET [機関ｺｰﾄﾞ（鍼灸）]=[機関ｺｰﾄﾞ] WHERE ([機関ｺｰﾄﾞ（鍼灸）]='')"
    Cmd.ExecuteNonQuery()
    Try
      Cmd.CommandText = "DROP VIEW [Q_連続印刷（tbl施術報告書）]"
      Cmd.ExecuteNonQuery()
    Catch ex As Exception
      Err.Clear()
    End Try
    ' This version of the view has no 保険者番号, 法定FLG or 施術報告書（平均）; Ver201201 replaces it with one
    ' that does.
    Cmd.CommandText = "CREATE VIEW [Q_連続印刷（tbl施術報告書）] AS SELECT E_患者シート.患者ID, E_患者シート.患者名, E_患者シート.[ﾌﾘｶﾞﾅ], E_患者シート.施術種別, E_患者シート.生年月日（年号）, E_患者シート.生年月日（年）, E_患者シート.生年月日（月）, E_患者シート.生年月日（日）, E保険証.住所, E傷病.同意医師名, E傷病.同意病院名, E報告書.施術報告書交付FLG, E報告書.交付日（年号）, E報告書.交付日（年）, E報告書.交付日（月）, E報告書.交付日（日）, E報告書.施術報告書（内容）, E報告書.施術報告書（経過）, E報告書.施術報告書（特記）, E_患者シート.連続発行FLG FROM (((E_患者シート LEFT JOIN E_患者シート（傷病） AS E傷病 ON E_患者シート.患者ID = E傷病.患者ID) LEFT JOIN E_患者シート（保険証） AS E保険証 ON E_患者シート.患者ID = E保険証.患者ID) INNER JOIN M_管理 AS M管理 ON E_患者シート.機関ID = M管理.機関ID) LEFT JOIN E_患者シート（報告書） AS E報告書 ON E_患者シート.患者ID = E報告書.患者ID WHERE (((E報告書.施術報告書交付FLG)=1))"
    Cmd.ExecuteNonQuery()
  End Sub
End Class
