' Handlers for the patient sheet form's treatment, travel-detail and payment inputs: they enable
' or disable related controls, recompute or clear the age, and validate and format travel
' distances. The travel detail grid shows four rows of text boxes over the M往療明細データ array, offset
' by VScrollBar.Value. Every path that changes the offset or the array (scrolling, arrow keys, row
' insert and delete) first copies the four visible rows back with 明細格納. It then redraws them
' through VScrollBar_ValueChanged. Patient lookups share the form's Cmd and Rdr, so each reader is
' closed before the handler returns.
Imports System.Globalization

Partial Public Class 患者シート
    Inherits System.Windows.Forms.Form

    ' 患者ID
    Private Sub 患者ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles 患者ID.KeyPress
        ' Only digits and control keys such as Backspace get through; any other key is marked
        ' handled and never reaches the box.
        If (Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub 患者ID_TextChanged(sender As Object, e As EventArgs) Handles 患者ID.TextChanged
        ' Only the first character of the selected 処理区分 item is tested. A patient already loaded
        ' (name filled) is cleared as soon as the ID is edited, so a stale record can't be deleted
        ' under a new ID.
        If Mid(処理区分.SelectedItem, 1, 1) = "3" And String.IsNullOrEmpty(患者名.Text) = False Then
            Call 画面クリア()
            Btn_削除.Enabled = False
        End If
    End Sub

    ' 人体図
    Private Sub 人体図FillColor(Chk_人体図 As Object, Shape_人体図 As Object)
        ' Both arguments are late-bound Objects, so any checkbox and PowerPacks shape pair can be
        ' passed. Checked gives a solid green shape; unchecked gives an orange outline with a
        ' transparent fill.
        If Chk_人体図.Checked = True Then
            Shape_人体図.BorderColor = Color.Green
            Shape_人体図.FillColor = Color.Green
            Shape_人体図.FillStyle = PowerPacks.FillStyle.Solid
        Else
            Shape_人体図.BorderColor = Color.Orange
            Shape_人体図.FillColor = Color.Orange
            Shape_人体図.FillStyle = PowerPacks.FillStyle.Transparent
        End If
    End Sub

#Region "施術内容"

    '鍼灸
    Private Sub Opt_鍼灸_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_鍼灸.CheckedChanged, Opt_マッサージ.CheckedChanged
        ' One handler serves both option buttons. Whichever is checked, the other treatment's
        ' inputs are disabled, so only one set can be edited at a time.
        If Opt_鍼灸.Checked Then
            鍼灸施術内容.Enabled = True
            GroupBox_電療.Enabled = True
            マッサージ部位数.Enabled = False
            マッサージ部位数2.Enabled = False
            '15KB件以降追加
            温罨法等.Enabled = False
            GroupBox_変形.Enabled = False
            '15KB件以降追加
        Else
            マッサージ部位数.Enabled = True
            マッサージ部位数2.Enabled = True
            温罨法等.Enabled = True
            鍼灸施術内容.Enabled = False
            GroupBox_電療.Enabled = False
            GroupBox_変形.Enabled = True
        End If
    End Sub

#End Region

#Region "往療明細"

    Private Sub Opt_往療あり_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_往療あり.CheckedChanged

        Dim i As Integer

        ' The loops cover display rows 0 to 3 only, which are the four visible grid rows. Records
        ' scrolled out of view are not controls and need no enabling.
        If Opt_往療あり.Checked Then
            往療理由.Enabled = True
            '14KB件以降追加
            Chk_往療理由1.Enabled = True
            Chk_往療理由2.Enabled = True
            Chk_往療理由3.Enabled = True
            '14KB件以降追加
            要介護度.Enabled = True
            VScrollBar.Enabled = True
            Btn_往療ID検索.Enabled = True
            Btn_行挿入.Enabled = True
            Btn_行削除.Enabled = True
            施術所_行.Enabled = True
            施術所_前患家名.Enabled = True
            施術所_住所.Enabled = True
            施術所_距離.Enabled = True
            施術所_特別地域.Enabled = True
            For i = 0 To 3
                Ctrl_往療ID(i).Enabled = True
                Ctrl_前患家名(i).Enabled = True
                Ctrl_住所(i).Enabled = True
                Ctrl_距離(i).Enabled = True
                Ctrl_特別地域(i).Enabled = True
            Next
        Else
            往療理由.Enabled = False
            '14KB件以降追加
            Chk_往療理由1.Enabled = False
            Chk_往療理由2.Enabled = False
            Chk_往療理由3.Enabled = False
            '14KB件以降追加
            要介護度.Enabled = False
            VScrollBar.Enabled = False
            Btn_往療ID検索.Enabled = False
            Btn_行挿入.Enabled = False
            Btn_行削除.Enabled = False
            施術所_行.Enabled = False
            施術所_前患家名.Enabled = False
            施術所_住所.Enabled = False
            施術所_距離.Enabled = False
            施術所_特別地域.Enabled = False
            For i = 0 To 3
                Ctrl_往療ID(i).Enabled = False
                Ctrl_前患家名(i).Enabled = False
                Ctrl_住所(i).Enabled = False
                Ctrl_距離(i).Enabled = False
                Ctrl_特別地域(i).Enabled = False
            Next
        End If

    End Sub

#Region "年齢"

    ' 年齢クリア
    Private Sub 年_TextChanged(sender As Object, e As EventArgs) Handles 日.TextChanged, 月.TextChanged, 年.TextChanged
        年齢.Text = ""
    End Sub

    ''' <summary>
    ''' Changing the era, year, month or day blanks the age, so a value from an earlier date never
    ''' stays on screen. It is recomputed only when 日 is validated.
    ''' </summary>
    Private Sub 年号_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 年号.SelectedIndexChanged
        年齢.Text = ""
    End Sub

    Private Sub 日_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles 日.Validating

        Dim Date診療日 As DateTime
        Dim D診療月度 As Date
        Dim D月度末 As Integer
        Dim D1 As Double

        ' Nothing happens unless year, month and day are all filled and the era-prefixed date
        ' string parses with the CI_jaJP culture.
        If String.IsNullOrEmpty(年.Text.Trim) = False AndAlso String.IsNullOrEmpty(月.Text.Trim) = False AndAlso String.IsNullOrEmpty(日.Text.Trim) = False Then
            If DateTime.TryParse(年号.Text & 年.Text.Trim & "年" & 月.Text.Trim & "月" & 日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, Date診療日) Then
                D診療月度 = DateTime.Parse(M月度)
                D月度末 = DateTime.DaysInMonth(D診療月度.Year, D診療月度.Month)
                ' The age is the difference of two yyyyMMdd numbers divided by 10000 and
                ' truncated. The later date is the last day of the M月度 month. Example: M月度 in
                ' March 2024 gives 20240331; birth date 19500415 gives 739916, and 73.9916
                ' truncates to 73.
                D1 = Integer.Parse(DateTime.Parse(M月度).ToString("yyyyMM") & D月度末) - Integer.Parse(Date診療日.ToString("yyyyMMdd"))
                年齢.Text = Math.Truncate(D1 / 10000) ' 年齢（小数点第１位切り捨て）
            End If
        End If

    End Sub
#End Region

#Region "連続発行FLG"

    Private Sub 連続発行FLG_CheckedChanged(sender As Object, e As EventArgs) Handles 連続発行FLG.CheckedChanged
        ' The label carries the state as text and colour: red "ON" when checked, default colour
        ' "OFF" otherwise.
        If 連続発行FLG.Checked Then
            連続発行FLG.ForeColor = Color.Red
            連続発行FLG.Text = "連続印刷" & vbCrLf & "ON"
        Else
            連続発行FLG.ForeColor = SystemColors.ControlText
            連続発行FLG.Text = "連続印刷" & vbCrLf & "OFF"
        End If
    End Sub
#End Region

#Region "保険種別"
    Private Sub 保険種別_SelectedIndexChanged(Sender As Object, e As EventArgs) Handles 保険種別.SelectedIndexChanged

        ' Index 0 selects Opt_高齢負担1割. Every other index, including -1 when nothing is selected,
        ' selects Opt_負担3割.
        If 保険種別.SelectedIndex = 0 Then
            Opt_高齢負担1割.Checked = True
        Else
            Opt_負担3割.Checked = True
        End If

    End Sub
#End Region

#Region "まる福自己負担"
    Private Sub まる福_SelectedIndexChanged(Sender As Object, e As EventArgs) Handles まる福.SelectedIndexChanged

        ' Index 0 and no selection (-1) both disable the self-payment group and its reimbursement
        ' checkbox.
        If まる福.SelectedIndex > 0 Then
            GroupBox_まる福自己負担.Enabled = True
            Chk_自己負担償還払FLG.Enabled = True
        Else
            GroupBox_まる福自己負担.Enabled = False
            Chk_自己負担償還払FLG.Enabled = False
        End If

    End Sub

    ' 自己負担償還払FLG
    Private Sub Chk_自己負担償還払FLG_CheckedChanged(Sender As Object, e As EventArgs) Handles Chk_自己負担償還払FLG.CheckedChanged

        ' Sender is late-bound, so this works for any control with Checked and ForeColor.
        If Sender.Checked = True Then
            Sender.ForeColor = Color.Red
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If

    End Sub
#End Region

#Region "自己負担額"
    ' 自己負担額
    Private Sub Opt_自己負担額_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_自己負担額.CheckedChanged
        If Opt_自己負担額.Checked Then
            自己負担額.Enabled = True
        Else
            自己負担額.Enabled = False
        End If
    End Sub
#End Region

#Region "往療施術所へ戻る"
    ' 往療施術所へ戻る
    Private Sub 施術所_距離_KeyDown(sender As Object, e As KeyEventArgs) Handles 施術所_距離.KeyDown
        ' Pressing Down in 施術所_距離 moves focus to the first row's distance box. This pairs with Up
        ' from row 0 in 往療明細_KeyDown.
        Select Case e.KeyCode
            Case Keys.Down
                e.SuppressKeyPress = True
                往療明細_距離0.Focus()
        End Select
    End Sub

#End Region

#Region "続柄"
    '3KB件以降追加
    ' 続柄追加（一番右に移動）
    Private Sub 続柄_GotFocus(Sender As Object, e As EventArgs) Handles 続柄.GotFocus
        ' Puts the caret after the existing text, so typing on entry appends instead of replacing
        ' or inserting.
        If Sender.Text.Length > 0 Then
            Sender.SelectionStart = Sender.Text.Length
        End If
    End Sub
#End Region

#Region "マッサージ部位数2"
    Private Sub マッサージ部位数2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles マッサージ部位数2.SelectedIndexChanged
        Dim w_ChkFlg As Boolean = True
        ' Index 0 counts the same as no selection: all fourteen second-set site checkboxes are
        ' disabled.
        If マッサージ部位数2.SelectedIndex <= 0 Then
            w_ChkFlg = False
        Else
            w_ChkFlg = True
        End If
        Chk_前右腕2.Enabled = w_ChkFlg
        Chk_前右足2.Enabled = w_ChkFlg
        Chk_前体幹2.Enabled = w_ChkFlg
        Chk_前左腕2.Enabled = w_ChkFlg
        Chk_前左足2.Enabled = w_ChkFlg
        Chk_後左腕2.Enabled = w_ChkFlg
        Chk_後左足2.Enabled = w_ChkFlg
        Chk_後左肩2.Enabled = w_ChkFlg
        Chk_後首2.Enabled = w_ChkFlg
        Chk_後体幹2.Enabled = w_ChkFlg
        Chk_後腰2.Enabled = w_ChkFlg
        Chk_後右肩2.Enabled = w_ChkFlg
        Chk_後右腕2.Enabled = w_ChkFlg
        Chk_後右足2.Enabled = w_ChkFlg
    End Sub
#End Region

#Region "往療明細スクロール"

    Private Sub VScrollBar_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar.ValueChanged
        Dim I As Integer

        ' 明細クリア
        For I = 0 To 3
            Ctrl_往療ID(I).Text = ""
            Ctrl_前患家名(I).Text = ""
            Ctrl_住所(I).Text = ""
            Ctrl_距離(I).Text = ""
            Ctrl_特別地域(I).Checked = False
        Next

        ' 明細設定
        For I = 0 To 3
            ' Row labels are 1-based record numbers. With Value 2, display row 0 shows record
            ' index 2 labelled "3".
            Ctrl_行(I).Text = CStr(I + VScrollBar.Value + 1)
            With M往療明細データ(I + VScrollBar.Value)
                Ctrl_往療ID(I).Text = .往療ID
                Ctrl_前患家名(I).Text = .前患家名
                Ctrl_住所(I).Text = .住所
                Ctrl_距離(I).Text = .距離
                ' The array stores the special-area flag as 1 or 0; only 1 checks the box.
                Ctrl_特別地域(I).Checked = IIf(.特別地域 = 1, True, False)
            End With
        Next
    End Sub

    ''' <summary>
    ''' Scroll is raised before the scroll bar applies its new value, so VScrollBar.Value here is
    ''' still the old offset. The visible rows are saved to the records they were showing, before
    ''' ValueChanged redraws them.
    ''' </summary>
    Private Sub VScrollBar_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar.Scroll
        Dim wI As Integer
        For wI = 0 To 3
            Call 明細格納(wI, wI + VScrollBar.Value)
        Next

    End Sub

    ' 往療距離_検証
    Private Sub 往療距離_Validating(Sender As Object, e As System.ComponentModel.CancelEventArgs)
        Dim w_Val As Double
        ' A blank or non-numeric entry passes. Only a parsed value above M最大距離 shows the message,
        ' and e.Cancel keeps focus in the box (e.g. maximum 16 and entry 16.5).
        If Double.TryParse(CStr(Sender.Text).Trim, w_Val) AndAlso Convert.ToDouble(M最大距離) < w_Val Then
            MessageBox.Show("往療距離が、最大距離(" & M最大距離 & "Km)を超えています。" & vbCrLf & "訂正して下さい。", "往療", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            e.Cancel = True
        End If
    End Sub

    ' 往療距離_検証済
    Private Sub 往療距離_Validated(Sender As Object, e As EventArgs)
        Dim wIdx As Integer
        Dim w_Val As Decimal

        If Decimal.TryParse(CStr(Sender.Text).Trim, w_Val) Then
            ' The row index is the last character of the control name, so this depends on names
            ' ending in a single digit 0 to 3.
            wIdx = Integer.Parse(Strings.Right(Sender.Name.ToString(), 1))
            ' A zero distance on a row with no previous-house name is blanked. Otherwise the value
            ' is shown with one decimal and a leading zero, without grouping, e.g. "3" becomes
            ' "3.0".
            If w_Val = 0 AndAlso String.IsNullOrEmpty(Ctrl_前患家名(wIdx).Text) Then
                Sender.text = ""
            Else
                Sender.Text = FormatNumber(w_Val, 1, TriState.True, TriState.False, TriState.False)
            End If
        End If
    End Sub

    ' 明細格納
    Private Sub 明細格納(wIndexNo As Integer, SclValue As Integer)
        ' Copies display row wIndexNo into record SclValue with trimmed text; the checkbox becomes
        ' 1 or 0.
        If wIndexNo >= 0 Then
            With M往療明細データ(SclValue)
                .往療ID = Ctrl_往療ID(wIndexNo).Text.Trim
                .前患家名 = Ctrl_前患家名(wIndexNo).Text.Trim
                .住所 = Ctrl_住所(wIndexNo).Text.Trim
                .距離 = Ctrl_距離(wIndexNo).Text.Trim
                .特別地域 = IIf(Ctrl_特別地域(wIndexNo).Checked, 1, 0)
            End With
        End If
    End Sub

    ' 往療明細_往療ID_KeyDown
    Private Sub 往療明細_往療ID_KeyDown(Sender As Object, e As KeyEventArgs)
        Dim wIdx As Integer = Integer.Parse(Strings.Right(Sender.Name.ToString(), 1))

        ' Enter and F1 fall through to the lookup below; every other key returns without touching
        ' the box.
        Select Case e.KeyCode
            Case Keys.Return
                e.SuppressKeyPress = True
                ' An empty ID, or a row that already has a name or address, just moves focus on,
                ' so typed-in details are not overwritten by a lookup.
                If String.IsNullOrEmpty(Sender.Text.Trim) Then
                    Ctrl_前患家名(wIdx).Focus()
                    Exit Sub
                End If
                If String.IsNullOrEmpty(Ctrl_前患家名(wIdx).Text.Trim) = False OrElse String.IsNullOrEmpty(Ctrl_住所(wIdx).Text.Trim) = False Then
                    Ctrl_前患家名(wIdx).Focus()
                    Exit Sub
                End If
                ' The ID is zero-padded to four digits before lookup, e.g. "12" becomes "0012".
                Sender.Text = String.Format("{0:D4}", Integer.Parse(Sender.Text.Trim))

            Case Keys.F1
                検索結果CD = ""
                F患者Dialog.ShowDialog()
                Application.DoEvents()
                If String.IsNullOrEmpty(検索結果CD.Trim) Then
                    Sender.Focus()
                    Exit Sub
                End If
                Sender.Text = 検索結果CD

            Case Else
                Exit Sub
        End Select

        ' 患者検索
        Cmd.CommandText = "SELECT * FROM [Q_患者検索画面] WHERE (患者ID=@患者ID)"
        Cmd.Parameters.Clear()
        Dim wPrm = Cmd.CreateParameter()
        wPrm.ParameterName = "@患者ID"
        wPrm.Value = Sender.Text
        Cmd.Parameters.Add(wPrm)
        Rdr = Cmd.ExecuteReader()
        Cmd.Parameters.Clear()
        If Not Rdr.HasRows Then
            Rdr.Close()
            MessageBox.Show("該当する[患者ID]は登録されていません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Sender.SelectAll()
            Exit Sub
        End If
        Rdr.Read()
        ' Only the first matching row is read; its 患者名 and 住所名 fill the row's name and address.
        Ctrl_前患家名(wIdx).Text = Rdr("患者名").ToString()
        Ctrl_住所(wIdx).Text = Rdr("住所名").ToString()
        Rdr.Close()

        Ctrl_前患家名(wIdx).Focus()
    End Sub

    ' 往療明細_KeyDown
    Private Sub 往療明細_KeyDown(Sender As Object, e As KeyEventArgs)
        Dim wIdx As Integer = Integer.Parse(Strings.Right(Sender.Name.ToString(), 1))
        Dim wName As String
        Dim wI As Integer

        Select Case e.KeyCode
            Case Keys.Up
                e.SuppressKeyPress = True
                ' Rows 1 to 3 move focus to the same column one row up. The column is taken from
                ' the control name without its final digit.
                If wIdx >= 1 Then
                    wName = Mid(Sender.Name, 1, Len(Sender.Name) - 1).ToString()
                    Select Case wName
                        Case "往療明細_往療ID"
                            Ctrl_往療ID(wIdx - 1).Focus()
                        Case "往療明細_前患家名"
                            Ctrl_前患家名(wIdx - 1).Focus()
                        Case "往療明細_住所"
                            Ctrl_住所(wIdx - 1).Focus()
                        Case "往療明細_距離"
                            Ctrl_距離(wIdx - 1).Focus()
                    End Select
                Else
                    ' Up from row 0's distance at the top of the list returns to 施術所_距離.
                    If VScrollBar.Value = 0 AndAlso Mid(Sender.Name, 1, 7).ToString() = "往療明細_距離" Then
                        施術所_距離.Focus()
                        Exit Sub
                    End If
                    ' Setting Value in code raises ValueChanged but not Scroll, so the rows are
                    ' saved here first. Focus stays on the same control, which now shows the
                    ' previous record.
                    For wI = 0 To 3
                        Call 明細格納(wI, wI + VScrollBar.Value)
                    Next
                    If VScrollBar.Value > 0 Then
                        VScrollBar.Value -= 1
                    End If
                    Sender.Focus()
                End If

            Case Keys.Down
                e.SuppressKeyPress = True
                If wIdx < 3 Then
                    wName = Mid(Sender.Name, 1, Len(Sender.Name) - 1).ToString()
                    Select Case wName
                        Case "往療明細_往療ID"
                            Ctrl_往療ID(wIdx + 1).Focus()
                        Case "往療明細_前患家名"
                            Ctrl_前患家名(wIdx + 1).Focus()
                        Case "往療明細_住所"
                            Ctrl_住所(wIdx + 1).Focus()
                        Case "往療明細_距離"
                            Ctrl_距離(wIdx + 1).Focus()
                    End Select
                Else
                    For wI = 0 To 3
                        Call 明細格納(wI, wI + VScrollBar.Value)
                    Next
                    ' Value + 3 is the record in the bottom row. Scrolling continues while that
                    ' index is below Maximum, so the last record shown is Maximum.
                    If VScrollBar.Maximum > VScrollBar.Value + 3 Then
                        VScrollBar.Value += 1
                    End If
                    Sender.Focus()
                End If
        End Select
    End Sub

#End Region

#Region "往療明細行操作"

    ' 行挿入
    Private Sub Btn_行挿入_Click(sender As Object, e As EventArgs) Handles Btn_行挿入.Click
        Dim wIdx As Integer
        Dim wPos As Integer
        Dim wI As Integer

        ' w_ActiveCtl must be a detail-grid control; its final digit picks the row where the blank
        ' record goes.
        If Mid(w_ActiveCtl.Name.ToString(), 1, 4) <> "往療明細" Then
            w_ActiveCtl.Focus()
            Exit Sub
        End If

        For wI = 0 To 3
            Call 明細格納(wI, wI + VScrollBar.Value)
        Next
        wIdx = Integer.Parse(Strings.Right(w_ActiveCtl.Name.ToString(), 1))
        wPos = VScrollBar.Value + wIdx
        ' Records from wPos on shift down by one, and Array.Copy handles the overlap. With 10
        ' records and wPos 2, indices 2 to 8 move to 3 to 9 and the old last record is dropped.
        Array.Copy(M往療明細データ, wPos, M往療明細データ, wPos + 1, M往療明細データ.Length - wPos - 1)
        M往療明細データ(wPos).往療ID = ""
        M往療明細データ(wPos).前患家名 = ""
        M往療明細データ(wPos).住所 = ""
        M往療明細データ(wPos).距離 = ""
        M往療明細データ(wPos).特別地域 = 0
        ' Value has not changed, so the event would not fire; the redraw is called directly.
        VScrollBar_ValueChanged(VScrollBar, Nothing)
        w_ActiveCtl.Focus()
    End Sub

    ' 行削除
    Private Sub Btn_行削除_Click(sender As Object, e As EventArgs) Handles Btn_行削除.Click
        Dim wIdx As Integer
        Dim wPos As Integer
        Dim wI As Integer

        If Mid(w_ActiveCtl.Name.ToString(), 1, 4) <> "往療明細" Then
            w_ActiveCtl.Focus()
            Exit Sub
        End If

        ' The default button is No, so Enter alone does not delete.
        If MessageBox.Show("行削除しますが、よろしいですか？", "行削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
            w_ActiveCtl.Focus()
            Exit Sub
        End If

        For wI = 0 To 3
            Call 明細格納(wI, wI + VScrollBar.Value)
        Next
        wIdx = Integer.Parse(Strings.Right(w_ActiveCtl.Name.ToString(), 1))
        wPos = VScrollBar.Value + wIdx
        ' Records after wPos shift up by one over it. With 10 records and wPos 2, indices 3 to 9
        ' move to 2 to 8, and the last slot is then blanked.
        Array.Copy(M往療明細データ, wPos + 1, M往療明細データ, wPos, M往療明細データ.Length - wPos - 1)
        M往療明細データ(M往療明細データ.Length - 1).往療ID = ""
        M往療明細データ(M往療明細データ.Length - 1).前患家名 = ""
        M往療明細データ(M往療明細データ.Length - 1).住所 = ""
        M往療明細データ(M往療明細データ.Length - 1).距離 = ""
        M往療明細データ(M往療明細データ.Length - 1).特別地域 = 0
        VScrollBar_ValueChanged(VScrollBar, e)
        w_ActiveCtl.Focus()
    End Sub

    ' 往療ID検索
    Private Sub Btn_往療ID検索_Click(sender As Object, e As EventArgs) Handles Btn_往療ID検索.Click
        ' The first nine characters of the name must be "往療明細_往療ID". The button then runs the F1
        ' search path for that row, the same as pressing F1 in the box.
        If Mid(w_ActiveCtl.Name, 1, 9).ToString() = "往療明細_往療ID" Then
            往療明細_往療ID_KeyDown(w_ActiveCtl, New KeyEventArgs(Keys.F1))
        Else
            w_ActiveCtl.Focus()
        End If
    End Sub

#End Region

#End Region

End Class
