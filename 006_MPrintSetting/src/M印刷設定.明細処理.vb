' Edits the 印刷設定 table through 20 on-screen rows that act as a sliding window over the Mデータ array,
' with VScrollBar.Value as the array index of the first visible row. 明細格納 copies the visible
' controls back into the array, and VScrollBar_ValueChanged repaints them from it, so every path
' that moves the window saves first: the Scroll handler, the arrow-key handler and row deletion.
' Each insurer code is looked up in two master tables as its box is validated. F12 checks all 500
' array rows, then replaces the whole table inside one transaction. Row handlers find their row
' from the last two characters of the sender's control name.
Imports System.ComponentModel
Imports System.Data.OleDb

Partial Public Class M印刷設定
    Inherits System.Windows.Forms.Form

#Region "構造体定義"
    ''' <summary>
    ''' Row record as the screen code uses it: 番号 and 委任 hold combo SelectedIndex values, where -1
    ''' means nothing chosen, and 総括票 holds 1 when checked and 0 otherwise.
    ''' </summary>
    Private Structure MyResult
        Dim CD As String
        Dim 名称 As String
        Dim 番号 As Integer
        Dim 委任 As Integer
        Dim 総括票 As Integer
    End Structure
#End Region

#Region "コントロール配列"
    ''' <summary>
    ''' Maps row positions 0–19 to the designer controls, so that each array index equals the
    ''' two-digit suffix of its control's name; the handlers below rely on that match when they
    ''' parse Strings.Right(Name, 2). It must run before any handler touches the Ctrl_ arrays.
    ''' </summary>
    Private Sub GetCtrlIndex()
        ReDim Ctrl_行(19)
        ReDim Ctrl_CD(19)
        ReDim Ctrl_名称(19)
        ReDim Ctrl_番号(19)
        ReDim Ctrl_委任(19)
        ReDim Ctrl_総括票(19)
        ReDim Ctrl_総括票lbl(19)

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

        Ctrl_名称(0) = lbl_名称00
        Ctrl_名称(1) = lbl_名称01
        Ctrl_名称(2) = lbl_名称02
        Ctrl_名称(3) = lbl_名称03
        Ctrl_名称(4) = lbl_名称04
        Ctrl_名称(5) = lbl_名称05
        Ctrl_名称(6) = lbl_名称06
        Ctrl_名称(7) = lbl_名称07
        Ctrl_名称(8) = lbl_名称08
        Ctrl_名称(9) = lbl_名称09
        Ctrl_名称(10) = lbl_名称10
        Ctrl_名称(11) = lbl_名称11
        Ctrl_名称(12) = lbl_名称12
        Ctrl_名称(13) = lbl_名称13
        Ctrl_名称(14) = lbl_名称14
        Ctrl_名称(15) = lbl_名称15
        Ctrl_名称(16) = lbl_名称16
        Ctrl_名称(17) = lbl_名称17
        Ctrl_名称(18) = lbl_名称18
        Ctrl_名称(19) = lbl_名称19

        Ctrl_番号(0) = Cmb_番号00
        Ctrl_番号(1) = Cmb_番号01
        Ctrl_番号(2) = Cmb_番号02
        Ctrl_番号(3) = Cmb_番号03
        Ctrl_番号(4) = Cmb_番号04
        Ctrl_番号(5) = Cmb_番号05
        Ctrl_番号(6) = Cmb_番号06
        Ctrl_番号(7) = Cmb_番号07
        Ctrl_番号(8) = Cmb_番号08
        Ctrl_番号(9) = Cmb_番号09
        Ctrl_番号(10) = Cmb_番号10
        Ctrl_番号(11) = Cmb_番号11
        Ctrl_番号(12) = Cmb_番号12
        Ctrl_番号(13) = Cmb_番号13
        Ctrl_番号(14) = Cmb_番号14
        Ctrl_番号(15) = Cmb_番号15
        Ctrl_番号(16) = Cmb_番号16
        Ctrl_番号(17) = Cmb_番号17
        Ctrl_番号(18) = Cmb_番号18
        Ctrl_番号(19) = Cmb_番号19

        Ctrl_委任(0) = Cmb_委任00
        Ctrl_委任(1) = Cmb_委任01
        Ctrl_委任(2) = Cmb_委任02
        Ctrl_委任(3) = Cmb_委任03
        Ctrl_委任(4) = Cmb_委任04
        Ctrl_委任(5) = Cmb_委任05
        Ctrl_委任(6) = Cmb_委任06
        Ctrl_委任(7) = Cmb_委任07
        Ctrl_委任(8) = Cmb_委任08
        Ctrl_委任(9) = Cmb_委任09
        Ctrl_委任(10) = Cmb_委任10
        Ctrl_委任(11) = Cmb_委任11
        Ctrl_委任(12) = Cmb_委任12
        Ctrl_委任(13) = Cmb_委任13
        Ctrl_委任(14) = Cmb_委任14
        Ctrl_委任(15) = Cmb_委任15
        Ctrl_委任(16) = Cmb_委任16
        Ctrl_委任(17) = Cmb_委任17
        Ctrl_委任(18) = Cmb_委任18
        Ctrl_委任(19) = Cmb_委任19

        Ctrl_総括票(0) = chk_総括票00
        Ctrl_総括票(1) = chk_総括票01
        Ctrl_総括票(2) = chk_総括票02
        Ctrl_総括票(3) = chk_総括票03
        Ctrl_総括票(4) = chk_総括票04
        Ctrl_総括票(5) = chk_総括票05
        Ctrl_総括票(6) = chk_総括票06
        Ctrl_総括票(7) = chk_総括票07
        Ctrl_総括票(8) = chk_総括票08
        Ctrl_総括票(9) = chk_総括票09
        Ctrl_総括票(10) = chk_総括票10
        Ctrl_総括票(11) = chk_総括票11
        Ctrl_総括票(12) = chk_総括票12
        Ctrl_総括票(13) = chk_総括票13
        Ctrl_総括票(14) = chk_総括票14
        Ctrl_総括票(15) = chk_総括票15
        Ctrl_総括票(16) = chk_総括票16
        Ctrl_総括票(17) = chk_総括票17
        Ctrl_総括票(18) = chk_総括票18
        Ctrl_総括票(19) = chk_総括票19

        Ctrl_総括票lbl(0) = lbl_総括票00
        Ctrl_総括票lbl(1) = lbl_総括票01
        Ctrl_総括票lbl(2) = lbl_総括票02
        Ctrl_総括票lbl(3) = lbl_総括票03
        Ctrl_総括票lbl(4) = lbl_総括票04
        Ctrl_総括票lbl(5) = lbl_総括票05
        Ctrl_総括票lbl(6) = lbl_総括票06
        Ctrl_総括票lbl(7) = lbl_総括票07
        Ctrl_総括票lbl(8) = lbl_総括票08
        Ctrl_総括票lbl(9) = lbl_総括票09
        Ctrl_総括票lbl(10) = lbl_総括票10
        Ctrl_総括票lbl(11) = lbl_総括票11
        Ctrl_総括票lbl(12) = lbl_総括票12
        Ctrl_総括票lbl(13) = lbl_総括票13
        Ctrl_総括票lbl(14) = lbl_総括票14
        Ctrl_総括票lbl(15) = lbl_総括票15
        Ctrl_総括票lbl(16) = lbl_総括票16
        Ctrl_総括票lbl(17) = lbl_総括票17
        Ctrl_総括票lbl(18) = lbl_総括票18
        Ctrl_総括票lbl(19) = lbl_総括票19
    End Sub
#End Region

#Region "ボタン処理"
    ''' <summary>
    ''' Closes after confirmation without storing the screen or writing anything.
    ''' </summary>
    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        If MessageBox.Show("終了しますが、よろしいですか？", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        Close()
    End Sub

    ''' <summary>
    ''' Saves in three stages: it stores the visible rows, validates all 500 array rows, then
    ''' replaces the table. On a validation failure it jumps to ERR_SCRL with i still holding the
    ''' offending row.
    ''' </summary>
    Private Sub Btn_F12_Click(sender As Object, e As EventArgs) Handles Btn_F12.Click
        Dim i As Integer
        Dim JumpLine As Integer

        ' Raises Validating on enabled tab-stop children, so any code still unresolved gets its
        ' name lookup before the row checks read 名称; a cancelled validation stops the save.
        If Not ValidateChildren(ValidationConstraints.Enabled Or ValidationConstraints.TabStop) Then Exit Sub
        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        '画面情報を退避
        明細格納()

        For i = 0 To 499
            With Mデータ(i)
                ' A row counts as empty only when the code is blank, both combos are unselected
                ' (-1) and the checkbox is off; any one of these set makes the row subject to the
                ' checks below.
                If String.IsNullOrEmpty(.CD.Trim) AndAlso .番号 < 0 AndAlso .委任 < 0 AndAlso .総括票 <= 0 Then
                    '空行
                Else

                    '保険者番号
                    If String.IsNullOrEmpty(.名称.Trim) Then
                        ' A blank name means the code was never resolved by txt_CD_Validating, or
                        ' the code is blank while another field in the row is set.
                        MessageBox.Show("[保険者番号]を確認してください。(" & i + 1 & "行目)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        GoTo ERR_SCRL
                    End If

                    '代理人（委任先）
                    If .委任 <= 0 Then
                        ' The test uses <= 0, so it rejects no selection (-1) and also the first
                        ' list item (index 0).
                        MessageBox.Show("[代理人（委任先）]を確認してください。(" & i + 1 & "行目)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        GoTo ERR_SCRL
                    End If

                    'データ重複チェック
                    For ii As Integer = 0 To i - 1
                        ' Each row is compared with every earlier row, so a duplicate is reported
                        ' at its second occurrence, with both 1-based row numbers.
                        If .CD = Mデータ(ii).CD Then
                            MessageBox.Show("[印刷設定]が重複しています。確認してください。" & vbCrLf & "（" & ii + 1 & "行目 － " & i + 1 & "行目）", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            GoTo ERR_SCRL
                        End If
                    Next
                End If
            End With
        Next

        StatusBarLabel.Text = "印刷設定データ 保存中..."
        ' Lets the status text repaint before the blocking database work starts.
        Application.DoEvents()

        Try
            OLETxn = Cnn.BeginTransaction
            Cmd.Transaction = OLETxn

            '全件削除

            Cmd.CommandText = "DELETE FROM [M_印刷設定]"
            ' The delete and the inserts share one transaction, so an exception rolls back to the
            ' previous table contents.
            Cmd.ExecuteNonQuery()

            '全件追加
            Cmd.CommandText = "INSERT INTO [M_印刷設定](保険者番号,施術者番号,委任代理人,支給申請総括票) VALUES(@CD,@番号,@委任,@総括表)"

            ' OleDb binds parameters by position, so these Add calls must stay in the same order
            ' as the VALUES list.
            Cmd.Parameters.Clear()

            'パラメータ作成
            Cmd.Parameters.Add("@CD", OleDbType.VarChar)
            Cmd.Parameters.Add("@番号", OleDbType.Integer)
            Cmd.Parameters.Add("@委任", OleDbType.Integer)
            Cmd.Parameters.Add("@総括表", OleDbType.Integer)

            For j As Integer = 0 To 499
                With Mデータ(j)
                    ' Only rows with a code are written, so blank rows between filled ones are
                    ' dropped from the saved data.
                    If Not String.IsNullOrEmpty(.CD.Trim) Then
                        Cmd.Parameters("@CD").Value = .CD.Trim
                        ' The 施術者番号 column receives the fixed value 3 rather than the row's 番号
                        ' selection.
                        Cmd.Parameters("@番号").Value = 3
                        Cmd.Parameters("@委任").Value = .委任
                        Cmd.Parameters("@総括表").Value = .総括票
                        Cmd.ExecuteNonQuery()
                    End If
                End With
            Next

            OLETxn.Commit()

            StatusBarLabel.Text = ""
            MessageBox.Show("保存が完了しました。", "印刷設定", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' After a successful save the form closes. The statements after the Try run only when
            ' the save fails.
            Close()

        Catch ex As Exception
            ' OLETxn can still be Nothing if BeginTransaction itself threw.
            If (OLETxn IsNot Nothing) Then OLETxn.Rollback()
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
        End Try

        StatusBarLabel.Text = ""
        Exit Sub

' Scrolls to the page that holds row i and focuses its code box. Setting VScrollBar.Value raises
' ValueChanged, which repaints from Mデータ, and the screen was already stored at the start of the
' save.
ERR_SCRL:
        '画面の最上部にスクロール
        If i < 20 Then
            VScrollBar.Value = 0
            JumpLine = i
        Else
            ' Pages are aligned to multiples of 20. For i = 47, Start is Int(2.35) * 20 = 40 and
            ' JumpLine is 7.
            Dim Start As Integer = Int(i / 20) * 20
            VScrollBar.Value = Start
            JumpLine = i - Start
        End If

        Ctrl_CD(JumpLine).Focus()
        Ctrl_CD(JumpLine).SelectAll()
    End Sub

    ''' <summary>
    ''' Removes the array row under the focused control and shifts every later row up by one.
    ''' </summary>
    Private Sub Btn_行削除_Click(sender As Object, e As EventArgs) Handles Btn_行削除.Click
        If MessageBox.Show("行削除しますが、よろしいですか？", "行削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
            ActiveControl.Focus()
            Exit Sub
        End If

        明細格納()

        ' Requires ActiveControl to be a row control whose name ends in two digits. For "txt_CD07"
        ' with the window at 40, the row is 7 and SrcIndex is 47.
        Dim LineNo As Integer = Integer.Parse(Strings.Right(ActiveControl.Name, 2))
        Dim SrcIndex As Integer = VScrollBar.Value + LineNo

        ' Array.Copy handles the overlap within the same array. With 500 rows and SrcIndex 10, it
        ' moves 489 rows from index 11 down to 10. With SrcIndex 499, it copies nothing.
        Array.Copy(Mデータ, SrcIndex + 1, Mデータ, SrcIndex, Mデータ.Length - SrcIndex - 1)

        ' The freed last slot gets the same empty-row values that the save check treats as blank.
        Mデータ(Mデータ.Length - 1).CD = ""
        Mデータ(Mデータ.Length - 1).名称 = ""
        Mデータ(Mデータ.Length - 1).番号 = -1
        Mデータ(Mデータ.Length - 1).委任 = -1
        Mデータ(Mデータ.Length - 1).総括票 = 0

        ' VScrollBar.Value does not change here, so ValueChanged is called directly to repaint the
        ' shifted rows.
        VScrollBar_ValueChanged(VScrollBar, e)

        ActiveControl.Focus()
    End Sub
#End Region

#Region "明細格納"
    ''' <summary>
    ''' Writes the 20 visible rows into Mデータ at the current window offset. A move of the window
    ''' without this call first loses edits made on screen.
    ''' </summary>
    Private Sub 明細格納()
        Dim i As Integer
        For i = 0 To 19
            With Mデータ(VScrollBar.Value + i)
                .CD = Ctrl_CD(i).Text.Trim
                .名称 = Ctrl_名称(i).Text.Trim
                .番号 = Ctrl_番号(i).SelectedIndex
                .委任 = Ctrl_委任(i).SelectedIndex
                .総括票 = CInt(IIf(Ctrl_総括票(i).Checked, 1, 0))
            End With
        Next
    End Sub
#End Region

#Region "保険者番号"
    ''' <summary>
    ''' F1 clears 検索結果CD before opening the search dialog, so a blank value afterwards means nothing
    ''' was picked.
    ''' </summary>
    Private Sub txt_CD_KeyDown(Sender As Object, e As KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.F1
                検索結果CD = ""
                Using frm As New Mm保険者番号Dialog
                    frm.ShowDialog(Me)
                    frm.Dispose()
                End Using
                Application.DoEvents()
                If Not String.IsNullOrEmpty(検索結果CD.Trim) Then
                    ' Setting Text raises TextChanged, which clears the name. Moving focus on then
                    ' raises Validating, which looks the name up again.
                    Sender.Text = 検索結果CD
                    SelectNextControl(ActiveControl, True, True, True, True)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Clearing the name forces the next Validating to repeat the lookup, because the lookup runs
    ''' only while the name is empty.
    ''' </summary>
    Private Sub txt_CD_TextChanged(sender As Object, e As EventArgs)
        Dim Line As Integer = Integer.Parse(Strings.Right(sender.Name, 2))
        Ctrl_名称(Line).Text = ""
    End Sub

    ''' <summary>
    ''' Resolves the row's name from the code: first from the main insurer table, then from the
    ''' 後期高齢者 table.
    ''' </summary>
    Private Sub txt_CD_Validating(Sender As Object, e As CancelEventArgs)
        Dim Line As Integer = Integer.Parse(Strings.Right(Sender.Name, 2))

        If Not String.IsNullOrEmpty(Sender.Text.Trim) Then
            '保険者登録検索
            If String.IsNullOrEmpty(Ctrl_名称(Line).Text) Then
                Cmd.CommandText = "SELECT 保険者名 FROM [M_保険者番号] WHERE 保険者番号=@CD"
                Cmd.Parameters.Clear()
                Cmd.Parameters.AddWithValue("@CD", CStr(Sender.Text))
                ' Convert.ToString turns both a missing row (Nothing) and DBNull into an empty
                ' string, so either one falls through to the second table.
                Dim 検索名称 As String = Convert.ToString(Cmd.ExecuteScalar())
                '保険者登録検索（後期高齢者）
                If String.IsNullOrEmpty(検索名称) Then
                    ' The @CD parameter added above is still attached and is reused by this second
                    ' query.
                    Cmd.CommandText = "SELECT 保険者名+'('+市町村名+')' AS 名称 FROM [M_保険者番号（後期高齢者）] WHERE 保険者番号=@CD"
                    検索名称 = Convert.ToString(Cmd.ExecuteScalar())
                    If String.IsNullOrEmpty(検索名称) Then
                        Cmd.Parameters.Clear()
                        MessageBox.Show("該当する[保険者番号]は登録されていません。", "保険者番号 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        ' Cancelling keeps focus in the box until a registered code is entered.
                        ' Parameters were cleared first because this path exits early.
                        e.Cancel = True
                        Sender.SelectAll()
                        Exit Sub
                    End If
                End If
                Cmd.Parameters.Clear()

                Ctrl_名称(Line).Text = 検索名称
            End If
        End If
    End Sub
#End Region

#Region "その他"
    ''' <summary>
    ''' A checked 総括票 box is shown in red.
    ''' </summary>
    Private Sub chk_総括票_CheckedChanged(Sender As Object, e As EventArgs)
        If Sender.Checked = True Then
            Sender.ForeColor = Color.Red
        Else
            Sender.ForeColor = SystemColors.WindowText
        End If
    End Sub

    ''' <summary>
    ''' Blanks all 20 rows, then refills them from the array slice that starts at VScrollBar.Value.
    ''' </summary>
    Private Sub VScrollBar_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar.ValueChanged
        Dim i As Integer
        For i = 0 To 19
            Ctrl_CD(i).Text = ""
            Ctrl_名称(i).Text = ""
            Ctrl_番号(i).SelectedIndex = -1
            Ctrl_委任(i).SelectedIndex = -1
            Ctrl_総括票(i).Checked = False
        Next

        For i = 0 To 19
            ' Row labels are 1-based: with the window at 40, the top label reads 41.
            Ctrl_行(i).Text = i + VScrollBar.Value + 1
            With Mデータ(i + VScrollBar.Value)
                ' The code must be set before the name, because setting the code raises
                ' TextChanged, which would wipe a name set earlier.
                Ctrl_CD(i).Text = .CD
                Ctrl_名称(i).Text = .名称
                Ctrl_委任(i).SelectedIndex = .委任
                Ctrl_総括票(i).Checked = CBool(IIf(.総括票 = 1, True, False))
            End With
        Next
    End Sub

    ''' <summary>
    ''' Scroll fires before the scroll bar applies the new Value, so this stores the rows at the old
    ''' offset before ValueChanged repaints them.
    ''' </summary>
    Private Sub VScrollBar_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar.Scroll
        明細格納()
    End Sub

#End Region

#Region "TextBoxイベント"
    ''' <summary>
    ''' Highlights the code, name and 総括票 cells of the entered control's row.
    ''' </summary>
    Private Sub TextBox_Enter(Sender As Object, e As EventArgs)
        Dim Line As Integer = Integer.Parse(Strings.Right(Sender.Name, 2))

        Ctrl_CD(Line).BackColor = 選択BackColor
        Ctrl_名称(Line).BackColor = 選択BackColor
        Ctrl_総括票(Line).BackColor = 選択BackColor
        Ctrl_総括票lbl(Line).BackColor = 選択BackColor

        ' The test uses an exact type match, so a control derived from TextBox is not
        ' auto-selected.
        If Sender.GetType Is GetType(TextBox) Then
            Sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Restores the default colours set by TextBox_Enter; the name cell goes back to the Control
    ''' colour.
    ''' </summary>
    Private Sub TextBox_Leave(Sender As Object, e As EventArgs)
        Dim Line As Integer = Integer.Parse(Strings.Right(Sender.Name, 2))

        Ctrl_CD(Line).BackColor = SystemColors.Window
        Ctrl_名称(Line).BackColor = SystemColors.Control
        Ctrl_総括票(Line).BackColor = SystemColors.Window
        Ctrl_総括票lbl(Line).BackColor = SystemColors.Window
    End Sub

    Private Sub TextBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Accepts only digits and control characters such as Backspace; everything else is
        ' swallowed.
        If Not (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Moves focus up or down one row in the same column. At the top or bottom edge it stores the
    ''' screen and shifts the window by one row instead.
    ''' </summary>
    Private Sub TextBox_KeyDown(Sender As Object, e As KeyEventArgs)
        If Not e.KeyCode = Keys.Up AndAlso Not e.KeyCode = Keys.Down Then Exit Sub

        Dim Line As Integer = Integer.Parse(Strings.Right(Sender.Name, 2))
        Dim CtrlName As Object = Nothing

        ' The column is the control name minus its two-digit suffix: "txt_CD07" gives "txt_CD".
        Select Case Mid(Sender.Name, 1, Len(Sender.Name) - 2)
            Case "txt_CD" : CtrlName = Ctrl_CD
        End Select

        Select Case e.KeyCode
            Case Keys.Up
                If Line = 0 Then
                    CtrlName(0).Focus()
                    ' At the top row, focus stays on row 0, and the window moves up only while it
                    ' is not already at index 0.
                    If VScrollBar.Value > 0 Then
                        明細格納()
                        VScrollBar.Value -= 1
                    End If
                Else
                    CtrlName(Line - 1).Focus()
                End If
            Case Keys.Down
                If Line = 19 Then
                    CtrlName(19).Focus()
                    ' The bound keeps Value at or below Maximum - 19, so the last visible row
                    ' index (Value + 19) never passes Maximum.
                    If VScrollBar.Value < VScrollBar.Maximum - 19 Then
                        明細格納()
                        VScrollBar.Value += 1
                    End If
                Else
                    CtrlName(Line + 1).Focus()
                End If
        End Select
    End Sub
#End Region

#Region "コンボボックス"
    ''' <summary>
    ''' Delete clears the combo to -1, the value that the save check reads as "not set".
    ''' </summary>
    Private Sub ComboBox_KeyDown(Sender As Object, e As KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.Delete
                Sender.SelectedIndex = -1
        End Select
    End Sub
#End Region
End Class
