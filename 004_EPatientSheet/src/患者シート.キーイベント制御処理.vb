' Runs the patient sheet form's startup, keyboard navigation and closing, and the buttons that
' pass control to the injury, insurance card, report, treatment and print sheets. On first
' display, the Shown handler fills the combo boxes from master tables through the shared Cmd and
' Rdr, closing each reader before the next query. KeyDown maps Enter, function keys and Escape
' onto focus moves and button clicks, while KeyPress swallows the Enter character. Each sheet
' button first runs the visit-detail check, which copies the four visible detail rows into
' M往療明細データ and validates its 16 entries. It then copies header fields onto the target form, shows
' it and hides this one.
Imports System.Globalization

Partial Public Class 患者シート
    Inherits System.Windows.Forms.Form

#Region "シート表示・キーイベント制御処理"
    Private Sub 患者シート_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ToolStripStatusLabel.Text = " 各種マスタ情報 取得中...しばらくお待ち下さい"
        ' DoEvents lets the status message repaint before the master queries block the UI thread.
        Application.DoEvents() ' 強制的に再描画

        'コンボボックスの設定
        '年号コード設定
        Cmd.CommandText = "SELECT * FROM [M_年号] ORDER BY 年号ｺｰﾄﾞ"
        ' Cmd and Rdr are shared, so each reader is closed before the next ExecuteReader, leaving
        ' only one reader open on the connection at a time.
        Rdr = Cmd.ExecuteReader()
        With cmbDataSet.tbl生年年号
            While Rdr.Read()
                .Rows.Add(Rdr("年号ｺｰﾄﾞ"), Rdr("年号名").ToString)
            End While
            Rdr.Close()
            ' AcceptChanges marks the rows just added as unchanged, so the table holds no pending
            ' inserts.
            .AcceptChanges()
        End With
        Me.年号.DataSource = cmbDataSet.tbl生年年号
        Me.年号.DisplayMember = "年号名"
        Me.年号.ValueMember = "年号ｺｰﾄﾞ"
        ' Setting -1 leaves no era selected, unless some era code equals -1.
        Me.年号.SelectedValue = -1

        '続柄
        Cmd.CommandText = "SELECT * FROM [M_続柄] ORDER BY 続柄ｺｰﾄﾞ"
        Rdr = Cmd.ExecuteReader()
        While Rdr.Read()
            ' Only names are added here, so this combo's value is its display text, not a code.
            Me.続柄.Items.Add(Rdr("続柄名").ToString)
        End While
        Rdr.Close()

        '保険種別コード
        Cmd.CommandText = "SELECT * FROM [M_保険種別] ORDER BY 保険種別ｺｰﾄﾞ"
        Rdr = Cmd.ExecuteReader()
        With cmbDataSet.tbl保険種別
            While Rdr.Read()
                .Rows.Add(Rdr("保険種別ｺｰﾄﾞ"), Rdr("保険種別名").ToString)
            End While
            Rdr.Close()
            .AcceptChanges()
        End With
        Me.保険種別.DataSource = cmbDataSet.tbl保険種別
        Me.保険種別.DisplayMember = "保険種別名"
        ' SelectedValue is not reset here, so the first insurance type (lowest code) stays
        ' selected; Btn_保険証_Click treats index 0 specially.
        Me.保険種別.ValueMember = "保険種別ｺｰﾄﾞ"

        '鍼灸施術
        cmbDataSet.tbl鍼灸施術.Rows.Add(0, "")
        Cmd.CommandText = "SELECT * FROM [M_鍼灸施術] ORDER BY 鍼灸施術ｺｰﾄﾞ"
        Rdr = Cmd.ExecuteReader()
        With cmbDataSet.tbl鍼灸施術
            While Rdr.Read()
                .Rows.Add(Rdr("鍼灸施術ｺｰﾄﾞ"), Rdr("鍼灸施術名").ToString)
            End While
            Rdr.Close()
            .AcceptChanges()
        End With
        Me.鍼灸施術内容.DataSource = cmbDataSet.tbl鍼灸施術
        Me.鍼灸施術内容.DisplayMember = "鍼灸施術名"
        Me.鍼灸施術内容.ValueMember = "鍼灸施術ｺｰﾄﾞ"
        Me.鍼灸施術内容.SelectedValue = -1

        'マルフクコード
        cmbDataSet.tblまる福.Rows.Add(0, "なし")
        Cmd.CommandText = "SELECT * FROM [M_まる福] ORDER BY 種別ｺｰﾄﾞ"
        Rdr = Cmd.ExecuteReader()
        With cmbDataSet.tblまる福
            While Rdr.Read()
                .Rows.Add(Rdr("種別ｺｰﾄﾞ"), Rdr("種別名").ToString)
            End While
            Rdr.Close()
            .AcceptChanges()
        End With
        Me.まる福.DataSource = cmbDataSet.tblまる福
        Me.まる福.DisplayMember = "種別名"
        Me.まる福.ValueMember = "種別ｺｰﾄﾞ"
        Me.まる福.SelectedValue = -1
        処理区分.SelectedIndex = 0

        ToolStripStatusLabel.Text = ""
        処理区分.Enabled = True
        処理区分.Focus()
    End Sub

    '==========================================================================================
    '　機能：患者シートのキーボード動作処理
    '==========================================================================================
    Private Sub 患者シート_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter is handled only while the left panel is enabled, and not in fields whose
                ' names start with the nine characters 往療明細_往療ID; those keep their own Enter
                ' behaviour.
                If Panel左.Enabled AndAlso Not Mid(ActiveControl.Name, 1, 9) = "往療明細_往療ID" Then
                    e.Handled = True
                    If ActiveControl Is 往療明細_距離3 Then
                        ' Leaving the fourth visible distance field with text, while rows remain
                        ' below, scrolls the grid instead of tabbing away. For example, with Value
                        ' 0 and Maximum 15 (15 > 3), rows 0–3 are stored to slots 0–3 and Value
                        ' becomes 1.
                        If Not String.IsNullOrEmpty(往療明細_距離3.Text.Trim) AndAlso VScrollBar.Maximum > (VScrollBar.Value + 3) Then
                            '往療明細欄へスクロール（直前の４行を配列へ格納）
                            往療明細_往療ID3.Focus()
                            For i As Integer = 0 To 3
                                明細格納(i, i + VScrollBar.Value)
                            Next
                            VScrollBar.Value += 1
                            ' Exit Sub skips SelectNextControl, so focus stays on the last row's
                            ' ID field.
                            Exit Sub
                        End If
                    End If
                    ' Moves forward through tab stops, including nested controls, and wraps from
                    ' the last control to the first.
                    Me.SelectNextControl(ActiveControl, True, True, True, True)
                End If
            Case Keys.F4
                If e.Alt Then
                    ' Alt+F4 goes through Me.Close so FormClosing's unsaved-data confirmation
                    ' runs.
                    e.SuppressKeyPress = True
                    Me.Close()
                End If
            Case Keys.F6
                If e.Shift Then Btn_傷病.PerformClick()
            Case Keys.F7
                If e.Shift Then Btn_保険証.PerformClick()
            Case Keys.F8
                If e.Shift Then Btn_報告書.PerformClick()
            Case Keys.F9
                If e.Shift Then Btn_施術.PerformClick()
            Case Keys.F10
                If e.Shift Then Btn_印刷.PerformClick()
            ' F11 and F12 need no modifier, unlike F6–F10, which act only with Shift.
            Case Keys.F11 : Btn_削除.PerformClick()
            Case Keys.F12 : Btn_保存.PerformClick()
            Case Keys.Escape
                If Panel左.Enabled Then
                    ' Escape in 患者名 abandons the entry; in any other field it only returns focus
                    ' to 患者名.
                    If ActiveControl Is 患者名 Then
                        '入力中のデータをクリアして、患者ID入力欄へ移動
                        画面クリア()
                        Panel左.Enabled = False
                        Panel右.Enabled = False
                        連続発行FLG.Enabled = False
                        Btn_保存.Enabled = False
                        ' For any first character other than "1" or "2", both panels and the save
                        ' button stay disabled and focus is not moved.
                        Select Case Mid(処理区分.SelectedItem, 1, 1)
                            Case "1"
                                '（新規登録）患者番号クリア、処理区分ボタンへFocus移動
                                患者ID.Text = ""
                                lbl_患者ID.Enabled = False
                                処理区分.Enabled = True
                                処理区分.Focus()
                            Case "2"
                                '（追加登録）患者ID入力欄へFocus移動
                                患者ID.Enabled = True
                                Btn_検索.Enabled = True
                                患者ID.Focus()
                        End Select
                    Else
                        '患者名にFocus移動
                        患者名.Focus()
                    End If
                End If
        End Select
    End Sub

    '==========================================================================================
    '　機能：患者シートのキーボード動作処理（Enterキーの遷移を抑止）
    '==========================================================================================
    Private Sub 患者シート_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' Handled stops the Enter character from reaching the focused control; navigation is
            ' done by KeyDown.
            e.Handled = True
        End If
    End Sub

    Private Sub 患者シート_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' An enabled 患者名 is taken to mean entry is in progress; any answer other than Yes cancels
        ' the close.
        If 患者名.Enabled Then
            If MessageBox.Show("患者データは保存されていませんが、" & vbCrLf & "このまま終了しても、よろしいですか？",
                               "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub 患者シート_FormClosed(Sender As Object, eventArgs As FormClosedEventArgs) Handles Me.FormClosed
        ' Commands are disposed before their connections are closed and disposed; both the Cnn and
        ' CnnZ pairs are released.
        If Not Cmd Is Nothing Then Cmd.Dispose()
        If Not Cnn Is Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        If Not CmdZ Is Nothing Then CmdZ.Dispose()
        If Not CnnZ Is Nothing Then
            CnnZ.Close()
            CnnZ.Dispose()
        End If
        If Not F患者Dialog Is Nothing Then F患者Dialog.Dispose()
        ' The child sheets are closed rather than disposed here, and only when the references are
        ' set.
        If Not F傷病シート Is Nothing Then F傷病シート.Close()
        If Not F保険証シート Is Nothing Then F保険証シート.Close()
        If Not F報告書シート Is Nothing Then F報告書シート.Close()
        If Not F施術シート Is Nothing Then F施術シート.Close()
        MyBase.Dispose()
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        <System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.Demand, Flags:=System.Security.Permissions.SecurityPermissionFlag.UnmanagedCode)>
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' Adds one extra window class style bit to the base parameters and keeps all existing
            ' bits.
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    Private Sub GroupBox_Paint(Sender As Object, e As PaintEventArgs) Handles GroupBox_まる福自己負担.Paint, GroupBox_負担割合.Paint, GroupBox_変形.Paint, GroupBox_電療.Paint, GroupBox_往療.Paint, GroupBox_保険施術別.Paint, GroupBox_人体図.Paint
        ' Sender is typed Object, so ClientRectangle is resolved at run time; a flat border is
        ' drawn around each listed group box's client area.
        Dim rect As Rectangle = CType(Sender.ClientRectangle, Rectangle)
        ControlPaint.DrawBorder3D(e.Graphics, rect, Border3DStyle.Flat, Border3DSide.Middle)
    End Sub
