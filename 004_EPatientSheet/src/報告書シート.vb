''' <summary>
''' A report-entry form for the patient currently open on the patient sheet, with navigation buttons
''' to the other sheets and a print path that can save first. Load fills the era lists from the M_年号
''' table through the shared Cmd and Rdr objects and copies the month and practitioner labels from
''' 患者シート. It then attaches generic handlers to every text box, radio button and check box, and
''' takes a few of them off again where a control's own handler must not be overridden. The three
''' free-text fields grow to a fixed height with F4 and shrink back on F4 or when focus leaves. The
''' fields are recognised as shrunk when their height equals their label's height, and as grown when
''' it equals the stored height. Text fields without a MaxLength are cut to a per-field byte limit
''' in code page 932.
''' </summary>
Public Class 報告書シート
    ''' <summary>
    ''' Grown height of 施術報告内容 for the F4 toggle; LostFocus shrinks the box back only when its
    ''' height equals this value exactly.
    ''' </summary>
    Private 施術内容Height As Integer = 269
    ''' <summary>
    ''' Grown height of 施術報告経過, used in the same way by its F4 toggle and LostFocus check.
    ''' </summary>
    Private 施術経過Height As Integer = 235
    ''' <summary>
    ''' Grown height of 必要な理由, used in the same way by the 状態記入書 handlers.
    ''' </summary>
    Private 状態記入書Height As Integer = 294

    '**************************************************************************************
    '** ロード時
    '**************************************************************************************
    Private Sub 報告書シート_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load
        ' Loop variable for the handler wiring below; it covers each control that GetAllControls
        ' returns for this form.
        Dim ctl As Control
        ' Mono raises Load again when the start-up pre-show's ShowInTaskbar change remakes the handle.
        If 評価年号.Items.Count > 0 Then Exit Sub

        ' This is set before the generic CheckedChanged handler is attached, so this default
        ' selection does not get the blue highlight colour.
        Opt_評価無し.Checked = True

        '月度表示
        lbl_当月度.Text = 患者シート.lbl_当月度.Text

        '施術者表示
        lbl_施術者名.Text = 患者シート.lbl_施術者名.Text

        'フォーム上のコントロールのイベント設定
        For Each ctl In GetAllControls(Me)
            ' TextBox
            If TypeOf ctl Is TextBox Then
                ' Every text box selects or positions its text on entry, unless its handler is
                ' removed again below.
                AddHandler ctl.Enter, AddressOf TextBox_Enter
                ' Text boxes with IME disabled are treated as numeric: they get the digit filter
                ' and no byte-length trimming. All other text boxes get the byte limit and no key
                ' filter.
                If ctl.ImeMode = System.Windows.Forms.ImeMode.Disable Then
                    AddHandler ctl.KeyPress, AddressOf TextBox数値_KeyPress
                Else
                    AddHandler ctl.TextChanged, AddressOf TextBox_TextChanged
                End If

                'RadioButton
            ElseIf TypeOf ctl Is RadioButton Then
                ' RadioButton and CheckBox share one handler, because it uses only Checked and
                ' ForeColor, late-bound.
                AddHandler CType(ctl, RadioButton).CheckedChanged, AddressOf Check_CheckedChanged

                'CheckBox
            ElseIf TypeOf ctl Is CheckBox Then
                AddHandler CType(ctl, CheckBox).CheckedChanged, AddressOf Check_CheckedChanged
            End If
        Next ctl

        ' chk_交付 has its own handler that paints it red. The generic handler was attached later
        ' and would run after it, replacing the red with blue, so it is detached here.
        RemoveHandler chk_交付.CheckedChanged, AddressOf Check_CheckedChanged
        ' The three multi-line fields set the caret to the start in their own Enter handlers. The
        ' generic handler would run after them and move the caret to the end, so it is taken off
        ' these three. 施術報告特記 keeps it.
        RemoveHandler 施術報告内容.Enter, AddressOf TextBox_Enter
        RemoveHandler 施術報告経過.Enter, AddressOf TextBox_Enter
        RemoveHandler 必要な理由.Enter, AddressOf TextBox_Enter

        '年号選択
        Cmd.CommandText = "SELECT * FROM [M_年号] WHERE 現在FLG>0 ORDER BY 現在FLG"
        ' Uses the shared command and reader. The reader is closed before the ComboBox defaults
        ' are set, so the connection is free for other sheets afterwards.
        Rdr = Cmd.ExecuteReader

        ' Loops while Read returns True. Each era name is added to all three era lists, so they
        ' hold the same items in the order of 現在FLG.
        Do Until Not Rdr.Read
            評価年号.Items.Add(Rdr("年号名").ToString)
            前回交付年号.Items.Add(Rdr("年号名").ToString)
            交付年号.Items.Add(Rdr("年号名").ToString)
        Loop
        ' The SelectedIndex = 0 lines below assume at least one era row was returned; an empty
        ' table would leave these lists without an item 0.
        Rdr.Close()

        '入力項目コントロール初期選択設定 ********************************************************************

        寝返り.SelectedIndex = 0
        起き上がり.SelectedIndex = 0
        座位.SelectedIndex = 0
        立ち上がり.SelectedIndex = 0
        立位.SelectedIndex = 0

        痛みの強さ.SelectedIndex = 0

        改善変化.SelectedIndex = 0

        評価年号.SelectedIndex = 0

        前回交付年号.SelectedIndex = 0

        交付年号.SelectedIndex = 0


    End Sub

    '**************************************************************************************
    '** キー制御（カーソル制御/ショートカットキー）
    '**************************************************************************************
    Private Sub 報告書シート_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' The navigation shortcuts work by clicking the matching button, so each key follows
        ' exactly the same path as a mouse click.
        Select Case e.KeyCode
            ' Enterキー
            Case Keys.Enter
                ' コントロールキーがある場合(改行)
                If e.Control Then
                    ' Ctrl+Enter in one of the four free-text fields leaves the Select without
                    ' suppressing the key, so the text box receives it as a line break. In any
                    ' other control, Ctrl+Enter is swallowed.
                    If Me.ActiveControl Is 施術報告内容 OrElse
                        Me.ActiveControl Is 施術報告経過 OrElse
                        Me.ActiveControl Is 施術報告特記 OrElse
                        Me.ActiveControl Is 必要な理由 Then

                        ' Leaves SuppressKeyPress False on purpose; this is the only Enter path
                        ' where the keystroke reaches the control.
                        Exit Select
                    End If

                    ' Ctrl+Enter outside the free-text fields is dropped rather than moving focus.
                    e.SuppressKeyPress = True
                Else
                    ' Enterキー
                    SelectNextControl(Me.ActiveControl, True, True, True, True)
                    ' Plain Enter moves focus like Tab, wrapping at the end. Suppressing it stops
                    ' a beep or an unwanted line break in the control that just lost focus.
                    e.SuppressKeyPress = True
                End If

                ' Deleteキー
            Case Keys.Delete
                ' Delete clears the selection in any ComboBox except the three era lists, which
                ' must always keep a chosen era.
                If TypeOf Me.ActiveControl Is ComboBox Then
                    If Me.ActiveControl.Name = "評価年号" OrElse Me.ActiveControl.Name = "前回交付年号" OrElse
                        Me.ActiveControl.Name = "交付年号" Then
                        ' Keeps the era selection made in Load so that era-based dates still have
                        ' a prefix.
                        Exit Select
                    Else
                        ' The cast to Object makes the call late-bound, so SelectedIndex is set
                        ' through the runtime type of the active ComboBox.
                        CType(Me.ActiveControl, Object).SelectedIndex = -1
                    End If
                End If

                ' ALT + F4(画面終了キー無効)
            Case Keys.F4
                ' Alt+F4 does not close the form; it is marked handled and sends the user back to
                ' the patient sheet. The CreateParams override also removes the close command.
                If e.Alt Then
                    e.Handled = True
                    ' Same result as Shift+F5.
                    Btn_患者.PerformClick()
                End If

                ' SHIFT + F5 患者ボタン処理
            Case Keys.F5
                ' Shift is required so that plain function keys keep their normal behaviour in the
                ' controls.
                If e.Shift Then
                    '(患者)
                    Btn_患者.PerformClick()
                End If

            ' Shift+F6 opens the injury and illness sheet.
            Case Keys.F6
                If e.Shift Then
                    '(病名)
                    Btn_傷病.PerformClick()
                End If

            ' Shift+F7 opens the insurance card sheet.
            Case Keys.F7
                If e.Shift Then
                    '(保険証)
                    Btn_保険証.PerformClick()
                End If

            ' Shift+F9 opens the treatment sheet, which first runs 施術シート設定 and may stop there.
            Case Keys.F9
                If e.Shift Then
                    '(施術)
                    Btn_施術.PerformClick()
                End If

            ' Shift+F10 starts the print path, including the save prompt.
            Case Keys.F10
                If e.Shift Then
                    '(印刷)
                    Btn_印刷.PerformClick()
                End If


            ' Escape sends focus back to the evaluation year field, whatever control is active.
            Case Keys.Escape
                評価年.Focus()

            ' F8 is caught here and does nothing.
            Case Keys.F8

        End Select
    End Sub

    ''' <summary>
    ''' The form is disposed once it has closed, so its controls are released instead of staying
    ''' hidden.
    ''' </summary>
    Private Sub 報告書シート_FormClosed(eventSender As Object, eventArgs As FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    '**************************************************************************************
    '** ALT + F4 画面終了ボタン無効化
    '**************************************************************************************
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        <System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.Demand, Flags:=System.Security.Permissions.SecurityPermissionFlag.UnmanagedCode)>
        Get
            ' CS_NOCLOSE is the Win32 window-class style that disables the close command on the
            ' window menu and the title-bar close button.
            Const CS_NOCLOSE As Integer = &H200
            ' The base parameters are kept and only this one bit is added, so the other window
            ' styles stay unchanged.
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
            Return cp
        End Get
    End Property

#Region "画面遷移"
    '*****************************************************************************************************
    '患者画面へ遷移
    '*****************************************************************************************************
    Private Sub Btn_患者_Click(sender As System.Object, e As System.EventArgs) Handles Btn_患者.Click
        '(患者シートを表示)
        患者シート.Show()

        '(このシートを非表示)
        Me.Hide()

        '(初期フォーカスセット)
        患者シート.患者名.Focus()

    End Sub
    '*****************************************************************************************************
    '傷病画面へ遷移
    '*****************************************************************************************************
    Private Sub Btn_傷病_Click(sender As System.Object, e As System.EventArgs) Handles Btn_傷病.Click


        ' F傷病シート is a shared instance, so the values entered on that sheet persist between visits.
        Dim jun_shobyou As 傷病シート = F傷病シート

        With jun_shobyou
            '(傷病シートを表示)
            .lbl_患者ID.Text = lbl_患者ID.Text
            ' The patient header labels are copied before Show, so the sheet opens already showing
            ' the current patient.
            .lbl_患者名.Text = lbl_患者名.Text
            .lbl_保険種別.Text = lbl_保険種別.Text
            .lbl_施術別.Text = lbl_施術別.Text
            .Show()

            '(このシートを非表示)
            Me.Hide()

            '(発病年号にフォーカス)
            .発病年号.Focus()

        End With
    End Sub
    '*****************************************************************************************************
    '保険証画面へ遷移
    '*****************************************************************************************************
    Private Sub Btn_保険証_Click(sender As System.Object, e As System.EventArgs) Handles Btn_保険証.Click

        ' F保険証シート is a shared instance, handled the same way as the injury sheet.
        Dim jun_hoken As 保険証シート = F保険証シート

        With jun_hoken
            '(保険証シートを表示)
            .lbl_患者ID.Text = lbl_患者ID.Text
            .lbl_患者名.Text = lbl_患者名.Text
            .lbl_保険種別.Text = lbl_保険種別.Text
            .lbl_施術別.Text = lbl_施術別.Text

            ' Relationship and the まる福 value are read straight from the patient sheet's current
            ' inputs, not from this form.
            .lbl_続柄.Text = 患者シート.続柄.Text
            .lbl_まる福.Text = 患者シート.まる福.Text

            '後高齢単独の場合
            If 患者シート.保険種別.SelectedIndex = 0 Then
                ' The municipality field is enabled only when the patient sheet's insurance type
                ' is its first entry.
                .後高_市町村名.Enabled = True
            Else
                .後高_市町村名.Enabled = False
            End If
            'まる福単独の場合
            If 患者シート.まる福.SelectedIndex = 0 Then
                ' The まる福 group is disabled when the patient sheet's まる福 selection is its first
                ' entry, and enabled for any other entry, including no selection (-1).
                .GroupBoxまる福.Enabled = False
            Else
                .GroupBoxまる福.Enabled = True
            End If

            ' Shown only after every Enabled state is set, so the sheet never appears with stale
            ' enable flags.
            .Show()

            '(このシートを非表示)
            Me.Hide()

            '(保険者番号にフォーカス)
            .保険者番号.Focus()
        End With

    End Sub
    '*****************************************************************************************************
    '施術画面へ遷移
    '*****************************************************************************************************
    Private Sub Btn_施術_Click(sender As System.Object, e As System.EventArgs) Handles Btn_施術.Click

        '施術シート設定
        If Not 施術シート設定() Then Exit Sub

        ' Runs only if 施術シート設定 returned True; a False result leaves the user on this form.
        Dim jun_shujutsu As 施術シート = F施術シート

        With jun_shujutsu
            '(施術シートを表示)
            .lbl_患者ID.Text = lbl_患者ID.Text
            .lbl_患者名.Text = lbl_患者名.Text
            .lbl_保険種別.Text = lbl_保険種別.Text

            ' 施術別 becomes "0" for massage, with both body-part counts copied from the patient
            ' sheet. Otherwise it becomes "1" and both counts are cleared.
            If 患者シート.Opt_マッサージ.Checked Then
                .施術別.Text = "0"
                .マ部位数1.Text = 患者シート.マッサージ部位数.Text
                .マ部位数2.Text = 患者シート.マッサージ部位数2.Text
            Else
                .施術別.Text = "1"
                .マ部位数1.Text = ""
                .マ部位数2.Text = ""
            End If

            Dim jun_date As Date
            ' Builds an era date string from the injury sheet, for example the era name, then the
            ' year, "年", the month, "月", the day and "日". It is parsed with CI_jaJP. If parsing
            ' fails, Chk_初検料 keeps its current state.
            If Date.TryParse(F傷病シート.初療年号.Text & F傷病シート.初療年.Text.Trim & "年" & F傷病シート.初療月.Text.Trim & "月" & F傷病シート.初療日.Text.Trim & "日",
                             CI_jaJP, System.Globalization.DateTimeStyles.AssumeLocal, jun_date) Then

                ' Compares only the year and month. If the first-treatment date falls in the same
                ' month as M月度, the first-visit fee box is enabled. Otherwise it is cleared and
                ' disabled, so it cannot be charged outside that month. Date.Parse throws if M月度
                ' cannot be parsed.
                If jun_date.ToString("yyyy/MM") = Date.Parse(M月度).ToString("yyyy/MM") Then
                    .Chk_初検料.Enabled = True
                Else
                    .Chk_初検料.Checked = False
                    .Chk_初検料.Enabled = False
                End If
            End If

            ' Sets the treatment sheet's control flag to "0" before showing it; the print path
            ' sets the same flag before saving.
            .画面制御FLG.Text = "0"

            .Show()

            '(このシートを非表示)
            Me.Hide()

            '(転帰にフォーカス)
            .転帰.Focus()
        End With
    End Sub
#End Region

#Region "患者印刷処理"
    '**************************************************************************************
    '** Formプリントボタン処理
    '**************************************************************************************
    Private Sub Btn_印刷_Click(sender As System.Object, e As System.EventArgs) Handles Btn_印刷.Click
        ' Yes saves first through three steps in a fixed order: build the treatment sheet, check
        ' for save errors, then save. The first failure cancels printing altogether. No skips
        ' saving and prints the data as it stands.
        If MessageBox.Show("印刷する前に、この患者データを保存しますか？" & vbCrLf & "（はい：保存、いいえ：保存しない）", "保存確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' 施術シート設定 must run before the error check, because the check and the save read from
            ' F施術シート.
            If 施術シート設定() = False Then Exit Sub

            ' The flag is set to "0" here as well as on the navigation path, so the save sees the
            ' same flag value either way.
            F施術シート.画面制御FLG.Text = "0"
            If データ保存エラーチェック() = False Then Exit Sub

            If データ保存() = False Then Exit Sub

        End If

        '印刷シートの設定
        印刷シート設定()

        ' A new print sheet is created on every print, unlike the shared instances used for the
        ' other sheets.
        Dim jun_insatsushiito As 印刷シート = New 印刷シート

        jun_insatsushiito.Show()

        '(このシートを非表示)
        Me.Hide()

    End Sub
#End Region

#Region "報告書処理"
    '**************************************************************************************
    '** 交付チェック処理
    '**************************************************************************************
    Private Sub chk_交付_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chk_交付.CheckedChanged
        ' Ticking 交付 enables all four report fields, their panel and their labels and gives the
        ' fields a window background. Unticking disables them and greys them out, so report text
        ' can only be typed while 交付 is checked.
        If chk_交付.Checked = True Then
            chk_交付.ForeColor = Color.Red
            施術報告内容.Enabled = True
            施術報告内容.BackColor = System.Drawing.SystemColors.Window

            施術報告経過.Enabled = True
            施術報告経過.BackColor = System.Drawing.SystemColors.Window

            施術報告特記.Enabled = True
            施術報告特記.BackColor = System.Drawing.SystemColors.Window

            施術報告平均.Enabled = True
            施術報告平均.BackColor = System.Drawing.SystemColors.Window


            ' The panel is switched along with the text boxes, so the controls inside it follow
            ' the same 交付 state.
            Panel報告.Enabled = True

            lbl_施術報告内容.Enabled = True
            lbl_施術報告経過.Enabled = True
            lbl_施術報告特記.Enabled = True

            lbl_施術報告平均.Enabled = True

        Else
            chk_交付.ForeColor = SystemColors.ControlText
            施術報告内容.Enabled = False
            施術報告内容.BackColor = System.Drawing.SystemColors.ControlLight

            施術報告経過.Enabled = False
            施術報告経過.BackColor = System.Drawing.SystemColors.ControlLight

            施術報告特記.Enabled = False
            施術報告特記.BackColor = System.Drawing.SystemColors.ControlLight

            施術報告平均.Enabled = False
            施術報告平均.BackColor = System.Drawing.SystemColors.ControlLight

            Panel報告.Enabled = False

            lbl_施術報告内容.Enabled = False
            lbl_施術報告経過.Enabled = False
            lbl_施術報告特記.Enabled = False

            lbl_施術報告平均.Enabled = False
        End If
    End Sub
    '**************************************************************************************
    '** 施術報告内容フォーカス取得制御
    '**************************************************************************************
    Private Sub 施術報告内容_Enter(sender As System.Object, e As System.EventArgs) Handles 施術報告内容.Enter
        施術報告内容.SelectionStart = 0
    End Sub
    '**************************************************************************************
    '** 施術報告内容ショートカット制御
    '**************************************************************************************
    Private Sub 施術報告内容_KeyDown(Sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles 施術報告内容.KeyDown
        ' Only F4 is handled; every other key reaches the text box unchanged.
        Select Case e.KeyCode
            Case Keys.F4
                ' Shrunk means the height equals the label's height. F4 then moves the box up to
                ' the report heading's top, grows it to 施術内容Height and brings it in front of the
                ' controls it now covers. Any other height shrinks it back to the label's height
                ' and position.
                If (施術報告内容.Height = lbl_施術報告内容.Height) Then
                    施術報告内容.Top = lbl_施術報告書.Top
                    施術報告内容.Height = 施術内容Height
                    施術報告内容.BringToFront()
                Else
                    施術報告内容.Height = lbl_施術報告内容.Height
                    施術報告内容.Top = lbl_施術報告内容.Top
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Shrinks the box only when it is exactly at the grown height, so leaving the field never
    ''' leaves it covering the form.
    ''' </summary>
    Private Sub 施術報告内容_LostFocus(sender As System.Object, e As System.EventArgs) Handles 施術報告内容.LostFocus
        If (施術報告内容.Height = 施術内容Height) Then
            施術報告内容.Height = lbl_施術報告内容.Height
            施術報告内容.Top = lbl_施術報告内容.Top
        End If
    End Sub

    '**************************************************************************************
    '** 施術報告経過フォーカス取得制御
    '**************************************************************************************
    Private Sub 施術報告経過_Enter(sender As System.Object, e As System.EventArgs) Handles 施術報告経過.Enter
        施術報告経過.SelectionStart = 0
    End Sub

    '**************************************************************************************
    '** 施術報告経過ショートカット制御
    '**************************************************************************************
    Private Sub 施術報告経過_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles 施術報告経過.KeyDown
        ' Same F4 toggle as 施術報告内容, using 施術経過Height and the same heading's top as the anchor.
        Select Case e.KeyCode
            Case Keys.F4
                If (施術報告経過.Height = lbl_施術報告経過.Height) Then
                    施術報告経過.Top = lbl_施術報告書.Top
                    施術報告経過.Height = 施術経過Height
                    施術報告経過.BringToFront()
                Else
                    施術報告経過.Height = lbl_施術報告経過.Height
                    施術報告経過.Top = lbl_施術報告経過.Top
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Shrinks the box when focus leaves, but only if it is at the grown height.
    ''' </summary>
    Private Sub 施術報告経過_LostFocus(sender As System.Object, e As System.EventArgs) Handles 施術報告経過.LostFocus
        If (施術報告経過.Height = 施術経過Height) Then
            施術報告経過.Height = lbl_施術報告経過.Height
            施術報告経過.Top = lbl_施術報告経過.Top
        End If
    End Sub

    '**************************************************************************************
    '** 必要な理由フォーカス取得制御
    '**************************************************************************************
    Private Sub 状態記入書_Enter(sender As System.Object, e As System.EventArgs) Handles 必要な理由.Enter
        必要な理由.SelectionStart = 0
    End Sub

    '**************************************************************************************
    '** 必要な理由ショートカット制御
    '**************************************************************************************
    Private Sub 状態記入書_KeyDown(Sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles 必要な理由.KeyDown
        ' Same toggle, but it is anchored to the 状態記入書 heading and uses 状態記入書Height.
        Select Case e.KeyCode
            Case Keys.F4
                If (必要な理由.Height = lbl_必要な理由.Height) Then
                    必要な理由.Top = lbl_状態記入書.Top
                    必要な理由.Height = 状態記入書Height
                    必要な理由.BringToFront()
                Else
                    必要な理由.Height = lbl_必要な理由.Height
                    必要な理由.Top = lbl_必要な理由.Top
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Shrinks 必要な理由 back to its label's height when focus leaves while it is grown.
    ''' </summary>
    Private Sub 状態記入書_LostFocus(sender As System.Object, e As System.EventArgs) Handles 必要な理由.LostFocus
        If (必要な理由.Height = 状態記入書Height) Then
            必要な理由.Height = lbl_必要な理由.Height
            必要な理由.Top = lbl_必要な理由.Top
        End If
    End Sub
#End Region

#Region "イベント制御"
    '**************************************************************************************
    '** TextBox  Enterイベント制御
    '**************************************************************************************
    Private Sub TextBox_Enter(Sender As Object, e As System.EventArgs)
        ' The exact type check leaves out any control derived from TextBox. The members used below
        ' are late-bound.
        If Sender.GetType Is GetType(TextBox) Then
            ' Numeric fields (IME disabled) select all their text, so typing replaces the value.
            ' Other fields put the caret after the last character, so typing adds to the text.
            If Sender.IMEMode = System.Windows.Forms.ImeMode.Disable Then
                Sender.SelectAll()
            Else
                Sender.SelectionStart = Sender.Text.Length
            End If
        End If
    End Sub
    '**************************************************************************************
    '** TextBox  TextChangedイベント制御(Byte数オーバー処理)
    '**************************************************************************************
    Private Sub TextBox_TextChanged(Sender As Object, e As System.EventArgs)
        'MaxLengthがある場合は処理しない
        If Not Sender.MaxLength > 0 Then
            ' Byte limits per field: 400 for the two report fields, 160 for 特記, 600 for 必要な理由, and
            ' 20 for any other text box without a MaxLength.
            Dim vnt_maxLen As Integer
            Select Case Sender.Name
                Case ("施術報告内容"), ("施術報告経過")
                    vnt_maxLen = 400

                Case ("施術報告特記")
                    vnt_maxLen = 160

                Case ("必要な理由")
                    vnt_maxLen = 600
                Case Else
                    vnt_maxLen = 20
            End Select

            ' In code page 932 many Japanese characters take two bytes. For example, twelve of
            ' them count as 24 bytes and exceed the default limit of 20.
            Dim vnt_maxbyte As Integer = System.Text.Encoding.GetEncoding(932).GetByteCount(Sender.Text)

            ' Text is changed only when its byte count is over the limit, so text within the limit
            ' is left exactly as typed.
            If vnt_maxLen < vnt_maxbyte Then
                Dim vnt_maxtext() As Byte = System.Text.Encoding.GetEncoding(932).GetBytes(Sender.Text)
                ' Decodes the first vnt_maxLen bytes and encodes the result again. If that count
                ' is over the limit, one byte less is kept.
                If System.Text.Encoding.GetEncoding(932).GetByteCount(System.Text.Encoding.GetEncoding(932).GetChars(vnt_maxtext, 0, vnt_maxLen)) > vnt_maxLen Then vnt_maxLen -= 1 ' a cut inside a double-byte character: cut before it

                ' Setting Text raises TextChanged again, so this handler runs a second time; it
                ' stops once the byte count is no longer over the limit.
                Sender.Text = (System.Text.Encoding.GetEncoding(932)).GetChars(vnt_maxtext, 0, vnt_maxLen)
                ' Places the caret at the cut point after the text is shortened.
                Sender.selectionStart = vnt_maxLen
            End If
        End If
    End Sub

    '**************************************************************************************
    '** TextBox  数値のみ入力制御処理
    '**************************************************************************************
    Private Sub TextBox数値_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)

        ' Digits and control characters such as Backspace pass through; any other character is
        ' dropped by setting Handled.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then

            ' 数字と制御キー以外の時は、イベントをキャンセルする

            e.Handled = True
        End If

    End Sub
    '**************************************************************************************
    '** CheckBox RadioButton  CheckChangeイベント制御
    '**************************************************************************************
    Private Sub Check_CheckedChanged(Sender As Object, e As System.EventArgs)
        ' Checked options are shown in MediumBlue and unchecked ones in the default text colour;
        ' chk_交付 is excluded in Load and keeps its red.
        If Sender.Checked = True Then
            Sender.ForeColor = Color.MediumBlue
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub
#End Region

End Class
