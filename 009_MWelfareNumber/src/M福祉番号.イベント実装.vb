' Runs a 40-row scrolling editor over a 480-slot in-memory list (Mデータ) of 福祉番号 and 市町村名 pairs. On
' load it reads the data-source name from the INI file, opens the database, maps the 40 visible
' row controls into arrays, attaches shared handlers and fills Mデータ from M_福祉番号. VScrollBar.Value
' chooses which slice of Mデータ the rows show, and the Enter, Escape and wheel handlers call 明細格納
' before they change it. Saving checks every slot, then replaces the whole table in one
' transaction by deleting all rows and inserting each slot that has a code.
Imports System.Text
Partial Public Class M福祉番号
    Inherits System.Windows.Forms.Form

#Region "イベント実装"
    ''' <summary>
    ''' 画面初期処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub M福祉番号_Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' In high-contrast mode the selection colour follows the system highlight colour instead
        ' of the form's own.
        If SystemInformation.HighContrast = True Then 'ハイコントラストを設定
            選択BackColor = SystemColors.Highlight
        End If

        ' Showing the form and pumping messages first lets the window and status text paint before
        ' the slower INI and database steps.
        Me.Show()
        System.Windows.Forms.Application.DoEvents()

        'パス情報の取得
        If GetAppPath() = -1 Then
            ' End after Close stops the process at once, so nothing later in this method runs
            ' without a setup path.
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'ローカルINIファイル読込
        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        System.Windows.Forms.Application.DoEvents()
        Dim DSourceName As New StringBuilder
        ' The buffer holds Capacity characters including the terminator, so the API keeps at most
        ' 9 characters of the name.
        DSourceName.Capacity = 10
        Call GetPrivateProfileString("DATASOURCE", "NAME", "", DSourceName, DSourceName.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(DSourceName.ToString()) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'DB接続
        StatusBarLabel.Text = "データベース接続中..."
        System.Windows.Forms.Application.DoEvents()
        Try
            ' The database file is DATA_Path, then the INI name, then "\Data.dat". Any open
            ' failure ends the program, because every later step uses Cnn and Cmd.
            Cnn = New System.Data.OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & DSourceName.ToString & "\Data.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand()
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        'コントロールインデックスの取得
        Call GetCtrlIndex()

        'イベント登録
        For ctlIndex As Integer = 0 To 39
            ' Relies on GetCtrlIndex having just filled Ctrl_CD and Ctrl_名称. All 40 rows share one
            ' set of handlers, which must work out the row from the sender.
            AddHandler Ctrl_CD(ctlIndex).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_CD(ctlIndex).KeyDown, AddressOf TextBox_KeyDown
            AddHandler Ctrl_CD(ctlIndex).KeyPress, AddressOf TextBox_KeyPress
            AddHandler Ctrl_CD(ctlIndex).Leave, AddressOf TextBox_Leave

            AddHandler Ctrl_名称(ctlIndex).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_名称(ctlIndex).KeyDown, AddressOf TextBox_KeyDown
            AddHandler Ctrl_名称(ctlIndex).TextChanged, AddressOf TextBox_TextChanged
            AddHandler Ctrl_名称(ctlIndex).Leave, AddressOf TextBox_Leave
        Next

        'マスタデータの取得
        StatusBarLabel.Text = "登録データ読込中...しばらくお待ち下さい"
        System.Windows.Forms.Application.DoEvents()
        ' Each of the 480 slots is reset to empty strings rather than Nothing, so the Trim calls
        ' in the save checks never meet a null value in an unused slot.
        For ctlIndex As Integer = 0 To 479
            With Mデータ(ctlIndex)
                .CD = ""
                .名称 = ""
            End With
        Next
        Dim dRow As Integer = 0
        ' Sorting by length first puts shorter codes ahead, so "9" comes before "10", even though
        ' a plain text sort would put "10" first.
        Cmd.CommandText = "SELECT * FROM [M_福祉番号] ORDER BY LEN(福祉番号),福祉番号"
        Rdr = Cmd.ExecuteReader()
        Do While Rdr.Read()
            With Mデータ(dRow)
                .CD = Rdr.Item("福祉番号")
                .名称 = Rdr.Item("市町村名").ToString
            End With
            ' Records fill Mデータ from slot 0 with no gaps, in query order.
            dRow = dRow + 1
        Loop
        Rdr.Close()

        'ガイダンス表示
        If VScrollBar.Value = 0 Then
            ' Setting Value to 0 when it is already 0 raises no ValueChanged, so the handler is
            ' called directly to draw the first page.
            Call VScrollBar_ValueChanged(VScrollBar, Nothing)
        Else
            VScrollBar.Value = 0
        End If

        StatusBarLabel.Text = ""
        txt_CD00.Focus()
    End Sub

    ''' <summary>
    ''' キー押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub M福祉番号_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                e.Handled = True

                ' On the last visible row, Enter scrolls one line while later rows remain. While
                ' Value + 39 < Maximum, scrolling by 1 moves every row up, and focus goes back to
                ' row 39's code box, which now shows the next slot.
                If Me.ActiveControl Is txt_名称39 Then
                    If VScrollBar.Maximum > VScrollBar.Value + 39 Then
                        Call 明細格納()
                        VScrollBar.Value += 1
                        txt_CD39.Focus()
                        txt_CD39.SelectAll()
                    Else
                        txt_名称39.SelectAll()
                    End If
                Else
                    ' Moves forward in tab order, wrapping after the last control, so Enter works
                    ' like Tab everywhere else.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If
            Case Keys.F12
                Btn_F12.PerformClick()
            Case Keys.Escape
                ' Escape asks to close only from the first code box at the top of the list. From
                ' anywhere else it stores the rows, returns to the top and focuses the first code
                ' box.
                If Me.ActiveControl Is txt_CD00 AndAlso VScrollBar.Value = 0 Then
                    Btn_ESC.PerformClick()
                Else
                    Call 明細格納()
                    VScrollBar.Value = 0
                    txt_CD00.Focus()
                    txt_CD00.SelectAll()
                End If
            Case Else
                '処理なし
        End Select
    End Sub

    ''' <summary>
    ''' マウスホイールイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>範囲外のときは最大値・最小値とする</remarks>
    Private Sub M福祉番号_MouseWheel(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        ' Called before Value changes, in the same order as the key handlers.
        Call 明細格納()
        Dim vsc_SmallChange As Integer '上下矢印ボタンをクリックした時にValueプロパティ値が変わる量
        Dim vsc_LargeChange As Integer 'スクロールバーをクリックした時にValueプロパティ値が変わる量

        'ホイール量をSmallChangeに捨てる
        vsc_SmallChange = Math.Floor(e.Delta * SystemInformation.MouseWheelScrollLines / 120)

        'LargeChangeの数値を1減らす
        vsc_LargeChange = VScrollBar.LargeChange - 1

        ' The highest Value a user can reach by scrolling is Maximum - LargeChange + 1, so the
        ' downward case is clamped there and the upward case at 0.
        If vsc_SmallChange > 0 Then
            '上方向のスクロール（Delta>0）の場合

            If VScrollBar.Value - vsc_SmallChange <= 0 Then
                VScrollBar.Value = 0
            Else
                VScrollBar.Value = VScrollBar.Value - vsc_SmallChange
            End If
        Else
            '下方向のスクロール（Delta<0）の場合

            If VScrollBar.Value + Math.Abs(vsc_SmallChange) >= VScrollBar.Maximum - vsc_LargeChange Then
                VScrollBar.Value = VScrollBar.Maximum - vsc_LargeChange
            Else
                VScrollBar.Value = VScrollBar.Value + Math.Abs(vsc_SmallChange)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 画面終了
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub M福祉番号_Frm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'DB切断
        If Cmd IsNot Nothing Then Cmd.Dispose()
        ' Cmd is disposed before the connection it was made from.
        If Cnn IsNot Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Controlインデックスを配列にセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetCtrlIndex()
        ' Index n in all three arrays is visible row n, counted from the top of the current scroll
        ' position, so any handler can reach a row's label, code and name boxes by one index.
        ReDim Ctrl_行(39)
        ReDim Ctrl_CD(39)
        ReDim Ctrl_名称(39)

        Ctrl_行(0) = lbl_行00
        Ctrl_行(1) = lbl_行01
        Ctrl_行(2) = lbl_行02
        Ctrl_行(3) = lbl_行03
        Ctrl_行(4) = lbl_行04
        Ctrl_行(5) = lbl_行05
        Ctrl_行(6) = lbl_行06
        Ctrl_行(7) = lbl_行07
        Ctrl_行(8) = lbl_行08
        Ctrl_行(9) = lbl_行09
        Ctrl_行(10) = lbl_行10
        Ctrl_行(11) = lbl_行11
        Ctrl_行(12) = lbl_行12
        Ctrl_行(13) = lbl_行13
        Ctrl_行(14) = lbl_行14
        Ctrl_行(15) = lbl_行15
        Ctrl_行(16) = lbl_行16
        Ctrl_行(17) = lbl_行17
        Ctrl_行(18) = lbl_行18
        Ctrl_行(19) = lbl_行19
        Ctrl_行(20) = lbl_行20
        Ctrl_行(21) = lbl_行21
        Ctrl_行(22) = lbl_行22
        Ctrl_行(23) = lbl_行23
        Ctrl_行(24) = lbl_行24
        Ctrl_行(25) = lbl_行25
        Ctrl_行(26) = lbl_行26
        Ctrl_行(27) = lbl_行27
        Ctrl_行(28) = lbl_行28
        Ctrl_行(29) = lbl_行29
        Ctrl_行(30) = lbl_行30
        Ctrl_行(31) = lbl_行31
        Ctrl_行(32) = lbl_行32
        Ctrl_行(33) = lbl_行33
        Ctrl_行(34) = lbl_行34
        Ctrl_行(35) = lbl_行35
        Ctrl_行(36) = lbl_行36
        Ctrl_行(37) = lbl_行37
        Ctrl_行(38) = lbl_行38
        Ctrl_行(39) = lbl_行39

        Ctrl_CD(0) = txt_CD00
        Ctrl_CD(1) = txt_CD01
        Ctrl_CD(2) = txt_CD02
        Ctrl_CD(3) = txt_CD03
        Ctrl_CD(4) = txt_CD04
        Ctrl_CD(5) = txt_CD05
        Ctrl_CD(6) = txt_CD06
        Ctrl_CD(7) = txt_CD07
        Ctrl_CD(8) = txt_CD08
        Ctrl_CD(9) = txt_CD09
        Ctrl_CD(10) = txt_CD10
        Ctrl_CD(11) = txt_CD11
        Ctrl_CD(12) = txt_CD12
        Ctrl_CD(13) = txt_CD13
        Ctrl_CD(14) = txt_CD14
        Ctrl_CD(15) = txt_CD15
        Ctrl_CD(16) = txt_CD16
        Ctrl_CD(17) = txt_CD17
        Ctrl_CD(18) = txt_CD18
        Ctrl_CD(19) = txt_CD19
        Ctrl_CD(20) = txt_CD20
        Ctrl_CD(21) = txt_CD21
        Ctrl_CD(22) = txt_CD22
        Ctrl_CD(23) = txt_CD23
        Ctrl_CD(24) = txt_CD24
        Ctrl_CD(25) = txt_CD25
        Ctrl_CD(26) = txt_CD26
        Ctrl_CD(27) = txt_CD27
        Ctrl_CD(28) = txt_CD28
        Ctrl_CD(29) = txt_CD29
        Ctrl_CD(30) = txt_CD30
        Ctrl_CD(31) = txt_CD31
        Ctrl_CD(32) = txt_CD32
        Ctrl_CD(33) = txt_CD33
        Ctrl_CD(34) = txt_CD34
        Ctrl_CD(35) = txt_CD35
        Ctrl_CD(36) = txt_CD36
        Ctrl_CD(37) = txt_CD37
        Ctrl_CD(38) = txt_CD38
        Ctrl_CD(39) = txt_CD39

        Ctrl_名称(0) = txt_名称00
        Ctrl_名称(1) = txt_名称01
        Ctrl_名称(2) = txt_名称02
        Ctrl_名称(3) = txt_名称03
        Ctrl_名称(4) = txt_名称04
        Ctrl_名称(5) = txt_名称05
        Ctrl_名称(6) = txt_名称06
        Ctrl_名称(7) = txt_名称07
        Ctrl_名称(8) = txt_名称08
        Ctrl_名称(9) = txt_名称09
        Ctrl_名称(10) = txt_名称10
        Ctrl_名称(11) = txt_名称11
        Ctrl_名称(12) = txt_名称12
        Ctrl_名称(13) = txt_名称13
        Ctrl_名称(14) = txt_名称14
        Ctrl_名称(15) = txt_名称15
        Ctrl_名称(16) = txt_名称16
        Ctrl_名称(17) = txt_名称17
        Ctrl_名称(18) = txt_名称18
        Ctrl_名称(19) = txt_名称19
        Ctrl_名称(20) = txt_名称20
        Ctrl_名称(21) = txt_名称21
        Ctrl_名称(22) = txt_名称22
        Ctrl_名称(23) = txt_名称23
        Ctrl_名称(24) = txt_名称24
        Ctrl_名称(25) = txt_名称25
        Ctrl_名称(26) = txt_名称26
        Ctrl_名称(27) = txt_名称27
        Ctrl_名称(28) = txt_名称28
        Ctrl_名称(29) = txt_名称29
        Ctrl_名称(30) = txt_名称30
        Ctrl_名称(31) = txt_名称31
        Ctrl_名称(32) = txt_名称32
        Ctrl_名称(33) = txt_名称33
        Ctrl_名称(34) = txt_名称34
        Ctrl_名称(35) = txt_名称35
        Ctrl_名称(36) = txt_名称36
        Ctrl_名称(37) = txt_名称37
        Ctrl_名称(38) = txt_名称38
        Ctrl_名称(39) = txt_名称39
    End Sub

    ''' <summary>
    ''' 終了ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        ' Any answer other than Yes leaves the form open.
        If MessageBox.Show("終了しますが、よろしいですか？", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Me.Close()
    End Sub

    ''' <summary>
    ''' 保存ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_F12_Click(sender As Object, e As EventArgs) Handles Btn_F12.Click
        ' 明細格納 runs only after the user agrees to save, so the checks below see the latest edits.
        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub

        '-----------------------------------------------------------------
        '明細にフォーカスがある場合は格納
        '-----------------------------------------------------------------
        Call 明細格納()

        '-----------------------------------------------------------------
        '必須項目チェック＆対象データ確認
        '-----------------------------------------------------------------
        Dim c As Integer
        For r As Integer = 0 To 479
            ' Slots with both fields blank are skipped, so blank rows between filled ones are
            ' allowed and are left out of the save.
            If Not String.IsNullOrEmpty(Mデータ(r).CD.Trim()) OrElse
               Not String.IsNullOrEmpty(Mデータ(r).名称.Trim()) Then
                If String.IsNullOrEmpty(Mデータ(r).CD.Trim()) Then
                    MessageBox.Show("[福祉番号]を確認してください。(" & CStr(r + 1) & "行目)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ElseIf String.IsNullOrEmpty(Mデータ(r).名称.Trim()) Then
                    MessageBox.Show("[市町村名]を確認してください。(" & CStr(r + 1) & "行目)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Else
                    ' Compares this slot's code with each earlier slot's untrimmed code, and stops
                    ' at the first match after showing both 1-based row numbers.
                    For i As Integer = 0 To r - 1
                        If Mデータ(r).CD = Mデータ(i).CD Then
                            MessageBox.Show("[福祉番号]が重複しています。確認してください。" & vbCrLf & "（" & CStr(i + 1) & "行目 － " & CStr(r + 1) & "行目）", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            If r < 40 Then
                                VScrollBar.Value = 0
                                c = r
                            Else
                                ' Scrolls to the start of the 40-row page holding slot r and
                                ' focuses that row. For r = 85, Int(85 / 40) * 40 = 80, Value
                                ' becomes 80 and c = 85 - 80 = 5.
                                c = Int(r / 40) * 40
                                VScrollBar.Value = c
                                c = r - c
                            End If
                            Ctrl_CD(c).Focus()
                            Ctrl_CD(c).SelectAll()
                            Exit Sub
                        End If
                    Next
                    ' A complete, unique slot moves on to the next one. Only the missing-field
                    ' cases fall through to the focus step below.
                    Continue For
                End If

                ' Reached after a missing-code or missing-name message. It uses the same page
                ' arithmetic as above to focus the row at fault, then ends the save.
                If r < 40 Then
                    VScrollBar.Value = 0
                    c = r
                Else
                    c = Int(r / 40) * 40
                    VScrollBar.Value = c
                    c = r - c
                End If
                Ctrl_CD(c).Focus()
                Ctrl_CD(c).SelectAll()
                Exit Sub
            End If
        Next

        '-----------------------------------------------------------------
        '保存処理開始
        '-----------------------------------------------------------------
        StatusBarLabel.Text = "福祉番号データ 保存中..."
        System.Windows.Forms.Application.DoEvents()
        Try
            'トランザクション開始
            OLETxn = Cnn.BeginTransaction
            Cmd.Transaction = OLETxn

            '削除処理（物理）
            Cmd.CommandText = "DELETE FROM [M_福祉番号]"
            Cmd.ExecuteNonQuery()

            '登録処理
            Cmd.CommandText = "INSERT INTO [M_福祉番号] VALUES(@CD,@名称)"
            ' OleDb binds parameters by position, not by name, so the Add order must match the
            ' VALUES order: code first, then name.
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@CD", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@名称", OleDb.OleDbType.VarChar)
            For r As Integer = 0 To 479
                ' Only slots with a code are written, trimmed, in array order. The checks above
                ' have already made sure each such slot has a name and a unique code.
                If Not String.IsNullOrEmpty(Mデータ(r).CD.Trim()) Then
                    Cmd.Parameters("@CD").Value = Mデータ(r).CD.Trim()
                    Cmd.Parameters("@名称").Value = Mデータ(r).名称.Trim()
                    Cmd.ExecuteNonQuery()
                End If
            Next

            'トランザクション終了
            OLETxn.Commit()

            StatusBarLabel.Text = ""
            MessageBox.Show("保存が完了しました。", "福祉番号", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The form closes only after a commit, and FormClosed then releases the connection.
            Me.Close()

        Catch ex As Exception
            'ロールバック
            If OLETxn IsNot Nothing Then OLETxn.Rollback()
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
        End Try
        StatusBarLabel.Text = ""
    End Sub
#End Region


End Class