#End Region

#Region "各シート表示処理"
    Private Sub Btn_傷病_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_傷病.Click
        ' Every sheet button validates the visit details first; if that fails, this form stays
        ' shown and nothing is copied.
        If 往療内容エラーチェック() Then
            With F傷病シート
                .lbl_患者ID.Text = 患者ID.Text
                .lbl_患者名.Text = 患者名.Text
                .lbl_保険種別.Text = 保険種別.Text
                ' "マ" marks massage; any other state of the option is shown as "鍼".
                .lbl_施術別.Text = IIf(Opt_マッサージ.Checked, "マ", "鍼")
                .Show()
                ' This form is hidden, not closed, so its field values remain for when the user
                ' returns. Focus is set after Show because a hidden control cannot take focus.
                Me.Hide()
                .発病年号.Focus()
            End With
        End If
    End Sub

    Private Sub Btn_保険証_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_保険証.Click
        If 往療内容エラーチェック() Then
            With F保険証シート
                .lbl_患者ID.Text = 患者ID.Text
                .lbl_患者名.Text = 患者名.Text
                .lbl_保険種別.Text = 保険種別.Text
                .lbl_施術別.Text = IIf(Opt_マッサージ.Checked, "マ", "鍼")
                .lbl_続柄.Text = 続柄.Text
                .lbl_まる福.Text = まる福.Text
                ' Index 0 is the lowest-coded insurance type, the only one for which 後高_市町村名 is
                ' editable.
                If 保険種別.SelectedIndex = 0 Then
                    .後高_市町村名.Enabled = True
                Else
                    .後高_市町村名.Enabled = False
                End If
                ' Index 0 is the "なし" row, so the まる福 group on the card sheet is disabled when no
                ' まる福 is chosen.
                If まる福.SelectedIndex = 0 Then
                    .GroupBoxまる福.Enabled = False
                Else
                    .GroupBoxまる福.Enabled = True
                End If
                .Show()
                Me.Hide()
                .保険者番号.Focus()
            End With
        End If
    End Sub

    Private Sub Btn_報告書_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_報告書.Click
        If 往療内容エラーチェック() Then
            With F報告書シート
                .lbl_患者ID.Text = 患者ID.Text
                .lbl_患者名.Text = 患者名.Text
                .lbl_保険種別.Text = 保険種別.Text
                .lbl_施術別.Text = IIf(Opt_マッサージ.Checked, "マ", "鍼")
                ' Only the panel and label for the chosen treatment type are enabled on the report
                ' sheet.
                If Opt_マッサージ.Checked Then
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
        End If
    End Sub

    Private Sub Btn_施術_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_施術.Click
        If 往療内容エラーチェック() Then
            ' The treatment sheet opens only if 施術シート設定 returns True.
            If 施術シート設定() Then
                With F施術シート
                    .lbl_患者ID.Text = 患者ID.Text
                    .lbl_患者名.Text = 患者名.Text
                    .lbl_保険種別.Text = 保険種別.Text
                    If Opt_マッサージ.Checked Then
                        ' "0" means massage and "1" acupuncture; body-part counts are copied only
                        ' for massage and cleared otherwise.
                        .施術別.Text = "0"
                        .マ部位数1.Text = マッサージ部位数.Text
                        .マ部位数2.Text = マッサージ部位数2.Text
                    Else
                        .施術別.Text = "1"
                        .マ部位数1.Text = ""
                        .マ部位数2.Text = ""
                    End If
                    Dim 初検日 As Date
                    ' The era text and the trimmed year, month and day are joined with 年, 月 and 日
                    ' and parsed with CI_jaJP. If parsing fails, Chk_初検料 keeps its current state.
                    If Date.TryParse(F傷病シート.初療年号.Text & F傷病シート.初療年.Text.Trim & "年" & F傷病シート.初療月.Text.Trim & "月" & F傷病シート.初療日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, 初検日) Then
                        ' The initial-visit fee is allowed only when the first-visit date is in
                        ' the same year and month as M月度; otherwise it is unchecked and disabled.
                        ' Date.Parse throws if M月度 cannot be parsed.
                        If 初検日.ToString("yyyy/MM") = Date.Parse(M月度).ToString("yyyy/MM") Then
                            .Chk_初検料.Enabled = True
                        Else
                            .Chk_初検料.Checked = False
                            .Chk_初検料.Enabled = False
                        End If
                    End If
                    ' 画面制御FLG is set to "0" before showing; the print path sets the same flag
                    ' before saving.
                    .画面制御FLG.Text = "0"
                    .Show()
                    Me.Hide()
                    .転帰.Focus()
                End With
            End If
        End If
    End Sub

    Private Sub Btn_印刷_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_印刷.Click
        If 往療内容エラーチェック() Then
            ' Answering Yes prepares the treatment sheet, validates and saves, and any failing
            ' step exits without printing. Answering No prints without saving.
            If MessageBox.Show("印刷する前に、この患者データを保存しますか？" & vbCrLf &
                               "（はい：保存、いいえ：保存しない）", "保存確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                If Not 施術シート設定() Then Exit Sub
                F施術シート.画面制御FLG.Text = "0"
                If Not データ保存エラーチェック() Then Exit Sub
                If Not データ保存() Then Exit Sub
            End If
            印刷シート設定()
            ' A new print sheet instance is created on every click.
            Dim 印刷シート As New 印刷シート
            印刷シート.Show()
            Me.Hide()
        End If
    End Sub

    '==========================================================================================
    '　機能：往療内容部分入力チェック
    '　戻値：True,False
    '==========================================================================================
    Private Function 往療内容エラーチェック() As Boolean
        'まず往療内容(VScrollBar.Valueの状態の4行)を配列に格納する
        Call 明細格納(0, 0 + VScrollBar.Value)
        Call 明細格納(1, 1 + VScrollBar.Value)
        Call 明細格納(2, 2 + VScrollBar.Value)
        Call 明細格納(3, 3 + VScrollBar.Value)
        ' Without 往療あり, no row is checked and the function returns True.
        If Me.Opt_往療あり.Checked Then
            '施術所距離は、必須入力とする【2022/11/14】
            If String.IsNullOrEmpty(Me.施術所_距離.Text) Then
                MessageBox.Show("往療明細 [施術所 距離]を確認して下さい。",
                                "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.施術所_距離.Focus()
                Return False
            End If
            For i As Integer = 0 To 15
                With M往療明細データ(i)
                    ' A row counts as used if any of its four fields has text; fully empty rows
                    ' are skipped.
                    If Not String.IsNullOrEmpty(.往療ID) OrElse Not String.IsNullOrEmpty(.前患家名) OrElse
                       Not String.IsNullOrEmpty(.住所) OrElse Not String.IsNullOrEmpty(.距離) Then
                        If String.IsNullOrEmpty(.前患家名) Then
                            MessageBox.Show("往療明細 [前患家名]を確認して下さい。(" & i + 1 & "行目)",
                                            "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            往療明細_前患家名0.Focus()
                            Return False
                        End If
                        If String.IsNullOrEmpty(.距離) Then
                            MessageBox.Show("往療明細 [距離]を確認して下さい。(" & i + 1 & "行目)",
                                            "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            往療明細_距離0.Focus()
                            Return False
                        End If
                        ' Each used row is compared only with later rows. For example, the same
                        ' name in slots 2 and 5 is reported as rows 3 and 6.
                        For j As Integer = i + 1 To 15
                            If .前患家名 = M往療明細データ(j).前患家名 Then
                                MessageBox.Show("往療明細 [前患家名]が重複しています。確認して下さい。" & vbCrLf &
                                                " 前患家名:" & .前患家名 & " (" & i + 1 & "行目、" & j + 1 & "行目)",
                                                "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                往療明細_前患家名0.Focus()
                                Return False
                            End If
                        Next
                    End If
                End With
            Next
        End If
        Return True
    End Function
#End Region

End Class
