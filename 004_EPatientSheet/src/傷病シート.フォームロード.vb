' This partial form class sets up the injury sheet when it loads and routes its keyboard
' shortcuts. On load it copies the month and practitioner labels from 患者シート and shows, hides or
' locks option controls according to three flag values. It then attaches shared Enter, KeyPress,
' TextChanged and CheckedChanged handlers to the controls, and fills the era and injury combo
' boxes from the M_年号 and M_傷病 tables through Cmd and Rdr. Enter moves focus to the next control.
' Shift with F5 or F7 to F10 clicks a navigation button, Escape returns focus to 発病年号, and closing
' the form disposes it.
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Runtime.InteropServices.WindowsRuntime
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class 傷病シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that handlers in this class can bind to them with Handles clauses;
    ''' being Public, other forms can also read and set them directly.
    ''' </summary>
    Public WithEvents Opt_診断書 As RadioButton
    Public WithEvents Btn_同意検索 As Button
    Public WithEvents lbl_施術別 As Label
    Public WithEvents Label59 As Label
    Public WithEvents Chk_同意期間指定 As CheckBox
    Public WithEvents レセプト摘要 As TextBox
    Public WithEvents chk_同意傷病名 As CheckBox
    Public WithEvents Btn_報告書 As Button
    Public WithEvents Btn_印刷 As Button
    Public WithEvents Btn_患者 As Button
    Public WithEvents Btn_施術 As Button
    Public WithEvents Btn_傷病 As Button
    Public WithEvents Btn_保険証 As Button
    Public WithEvents 経過等2 As TextBox
    Public WithEvents Label19 As Label
    Public WithEvents 施術録備考 As TextBox
    Public WithEvents Label18 As Label
    Public WithEvents Label17 As Label
    Public WithEvents 経過等1 As TextBox
    Public WithEvents Label16 As Label
    Public WithEvents 症状 As TextBox
    Public WithEvents Label15 As Label
    Public WithEvents 既往症 As TextBox
    Public WithEvents Label12 As Label
    Public WithEvents lbl_同意期間指定 As Label
    Public WithEvents 紹介状 As TextBox
    Public WithEvents lbl_紹介状 As Label
    Public WithEvents Label43 As Label
    Public WithEvents Label42 As Label
    Public WithEvents Label41 As Label
    Public WithEvents 紹介年号 As ComboBox
    Public WithEvents 紹介年 As TextBox
    Public WithEvents 紹介月 As TextBox
    Public WithEvents 紹介日 As TextBox
    Public WithEvents Label23 As Label
    Public WithEvents Label44 As Label
    Public WithEvents Label40 As Label
    Public WithEvents Label45 As Label
    Public WithEvents lbl_依頼書症状 As Label
    Public WithEvents 依頼書症状 As TextBox
    Public WithEvents lbl_依頼書施術内容 As Label
    Public WithEvents 依頼書施術内容 As TextBox
    Public WithEvents Label9 As Label
    Public WithEvents 業務上その他 As TextBox
    Public WithEvents Label46 As Label
    Public WithEvents Label20 As Label
    Public WithEvents Label47 As Label
    Public WithEvents 傷病名付記 As TextBox

    ''' <summary>
    ''' The guard below only works because this method later fills 初療年号; if that fill moved or
    ''' failed, a repeated Load would add duplicate combo items and attach every handler a second
    ''' time.
    ''' </summary>
    Private Sub 傷病シート_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono raises Load again when the start-up pre-show's ShowInTaskbar change remakes the handle.
        If 初療年号.Items.Count > 0 Then Exit Sub

        業務上その他.AutoSize = False : 業務上その他.Height = 27
        ' 同意書 is checked before the flag checks below, so it stays selected even when flag 9 hides
        ' it.
        Opt_同意書.Checked = True

        ' These labels are read from 患者シート at load time, so they must already be set there before
        ' this form is shown.
        lbl_当月度.Text = 患者シート.lbl_当月度.Text
        lbl_施術者名.Text = 患者シート.lbl_施術者名.Text
        '----------------------------------
        '  同意書区分の制御
        '----------------------------------
        Select Case M同意書区分FLG
            ' Any value other than 1 or 9 leaves the controls as designed.
            Case 1                '同意書だけ出力可能の場合（接骨）
                ' Flag 1 disables only the other two options, which leaves 同意書 as the one usable
                ' choice.
                Opt_診断書.Enabled = False
                Opt_その他.Enabled = False

            Case 9                '非表示（本体）
                ' Flag 9 hides the whole group, including its label, and 同意書 stays checked behind
                ' it.
                lbl_同意書区分.Visible = False
                Opt_同意書.Visible = False
                Opt_診断書.Visible = False
                Opt_その他.Visible = False

        End Select

        '----------------------------------
        '  同意傷病名の制御
        '----------------------------------
        Select Case M同意傷病名FLG
            Case 1                '常に同意書／診断書に出力する場合（あん摩）
                ' Forced on and locked so the user cannot clear it.
                chk_同意傷病名.Checked = True
                chk_同意傷病名.Enabled = False

            Case 9                '非表示（本体）
                chk_同意傷病名.Visible = False

        End Select

        '----------------------------------
        '  要加療期間の制御
        '----------------------------------
        Select Case M要加療期間FLG
            Case 1                '常に登録する場合（本体、接骨）
                ' The label is disabled along with the check box so the pair looks locked
                ' together.
                Chk_同意期間指定.Checked = True
                Chk_同意期間指定.Enabled = False
                lbl_同意期間指定.Enabled = False

            Case 9                '非表示（あん摩）
                Chk_同意期間指定.Visible = False
                lbl_同意期間指定.Visible = False

        End Select
        '----------------------------------
        '  テキストボックスの制御
        '----------------------------------
        For Each ctl As Control In GetAllControls(Me)

            ' A TextBox with ImeMode.Disable counts as numeric and gets only the KeyPress filter,
            ' so edits in such boxes never reach TextBox_TextChanged.
            If TypeOf ctl Is TextBox Then
                AddHandler ctl.Enter, AddressOf TextBox_Enter  'テキストボックス内をすべて選択状態の背景色にする
                If ctl.ImeMode = ImeMode.Disable Then
                    AddHandler ctl.KeyPress, AddressOf TextBox数値_KeyPress '数値テキストボックスの場合は、KeyPressイベントのみ対象
                Else
                    AddHandler ctl.TextChanged, AddressOf TextBox_TextChanged   '入力文字が変更されたらフォームコンポーネントイベント発動
                End If
            ElseIf TypeOf ctl Is RadioButton Then
                ' These handlers are attached after the flag checks above have already set
                ' Checked, so those initial changes do not reach Check_CheckedChanged.
                AddHandler CType(ctl, RadioButton).CheckedChanged, AddressOf Check_CheckedChanged '組合せ別入力抑制に伴うイベント
            ElseIf TypeOf ctl Is CheckBox Then
                AddHandler CType(ctl, CheckBox).CheckedChanged, AddressOf Check_CheckedChanged '組合せ別入力抑制に伴うイベント
            End If
        Next

        ' These two boxes opt out of the Enter handler; they are also the only controls where
        ' Ctrl+Enter is passed through in the KeyDown handler.
        RemoveHandler レセプト摘要.Enter, AddressOf TextBox_Enter
        RemoveHandler 紹介状.Enter, AddressOf TextBox_Enter

        '施術録と同じものを個別に対応
        AddHandler 傷病名.Enter, AddressOf TextBox_Enter  'テキストボックス内をすべて選択状態の背景色にする
        ' 傷病名 holds list items, so the type checks in the loop skip it and its Enter and
        ' TextChanged handlers are attached by hand.
        AddHandler 傷病名.TextChanged, AddressOf TextBox_TextChanged   '入力文字が変更されたらフォームコンポーネントイベント発動
        '----------------------------------
        '  各コンボボックスの設定
        '----------------------------------
        '発病年号／初療年号
        Cmd.CommandText = "SELECT * FROM [M_年号] WHERE 使用FLG>0 ORDER BY 使用FLG"
        ' Each reader is closed before the next ExecuteReader because the same Cmd is reused for
        ' every query.
        Rdr = Cmd.ExecuteReader
        While Rdr.Read
            発病年号.Items.Add(Rdr("年号名").ToString)
            初療年号.Items.Add(Rdr("年号名").ToString)
        End While
        Rdr.Close()

        発病年号.Items.Add("")

        '現在FLG／同意年号・紹介年号
        Cmd.CommandText = "SELECT * FROM [M_年号] WHERE 現在FLG>0 ORDER BY 現在FLG"
        ' Only eras with 現在FLG above zero fill the consent and referral combos, and they appear in
        ' 現在FLG order.
        Rdr = Cmd.ExecuteReader
        While Rdr.Read
            同意年号.Items.Add(Rdr("年号名").ToString)
            同意自年号.Items.Add(Rdr("年号名").ToString)
            同意至年号.Items.Add(Rdr("年号名").ToString)
            紹介年号.Items.Add(Rdr("年号名").ToString)
        End While
        Rdr.Close()

        '施術録と同じコードを個別に対応
        Cmd.CommandText = "SELECT * FROM [M_傷病] ORDER BY 傷病ID"
        ' Injury names are listed in 傷病ID order, so an item's index follows that ordering.
        Rdr = Cmd.ExecuteReader
        While Rdr.Read
            傷病名.Items.Add(Rdr("傷病名").ToString)
        End While
        ' The defaults set next need 発病年号 to hold at least three items (two era rows plus the
        ' blank one added earlier) and every other era combo to hold at least one; otherwise
        ' setting SelectedIndex throws.
        Rdr.Close()

        発病年号.SelectedIndex = 2 '発病年号
        初療年号.SelectedIndex = 0 '初療年号
        業務上外.SelectedIndex = 0 '業務上外
        同意年号.SelectedIndex = 0 '同意年号
        同意自年号.SelectedIndex = 0 '同意自年号
        同意至年号.SelectedIndex = 0 '同意至年号
        紹介年号.SelectedIndex = 0 '紹介年号

    End Sub  '傷病シート描画

    '-------------------------------------------------------------------------------
    '　キーイベント処理
    '-------------------------------------------------------------------------------
    Private Sub 傷病シート_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        'モーダル画面対応キー
        Select Case e.KeyCode
            ' A plain Enter moves focus in tab order and is swallowed. Ctrl+Enter is left
            ' untouched in レセプト摘要 and 紹介状 but is swallowed everywhere else.
            Case Keys.Enter
                'Ctrlキーが押されている場合
                If e.Control Then
                    If Me.ActiveControl Is レセプト摘要 _
                    OrElse Me.ActiveControl Is 紹介状 Then Return
                    e.SuppressKeyPress = True
                Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    e.SuppressKeyPress = True
                End If
            ' Alt+F4 is marked handled and turned into a click on Btn_患者, the same button that
            ' Shift+F5 triggers.
            Case Keys.F4 'Alt+F4無効用にコード追加

                If e.Alt Then
                    e.Handled = True
                    Btn_患者.PerformClick()
                End If
            ' Each function key acts only with Shift held, so an unmodified F5 to F10 does nothing
            ' here.
            Case Keys.F5    'F5:PC遷移
                If e.Shift Then
                    Btn_患者.PerformClick()
                End If
            Case Keys.F7
                If e.Shift Then
                    Btn_保険証.PerformClick()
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
            ' Escape brings focus back to 発病年号.
            Case Keys.Escape

                発病年号.Focus() '傷病シート内にフォーカス移動
            ' F6 is caught but has no action.
            Case Keys.F6
        End Select
    End Sub  'キーダウンイベントプロシージャ
    '-------------------------------------------------------------------------------
    '　フォームユニークキーイベント処理
    '-------------------------------------------------------------------------------
    Private Sub 傷病シート_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        'フォームユニークキー設定必要の場合はフォームロード時に　Me.KeyPreview = True　を設定してから記載する
    End Sub  'キープレスイベントプロシージャ
    '-------------------------------------------------------------------------------
    '   解放
    '-------------------------------------------------------------------------------
    Private Sub 傷病シート_FormClosed(eventSender As Object, eventArgs As FormClosedEventArgs) Handles Me.FormClosed
        ' The form is disposed as soon as it closes, so it cannot be shown again from the same
        ' instance.
        MyBase.Dispose()
    End Sub
End Class
