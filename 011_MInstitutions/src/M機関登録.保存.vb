' Saves the institution master entry form and handles its mode selection. Pressing Enter in 処理区分
' unlocks the form by mode: 1 checks the row count against a license limit and assigns the next
' 機関ID, 2 and 3 enable ID entry and search, and 9 closes the form. Btn_F12 validates required
' names, then in one transaction deletes any row with the same 機関ID, inserts the full row and
' updates 会社名2 in M_管理. On success 画面クリア resets the inputs, and the form returns to mode or ID
' entry depending on the mode still selected. The routines share Cnn, Cmd and OLETxn.
Partial Public Class M機関登録
    Inherits System.Windows.Forms.Form

    '登録ボタンが押された時
    Private Sub Btn_F12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_F12.Click
        ' Anything but Yes cancels before any validation or database work, so nothing changes.
        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> System.Windows.Forms.DialogResult.Yes Then Exit Sub

        ' Each failed check below shows a message, focuses the bad field and clears this status
        ' text before exiting, so the form stays editable for another attempt.
        StatusBarLabel.Text = "入力エラーチェック中..."

        '-----------------------------------------------------------------------------------
        '施術者名
        '-----------------------------------------------------------------------------------
        If String.IsNullOrEmpty(施術者名.Text) Then
            Ret = MessageBox.Show("[施術者名]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            施術者名.Focus()
            StatusBarLabel.Text = ""
            Exit Sub
        End If

        ' The 委任人 fields are required only when Chk_委任人 is unchecked. The postal code is never
        ' checked, and when the box is checked these fields are saved as empty strings.
        If Chk_委任人.Checked = False Then
            '-----------------------------------------------------------------------------------
            '委任人名
            '-----------------------------------------------------------------------------------
            If String.IsNullOrEmpty(委任人名.Text) Then
                MessageBox.Show("[委任人名]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                委任人名.Focus()
                StatusBarLabel.Text = ""
                Exit Sub
            End If

            '-----------------------------------------------------------------------------------
            '委任人_住所
            '-----------------------------------------------------------------------------------
            If String.IsNullOrEmpty(委任人_住所.Text) Then
                MessageBox.Show("[委任人 住所]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                委任人_住所.Focus()
                StatusBarLabel.Text = ""
                Exit Sub
            End If
        End If

        StatusBarLabel.Text = "機関データ 保存中..."
        ' DoEvents lets the status label repaint before the database calls block the UI thread.
        System.Windows.Forms.Application.DoEvents()

        Try
            ' The delete, insert and M_管理 update share this transaction, so a failure in any of
            ' them rolls back all three.
            OLETxn = Cnn.BeginTransaction()
            Cmd.Transaction = OLETxn

            '同じレコードがあればDELETEしチェック
            Cmd.CommandText = "DELETE FROM [M_機関] WHERE 機関ID=" & Integer.Parse(機関ID.Text)
            ' Deleting before inserting turns the save into a replace: for modify the old row is
            ' overwritten, and for new or copy it deletes nothing. Integer.Parse throws on a blank
            ' or non-numeric 機関ID, which the Catch below turns into a rollback.
            Cmd.ExecuteNonQuery()

            'Data-----------------------------------------------------------------------------------
            '更新・追加・保存
            'SQL文作成
            Cmd.CommandText = _
                "INSERT INTO [M_機関] VALUES(" & Integer.Parse(機関ID.Text.Trim()) & ",''," & _
                "@機関コード_マ,@機関コード_鍼," & _
                "@施術所名,@施術所カナ," & _
                "@登録記号番号,@施術者登録番号," & _
                "@免許番号鍼,@免許番号灸,@免許番号マ," & _
                IIf(Opt_保健所登録区分1.Checked = True, 0, 1) & "," & _
                "@施術者名,@施術者カナ,@郵便番号,@所在地,'',@電話番号,@FAX番号,@支部,@地区," & _
                "1," & _
                預金種別.SelectedIndex + 1 & "," & _
                "@金融機関CD,@金融機関名," & _
                金融機関種別.SelectedIndex + 1 & "," & _
                "@支店CD,@支店名," & _
                IIf(支店種別.SelectedIndex = -1, 0, 支店種別.SelectedIndex + 1) & "," & _
                "@口座番号,@口座名義人,@口座名義人カナ," & _
                IIf(Chk_委任人.Checked = True, 1, 0) & "," & _
                "@委任人名,@委任人郵便番号,@委任人住所," & _
                "@代理人名,'',@代理人_郵便番号,@代理人_住所,''," & _
                代理人_預金種別.SelectedIndex + 1 & "," & _
                "@代理人_金融機関CD,@代理人_金融機関名," & _
                代理人_金融機関種別.SelectedIndex + 1 & "," & _
                "@代理人_支店CD,@代理人_支店名," & _
                IIf(代理人_支店種別.SelectedIndex = -1, 0, 代理人_支店種別.SelectedIndex + 1) & "," & _
                "@代理人_口座番号,@代理人_口座名義人,@代理人_口座名義人カナ," & _
                "'" & IIf(県外番号1.SelectedIndex = -1, "00", Mid(県外番号1.Text, 1, 2)) & "',@県外機関CD1," & _
                "'" & IIf(県外番号2.SelectedIndex = -1, "00", Mid(県外番号2.Text, 1, 2)) & "',@県外機関CD2," & _
                "@県外表別1,@県外表別2," & _
                "@従事施術者名1,@従事施術者名2,@従事施術者名3,@従事施術者名4,@従事施術者名5,@従事施術者名6,@従事施術者名7,@従事施術者名8)"

            'SQL文に値をセット
            Cmd.Parameters.Clear()
            ' Some values are written straight into the INSERT text above. Opt_保健所登録区分1 stores 0
            ' when checked and 1 otherwise. Each 種別 index is stored plus one, so no selection (-1)
            ' gives 0 and the first item gives 1; 支店種別 maps -1 to 0 explicitly. Each 県外番号 stores
            ' its first two characters, or '00' when nothing is selected. OleDb binds parameters
            ' by position, so these Add calls must stay in the same order as the placeholders in
            ' the SQL.
            Cmd.Parameters.Add("@機関コード_マ", OleDb.OleDbType.VarChar).Value = Me.機関コード_マ.Text.Trim
            Cmd.Parameters.Add("@機関コード_鍼", OleDb.OleDbType.VarChar).Value = Me.機関コード_鍼.Text.Trim
            Cmd.Parameters.Add("@施術所名", OleDb.OleDbType.VarChar).Value = Me.施術所名.Text.Trim
            Cmd.Parameters.Add("@施術所カナ", OleDb.OleDbType.VarChar).Value = Me.施術所カナ.Text.Trim
            Cmd.Parameters.Add("@登録記号番号", OleDb.OleDbType.VarChar).Value = Me.登録記号番号.Text.Trim
            Cmd.Parameters.Add("@施術者登録番号", OleDb.OleDbType.VarChar).Value = Me.施術者登録番号.Text.Trim
            Cmd.Parameters.Add("@免許番号鍼", OleDb.OleDbType.VarChar).Value = Me.免許番号_鍼.Text.Trim
            Cmd.Parameters.Add("@免許番号灸", OleDb.OleDbType.VarChar).Value = Me.免許番号_灸.Text.Trim
            Cmd.Parameters.Add("@免許番号", OleDb.OleDbType.VarChar).Value = Me.免許番号_マ.Text.Trim
            Cmd.Parameters.Add("@施術者名", OleDb.OleDbType.VarChar).Value = Me.施術者名.Text.Trim
            Cmd.Parameters.Add("@施術者カナ", OleDb.OleDbType.VarChar).Value = Me.施術者カナ.Text.Trim
            Cmd.Parameters.Add("@郵便番号", OleDb.OleDbType.VarChar).Value = Me.郵便番号.Text.Trim
            Cmd.Parameters.Add("@所在地", OleDb.OleDbType.VarChar).Value = Me.所在地.Text.Trim
            Cmd.Parameters.Add("@電話番号", OleDb.OleDbType.VarChar).Value = Me.電話番号.Text.Trim
            Cmd.Parameters.Add("@FAX番号", OleDb.OleDbType.VarChar).Value = Me.FAX番号.Text.Trim
            Cmd.Parameters.Add("@支部", OleDb.OleDbType.VarChar).Value = Me.支部.Text.Trim
            Cmd.Parameters.Add("@地区", OleDb.OleDbType.VarChar).Value = Me.地区.Text.Trim
            Cmd.Parameters.Add("@金融機関CD", OleDb.OleDbType.VarChar).Value = Me.金融機関CD.Text.Trim
            Cmd.Parameters.Add("@金融機関名", OleDb.OleDbType.VarChar).Value = Me.金融機関名.Text.Trim
            Cmd.Parameters.Add("@支店CD", OleDb.OleDbType.VarChar).Value = Me.支店CD.Text.Trim
            Cmd.Parameters.Add("@支店名", OleDb.OleDbType.VarChar).Value = Me.支店名.Text.Trim
            Cmd.Parameters.Add("@口座番号", OleDb.OleDbType.VarChar).Value = Me.口座番号.Text.Trim
            Cmd.Parameters.Add("@口座名義人", OleDb.OleDbType.VarChar).Value = Me.口座名義人.Text.Trim
            Cmd.Parameters.Add("@口座名義人カナ", OleDb.OleDbType.VarChar).Value = Me.口座名義人カナ.Text.Trim
            ' When Chk_委任人 is checked the 委任人 columns are stored empty, matching the skipped
            ' validation above.
            Cmd.Parameters.Add("@委任人名", OleDb.OleDbType.VarChar).Value = IIf(Chk_委任人.Checked = True, "", Me.委任人名.Text.Trim)
            Cmd.Parameters.Add("@委任人郵便番号", OleDb.OleDbType.VarChar).Value = IIf(Chk_委任人.Checked = True, "", Me.委任人_郵便番号.Text.Trim)
            Cmd.Parameters.Add("@委任人住所", OleDb.OleDbType.VarChar).Value = IIf(Chk_委任人.Checked = True, "", Me.委任人_住所.Text.Trim)
            Cmd.Parameters.Add("@代理人名", OleDb.OleDbType.VarChar).Value = Me.代理人名.Text.Trim
            Cmd.Parameters.Add("@代理人_郵便番号", OleDb.OleDbType.VarChar).Value = Me.代理人_郵便番号.Text.Trim
            Cmd.Parameters.Add("@代理人_住所", OleDb.OleDbType.VarChar).Value = Me.代理人_住所.Text.Trim
            Cmd.Parameters.Add("@代理人_金融機関CD", OleDb.OleDbType.VarChar).Value = Me.代理人_金融機関CD.Text.Trim
            Cmd.Parameters.Add("@代理人_金融機関名", OleDb.OleDbType.VarChar).Value = Me.代理人_金融機関名.Text.Trim
            Cmd.Parameters.Add("@代理人_支店CD", OleDb.OleDbType.VarChar).Value = Me.代理人_支店CD.Text.Trim
            Cmd.Parameters.Add("@代理人_支店名", OleDb.OleDbType.VarChar).Value = Me.代理人_支店名.Text.Trim
            Cmd.Parameters.Add("@代理人_口座番号", OleDb.OleDbType.VarChar).Value = Me.代理人_口座番号.Text.Trim
            Cmd.Parameters.Add("@代理人_口座名義人", OleDb.OleDbType.VarChar).Value = Me.代理人_口座名義人.Text.Trim
            Cmd.Parameters.Add("@代理人_口座名義人カナ", OleDb.OleDbType.VarChar).Value = Me.代理人_口座名義人カナ.Text.Trim
            ' The out-of-prefecture code and table-type columns are always saved as empty strings,
            ' whatever the form shows.
            Cmd.Parameters.Add("@県外機関CD1", OleDb.OleDbType.VarChar).Value = ""
            Cmd.Parameters.Add("@県外機関CD2", OleDb.OleDbType.VarChar).Value = ""
            Cmd.Parameters.Add("@県外表別1", OleDb.OleDbType.VarChar).Value = ""
            Cmd.Parameters.Add("@県外表別2", OleDb.OleDbType.VarChar).Value = ""
            Cmd.Parameters.Add("@従事施術者名1", OleDb.OleDbType.VarChar).Value = Me.従事施術者名1.Text.Trim
            Cmd.Parameters.Add("@従事施術者名2", OleDb.OleDbType.VarChar).Value = Me.従事施術者名2.Text.Trim
            Cmd.Parameters.Add("@従事施術者名3", OleDb.OleDbType.VarChar).Value = Me.従事施術者名3.Text.Trim
            Cmd.Parameters.Add("@従事施術者名4", OleDb.OleDbType.VarChar).Value = Me.従事施術者名4.Text.Trim
            Cmd.Parameters.Add("@従事施術者名5", OleDb.OleDbType.VarChar).Value = Me.従事施術者名5.Text.Trim
            Cmd.Parameters.Add("@従事施術者名6", OleDb.OleDbType.VarChar).Value = Me.従事施術者名6.Text.Trim
            Cmd.Parameters.Add("@従事施術者名7", OleDb.OleDbType.VarChar).Value = Me.従事施術者名7.Text.Trim
            Cmd.Parameters.Add("@従事施術者名8", OleDb.OleDbType.VarChar).Value = Me.従事施術者名8.Text.Trim
            Cmd.ExecuteNonQuery()

            Dim Kaisya As String
            ' 会社名2 receives one of two fixed names, chosen by which association option is checked.
            If Opt_鍼マ師会.Checked = True Then
                Kaisya = "一般社団法人　架空療術協会第一"
            Else
                Kaisya = "一般社団法人　架空療術協会第二"
            End If
            ' The UPDATE has no WHERE clause, so every row in M_管理 receives the value.
            Cmd.CommandText = "UPDATE [M_管理] SET 会社名2='" & Kaisya & "'"
            Cmd.ExecuteNonQuery()

            OLETxn.Commit()

        Catch ex As Exception

            ' OLETxn is checked for Nothing because BeginTransaction itself may be the call that
            ' threw.
            If Not OLETxn Is Nothing Then OLETxn.Rollback()
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbNewLine & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Err.Clear()
            ' Exiting here skips the clearing below, so the user's input stays on screen after a
            ' failed save.
            Exit Sub
        End Try

        StatusBarLabel.Text = ""

        ' After a successful save the inputs are reset, and the panel and save button are locked
        ' until a mode is chosen again.
        Call 画面クリア()

        Panel.Enabled = False

        Btn_F12.Enabled = False

        ' The first character of the still-selected 処理区分 item decides the next step: new
        ' registration returns to mode selection, while modify and copy return to ID entry so
        ' another record can be searched.
        Select Case Mid(処理区分.SelectedItem, 1, 1)

            Case "1" '新規登録。"1"が選択されている場合

                機関ID.Text = ""
                処理区分.Enabled = True
                lbl_処理区分.Enabled = True
                処理区分.Focus()

            Case Else '修正・複写登録。"2"または"3"が選択されている場合

                Btn_検索.Enabled = True
                機関ID.Enabled = True
                lbl_機関ID.Enabled = True
                機関ID.Focus()

        End Select

    End Sub

    ''' <summary>
    ''' Resets every input to its empty or default state and disables the sub-panels and Chk_委任人.
    ''' 機関ID, 処理区分 and the enabled state of Panel and the buttons are left to the caller.
    ''' </summary>
    Public Sub 画面クリア()

        機関コード_鍼.Text = ""
        機関コード_マ.Text = ""
        登録記号番号.Text = ""
        施術者登録番号.Text = ""
        免許番号_鍼.Text = ""
        免許番号_灸.Text = ""
        免許番号_マ.Text = ""
        施術所名.Text = ""
        施術所カナ.Text = ""
        施術者名.Text = ""
        施術者カナ.Text = ""
        郵便番号.Text = ""
        所在地.Text = ""
        電話番号.Text = ""
        FAX番号.Text = ""
        支部.Text = ""
        地区.Text = ""
        ' The first health-office option becomes the default, which the save stores as 0.
        Opt_保健所登録区分1.Checked = True
        従事施術者名1.Text = ""
        従事施術者名2.Text = ""
        従事施術者名3.Text = ""
        従事施術者名4.Text = ""
        従事施術者名5.Text = ""
        従事施術者名6.Text = ""
        従事施術者名7.Text = ""
        従事施術者名8.Text = ""
        ' Checked is the default, so the 委任人 name and address checks are skipped unless the user
        ' unchecks it.
        Chk_委任人.Checked = True
        委任人名.Text = ""
        委任人_郵便番号.Text = ""
        委任人_住所.Text = ""
        預金種別.SelectedIndex = -1
        金融機関名.Text = ""
        支店名.Text = ""
        金融機関種別.SelectedIndex = -1
        支店種別.SelectedIndex = -1
        金融機関CD.Text = ""
        支店CD.Text = ""
        口座番号.Text = ""
        口座名義人.Text = ""
        口座名義人カナ.Text = ""
        代理人名.Text = ""
        代理人_郵便番号.Text = ""
        代理人_住所.Text = ""
        代理人_預金種別.SelectedIndex = -1
        代理人_金融機関名.Text = ""
        代理人_支店名.Text = ""
        代理人_金融機関種別.SelectedIndex = -1
        代理人_支店種別.SelectedIndex = -1
        代理人_金融機関CD.Text = ""
        代理人_支店CD.Text = ""
        代理人_口座番号.Text = ""
        代理人_口座名義人.Text = ""
        代理人_口座名義人カナ.Text = ""

        ' These controls stay disabled until mode 1 re-enables them in 処理区分_KeyDown.
        Chk_委任人.Enabled = False
        Panel_従事施術者.Enabled = False
        Panel_金融機関.Enabled = False
        Panel_代理人.Enabled = False

    End Sub

    '処理区分でEnterが押された時
    Private Sub 処理区分_KeyDown(sender As Object, e As KeyEventArgs) Handles 処理区分.KeyDown
        ' Only Enter acts; other keys pass through without effect.
        Select Case e.KeyCode
            Case Keys.Enter
                Select Case Mid(処理区分.SelectedItem, 1, 1) '先頭一文字をcaseで判定

                    Case "1" '新規登録。”1”が選ばれている場合

                        Dim MaxIDstr As String
                        Dim LicenseNo As Integer
                        Dim LicenseKosuu As Integer = 0
                        ' The license limit is checked only when the table already has rows, so
                        ' the first record can always be added without reading the license.
                        Cmd.CommandText = "SELECT COUNT(機関ID) AS 件数 FROM [M_機関]"
                        LicenseKosuu = Convert.ToInt32(Cmd.ExecuteScalar())
                        If LicenseKosuu <> 0 Then
                            LicenseNo = Rockey_READ()
                            ' -999 from Rockey_READ is treated as a signal to abandon new
                            ' registration without a message from this method.
                            If LicenseNo = -999 Then Exit Sub
                            ' The limit allows LicenseNo plus one records. With LicenseNo 4 and 4
                            ' rows, 4 - 4 = 0 passes and a fifth row can be added; with 5 rows, 4
                            ' - 5 = -1 blocks. The message shows LicenseNo + 1 as full-width
                            ' digits.
                            If LicenseNo - LicenseKosuu < 0 Then
                                MessageBox.Show("新規登録できる件数は" & StrConv((LicenseNo + 1), vbWide) & "件です。" & vbNewLine & _
                                                "制限件数に達した為、新規登録は出来ません。", _
                                                "制限件数", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                                Exit Sub
                            End If
                        End If

                        ' The new ID is the current maximum plus one, so gaps left by deleted rows
                        ' are not reused. For example, a maximum of 17 gives 18.
                        Cmd.CommandText = "SELECT MAX(機関ID) AS ID FROM [M_機関]"
                        MaxIDstr = Convert.ToString(Cmd.ExecuteScalar())
                        ' MAX over an empty table returns DBNull, which Convert.ToString turns
                        ' into an empty string, so the first record gets ID 1.
                        If MaxIDstr = "" Then
                            機関ID.Text = "1"
                        Else
                            機関ID.Text = CStr(Integer.Parse(MaxIDstr) + 1)
                        End If

                        代理人名.Text = "山田　太郎"
                        代理人_郵便番号.Text = "000-0000"
                        代理人_住所.Text = "架空県架空市一丁目1番"

                        代理人_金融機関種別.SelectedIndex = 0
                        代理人_金融機関名.Text = "見本"
                        代理人_支店種別.SelectedIndex = 1
                        代理人_支店名.Text = "中央"
                        代理人_預金種別.SelectedIndex = 0
                        代理人_口座番号.Text = "000000"
                        代理人_口座名義人.Text = "一般社団法人 架空療術協会第一"
                        代理人_口座名義人カナ.Text = "イッパンシャダンホウジン カクウリョウジュツキョウカイダイイチ"

                        預金種別.SelectedIndex = 0
                        金融機関種別.SelectedIndex = 0

                        処理区分.Enabled = False
                        lbl_処理区分.Enabled = False

                        ' The fields above are pre-filled with fixed default agent and account
                        ' values. The panels and Chk_委任人 disabled by 画面クリア are enabled here so the
                        ' new record can be entered.
                        Panel.Enabled = True
                        Chk_委任人.Enabled = True
                        Panel_従事施術者.Enabled = True
                        Panel_金融機関.Enabled = True
                        Panel_代理人.Enabled = True

                        ' Save becomes possible only once a mode has been applied; Btn_F12_Click
                        ' disables it again after a successful save.
                        Btn_F12.Enabled = True

                        機関コード_鍼.Focus()

                    ' Modify and copy do not unlock the detail panels here; they only enable 機関ID
                    ' entry and the search button.
                    Case "2", "3" '修正・複写登録。”2””3”が選ばれている場合

                        Btn_検索.Enabled = True

                        処理区分.Enabled = False
                        lbl_処理区分.Enabled = False

                        機関ID.Enabled = True
                        lbl_機関ID.Enabled = True

                        機関ID.Focus()

                    ' Choosing 9 closes the form without asking for confirmation.
                    Case "9" '終了.”9”が選ばれている場合

                        Me.Close()

                    Case Else

                        ' Any other leading character is rejected, and the mode selector stays
                        ' enabled so a valid choice can be made.
                        MessageBox.Show("[処理区分]を確認してください。", "処理区分　不正", MessageBoxButtons.OK, MessageBoxIcon.Hand)

                End Select
        End Select
    End Sub

End Class
