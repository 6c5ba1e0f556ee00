' Lets the user edit the [M_保険者番号] table in a scrolling grid of 20 rows of text boxes, each row
' holding a code, a 名称 and a 所在地 box. On load it reads the data source name from the INI file,
' opens an OLE DB connection and reads every record into the Mデータ buffer; the VScrollBar value is
' the buffer index shown in the top row. Before that value changes, 明細格納 must copy the 20 boxes
' back into the buffer, and VScrollBar_ValueChanged then repaints the boxes from the buffer. Edits
' therefore live only in the buffer until F12, which checks the whole buffer and then deletes and
' rewrites the table in one transaction.
Partial Public Class M保険者番号
    Inherits System.Windows.Forms.Form

    '保険者データ格納用
    Private Structure MyResult
        Dim CD As String
        Dim 名称 As String
        Dim 所在地 As String
    End Structure
    '###################################################################
    '#   フォームロード
    '###################################################################
    Private Sub M保険者番号_Frm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'ハイコントラストの場合、選択BackColorはSystemColors.Highlight
        If SystemInformation.HighContrast = True Then
            選択BackColor = SystemColors.Highlight
        End If

        '画面描画
        Me.Show()
        ' Showing the form and pumping messages here paints the form and its status bar before the
        ' slow setup below blocks the UI thread.
        System.Windows.Forms.Application.DoEvents()

        'セットアップパス(Setup_Ini_Path)の取得
        If GetAppPath() = -1 Then
            ' Close alone would let this Load handler keep running, so End follows it and stops
            ' the application outright.
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Me.Close()
            End
        End If

        'ステータスバー
        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        System.Windows.Forms.Application.DoEvents()

        'データソースディレクトリの取得
        Dim ret循環 As Integer
        Dim strDATA_SOURCE As New System.Text.StringBuilder
        ' GetPrivateProfileString counts the terminating null in the buffer size, so at most 9
        ' characters of the NAME value are read and a longer value is cut.
        strDATA_SOURCE.Capacity = 10
        Const keyName3 As String = "NAME"
        Const sectionName3 As String = "DATASOURCE"   '取得するセクション名
        'INIファイルから指定のキーのデータを取得
        GetPrivateProfileString(sectionName3, keyName3, "", strDATA_SOURCE, strDATA_SOURCE.Capacity, 環境INI_Path)
        ' The default passed in is the empty string, so an empty result covers both a missing key
        ' and an unreadable file.
        If String.IsNullOrEmpty(strDATA_SOURCE.ToString) = True Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Me.Close()
            End
        End If

        'ステータスバー
        StatusBarLabel.Text = "データベース接続中..."
        System.Windows.Forms.Application.DoEvents()

        'データベース接続
        Try
            ' DATA_Path and the INI value are joined with no separator, and Data.dat is looked for
            ' inside the resulting folder; Cmd is reused by every query below and by the save.
            Cnn = New System.Data.OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & strDATA_SOURCE.ToString & "\Data.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;") 'DBオープン
            Cnn.Open()
            Cmd = Cnn.CreateCommand
        Catch ex As Exception
            ' Any failure to build or open the connection ends the application after the exception
            ' message is shown.
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Me.Close()
            End
        End Try

        ' The control arrays must exist before handlers are attached to them and before any
        ' repaint indexes them.
        GetCtrlIndex()
        '各テキストボックスイベント追加
        For ret循環 = 0 To 19
            ' Code boxes get the digit-only KeyPress filter but no byte-length check, while the 名称
            ' and 所在地 boxes get the byte-length TextChanged check and no key filter.
            AddHandler Ctrl_CD(ret循環).Enter, New System.EventHandler(AddressOf TextBox_Enter)
            AddHandler Ctrl_CD(ret循環).KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf TextBox_KeyDown)
            AddHandler Ctrl_CD(ret循環).KeyPress, New System.Windows.Forms.KeyPressEventHandler(AddressOf TextBox_KeyPress)
            AddHandler Ctrl_CD(ret循環).Leave, New System.EventHandler(AddressOf TextBox_Leave)

            AddHandler Ctrl_名称(ret循環).Enter, New System.EventHandler(AddressOf TextBox_Enter)
            AddHandler Ctrl_名称(ret循環).KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf TextBox_KeyDown)
            AddHandler Ctrl_名称(ret循環).TextChanged, New System.EventHandler(AddressOf TextBox_TextChanged)
            AddHandler Ctrl_名称(ret循環).Leave, New System.EventHandler(AddressOf TextBox_Leave)

            AddHandler Ctrl_所在地(ret循環).Enter, New System.EventHandler(AddressOf TextBox_Enter)
            AddHandler Ctrl_所在地(ret循環).KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf TextBox_KeyDown)
            AddHandler Ctrl_所在地(ret循環).TextChanged, New System.EventHandler(AddressOf TextBox_TextChanged)
            AddHandler Ctrl_所在地(ret循環).Leave, New System.EventHandler(AddressOf TextBox_Leave)
        Next

        'ステータスバー
        StatusBarLabel.Text = "登録データ読込中...しばらくお待ち下さい"
        System.Windows.Forms.Application.DoEvents()

        Dim RecCnt_データ As Integer
        'データ読込
        For ret循環 = 0 To 499
            ' Slots 0 to 499 are blanked first, so rows past the loaded records show empty and
            ' count as unused rows when saving.
            With Mデータ(ret循環)
                .CD = ""
                .名称 = ""
                .所在地 = ""
            End With
        Next ret循環

        'カウンタリセット
        RecCnt_データ = 0

        ' Sorting by length before value puts numeric codes in order of size, e.g. "9" before
        ' "10", where a plain text sort would put "10" first.
        Cmd.CommandText = "SELECT * FROM [M_保険者番号] ORDER BY LEN(保険者番号),保険者番号"
        Rdr = Cmd.ExecuteReader()
        Do While Rdr.Read
            With Mデータ(RecCnt_データ)
                ' RecCnt_データ is always the next free slot, so records fill the buffer from slot 0
                ' in query order with no gaps.
                .CD = Rdr("保険者番号")
                .名称 = Rdr("保険者名").ToString
                .所在地 = Rdr("所在地").ToString
            End With
            RecCnt_データ = RecCnt_データ + 1
        Loop
        ' The reader is closed so that Cmd can run later commands on the same connection.
        Rdr.Close()

        '================================================================================
        '画面初期表示
        If VScrollBar.Value = 0 Then
            ' Assigning the value the bar already has raises no ValueChanged, so at 0 the handler
            ' is called directly to fill the first page; otherwise assigning 0 triggers it.
            VScrollBar_ValueChanged(VScrollBar, Nothing)
        Else
            VScrollBar.Value = 0
        End If
        'ステータスバー
        StatusBarLabel.Text = ""
        '================================================================================

        '初期フォーカス
        txt_CD00.Focus()
    End Sub
    '###################################################################
    '#   キーダウン
    '###################################################################
    Private Sub M保険者番号_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            'ENTER->TAB対応
            Case Keys.Enter
                ' Marking Enter handled keeps it from reaching the focused box, so Enter works
                ' like Tab.
                e.Handled = True
                If Me.ActiveControl Is txt_所在地19 Then
                    ' On the last row's 所在地 box, Enter scrolls by one record while a record exists
                    ' below the bottom row; with Maximum 499 and Value 0, 499 > 19, so the page
                    ' moves to show records 2 to 21 and focus returns to the bottom code box,
                    ' which now holds the next record.
                    If VScrollBar.Maximum > VScrollBar.Value + 19 Then
                        ' The bottom-row edits must be stored under the old Value before it
                        ' changes, or the repaint would overwrite them.
                        Call 明細格納()
                        VScrollBar.Value += 1
                        txt_CD19.Focus()
                        txt_CD19.SelectAll()
                    Else
                        txt_所在地19.SelectAll()
                    End If
                Else
                    ' Moves to the next tab stop, nested controls included, and wraps past the
                    ' last one.
                    Call SelectNextControl(ActiveControl, True, True, True, True)
                End If
            Case Keys.F12
                ' F12 goes through the button's Click handler, so it gets the same confirmation
                ' and checks.
                Btn_F12.PerformClick()
            Case Keys.Escape
                ' Escape offers to quit only from the first code box of the first page; anywhere
                ' else it stores the visible rows and jumps back to the top of the list.
                If Me.ActiveControl Is txt_CD00 AndAlso VScrollBar.Value = 0 Then
                    Btn_ESC.PerformClick()
                Else
                    Call 明細格納()
                    VScrollBar.Value = 0
                    txt_CD00.Focus()
                    txt_CD00.SelectAll()
                End If
        End Select
    End Sub
    '###################################################################
    '#   マウスホイール
    '###################################################################
    Private Sub M保険者番号_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        '#################################################################################################################
        '   Count       :   ホイールが動いた回転数
        '   LargeChange :   Scroll バーを 1 キー分移動する ( DOWN/UP ) 絶対値
        '   Maximum     :   Scroll バーを最大限動かした場合の val 値
        '#################################################################################################

        '現在の明細をデータ格納
        Call 明細格納()

        'マウスホイールで動く行数
        Dim WheelCount As Integer
        Dim ControlSetteiVals As Integer

        'マウスホイールが動いた回転数をカウントする
        WheelCount = Math.Floor(e.Delta * SystemInformation.MouseWheelScrollLines / 120)
        ' Users can scroll a ScrollBar only as far as Maximum - LargeChange + 1, and this limit
        ' matches that; with Maximum 499 and LargeChange 20, the wheel stops at Value 480, which
        ' shows records 481 to 500.
        ControlSetteiVals = VScrollBar.LargeChange - 1

        If WheelCount > 0 Then
            '上
            If VScrollBar.Value - WheelCount <= 0 Then
                ' Clamps at 0 so the subtraction never sets a value below the bar's range.
                VScrollBar.Value = 0
            Else
                VScrollBar.Value -= WheelCount
            End If
        Else
            '下
            If VScrollBar.Value + Math.Abs(WheelCount) >= VScrollBar.Maximum - ControlSetteiVals Then
                VScrollBar.Value = VScrollBar.Maximum - ControlSetteiVals
            Else
                VScrollBar.Value += Math.Abs(WheelCount)
            End If
        End If
    End Sub
    '###################################################################
    '#   フォームクローズ
    '###################################################################
    Private Sub M保険者番号_Frm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Cmd and Cnn may be Nothing if the connection was never created, hence the checks.
        If Not Cmd Is Nothing Then
            Cmd.Dispose()
        End If

        If Not Cnn Is Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If

        Me.Dispose()
    End Sub
    '###################################################################
    '#   テキストボックスコントロール配列作成
    '###################################################################
    Private Sub GetCtrlIndex()

        ' Each array has 20 entries, indexes 0 to 19, and index i is the row whose control names
        ' end in the two-digit number i; the name-based lookups in the key and button handlers
        ' depend on that match.
        ReDim Ctrl_行(19)
        ReDim Ctrl_CD(19)
        ReDim Ctrl_名称(19)
        ReDim Ctrl_所在地(19)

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
        '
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
        '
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
        '
        Ctrl_所在地(0) = txt_所在地00
        Ctrl_所在地(1) = txt_所在地01
        Ctrl_所在地(2) = txt_所在地02
        Ctrl_所在地(3) = txt_所在地03
        Ctrl_所在地(4) = txt_所在地04
        Ctrl_所在地(5) = txt_所在地05
        Ctrl_所在地(6) = txt_所在地06
        Ctrl_所在地(7) = txt_所在地07
        Ctrl_所在地(8) = txt_所在地08
        Ctrl_所在地(9) = txt_所在地09
        Ctrl_所在地(10) = txt_所在地10
        Ctrl_所在地(11) = txt_所在地11
        Ctrl_所在地(12) = txt_所在地12
        Ctrl_所在地(13) = txt_所在地13
        Ctrl_所在地(14) = txt_所在地14
        Ctrl_所在地(15) = txt_所在地15
        Ctrl_所在地(16) = txt_所在地16
        Ctrl_所在地(17) = txt_所在地17
        Ctrl_所在地(18) = txt_所在地18
        Ctrl_所在地(19) = txt_所在地19
    End Sub
    '###################################################################
    '#   ESCキー押下
    '###################################################################
    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        ' Only an explicit Yes closes the form; No returns with nothing changed.
        If MessageBox.Show("終了しますが、よろしいですか？", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
            Exit Sub
        Else
            Me.Close()
        End If
    End Sub
    '###################################################################
    '#   F12登録
    '###################################################################
    Private Sub Btn_F12_Click(sender As Object, e As EventArgs) Handles Btn_F12.Click
        Dim TmpVal As Integer
        Dim TmpVal2 As Integer
        Dim TmpVal3 As Integer
        Dim TmpVal4 As Integer

        '確認メッセージ
        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
            Exit Sub
        End If

        '現在の明細をデータ格納
        Call 明細格納()

        ' Every buffer slot is checked, not only the loaded ones, and the loop stops at the first
        ' problem; a row counts as used when any of its three fields is non-blank, and a used row
        ' needs a code and a 名称, while 所在地 may stay empty.
        For TmpVal = 0 To 499
            '-----------------------------------------------------------------
            '   入力されていれば入力チェック
            '-----------------------------------------------------------------
            If String.IsNullOrEmpty(Mデータ(TmpVal).CD.Trim) = False OrElse String.IsNullOrEmpty(Mデータ(TmpVal).名称.Trim) = False OrElse String.IsNullOrEmpty(Mデータ(TmpVal).所在地.Trim) = False Then
                If String.IsNullOrEmpty(Mデータ(TmpVal).CD.Trim) = True Then
                    MessageBox.Show("[保険者番号]を確認してください。(" & CStr(TmpVal + 1) & "行目)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    If TmpVal < 20 Then
                        VScrollBar.Value = 0
                        TmpVal2 = TmpVal
                    Else
                        ' Scrolls to the 20-row page that holds the bad record and maps the record
                        ' to a visible row; for slot 47, Int(47 / 20) * 20 = 40 becomes the top,
                        ' the box in row 7 gets focus, and the message says row 48.
                        TmpVal3 = Int(TmpVal / 20) * 20
                        VScrollBar.Value = TmpVal3
                        TmpVal2 = TmpVal - TmpVal3
                    End If
                    Ctrl_CD(TmpVal2).Focus()
                    Ctrl_CD(TmpVal2).SelectAll()
                    Exit Sub
                ElseIf String.IsNullOrEmpty(Mデータ(TmpVal).名称.Trim) = True Then
                    MessageBox.Show("[保険者名]を確認してください。(" & CStr(TmpVal + 1) & "行目)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    If TmpVal < 20 Then
                        VScrollBar.Value = 0
                        TmpVal2 = TmpVal
                    Else
                        TmpVal3 = Int(TmpVal / 20) * 20
                        VScrollBar.Value = TmpVal3
                        TmpVal2 = TmpVal - TmpVal3
                    End If
                    Ctrl_名称(TmpVal2).Focus()
                    Ctrl_名称(TmpVal2).SelectAll()
                    Exit Sub
                End If

                '-----------------------------------------------------------------
                '   既存入力済みデータとの突合せ
                '-----------------------------------------------------------------
                For TmpVal4 = 0 To TmpVal - 1
                    ' Each used row is compared with every earlier slot; an earlier empty slot
                    ' never matches because this row's code is non-blank, and focus goes to the
                    ' later row of the pair.
                    If Mデータ(TmpVal).CD = Mデータ(TmpVal4).CD Then
                        MessageBox.Show("[保険者番号]が重複しています。確認してください。" & vbCrLf & "（" & CStr(TmpVal4 + 1) & "行目" & " － " & CStr(TmpVal + 1) & "行目）", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        If TmpVal < 20 Then
                            VScrollBar.Value = 0
                            TmpVal2 = TmpVal
                        Else
                            TmpVal3 = Int(TmpVal / 20) * 20
                            VScrollBar.Value = TmpVal3
                            TmpVal2 = TmpVal - TmpVal3
                        End If
                        Ctrl_CD(TmpVal2).Focus()
                        Ctrl_CD(TmpVal2).SelectAll()
                        Exit Sub
                    End If
                Next
            End If
        Next
        '------------------------------------------------------------------------
        '   保存処理
        '------------------------------------------------------------------------

        'ステータスバー
        StatusBarLabel.Text = "保険者番号データ 保存中..."
        System.Windows.Forms.Application.DoEvents()

        Try
            ' The delete and all inserts share one transaction, so a failed insert also rolls back
            ' the delete and the table keeps its previous contents.
            OLETxn = Cnn.BeginTransaction
            Cmd.Transaction = OLETxn

            '=============================================
            '   データ削除
            '=============================================
            Cmd.CommandText = "DELETE FROM [M_保険者番号]"
            Cmd.ExecuteNonQuery()
            '=============================================
            '   データ登録
            '=============================================
            Cmd.CommandText = "INSERT INTO [M_保険者番号] VALUES(@CD,@名称,@所在地)"

            ' OLE DB binds parameters by position, not by name, so the three Add calls must stay
            ' in placeholder order; with no column list, the VALUES order must also match the
            ' table's column order.
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@CD", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@名称", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@所在地", OleDb.OleDbType.VarChar)

            ' Rows with a blank code are skipped; the checks above already made sure no such row
            ' holds a 名称 or 所在地, so no entered text is dropped.
            For TmpVal = 0 To 499
                If String.IsNullOrEmpty(Mデータ(TmpVal).CD.Trim) = False Then
                    Cmd.Parameters("@CD").Value = Mデータ(TmpVal).CD.Trim
                    Cmd.Parameters("@名称").Value = Mデータ(TmpVal).名称.Trim
                    Cmd.Parameters("@所在地").Value = Mデータ(TmpVal).所在地.Trim
                    Cmd.ExecuteNonQuery()
                End If
            Next
            OLETxn.Commit()

            'ステータスバー
            StatusBarLabel.Text = ""

            MessageBox.Show("保存が完了しました。", "保険者番号", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The form closes only after a successful commit.
            Me.Close()

        Catch ex As Exception
            ' On failure the form stays open with the buffer unchanged, so the user can correct
            ' the data and save again.
            If Not OLETxn Is Nothing Then
                OLETxn.Rollback()
            End If
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Err.Clear()
        End Try

        'ステータスバー
        StatusBarLabel.Text = ""
    End Sub
    '###################################################################
    '#   行挿入
    '###################################################################
    Private Sub Btn_行挿入_Click(sender As Object, e As EventArgs) Handles Btn_行挿入.Click
        Dim RowNo As Integer
        Dim RowWk As Integer

        '現在の明細をデータ格納
        Call 明細格納()

        ' The row number is taken from the last two characters of the focused control's name, so a
        ' row text box must hold focus; a focused control whose name does not end in two digits
        ' makes Integer.Parse throw.
        RowNo = Integer.Parse(Strings.Right(ActiveControl.Name, 2))
        RowWk = VScrollBar.Value + RowNo
        ' Array.Copy handles the overlap within one array: slots from RowWk onward shift down by
        ' one and the record in the last slot is lost; with Value 40 and row 07, slot 47 moves to
        ' slot 48 and slot 47 is then cleared.
        Array.Copy(Mデータ, RowWk, Mデータ, RowWk + 1, Mデータ.Length - RowWk - 1)
        Mデータ(RowWk).CD = ""
        Mデータ(RowWk).名称 = ""
        Mデータ(RowWk).所在地 = ""

        ' Value has not changed, so the repaint is called directly.
        VScrollBar_ValueChanged(VScrollBar, e)
        ActiveControl.Focus()
    End Sub
    '###################################################################
    '#   行削除
    '###################################################################
    Private Sub Btn_行削除_Click(sender As Object, e As EventArgs) Handles Btn_行削除.Click
        Dim RowNo As Integer
        Dim RowWk As Integer

        ' Button2 makes No the default answer, so pressing Enter on the dialog does not delete the
        ' row.
        If MessageBox.Show("行削除しますが、よろしいですか？", "行削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
            ActiveControl.Focus()
            Exit Sub
        End If

        '現在の明細をデータ格納
        Call 明細格納()

        RowNo = Integer.Parse(Strings.Right(ActiveControl.Name, 2))
        RowWk = VScrollBar.Value + RowNo
        ' Slots after RowWk move up by one over it and the freed last slot is blanked; with Value
        ' 0 and row 03, slot 4 moves into slot 3.
        Array.Copy(Mデータ, RowWk + 1, Mデータ, RowWk, Mデータ.Length - RowWk - 1)
        Mデータ(Mデータ.Length - 1).CD = ""
        Mデータ(Mデータ.Length - 1).名称 = ""
        Mデータ(Mデータ.Length - 1).所在地 = ""
        VScrollBar_ValueChanged(VScrollBar, e)
        ActiveControl.Focus()
    End Sub
    '###################################################################
    '#   明細格納
    '###################################################################
    Private Sub 明細格納()
        Dim TmpVal As Integer

        ' Writes the 20 visible rows, trimmed, into slots Value to Value+19; this must run while
        ' Value still matches the page the boxes show, which is why each caller runs it before
        ' changing Value.
        For TmpVal = 0 To 19
            With Mデータ(VScrollBar.Value + TmpVal)
                .CD = Ctrl_CD(TmpVal).Text.Trim
                .名称 = Ctrl_名称(TmpVal).Text.Trim
                .所在地 = Ctrl_所在地(TmpVal).Text.Trim
            End With
        Next

    End Sub
    '###################################################################
    '#   スクロールバーのスクロール
    '###################################################################
    Private Sub VScrollBar_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar.ValueChanged
        Dim TmpVal As Integer

        For TmpVal = 0 To 19
            Ctrl_CD(TmpVal).Text = ""
            Ctrl_名称(TmpVal).Text = ""
            Ctrl_所在地(TmpVal).Text = ""
        Next

        For TmpVal = 0 To 19
            ' Row labels are 1-based record numbers, so the top row reads 41 when Value is 40.
            Ctrl_行(TmpVal).Text = CStr(TmpVal + VScrollBar.Value + 1)
            With Mデータ(TmpVal + VScrollBar.Value)
                ' Each Text assignment on a 名称 or 所在地 box raises TextChanged, so stored text
                ' longer than that box's byte limit is cut when it is displayed.
                Ctrl_CD(TmpVal).Text = .CD
                Ctrl_名称(TmpVal).Text = .名称
                Ctrl_所在地(TmpVal).Text = .所在地
            End With
        Next
    End Sub
    '###################################################################
    '#   スクロールバーのサム クリック/ドラッグ
    '###################################################################
    Private Sub VScrollBar_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar.Scroll

        '現在の明細をデータ格納
        Call 明細格納()

    End Sub
    '###################################################################
    '#   テキストボックスEnter
    '###################################################################
    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)

        '背景色
        Sender.BackColor = 選択BackColor

        ' Only a control of exactly type TextBox gets its text selected; Sender is late-bound, so
        ' BackColor and SelectAll are resolved at run time.
        If Sender.GetType Is GetType(TextBox) Then
            Sender.SelectAll()
        End If
    End Sub
    '###################################################################
    '#   テキストボックスLeave
    '###################################################################
    Private Sub TextBox_Leave(ByVal Sender As Object, ByVal e As System.EventArgs)

        '背景色
        Sender.BackColor = SystemColors.Window

    End Sub
    '###################################################################
    '#   テキストボックスKeyPress
    '###################################################################
    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        '数字とバックスペース以外の時はイベントをキャンセルする
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            ' Handled discards the character; control characters such as Backspace still pass, and
            ' Char.IsDigit also accepts full-width digits.
            e.Handled = True
        End If
    End Sub
    '###################################################################
    '#   テキストボックスKeyDown
    '###################################################################
    Private Sub TextBox_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        Dim CtrlIndex As Integer
        Dim CtrlName As Object = Nothing
        Dim strTmp As String

        ' Only Up and Down are handled here; other keys pass on to the box and to the form's own
        ' KeyDown.
        If (e.KeyCode <> Keys.Up) AndAlso (e.KeyCode <> Keys.Down) Then Exit Sub

        ' The row index is the two-digit suffix of the box name and the column is the prefix
        ' before it, so renaming a box breaks this lookup.
        CtrlIndex = Integer.Parse(Strings.Right(Sender.Name, 2))

        strTmp = Mid(Sender.Name, 1, Len(Sender.Name) - 2)
        Select Case strTmp
            Case "txt_CD"
                CtrlName = Ctrl_CD
            Case "txt_名称"
                CtrlName = Ctrl_名称
            Case "txt_所在地"
                CtrlName = Ctrl_所在地
        End Select

        Select Case e.KeyCode
            Case Keys.Up
                ' At the top row, focus stays in place and the list scrolls up one record instead,
                ' after the page is stored; at Value 0 nothing moves.
                If CtrlIndex = 0 Then
                    CtrlName(0).Focus()
                    If VScrollBar.Value > 0 Then
                        '現在の明細をデータ格納
                        Call 明細格納()
                        VScrollBar.Value -= 1
                    End If
                Else
                    CtrlName(CtrlIndex - 1).Focus()
                End If
            Case Keys.Down
                If CtrlIndex = 19 Then
                    CtrlName(19).Focus()
                    ' The bottom row scrolls down while Value < Maximum - 19, the same limit Enter
                    ' uses; with Maximum 499 the last page starts at 480, and its bottom row shows
                    ' slot 499.
                    If VScrollBar.Value < VScrollBar.Maximum - 19 Then
                        '現在の明細をデータ格納
                        Call 明細格納()
                        VScrollBar.Value += 1
                    End If
                Else
                    CtrlName(CtrlIndex + 1).Focus()
                End If
        End Select
    End Sub
    '###################################################################
    '#   テキストボックスTextChanged
    '###################################################################
    Private Sub TextBox_TextChanged(ByVal Sender As Object, ByVal e As System.EventArgs)
        Dim strTmp As String
        Dim ByteData() As Byte
        Dim MaxLen As Integer
        Dim SujiBun As Integer

        ' Only 名称 and 所在地 boxes carry this handler; their limits are counted in code page 932
        ' bytes, where half-width characters take one byte and full-width characters two.
        strTmp = Mid(Sender.Name, 1, Len(Sender.Name) - 2)
        Select Case strTmp
            Case "txt_名称"
                MaxLen = 50
            Case "txt_所在地"
                MaxLen = 80
        End Select

        SujiBun = System.Text.Encoding.GetEncoding(932).GetByteCount(Sender.Text)
        ' For example, 26 full-width characters in a 名称 box make 52 bytes, which is over 50, so
        ' the text is cut to its first 50 bytes, 25 characters.
        If MaxLen < SujiBun Then
            ByteData = System.Text.Encoding.GetEncoding(932).GetBytes(Sender.Text)
            If System.Text.Encoding.GetEncoding(932).GetByteCount(System.Text.Encoding.GetEncoding(932).GetChars(ByteData, 0, MaxLen)) > MaxLen Then MaxLen -= 1 ' a cut inside a double-byte character: cut before it
            ' Assigning Text raises TextChanged again; the new text is within the limit, so the
            ' second pass changes nothing.
            Sender.Text = System.Text.Encoding.GetEncoding(932).GetChars(ByteData, 0, MaxLen)
            Sender.SelectionStart = MaxLen  'カーソルを末尾とする
        End If
    End Sub
End Class
