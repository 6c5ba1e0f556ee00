' Runs a Windows form that lists up to twenty patients at a time, each with a required-treatment
' period, flags periods that are malformed, mismatched or expired, and shows each patient's
' average monthly treatment days. The Load handler wires the twenty row controls, and the Shown
' handler then loads the rows. Shown reads the data source name from the INI file, opens the
' current database and reads the month and institution from the master query. It then fills Mデータ
' from the period query, and adds up day counts from one separate monthly database per month.
' Scrolling and key handlers call 明細格納 before moving the window over Mデータ, and the FormClosed
' handler releases the shared connection.
Imports System.Data.OleDb
Imports System.Globalization

Partial Public Class 要加療期間確認
    Inherits System.Windows.Forms.Form

    ''CTRL配列
    ''コネクション

    '開始
    Private Sub MyBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '○ハイコントラストモード
        If SystemInformation.HighContrast = True Then
            ' In high-contrast mode the shared selection colour follows the system highlight
            ' colour so that the focused row stays visible.
            Module_ALL.選択BackColor = SystemColors.Highlight
        End If

        ''フォームを描画
        Me.Show()
        ' The form is painted before the control arrays are built and before the slow loading in
        ' Shown starts.
        Application.DoEvents()

        ''CTRL配列
        GetCtrlIndex()
        ' Rows 0 to 19 are the twenty visible rows; each Ctrl_ array must hold at least twenty
        ' controls after GetCtrlIndex.
        For i As Integer = 0 To 19
            ''EnterイベントとLeaveイベントに処理を追加
            AddHandler Ctrl_許可(i).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_許可(i).Leave, AddressOf TextBox_Leave
            AddHandler Ctrl_許可(i).CheckedChanged, AddressOf ckb_許可_CheckedChanged
            ' Every label in a row shares one click handler, so clicking any cell of a row acts
            ' the same way.
            AddHandler Ctrl_ID(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_患者名(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_前回交付(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_月平均(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_期間S(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_期間E(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_不正(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_許可(i).PreviewKeyDown, AddressOf ckb_許可_PreviewKeyDown
        Next

    End Sub

    '起動
    Private Sub MyBase_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim Endline As String

        ''○固定情報の取得
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()
            End
        End If

        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()

        ''○ ENVCOND.INI に定義されたデータソースに接続し、マスタを確認
        Dim STR_DSN As String
        Dim sb As New System.Text.StringBuilder()
        ' The INI value is read into a buffer of this capacity, so the data source name must fit
        ' in it.
        sb.Capacity = 10

        ''【DATA SOURCE】を取得
        GetPrivateProfileString("DATASOURCE", "NAME", "", sb, sb.Capacity, 環境INI_Path)

        ''INIファイル読み込み（データが取得できない場合、初期化に失敗）
        STR_DSN = sb.ToString()
        ' An empty or missing DATASOURCE NAME stops the program, because the database path is
        ' built from it.
        If String.IsNullOrEmpty(STR_DSN) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()
            End
        End If

        ''○ ENVCOND.INI に定義されたデータソースに接続
        StatusBarLabel.Text = "データベース接続中..."
        Application.DoEvents()

        Try
            ''データベース開く
            Cnn = New System.Data.OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & STR_DSN & "\Data.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            ' Cnn and Cmd stay open for the life of the form and are released in FormClosed.
            Cnn.Open()
            Cmd = Cnn.CreateCommand

        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()
            End
        End Try

        ''カレンダー(和暦)
        CI_jaJP.DateTimeFormat.Calendar = New JapaneseCalendar()

        ''マスタの確認-------------------------------------------------------------------
        StatusBarLabel.Text = " 管理マスタ 取得中...しばらくお待ち下さい"
        Application.DoEvents()

        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        ' Only the first row of Q_施術者 is used; it supplies the processing month and the
        ' institution ID that filters every later query.
        Rdr = Cmd.ExecuteReader
        If Not Rdr.HasRows = True Then
            Rdr.Close()
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()
            End
        End If

        Rdr.Read()
        ' M月度 is kept as yyyy/MM/dd text and is compared later both as a date and as a string.
        M月度 = Date.Parse(Rdr("月度")).ToString("yyyy/MM/dd")
        M機関ID = Rdr("@機関ID").ToString
        ' With the Japanese calendar set on CI_jaJP, ggy gives the era name and era year for the
        ' heading.
        lbl_当月度.Text = " [ " & Date.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & Date.Parse(M月度).Month & "月分 ]"
        Rdr.Close()

        ''データ----------------------------------------------------------------
        StatusBarLabel.Text = "登録データ読込中...しばらくお待ち下さい"
        Application.DoEvents()

        ''初期化
        For i As Integer = 0 To 999
            ' All 1000 slots are cleared because later loops stop at the first slot with an empty
            ' 患者名.
            With Mデータ(i)
                .ID = ""
                .患者名 = ""
                .前回交付 = ""
                .月平均 = ""
                .期間S = ""
                .期間E = ""
                .不正 = ""
                .許可 = 0
                .生年月日 = ""
                .計算開始月 = ""
                .計算終了月 = ""
                .計算月数 = 0
                .計算日数 = 0
            End With
        Next

        Dim mCount As Integer = 0
        Dim F As String
        Dim FD As Date

        ' Rows come sorted by end date, then start date, then reading, and that order is kept in
        ' Mデータ and on screen.
        Cmd.CommandText = "SELECT * FROM [Q_要加療期間確認] WHERE (機関ID=" & M機関ID & ") ORDER BY 要加療日E,要加療日S,ﾌﾘｶﾞﾅ"
        Rdr = Cmd.ExecuteReader
        Do Until Rdr.Read = False

            With Mデータ(mCount)
                .ID = Rdr("患者ID")
                .患者名 = Rdr("患者名").ToString
                If IsDate(Rdr("要加療日S").ToString) Then
                    .期間S = Date.Parse(Rdr("要加療日S")).ToString("yy年MM月dd日", CI_jaJP)
                    .期間S = .期間S.Replace("元", "01")
                    ' The replacements turn zeros after 年 and 月 into spaces so the columns line
                    ' up; for example 05年03月07日 becomes 05年 3月 7日.
                    .期間S = .期間S.Replace(Date.Parse(Rdr("要加療日S")).ToString("gg", CI_jaJP) & "0", Date.Parse(Rdr("要加療日S")).ToString("gg", CI_jaJP) & " ")
                    .期間S = .期間S.Replace("年0", "年 ")
                    .期間S = .期間S.Replace("月0", "月 ")
                End If
                If IsDate(Rdr("要加療日E").ToString) Then
                    .期間E = Date.Parse(Rdr("要加療日E")).ToString("yy年MM月dd日", CI_jaJP)
                    .期間E = .期間E.Replace("元", "01")
                    .期間E = .期間E.Replace(Date.Parse(Rdr("要加療日E")).ToString("gg", CI_jaJP) & "0", Date.Parse(Rdr("要加療日E")).ToString("gg", CI_jaJP) & " ")
                    .期間E = .期間E.Replace("年0", "年 ")
                    .期間E = .期間E.Replace("月0", "月 ")
                End If
                If IsDate(Rdr("前回交付日").ToString) Then
                    .前回交付 = Date.Parse(Rdr("前回交付日")).ToString("yy年MM月", CI_jaJP)
                    .前回交付 = .前回交付.Replace("元", "01")
                    .前回交付 = .前回交付.Replace(Date.Parse(Rdr("前回交付日")).ToString("gg", CI_jaJP) & "0", Date.Parse(Rdr("前回交付日")).ToString("gg", CI_jaJP) & " ")
                    .前回交付 = .前回交付.Replace("年0", "年 ")
                End If
                ' A missing or unreadable end date is marked 日付不正, and the other checks are
                ' skipped.
                If IsDate(Rdr("要加療日E").ToString) = False Then
                    .不正 = "日付不正"
                Else
                    ''期間の妥当性確認
                    F = ""
                    If IsDate(Rdr("要加療日S").ToString) Then
                        ' The start date is compared as text; starts before 2018/10/01 allow 2 or
                        ' 3 months, and later starts allow 5 or 6 months.
                        If Rdr("要加療日S").ToString < "2018/10/01" Then
                            M要加療期間1 = 2
                            M要加療期間2 = 3
                        Else
                            M要加療期間1 = 5
                            M要加療期間2 = 6
                        End If
                        ' A start on day 15 or earlier adds the shorter span. For example, a start
                        ' of 2019/04/10 adds 5 months to give 2019/09/10, and a start of
                        ' 2019/04/20 adds 6 months to give 2019/10/20.
                        If Date.Parse(Rdr("要加療日S")).Day <= 15 Then
                            FD = Date.Parse(Rdr("要加療日S")).AddMonths(M要加療期間1)
                        Else
                            FD = Date.Parse(Rdr("要加療日S")).AddMonths(M要加療期間2)
                        End If
                        ' The expected end is moved to the last day of its month, so 2019/09/10
                        ' becomes 2019/09/30.
                        FD = Date.Parse(FD.ToString("yyyy/MM/") & Date.DaysInMonth(FD.Year, FD.Month))
                        F = FD.ToString("yyyy/MM/dd")
                    End If
                    ' The stored end text must equal the expected end exactly; if the start date
                    ' is missing, F stays empty and the row is marked 期間不正.
                    If Not Rdr("要加療日E").ToString = F Then
                        .不正 = "期間不正"
                    End If
                    ''期限確認
                    If Date.Parse(Rdr("要加療日E")) < M月度 Then
                        .不正 = "期限切れ"
                    End If
                End If
                ''計算開始月
                If IsDate(Rdr("前回交付日").ToString) Then
                    ' Counting starts in the month after the last issue; with no issue date it
                    ' starts in the start month, or in the next month if the start falls after day
                    ' 15.
                    .計算開始月 = DateAdd(DateInterval.Month, 1, Date.Parse(Rdr("前回交付日").ToString)).ToString("yyyy/MM")
                Else
                    If IsDate(Rdr("要加療日S").ToString) Then
                        If Date.Parse(Rdr("要加療日S").ToString).Day <= 15 Then
                            .計算開始月 = Date.Parse(Rdr("要加療日S").ToString).ToString("yyyy/MM")
                        Else
                            .計算開始月 = DateAdd(DateInterval.Month, 1, Date.Parse(Rdr("要加療日S").ToString)).ToString("yyyy/MM")
                        End If
                    End If
                End If
                ''計算終了月
                If IsDate(Rdr("要加療日E").ToString) Then
                    .計算終了月 = Date.Parse(Rdr("要加療日E").ToString).ToString("yyyy/MM")
                End If
                ' Each row starts with 月平均 set to 0; the value stays 0 unless counted months are
                ' found later.
                .月平均 = 0
                .生年月日 = Rdr("生年月日").ToString
                mCount += 1
            End With

        Loop
        Rdr.Close()

        ' The scroll bar maximum is the row count, and each scroll value is the index of the top
        ' visible row.
        VScrollBar.Maximum = mCount
        ''■月平均の集計
        ''現在の〆月を求める
        Endline = "9999/99"
        ' Endline becomes the earliest 計算開始月 among the rows that will be averaged, so it is where
        ' the monthly scan starts.
        For i As Integer = 0 To Mデータ.Length - 1
            If String.IsNullOrEmpty(Mデータ(i).患者名) = True Then
                Exit For
            End If
            If Not IsDate(Mデータ(i).計算開始月) OrElse Not IsDate(Mデータ(i).計算終了月) Then
                Mデータ(i).月平均 = "-"
            Else
                ' A period that ended more than 6 months before 月度 gets no average; for example,
                ' an end month of 2019/10 against 2020/05 is a difference of 7.
                If DateDiff(DateInterval.Month, Date.Parse(Mデータ(i).計算終了月), Date.Parse(M月度)) > 6 Then
                    Mデータ(i).月平均 = "-"
                Else
                    If Endline > Mデータ(i).計算開始月 Then
                        Endline = Mデータ(i).計算開始月
                    End If
                End If
            End If
        Next

        If Endline <> "9999/99" Then

            ''月対応表の作成
            Dim TTS(99) As String
            For i As Integer = 0 To TTS.Length - 1
                ' The month list runs from Endline and stops after storing the first month whose
                ' text sorts at or after M月度. With Endline 2020/01 and M月度 2020/03/01 it holds
                ' 2020/01 to 2020/04, because 2020/03 sorts before 2020/03/01.
                TTS(i) = DateAdd(DateInterval.Month, i, Date.Parse(Endline & "/01")).ToString("yyyy/MM")
                If M月度 <= TTS(i) Then Exit For
            Next

            For i As Integer = 0 To TTS.Length - 1
                If String.IsNullOrEmpty(TTS(i)) = True Then Exit For
                ''データベースの存在
                F = DATA_Path & Replace(TTS(i), "/", "")
                ' Each month has its own database folder named yyyyMM, and months without a
                ' Data.dat file are skipped.
                If Dir(F & "\Data.dat") = "" Then Continue For

                ''データベース開く
                Try
                    zCnn = New System.Data.OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & F & "\Data.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
                    zCnn.Open()
                    zCmd = zCnn.CreateCommand

                Catch ex As Exception
                    MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Close()
                    End
                End Try

                zCmd.CommandText = "SELECT * FROM [Q_要加療期間確認（施術日数）] WHERE (機関ID=" & M機関ID & ")"
                zRdr = zCmd.ExecuteReader
                Do Until zRdr.Read() = False

                    For ii As Integer = 0 To Mデータ.Length - 1
                        If String.IsNullOrEmpty(Mデータ(ii).患者名) = True Then
                            Exit For
                        End If
                        If Mデータ(ii).月平均 = "-" Then Continue For

                        ''患者名、計算開始月～計算終了月内なら処理
                        If Mデータ(ii).患者名 = zRdr("患者名").ToString AndAlso Mデータ(ii).生年月日 = zRdr("@生年月日").ToString AndAlso TTS(i) >= Mデータ(ii).計算開始月 AndAlso TTS(i) <= Mデータ(ii).計算終了月 Then
                            Mデータ(ii).計算月数 += 1
                            Mデータ(ii).計算日数 += zRdr("施術")
                            Exit For
                        End If
                    Next

                Loop

                ' Each monthly connection is closed before the next month is opened, so only one
                ' zCnn is open at a time.
                zRdr.Close()
                zCmd.Dispose()
                zCnn.Close()
                zCnn.Dispose()

            Next

            For ii As Integer = 0 To Mデータ.Length - 1
                If String.IsNullOrEmpty(Mデータ(ii).患者名) = True Then
                    Exit For
                End If
                If Mデータ(ii).計算月数 > 0 Then
                    ' The average is rounded down; for example, 25 days over 3 months gives 8.
                    Mデータ(ii).月平均 = Math.Floor(Mデータ(ii).計算日数 / Mデータ(ii).計算月数)
                End If
            Next

        End If

        ' The handler is called directly so that the first page of rows is drawn from Mデータ.
        VScrollBar_ValueChanged(VScrollBar, Nothing)

        StatusBarLabel.Text = ""
        ckb_許可00.Focus()

    End Sub

    '管理
    Private Sub 要加療期間確認_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                e.Handled = True

                ' On the bottom row, Enter saves the visible rows and scrolls by one, so focus
                ' stays on the bottom checkbox while the list moves up. It does nothing once the
                ' last record is shown.
                If Me.ActiveControl Is ckb_許可19 Then
                    If VScrollBar.Maximum > VScrollBar.Value + 19 Then
                        明細格納()

                        VScrollBar.Value += 1
                        ckb_許可19.Focus()
                    End If
                Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If

            Case Keys.F12
                If Btn_F12.Enabled Then Btn_F12.PerformClick()

            Case Keys.Escape
                ' Escape first returns to the top of the list, and only a press on the first row
                ' at the top triggers the ESC button.
                If Me.ActiveControl Is ckb_許可00 AndAlso VScrollBar.Value = 0 Then
                    Btn_ESC.PerformClick()
                Else
                    VScrollBar.Value = 0
                    ckb_許可00.Focus()
                End If

        End Select
    End Sub

    ''' <summary>マウスのホイール入力</summary>
    Private Sub 要加療期間確認_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        明細格納()

        Dim CL As Integer
        Dim Mo As Integer

        ' Each wheel notch of 120 moves the system's scroll-line count in rows; for example, one
        ' notch with 3 lines moves 3 rows.
        Mo = Math.Floor(e.Delta * SystemInformation.MouseWheelScrollLines / 120)
        ' A scroll bar can only reach Maximum minus LargeChange plus 1, so scrolling down is
        ' clamped there.
        CL = VScrollBar.LargeChange - 1

        If Mo > 0 Then
            If VScrollBar.Value - Mo <= 0 Then
                VScrollBar.Value = 0
            Else
                VScrollBar.Value -= Mo
            End If
        Else
            If VScrollBar.Value + Math.Abs(Mo) >= VScrollBar.Maximum - CL Then
                VScrollBar.Value = VScrollBar.Maximum - CL
            Else
                VScrollBar.Value += Math.Abs(Mo)
            End If
        End If

    End Sub

    '終了
    Private Sub 要加療期間確認_Frm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        If Not Cmd Is Nothing Then Cmd.Dispose()
        If Not Cnn Is Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        ' After the shared connection is released, the form itself is disposed.
        Dispose()

    End Sub

End Class
