' Handles keyboard and input behaviour for the institution registration form. Enter in the ID box
' loads one row of M_機関 into every field, F1 opens a search dialog and reloads from its result,
' and Escape returns the user to the mode selector. The first character of 処理区分 sets the mode: in
' "3" the ID box stays active for F11, in "1" F1 is ignored, and otherwise a load locks the ID and
' unlocks the edit panels. The shared Cmd/Rdr and CmdZ objects run the queries, and Rdr is closed
' on both the not-found and the loaded path. Postal codes fill empty address boxes, and text edits
' are cut to a per-field Shift-JIS byte budget.
Imports System.Data.SqlClient
Imports System.Text

Partial Public Class M機関登録
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Drives the ID box: Enter loads, F1 searches, F11 forwards to the button and Escape backs
    ''' out. Sender is Object, so SelectAll and Focus are late-bound calls on the ID box.
    ''' </summary>
    Private Sub 機関ID_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 機関ID.KeyDown

        Select Case e.KeyCode

            Case Keys.Enter

                ' A blank or whitespace-only ID is rejected before the form is cleared, so the
                ' data already on screen stays.
                If String.IsNullOrEmpty(機関ID.Text.Trim) Then
                    MessageBox.Show("[機関ID]を入力してください。", "機関ID 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

' The F1 branch jumps here after the search dialog. Several assignments below are conditional, so
' whatever this clearing leaves in those controls remains when the condition is false.
READ:
                画面クリア()

                StatusBarLabel.Text = "機関マスタ 読込中..."
                ' Lets the status text repaint before the blocking query runs.
                Application.DoEvents()
                Dim 機関ID値 As Integer
                ' KeyPress allows only digits, but text that is pasted or too long for Integer
                ' (for example "99999999999") still fails here and is reported as not registered.
                If Not Integer.TryParse(機関ID.Text, 機関ID値) Then
                    StatusBarLabel.Text = ""
                    MessageBox.Show("該当する[機関ID]は登録されていません。", "機関ID 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Sender.SelectAll()
                    Exit Sub
                End If
                ' The value is concatenated as a parsed Integer, so only digits reach the SQL
                ' text.
                Cmd.CommandText = "SELECT * FROM [M_機関] WHERE 機関ID=" & 機関ID値
                Rdr = Cmd.ExecuteReader()

                ' On no match the reader is closed, and the ID text is selected so it can be
                ' retyped.
                If Not Rdr.HasRows Then
                    Rdr.Close()
                    StatusBarLabel.Text = ""
                    MessageBox.Show("該当する[機関ID]は登録されていません。", "機関ID 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Sender.SelectAll()
                    Exit Sub
                End If

                ' Only the first returned row is read; any further rows are ignored.
                Rdr.Read()
                機関コード_鍼.Text = Rdr.Item("機関ｺｰﾄﾞ（鍼灸）").ToString()
                機関コード_マ.Text = Rdr.Item("機関ｺｰﾄﾞ（ﾏｯｻｰｼﾞ）").ToString()
                施術所名.Text = Rdr.Item("施術所名").ToString()
                施術所カナ.Text = Rdr.Item("施術所ﾌﾘｶﾞﾅ").ToString()
                登録記号番号.Text = Rdr.Item("登録記号番号").ToString()
                施術者登録番号.Text = Rdr.Item("施術者登録番号").ToString()
                免許番号_鍼.Text = Rdr.Item("免許番号（鍼）").ToString()
                免許番号_灸.Text = Rdr.Item("免許番号（灸）").ToString()
                免許番号_マ.Text = Rdr.Item("免許番号（マ）").ToString()
                施術者名.Text = Rdr.Item("施術者名").ToString()
                施術者カナ.Text = Rdr.Item("施術者ﾌﾘｶﾞﾅ").ToString()
                郵便番号.Text = Rdr.Item("郵便番号").ToString()
                所在地.Text = Rdr.Item("所在地").ToString()
                電話番号.Text = Rdr.Item("電話番号").ToString()
                FAX番号.Text = Rdr.Item("FAX番号").ToString()
                支部.Text = Rdr.Item("支部").ToString()
                地区.Text = Rdr.Item("地区").ToString()
                従事施術者名1.Text = Rdr.Item("従事施術者名1").ToString()
                従事施術者名2.Text = Rdr.Item("従事施術者名2").ToString()
                従事施術者名3.Text = Rdr.Item("従事施術者名3").ToString()
                従事施術者名4.Text = Rdr.Item("従事施術者名4").ToString()
                従事施術者名5.Text = Rdr.Item("従事施術者名5").ToString()
                従事施術者名6.Text = Rdr.Item("従事施術者名6").ToString()
                従事施術者名7.Text = Rdr.Item("従事施術者名7").ToString()
                従事施術者名8.Text = Rdr.Item("従事施術者名8").ToString()
                ' Only a stored value of 1 selects option 2; any other value leaves the option as
                ' the clearing set it.
                If Rdr.Item("保健所登録区分") = 1 Then Opt_保健所登録区分2.Checked = True
                ' When 委任人FLG is 0, the box is unchecked, the panel is enabled and the delegate
                ' fields are loaded; a nonzero flag leaves them as cleared.
                If Rdr.Item("委任人FLG") = 0 Then
                    Chk_委任人.Checked = False
                    Panel_委任人.Enabled = True
                    委任人名.Text = Rdr.Item("委任人名").ToString()
                    委任人_郵便番号.Text = Rdr.Item("委任人郵便番号").ToString()
                    委任人_住所.Text = Rdr.Item("委任人住所").ToString()
                End If

                ' Stored codes are 1-based and combo indexes are 0-based (1→0, 2→1); any other
                ' value leaves the selection untouched.
                Select Case Rdr.Item("預金種別")
                    Case 1
                        預金種別.SelectedIndex = 0
                    Case 2
                        預金種別.SelectedIndex = 1
                End Select
                金融機関名.Text = Rdr.Item("金融機関名").ToString()

                ' Codes 1 to 4 map to indexes 0 to 3; any other value keeps the current selection.
                Select Case Rdr.Item("金融機関種別")
                    Case 1
                        金融機関種別.SelectedIndex = 0
                    Case 2
                        金融機関種別.SelectedIndex = 1
                    Case 3
                        金融機関種別.SelectedIndex = 2
                    Case 4
                        金融機関種別.SelectedIndex = 3
                End Select

                支店名.Text = Rdr.Item("支店名").ToString()

                ' Codes 1 to 6 map to indexes 0 to 5, and every other value, such as 0 or 7, falls
                ' to index 6, so this combo always gets a selection.
                Select Case Rdr.Item("支店種別")
                    Case 1
                        支店種別.SelectedIndex = 0
                    Case 2
                        支店種別.SelectedIndex = 1
                    Case 3
                        支店種別.SelectedIndex = 2
                    Case 4
                        支店種別.SelectedIndex = 3
                    Case 5
                        支店種別.SelectedIndex = 4
                    Case 6
                        支店種別.SelectedIndex = 5
                    Case Else
                        支店種別.SelectedIndex = 6
                End Select

                金融機関CD.Text = Rdr.Item("金融機関ｺｰﾄﾞ").ToString()
                支店CD.Text = Rdr.Item("支店ｺｰﾄﾞ").ToString()
                口座番号.Text = Rdr.Item("口座番号").ToString()
                口座名義人.Text = Rdr.Item("口座名義人").ToString()
                口座名義人カナ.Text = Rdr.Item("口座名義人ﾌﾘｶﾞﾅ").ToString()
                代理人名.Text = Rdr.Item("代理人名").ToString()
                代理人_郵便番号.Text = Rdr.Item("代理人郵便番号").ToString()
                代理人_住所.Text = Rdr.Item("代理人住所").ToString()

                ' The agent's bank fields reuse the same code-to-index mappings as the account
                ' holder's fields above.
                Select Case Rdr.Item("代理人預金種別")
                    Case 1
                        代理人_預金種別.SelectedIndex = 0
                    Case 2
                        代理人_預金種別.SelectedIndex = 1
                End Select
                代理人_金融機関名.Text = Rdr.Item("代理人金融機関名").ToString()

                Select Case Rdr.Item("代理人金融機関種別")
                    Case 1
                        代理人_金融機関種別.SelectedIndex = 0
                    Case 2
                        代理人_金融機関種別.SelectedIndex = 1
                    Case 3
                        代理人_金融機関種別.SelectedIndex = 2
                    Case 4
                        代理人_金融機関種別.SelectedIndex = 3
                End Select

                代理人_支店名.Text = Rdr.Item("代理人支店名").ToString()

                Select Case Rdr.Item("代理人支店種別")
                    Case 1
                        代理人_支店種別.SelectedIndex = 0
                    Case 2
                        代理人_支店種別.SelectedIndex = 1
                    Case 3
                        代理人_支店種別.SelectedIndex = 2
                    Case 4
                        代理人_支店種別.SelectedIndex = 3
                    Case 5
                        代理人_支店種別.SelectedIndex = 4
                    Case 6
                        代理人_支店種別.SelectedIndex = 5
                    Case Else
                        代理人_支店種別.SelectedIndex = 6
                End Select

                代理人_金融機関CD.Text = Rdr.Item("代理人金融機関ｺｰﾄﾞ").ToString()
                代理人_支店CD.Text = Rdr.Item("代理人支店ｺｰﾄﾞ").ToString()
                代理人_口座番号.Text = Rdr.Item("代理人口座番号").ToString()
                代理人_口座名義人.Text = Rdr.Item("代理人口座名義人").ToString()
                代理人_口座名義人カナ.Text = Rdr.Item("代理人口座名義人ﾌﾘｶﾞﾅ").ToString()
                Rdr.Close()
                StatusBarLabel.Text = ""

                ' In mode "3" the form stays on the ID with F11 enabled and the text selected for
                ' the next lookup. Any other mode locks the ID, unlocks the edit panels and moves
                ' focus to the first code field.
                If Mid(処理区分.SelectedItem, 1, 1) = "3" Then
                    Me.Btn_F11.Enabled = True
                    Sender.Focus()
                    Sender.SelectAll()
                Else
                    Me.Btn_検索.Enabled = False
                    Me.Btn_F12.Enabled = True
                    Me.機関ID.Enabled = False
                    Me.lbl_機関ID.Enabled = False
                    Me.Panel.Enabled = True
                    Me.Chk_委任人.Enabled = True
                    Me.Panel_従事施術者.Enabled = True
                    Me.Panel_金融機関.Enabled = True
                    Me.Panel_代理人.Enabled = True
                    Me.機関コード_鍼.Focus()

                End If


            ' F1 does nothing in mode "1". 検索結果CD is reset so that only a value set during the
            ' dialog counts. Writing it into the ID box fires TextChanged, which in mode "3"
            ' disables F11 and clears the form before READ reloads.
            Case Keys.F1

                If Mid(処理区分.SelectedItem, 1, 1) = "1" Then Exit Sub
                検索結果CD = ""

                Using Frm As New M機関Dialog
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
                Application.DoEvents()
                If Not String.IsNullOrEmpty(検索結果CD.Trim) Then
                    機関ID.Text = 検索結果CD
                    GoTo READ
                Else
                    Sender.Focus()
                End If

            Case Keys.F11
                ' F11 reaches the button only in mode "3" and only while the button is enabled,
                ' which a successful load arranges.
                If Mid(処理区分.SelectedItem, 1, 1) = "3" AndAlso Me.Btn_F11.Enabled Then Me.Btn_F11.PerformClick()

            ' Escape clears the form, locks ID entry and hands focus back to the mode selector.
            Case Keys.Escape

                画面クリア()
                Btn_検索.Enabled = False
                機関ID.Text = ""
                機関ID.Enabled = False
                lbl_機関ID.Enabled = False
                処理区分.Enabled = True
                lbl_処理区分.Enabled = True
                処理区分.Focus()

        End Select

    End Sub

    ''' <summary>
    ''' Control characters pass so that Backspace still edits. Text that is pasted in never goes
    ''' through this filter.
    ''' </summary>
    Private Sub 機関ID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 機関ID.KeyPress

        'キーが押されたときに押されたキーが数字かどうかをチェックする 
        '押されたキーが0～9でなくて、バックスペースキーやデリートキーでないとき、イベントをキャンセルする 
        If Not (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then    '押されたキーが 0～9でない場合 
            e.Handled = True            '押されたキーは無効・0～9のみ有効 
        End If 'イベント終了 
    End Sub

    ''' <summary>
    ''' In mode "3", any edit to the ID discards the loaded record and disables F11, so F11 never
    ''' acts on a record that differs from the typed ID.
    ''' </summary>
    Private Sub 機関ID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 機関ID.TextChanged
        If Mid(処理区分.Text, 1, 1) = "3" Then
            Btn_F11.Enabled = False
            画面クリア()
        End If

    End Sub

    ''' <summary>
    ''' Shared by three postal code boxes. The sender's name picks the address box to fill, and
    ''' 代理人_郵便番号 is the one that falls to Else.
    ''' </summary>
    Private Sub 郵便番号_Validated(ByVal Sender As Object, ByVal e As System.EventArgs) Handles 郵便番号.Validated, 代理人_郵便番号.Validated, 委任人_郵便番号.Validated

        Dim 住所 As Object

        Select Case Sender.name
            Case "郵便番号"
                住所 = 所在地
            Case "委任人_郵便番号"
                住所 = 委任人_住所
            Case Else
                住所 = 代理人_住所
        End Select

        ' The lookup runs only when the trimmed code is 8 characters long (for example "123-4567")
        ' and the target address is blank, so an address the user typed is never overwritten.
        If Len(Trim(Sender.Text)) = 8 And String.IsNullOrEmpty(住所.Text.trim) Then
            Dim 検索結果 As String = ""

            ' CmdZ is a shared command, so its parameters are cleared before and after use to keep
            ' them from leaking into other queries.
            CmdZ.CommandText = "SELECT 住所 FROM [M_郵便番号] WHERE 郵便番号=@郵便番号"
            CmdZ.Parameters.Clear()
            Dim パラメータ As System.Data.IDbDataParameter = CmdZ.CreateParameter()
            パラメータ.ParameterName = "@郵便番号"
            パラメータ.Value = Sender.Text
            CmdZ.Parameters.Add(パラメータ)
            検索結果 = Convert.ToString(CmdZ.ExecuteScalar())
            CmdZ.Parameters.Clear()

            If Not String.IsNullOrEmpty(検索結果) Then 住所.text = 検索結果

        End If


    End Sub

    ''' <summary>
    ''' Only option 1's event is handled; because the two options toggle together, this one event
    ''' recolours both and marks the checked one blue.
    ''' </summary>
    Private Sub Opt_保健所登録区分_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_保健所登録区分1.CheckedChanged

        If Opt_保健所登録区分1.Checked Then
            Opt_保健所登録区分1.ForeColor = Color.MediumBlue
            Opt_保健所登録区分2.ForeColor = SystemColors.ControlText
        Else
            Opt_保健所登録区分1.ForeColor = SystemColors.ControlText
            Opt_保健所登録区分2.ForeColor = Color.MediumBlue
        End If

    End Sub

    ''' <summary>
    ''' Highlights the chosen association option in blue, the same way as the option pair above.
    ''' </summary>
    Private Sub Opt_鍼マ師会_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_鍼マ師会.CheckedChanged

        If Opt_鍼マ師会.Checked Then
            Opt_鍼マ師会.ForeColor = Color.MediumBlue
            Opt_鍼灸師会.ForeColor = SystemColors.ControlText
        Else
            Opt_鍼マ師会.ForeColor = SystemColors.ControlText
            Opt_鍼灸師会.ForeColor = Color.MediumBlue
        End If

    End Sub

    ''' <summary>
    ''' Checking the box disables the delegate panel, and unchecking it enables the panel again.
    ''' </summary>
    Private Sub Chk_委任人_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_委任人.CheckedChanged

        If Chk_委任人.Checked Then
            Panel_委任人.Enabled = False
        Else
            Panel_委任人.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only for controls attached with AddHandler. The exact-type
    ''' test skips subclasses. IME-disabled boxes get their whole text selected; other boxes put the
    ''' caret at the end.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)

        If Sender.GetType Is GetType(System.Windows.Forms.TextBox) Then
            If Sender.IMEMode = Windows.Forms.ImeMode.Disable Then
                Sender.SelectAll()
            Else
                Sender.SelectionStart = Sender.Text.Length() '入力されているテキスト文字数分SelectionStartプロパティを移動させる
            End If
        End If

    End Sub

    ''' <summary>
    ''' Has no Handles clause. It cuts a box's text to a byte budget chosen by control name, counted
    ''' in code page 932, where full-width characters take 2 bytes.
    ''' </summary>
    Private Sub TextBox_TextChanged(ByVal Sender As Object, ByVal e As System.EventArgs)

        Dim 最大バイト数 As Integer
        Dim 部分バイト列 As Byte()
        Dim 既定バイト数 As Integer

        Select Case Sender.Name
            Case "施術所名", "施術所カナ", "代理人名", "委任人名"
                既定バイト数 = 60
            Case "免許番号_鍼", "免許番号_灸", "免許番号_マ", "施術者名", "施術者カナ", _
            "支部", "地区", _
            "従事施術者名1", "従事施術者名2", "従事施術者名3", "従事施術者名4", _
            "従事施術者名5", "従事施術者名6", "従事施術者名7", "従事施術者名8", _
            "金融機関名", "支店名", _
            "代理人_金融機関名", "代理人_支店名"
                既定バイト数 = 20
            Case "登録記号番号", "施術者登録番号"
                既定バイト数 = 20
            Case "所在地", "代理人_住所", "委任人_住所"
                既定バイト数 = 80
            Case "口座名義人", "代理人_口座名義人"
                既定バイト数 = 50
            Case "口座名義人カナ", "代理人_口座名義人カナ"
                既定バイト数 = 70
            Case Else
                既定バイト数 = 20

        End Select

        'Textboxの最大バイト数を設定
        最大バイト数 = Encoding.GetEncoding(932).GetByteCount(Sender.Text)

        If 既定バイト数 < 最大バイト数 Then
            ' 指定の最大バイト数でカット
            部分バイト列 = Encoding.GetEncoding(932).GetBytes(Sender.Text)
            ' Example: with a budget of 60 and a text of 31 full-width characters (62 bytes), the
            ' first 60 bytes decode to 30 characters.
            If Encoding.GetEncoding(932).GetByteCount(Encoding.GetEncoding(932).GetChars(部分バイト列, 0, 既定バイト数)) > 既定バイト数 Then 既定バイト数 -= 1 ' a cut inside a double-byte character: cut before it
            ' Setting Text fires this handler again; the second pass is within budget, so it stops
            ' there.
            Sender.Text = Encoding.GetEncoding(932).GetChars(部分バイト列, 0, 既定バイト数)

            ' 末尾にカーソルを移動
            Sender.SelectionStart = 既定バイト数
        End If

    End Sub

End Class
