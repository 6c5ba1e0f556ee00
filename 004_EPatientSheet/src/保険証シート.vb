Partial Public Class 保険証シート
    Inherits System.Windows.Forms.Form

#Region "保険証シートのコントロール"
    ''' <summary>
    ''' ウィンドウの閉じるボタンを無効にする
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        <Security.Permissions.SecurityPermission(Security.Permissions.SecurityAction.Demand, _
        Flags:=Security.Permissions.SecurityPermissionFlag.UnmanagedCode)> _
        Get
            ' The base parameters are kept and one extra class-style bit is ORed in, so the styles
            ' the base form already sets stay in place while the close button is disabled.
            Dim createParam As CreateParams = MyBase.CreateParams
            createParam.ClassStyle = createParam.ClassStyle Or &H200
            Return createParam
        End Get
    End Property

    Private Sub 保険証シート_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono raises Load again when the start-up pre-show's ShowInTaskbar change remakes the handle.
        If 資格年号.Items.Count > 0 Then Exit Sub

        ' These labels are copied from 患者シート only when Load gets past the guard above, so a
        ' repeated Load does not refresh them.
        lbl_当月度.Text = 患者シート.lbl_当月度.Text
        lbl_施術者名.Text = 患者シート.lbl_施術者名.Text

        '生年月日（年号）：患者シートと同じ年号表
        年号.DataSource = cmbDataSet.tbl生年年号
        年号.DisplayMember = "年号名"
        年号.ValueMember = "年号ｺｰﾄﾞ"

        '資格取得（年号）
        Cmd.CommandText = "SELECT * FROM [M_年号] WHERE 現在FLG>0 ORDER BY 現在FLG"
        ' The shared Rdr must be closed after the loop before Cmd runs another query. Rows come in
        ' 現在FLG order, so index 0 is the era with the smallest positive 現在FLG, which becomes the
        ' default choice below.
        Rdr = Cmd.ExecuteReader
        While Rdr.Read
            資格年号.Items.Add(Rdr("年号名").ToString)
        End While
        Rdr.Close()

        ' The defaults are male and the first era read above.
        Opt_男性.Checked = True
        資格年号.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' 郵便番号から住所を検索する（M機関登録と同じ）: an 8-character code such as "380-0836" fills a
    ''' blank address from Zipcode.dat; an address already typed is kept.
    ''' </summary>
    Private Sub 郵便番号_Validated(sender As Object, e As EventArgs) Handles 郵便番号.Validated, 患者_郵便番号.Validated
        ' Both postcode boxes share this handler, and the sender decides which address box is
        ' filled.
        Dim 住所欄 As TextBox = If(sender Is 郵便番号, 住所, 患者_住所)
        ' The hyphenated form is needed: "380-0836" has 8 characters, while "3800836" has 7 and
        ' triggers no lookup.
        If Len(Trim(sender.Text)) = 8 And String.IsNullOrEmpty(住所欄.Text.Trim) Then
            CmdZ.CommandText = "SELECT 住所 FROM [M_郵便番号] WHERE 郵便番号=@郵便番号"
            CmdZ.Parameters.Clear()
            CmdZ.Parameters.Add("@郵便番号", OleDb.OleDbType.VarChar).Value = sender.Text
            ' Convert.ToString turns a missing row (Nothing) or a DBNull into an empty string, so
            ' an unknown code leaves the address box as it was.
            Dim 検索結果 As String = Convert.ToString(CmdZ.ExecuteScalar())
            CmdZ.Parameters.Clear()
            If Not String.IsNullOrEmpty(検索結果) Then 住所欄.Text = 検索結果
        End If
    End Sub

    '-------------------------------------------------------------------------------
    '　キーイベント処理
    '-------------------------------------------------------------------------------
    Private Sub 保険証シート_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter moves focus like Tab, and SuppressKeyPress stops the key from also reaching the
        ' focused control.
        Select Case e.KeyCode
            Case Keys.Enter
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                e.SuppressKeyPress = True
            ' Alt+F4 is marked handled and switches to 患者シート instead of closing this form.
            Case Keys.F4 'Alt+F4無効用にコード追加
                If e.Alt Then
                    e.Handled = True
                    Btn_患者.PerformClick()
                End If
            ' The Shift+F-key shortcuts press the same buttons as clicking them does.
            Case Keys.F5
                If e.Shift Then
                    Btn_患者.PerformClick()
                End If
            Case Keys.F6
                If e.Shift Then
                    Btn_傷病.PerformClick()
                End If
            Case Keys.F8 '報告書
                If e.Shift Then
                    Btn_報告書.PerformClick()
                End If
            Case Keys.F9 '施術
                If e.Shift Then
                    Btn_施術.PerformClick()
                End If
            Case Keys.F10
                If e.Shift Then
                    Btn_印刷.PerformClick()
                End If
            ' Escape does not close the form; it only puts focus back in the sheet.
            Case Keys.Escape
                保険者番号.Focus() '保険証シート内にフォーカス移動
        End Select
    End Sub

    ''' <summary>
    ''' 患者シート is shown before this form hides so a window stays on screen, and focus is set after
    ''' Show because a hidden control cannot take focus.
    ''' </summary>
    Private Sub Btn_患者_Click(sender As Object, e As EventArgs) Handles Btn_患者.Click
        患者シート.Show()
        Me.Hide()
        患者シート.患者名.Focus()
    End Sub

    Private Sub Btn_傷病_Click(sender As Object, e As EventArgs) Handles Btn_傷病.Click
        ' The patient identity labels are copied so that 傷病シート shows the same patient.
        With F傷病シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = Me.lbl_施術別.Text
            .Show()
            Me.Hide()
            .発病年号.Focus()
        End With
    End Sub

    Private Sub Btn_施術_Click(sender As Object, e As EventArgs) Handles Btn_施術.Click
        ' If 施術シート設定 returns False, nothing on F施術シート is touched and no form switch happens.
        If 施術シート設定() = False Then Exit Sub

        With F施術シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            ' 施術別 is "0" for massage, with both part counts copied. Otherwise it is "1" and the
            ' counts are blanked.
            If 患者シート.Opt_マッサージ.Checked = True Then
                .施術別.Text = "0"
                .マ部位数1.Text = 患者シート.マッサージ部位数.Text
                .マ部位数2.Text = 患者シート.マッサージ部位数2.Text
            Else
                .施術別.Text = "1"
                .マ部位数1.Text = ""
                .マ部位数2.Text = ""
            End If

            Dim d_初療日 As Date
            Dim s_初療年月日 As String

            ' The era text from 初療年号 is prefixed to a string such as "5年4月1日" and then parsed with
            ' CI_jaJP.
            s_初療年月日 = F傷病シート.初療年号.Text + F傷病シート.初療年.Text.Trim + "年" + F傷病シート.初療月.Text.Trim + "月" + F傷病シート.初療日.Text.Trim + "日"

            ' If parsing fails, Chk_初検料 keeps whatever state it had.
            If Date.TryParse(s_初療年月日, CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, d_初療日) = True Then
                ' A first treatment on 2023/04/10 with M月度 in 2023/04 enables the checkbox and
                ' keeps its tick. A first treatment in 2023/03 unticks it and locks it.
                If d_初療日.ToString("yyyy/MM") = Date.Parse(M月度).ToString("yyyy/MM") Then
                    .Chk_初検料.Enabled = True
                Else
                    .Chk_初検料.Checked = False
                    .Chk_初検料.Enabled = False
                End If
            End If

            .画面制御FLG.Text = "0"
            .Show()
            Me.Hide()
            .転帰.Focus()
        End With
    End Sub

    Private Sub Btn_報告書_Click(sender As Object, e As EventArgs) Handles Btn_報告書.Click
        With F報告書シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = Me.lbl_施術別.Text
            ' Only one of the two panels is editable: the massage panel or the acupuncture panel,
            ' following the 患者シート option.
            If 患者シート.Opt_マッサージ.Checked = True Then
                .Panelマ.Enabled = True
                .Panel鍼.Enabled = False
                .lbl_マッサージ.Enabled = True
                .lbl_はりきゅう.Enabled = False
            Else
                .Panelマ.Enabled = False
                .Panel鍼.Enabled = True
                .lbl_マッサージ.Enabled = False
                .lbl_はりきゅう.Enabled = True
            End If

            .Show()
            Me.Hide()
            .chk_交付.Focus()
        End With
    End Sub

    Private Sub Btn_印刷_Click(sender As Object, e As EventArgs) Handles Btn_印刷.Click
        ' With Yes, the three save steps run in order, and any False stops before printing. With
        ' No, the code goes straight to 印刷シート設定.
        If MessageBox.Show("印刷する前に、この患者データを保存しますか？" + vbNewLine + "（はい：保存、いいえ：保存しない）", "保存確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            If 施術シート設定() = False Then Exit Sub
            F施術シート.画面制御FLG.Text = "0"
            If データ保存エラーチェック() = False Then Exit Sub
            If データ保存() = False Then Exit Sub
        End If
        印刷シート設定()

        ' A new 印刷シート is created on every print.
        Dim f As 印刷シート = New 印刷シート()
        f.Show()
        Me.Hide()
    End Sub

    '-------------------------------------------------------------------------------
    '   解放
    '-------------------------------------------------------------------------------
    Private Sub 保険証シート_FormClosed(eventSender As Object, eventArgs As FormClosedEventArgs) Handles Me.FormClosed
        ' The form is disposed as soon as it is closed.
        MyBase.Dispose()
    End Sub
#End Region

End Class
