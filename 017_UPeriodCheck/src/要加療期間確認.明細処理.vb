' Shows patient records from the in-memory array Mデータ in a fixed grid of twenty rows of labels and
' checkboxes, paged by a vertical scroll bar, and lets the user tick a 許可 checkbox on rows that
' have a 不正 entry. GetCtrlIndex must run before any handler, because every handler reaches the row
' controls through the arrays it fills. The grid and Mデータ stay in step by a fixed order: 明細格納
' copies the twenty visible rows back at the current scroll offset, then the ValueChanged handler
' redraws from the new offset, so the copy-back must come before Value changes. Saving writes each
' flagged patient's 許可 flag in one transaction and deletes the 施術 rows of patients left unticked.
Imports System.Data.OleDb
Partial Public Class 要加療期間確認
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Record for one patient row: the display values are strings, while 許可 and the calculation
    ''' counts are integers.
    ''' </summary>
    Private Structure MyResult
        Public ID As String
        Public 患者名 As String
        Public 前回交付 As String
        Public 月平均 As String
        Public 期間S As String
        Public 期間E As String
        Public 不正 As String
        ''' <summary>
        ''' 1 means permitted and 0 means not, matching the values 明細格納 stores for Mデータ.
        ''' </summary>
        Public 許可 As Int32
        Public 生年月日 As String
        Public 計算開始月 As String
        Public 計算終了月 As String
        Public 計算月数 As Int32
        Public 計算日数 As Int32
    End Structure

    ''' <summary>
    ''' Maps the row controls to arrays indexed 0 to 19, so handlers can reach a whole row from one
    ''' number. The slot number and the two-digit suffix of each control name must stay equal,
    ''' because the handlers parse that suffix back into the index.
    ''' </summary>
    Private Sub GetCtrlIndex()
        'コントロールの格納
        ReDim Ctrl_行(19)
        ReDim Ctrl_ID(19)
        ReDim Ctrl_患者名(19)
        ReDim Ctrl_前回交付(19)
        ReDim Ctrl_月平均(19)
        ReDim Ctrl_期間S(19)
        ReDim Ctrl_期間E(19)
        ReDim Ctrl_不正(19)
        ReDim Ctrl_許可(19)
        ReDim Ctrl_許可lbl(19)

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

        Ctrl_ID(0) = lbl_患者ID00
        Ctrl_ID(1) = lbl_患者ID01
        Ctrl_ID(2) = lbl_患者ID02
        Ctrl_ID(3) = lbl_患者ID03
        Ctrl_ID(4) = lbl_患者ID04
        Ctrl_ID(5) = lbl_患者ID05
        Ctrl_ID(6) = lbl_患者ID06
        Ctrl_ID(7) = lbl_患者ID07
        Ctrl_ID(8) = lbl_患者ID08
        Ctrl_ID(9) = lbl_患者ID09
        Ctrl_ID(10) = lbl_患者ID10
        Ctrl_ID(11) = lbl_患者ID11
        Ctrl_ID(12) = lbl_患者ID12
        Ctrl_ID(13) = lbl_患者ID13
        Ctrl_ID(14) = lbl_患者ID14
        Ctrl_ID(15) = lbl_患者ID15
        Ctrl_ID(16) = lbl_患者ID16
        Ctrl_ID(17) = lbl_患者ID17
        Ctrl_ID(18) = lbl_患者ID18
        Ctrl_ID(19) = lbl_患者ID19

        Ctrl_患者名(0) = lbl_患者名00
        Ctrl_患者名(1) = lbl_患者名01
        Ctrl_患者名(2) = lbl_患者名02
        Ctrl_患者名(3) = lbl_患者名03
        Ctrl_患者名(4) = lbl_患者名04
        Ctrl_患者名(5) = lbl_患者名05
        Ctrl_患者名(6) = lbl_患者名06
        Ctrl_患者名(7) = lbl_患者名07
        Ctrl_患者名(8) = lbl_患者名08
        Ctrl_患者名(9) = lbl_患者名09
        Ctrl_患者名(10) = lbl_患者名10
        Ctrl_患者名(11) = lbl_患者名11
        Ctrl_患者名(12) = lbl_患者名12
        Ctrl_患者名(13) = lbl_患者名13
        Ctrl_患者名(14) = lbl_患者名14
        Ctrl_患者名(15) = lbl_患者名15
        Ctrl_患者名(16) = lbl_患者名16
        Ctrl_患者名(17) = lbl_患者名17
        Ctrl_患者名(18) = lbl_患者名18
        Ctrl_患者名(19) = lbl_患者名19

        Ctrl_前回交付(0) = lbl_前回交付00
        Ctrl_前回交付(1) = lbl_前回交付01
        Ctrl_前回交付(2) = lbl_前回交付02
        Ctrl_前回交付(3) = lbl_前回交付03
        Ctrl_前回交付(4) = lbl_前回交付04
        Ctrl_前回交付(5) = lbl_前回交付05
        Ctrl_前回交付(6) = lbl_前回交付06
        Ctrl_前回交付(7) = lbl_前回交付07
        Ctrl_前回交付(8) = lbl_前回交付08
        Ctrl_前回交付(9) = lbl_前回交付09
        Ctrl_前回交付(10) = lbl_前回交付10
        Ctrl_前回交付(11) = lbl_前回交付11
        Ctrl_前回交付(12) = lbl_前回交付12
        Ctrl_前回交付(13) = lbl_前回交付13
        Ctrl_前回交付(14) = lbl_前回交付14
        Ctrl_前回交付(15) = lbl_前回交付15
        Ctrl_前回交付(16) = lbl_前回交付16
        Ctrl_前回交付(17) = lbl_前回交付17
        Ctrl_前回交付(18) = lbl_前回交付18
        Ctrl_前回交付(19) = lbl_前回交付19

        Ctrl_月平均(0) = lbl_月平均00
        Ctrl_月平均(1) = lbl_月平均01
        Ctrl_月平均(2) = lbl_月平均02
        Ctrl_月平均(3) = lbl_月平均03
        Ctrl_月平均(4) = lbl_月平均04
        Ctrl_月平均(5) = lbl_月平均05
        Ctrl_月平均(6) = lbl_月平均06
        Ctrl_月平均(7) = lbl_月平均07
        Ctrl_月平均(8) = lbl_月平均08
        Ctrl_月平均(9) = lbl_月平均09
        Ctrl_月平均(10) = lbl_月平均10
        Ctrl_月平均(11) = lbl_月平均11
        Ctrl_月平均(12) = lbl_月平均12
        Ctrl_月平均(13) = lbl_月平均13
        Ctrl_月平均(14) = lbl_月平均14
        Ctrl_月平均(15) = lbl_月平均15
        Ctrl_月平均(16) = lbl_月平均16
        Ctrl_月平均(17) = lbl_月平均17
        Ctrl_月平均(18) = lbl_月平均18
        Ctrl_月平均(19) = lbl_月平均19

        Ctrl_期間S(0) = lbl_期間S00
        Ctrl_期間S(1) = lbl_期間S01
        Ctrl_期間S(2) = lbl_期間S02
        Ctrl_期間S(3) = lbl_期間S03
        Ctrl_期間S(4) = lbl_期間S04
        Ctrl_期間S(5) = lbl_期間S05
        Ctrl_期間S(6) = lbl_期間S06
        Ctrl_期間S(7) = lbl_期間S07
        Ctrl_期間S(8) = lbl_期間S08
        Ctrl_期間S(9) = lbl_期間S09
        Ctrl_期間S(10) = lbl_期間S10
        Ctrl_期間S(11) = lbl_期間S11
        Ctrl_期間S(12) = lbl_期間S12
        Ctrl_期間S(13) = lbl_期間S13
        Ctrl_期間S(14) = lbl_期間S14
        Ctrl_期間S(15) = lbl_期間S15
        Ctrl_期間S(16) = lbl_期間S16
        Ctrl_期間S(17) = lbl_期間S17
        Ctrl_期間S(18) = lbl_期間S18
        Ctrl_期間S(19) = lbl_期間S19

        Ctrl_期間E(0) = lbl_期間E00
        Ctrl_期間E(1) = lbl_期間E01
        Ctrl_期間E(2) = lbl_期間E02
        Ctrl_期間E(3) = lbl_期間E03
        Ctrl_期間E(4) = lbl_期間E04
        Ctrl_期間E(5) = lbl_期間E05
        Ctrl_期間E(6) = lbl_期間E06
        Ctrl_期間E(7) = lbl_期間E07
        Ctrl_期間E(8) = lbl_期間E08
        Ctrl_期間E(9) = lbl_期間E09
        Ctrl_期間E(10) = lbl_期間E10
        Ctrl_期間E(11) = lbl_期間E11
        Ctrl_期間E(12) = lbl_期間E12
        Ctrl_期間E(13) = lbl_期間E13
        Ctrl_期間E(14) = lbl_期間E14
        Ctrl_期間E(15) = lbl_期間E15
        Ctrl_期間E(16) = lbl_期間E16
        Ctrl_期間E(17) = lbl_期間E17
        Ctrl_期間E(18) = lbl_期間E18
        Ctrl_期間E(19) = lbl_期間E19

        Ctrl_不正(0) = lbl_不正00
        Ctrl_不正(1) = lbl_不正01
        Ctrl_不正(2) = lbl_不正02
        Ctrl_不正(3) = lbl_不正03
        Ctrl_不正(4) = lbl_不正04
        Ctrl_不正(5) = lbl_不正05
        Ctrl_不正(6) = lbl_不正06
        Ctrl_不正(7) = lbl_不正07
        Ctrl_不正(8) = lbl_不正08
        Ctrl_不正(9) = lbl_不正09
        Ctrl_不正(10) = lbl_不正10
        Ctrl_不正(11) = lbl_不正11
        Ctrl_不正(12) = lbl_不正12
        Ctrl_不正(13) = lbl_不正13
        Ctrl_不正(14) = lbl_不正14
        Ctrl_不正(15) = lbl_不正15
        Ctrl_不正(16) = lbl_不正16
        Ctrl_不正(17) = lbl_不正17
        Ctrl_不正(18) = lbl_不正18
        Ctrl_不正(19) = lbl_不正19

        Ctrl_許可(0) = ckb_許可00
        Ctrl_許可(1) = ckb_許可01
        Ctrl_許可(2) = ckb_許可02
        Ctrl_許可(3) = ckb_許可03
        Ctrl_許可(4) = ckb_許可04
        Ctrl_許可(5) = ckb_許可05
        Ctrl_許可(6) = ckb_許可06
        Ctrl_許可(7) = ckb_許可07
        Ctrl_許可(8) = ckb_許可08
        Ctrl_許可(9) = ckb_許可09
        Ctrl_許可(10) = ckb_許可10
        Ctrl_許可(11) = ckb_許可11
        Ctrl_許可(12) = ckb_許可12
        Ctrl_許可(13) = ckb_許可13
        Ctrl_許可(14) = ckb_許可14
        Ctrl_許可(15) = ckb_許可15
        Ctrl_許可(16) = ckb_許可16
        Ctrl_許可(17) = ckb_許可17
        Ctrl_許可(18) = ckb_許可18
        Ctrl_許可(19) = ckb_許可19

        Ctrl_許可lbl(0) = lbl_許可00
        Ctrl_許可lbl(1) = lbl_許可01
        Ctrl_許可lbl(2) = lbl_許可02
        Ctrl_許可lbl(3) = lbl_許可03
        Ctrl_許可lbl(4) = lbl_許可04
        Ctrl_許可lbl(5) = lbl_許可05
        Ctrl_許可lbl(6) = lbl_許可06
        Ctrl_許可lbl(7) = lbl_許可07
        Ctrl_許可lbl(8) = lbl_許可08
        Ctrl_許可lbl(9) = lbl_許可09
        Ctrl_許可lbl(10) = lbl_許可10
        Ctrl_許可lbl(11) = lbl_許可11
        Ctrl_許可lbl(12) = lbl_許可12
        Ctrl_許可lbl(13) = lbl_許可13
        Ctrl_許可lbl(14) = lbl_許可14
        Ctrl_許可lbl(15) = lbl_許可15
        Ctrl_許可lbl(16) = lbl_許可16
        Ctrl_許可lbl(17) = lbl_許可17
        Ctrl_許可lbl(18) = lbl_許可18
        Ctrl_許可lbl(19) = lbl_許可19
    End Sub

    ''' <summary>
    ''' Redraws all twenty rows from Mデータ starting at the scroll offset. For example, Value = 5 puts
    ''' record 5 in row 0, labelled "6", and record 24 in row 19. Mデータ must hold at least Value + 20
    ''' entries.
    ''' </summary>
    Private Sub VScrollBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar.ValueChanged
        ' First pass resets every row, so no text, tick or colour from the previous page survives.
        For i = 0 To 19

            Ctrl_ID(i).Text = ""
            Ctrl_患者名(i).Text = ""
            Ctrl_前回交付(i).Text = ""
            Ctrl_月平均(i).Text = ""
            Ctrl_期間S(i).Text = ""
            Ctrl_期間E(i).Text = ""

            Ctrl_不正(i).Text = ""
            ' A checkbox stays disabled unless the record below has a 不正 entry.
            Ctrl_許可(i).Enabled = False
            Ctrl_許可(i).Checked = False

            Ctrl_不正(i).BackColor = SystemColors.Window
            Ctrl_許可(i).BackColor = SystemColors.Window
            Ctrl_許可lbl(i).BackColor = SystemColors.Window

        Next i

        For i = 0 To 19
            ' Row labels are 1-based record numbers, so the first record shows as 1.
            Ctrl_行(i).Text = CStr(i + VScrollBar.Value + 1)
            With Mデータ(i + VScrollBar.Value)
                Ctrl_ID(i).Text = .ID
                Ctrl_患者名(i).Text = .患者名
                Ctrl_前回交付(i).Text = .前回交付
                Ctrl_月平均(i).Text = .月平均
                Ctrl_期間S(i).Text = .期間S
                Ctrl_期間E(i).Text = .期間E
                Ctrl_不正(i).Text = .不正

                If Not String.IsNullOrEmpty(.不正) Then
                    Ctrl_許可(i).Enabled = True
                    ' 許可 = 1 shows as ticked, and any other value as unticked.
                    Ctrl_許可(i).Checked = IIf(.許可 = 1, True, False)
                    ' A permitted row highlights the checkbox and its label, while an unpermitted
                    ' row highlights the 不正 cell instead, matching the colours
                    ' ckb_許可_CheckedChanged sets.
                    If .許可 = 1 Then
                        Ctrl_許可(i).BackColor = Color.PeachPuff
                        Ctrl_許可lbl(i).BackColor = Color.PeachPuff
                    Else
                        Ctrl_不正(i).BackColor = Color.PeachPuff
                    End If
                End If

            End With
        Next i
    End Sub

    ''' <summary>
    ''' WinForms raises Scroll before it assigns the new Value, so this writes the visible rows back
    ''' at the old offset before ValueChanged redraws from the new one. Without it, ticks made on
    ''' the page being left would be lost.
    ''' </summary>
    Private Sub VScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar.Scroll
        Call 明細格納()
    End Sub

    ''' <summary>
    ''' Highlights the whole row of the control that gained focus. The row comes from the last two
    ''' characters of the control name, for example "ckb_許可07" gives 7, so a name without a
    ''' two-digit suffix from 00 to 19 makes Parse throw or the index fail.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        Dim myNum As Integer = Integer.Parse(Strings.Right(Sender.Name, 2))
        Ctrl_ID(myNum).BackColor = Module_ALL.選択BackColor
        Ctrl_患者名(myNum).BackColor = Module_ALL.選択BackColor
        Ctrl_期間S(myNum).BackColor = Module_ALL.選択BackColor
        Ctrl_期間E(myNum).BackColor = Module_ALL.選択BackColor
        Ctrl_許可(myNum).BackColor = Module_ALL.選択BackColor
        Ctrl_許可lbl(myNum).BackColor = Module_ALL.選択BackColor

        ' Only text boxes get SelectAll, because labels and checkboxes have no text selection.
        If Sender.GetType Is GetType(TextBox) Then
            Sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Undoes the Enter highlight. On a row with a 不正 entry, the checkbox colours are then rebuilt
    ''' from its current tick, because Enter painted over them.
    ''' </summary>
    Private Sub TextBox_Leave(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        Dim myNum As Integer = Integer.Parse(Strings.Right(Sender.Name, 2))
        Ctrl_ID(myNum).BackColor = SystemColors.Window
        Ctrl_患者名(myNum).BackColor = SystemColors.Window
        Ctrl_期間S(myNum).BackColor = SystemColors.Window
        Ctrl_期間E(myNum).BackColor = SystemColors.Window

        If Not String.IsNullOrEmpty(Ctrl_不正(myNum).Text) Then
            If Ctrl_許可(myNum).Checked Then
                Ctrl_許可(myNum).ForeColor = Color.Red
                Ctrl_許可(myNum).BackColor = Color.PeachPuff
                Ctrl_許可lbl(myNum).BackColor = Color.PeachPuff
            Else
                Ctrl_許可(myNum).ForeColor = SystemColors.WindowText
                Ctrl_許可(myNum).BackColor = SystemColors.Window
                Ctrl_許可lbl(myNum).BackColor = SystemColors.Window
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes only after a Yes answer. Nothing is written back or saved, so unsaved ticks are
    ''' dropped.
    ''' </summary>
    Private Sub Btn_ESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
        If MessageBox.Show("終了しますが、よろしいですか？", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        Me.Close()
    End Sub

    ''' <summary>
    ''' Inverse of the ValueChanged redraw: copies the twenty visible rows into Mデータ at indices
    ''' Value to Value + 19. The tick becomes 1 when checked and 0 otherwise.
    ''' </summary>
    Private Sub 明細格納()
        For i = 0 To 19
            With Mデータ(VScrollBar.Value + i)
                .ID = Ctrl_ID(i).Text
                .患者名 = Ctrl_患者名(i).Text
                .前回交付 = Ctrl_前回交付(i).Text
                .月平均 = Ctrl_月平均(i).Text
                .期間S = Ctrl_期間S(i).Text
                .期間E = Ctrl_期間E(i).Text
                .不正 = Ctrl_不正(i).Text
                .許可 = IIf(Ctrl_許可(i).Checked, 1, 0)
            End With
        Next i
    End Sub

    ''' <summary>
    ''' Saves the 許可 decisions for every record. The visible page is first copied back, because
    ''' edits on it are not yet in Mデータ.
    ''' </summary>
    Private Sub Btn_F12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_F12.Click
        If MessageBox.Show("データ保存しますが、よろしいですか？" & vbCrLf _
                        & "【注意】許可しない患者の施術データは、全てクリアされます。", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        Call 明細格納()

        StatusBarLabel.Text = "印刷設定データ 保存中..."
        ' Lets the status text repaint before the database work blocks the UI thread.
        Application.DoEvents()

        Try

            '▼トランザクション開始
            OLETxn = Cnn.BeginTransaction
            Cmd.Transaction = OLETxn
            '-------------------------------

            For i = 0 To VScrollBar.Maximum - 1
                With Mデータ(i)
                    ' Only records with a non-blank ID and a 不正 entry are written, the same rows
                    ' that get an enabled checkbox.
                    If Not String.IsNullOrEmpty(.ID.Trim) AndAlso Not String.IsNullOrEmpty(.不正) Then

                        ' 許可 is an integer (0 or 1), so it goes into the SQL text directly, while
                        ' the ID uses a parameter. OleDb binds "?" placeholders by position, so
                        ' the parameter name has no effect.
                        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET 加療期間許可FLG=" & .許可 & " WHERE (患者ID=?)"
                        Cmd.Parameters.Clear()
                        Cmd.Parameters.AddWithValue("@患者ID", .ID.Trim)
                        Cmd.ExecuteNonQuery()
                        Cmd.Parameters.Clear()
                        ' An unpermitted patient (許可 = 0) also loses every row in the 施術 table,
                        ' which the confirm message warns about. A permitted patient keeps them.
                        If .許可 = 0 Then
                            Cmd.CommandText = "DELETE FROM [E_患者シート（施術）] WHERE (患者ID=?)"
                            Cmd.Parameters.Clear()
                            Cmd.Parameters.AddWithValue("@患者ID", .ID.Trim)
                            Cmd.ExecuteNonQuery()
                            Cmd.Parameters.Clear()
                        End If
                    End If

                End With
            Next i

            '▼▼トランザクション 確定
            OLETxn.Commit()
            StatusBarLabel.Text = ""

            MessageBox.Show("保存が完了しました。", "要加療期間 確認", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' The form closes only after a successful commit. On error it stays open with the
            ' edits still in Mデータ.
            Me.Close()

        Catch exp As Exception

            ' Rolls back every statement run so far in this save.
            If OLETxn IsNot Nothing Then OLETxn.Rollback()

            MessageBox.Show("エラーが発生しました。保存処理を中断します。" + vbCrLf + exp.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()

        End Try
        ' Clears the status text on the error path too, since the success path returns only after
        ' closing.
        StatusBarLabel.Text = ""

    End Sub

    ''' <summary>
    ''' Keeps the colours in step with the tick. Ticking clears the red 不正 warning and turns the
    ''' checkbox text red; unticking brings the warning back. The row number comes from the name
    ''' suffix, as in TextBox_Enter.
    ''' </summary>
    Private Sub ckb_許可_CheckedChanged(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        Dim myNum As Integer = Integer.Parse(Strings.Right(Sender.Name, 2))
        If Sender.Checked = True Then
            Ctrl_不正(myNum).ForeColor = SystemColors.WindowText    '赤字解除
            Ctrl_不正(myNum).BackColor = SystemColors.Window        '背景色
            Ctrl_許可(myNum).ForeColor = Color.Red
        Else
            Ctrl_不正(myNum).ForeColor = Color.Red
            Ctrl_不正(myNum).BackColor = Color.PeachPuff            '背景色
            Ctrl_許可(myNum).ForeColor = SystemColors.WindowText
        End If
    End Sub

    ''' <summary>
    ''' Up and Down move focus between the checkboxes and scroll the page when focus is already at
    ''' the top or bottom row.
    ''' </summary>
    Private Sub ckb_許可_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        Dim intTarget As Integer
        Dim myNum As Integer

        Select Case e.KeyCode
            Case Keys.Up
                ' Marking the arrow key as input makes it reach this handler's logic instead of
                ' the form's default focus movement.
                e.IsInputKey = True
                If sender.Name = "ckb_許可00" Then
                    ' At the top row, scrolling up is only possible when the page is not already
                    ' at the first record. The row is written back first, because setting Value
                    ' directly does not raise Scroll.
                    If VScrollBar.Value <> 0 Then

                        Call 明細格納()
                        VScrollBar.Value -= 1
                        ckb_許可00.Focus()

                    End If
                Else
                    myNum = Integer.Parse(Strings.Right(sender.Name, 2))
                    ' Inside the page, focus simply moves to the row above.
                    Ctrl_許可(myNum - 1).Focus()

                End If
            Case Keys.Down
                e.IsInputKey = True
                If sender.Name = "ckb_許可19" Then

                    ' With LargeChange = 20, intTarget is 19, the last grid row. If Maximum = 50,
                    ' Value may rise only while Value + 1 <= 31, so row 19 can show at most record
                    ' 50.
                    intTarget = VScrollBar.LargeChange - 1
                    If VScrollBar.Value + 1 <= VScrollBar.Maximum - intTarget Then

                        Call 明細格納()
                        VScrollBar.Value += 1

                        ' After the scroll, the new bottom row's checkbox may be disabled (no 不正
                        ' entry). Focus then falls back to row 18, because a disabled control
                        ' cannot take focus.
                        If Ctrl_許可(intTarget).Enabled = True Then

                            Ctrl_許可(intTarget).Focus()

                        Else

                            myNum = Integer.Parse(Strings.Right(sender.Name, 2))
                            Ctrl_許可(myNum - 1).Focus()

                        End If

                    End If
                Else
                    myNum = Integer.Parse(Strings.Right(sender.Name, 2))
                    Ctrl_許可(myNum + 1).Focus()

                End If
        End Select
    End Sub

    ''' <summary>
    ''' Clicking a patient ID label moves focus to the same row's checkbox, so the keyboard
    ''' navigation above continues from that row.
    ''' </summary>
    Private Sub lbl_患者ID_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim myNum As Integer = Integer.Parse(Strings.Right(sender.Name, 2))
        Ctrl_許可(myNum).Focus()
    End Sub
End Class
