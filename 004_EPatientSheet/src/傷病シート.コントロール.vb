' Event handlers for the 傷病 sheet form. The Btn_ handlers copy this form's patient header labels
' into a sibling sheet (insurance, treatment, report), or open the patient or print sheet, and
' then hide this form so one sheet is on screen at a time. The 初療日 and 同意日 Validated handlers
' parse the era-based date parts and reject malformed or era-mismatched input. They then fill the
' 同意自/同意至 consent period using M月度 and the shared M要加療期間1/2 month offsets, which both handlers
' overwrite. Helpers shared by many controls cap text by byte count, filter numeric keys, colour
' check boxes and expand tall text areas with F4.
Imports System.Globalization

Partial Public Class 傷病シート
    Inherits System.Windows.Forms.Form

#Region "傷病シートのコントロール"
    ''' <summary>
    ''' ウィンドウの閉じるボタンを無効にする
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        <Security.Permissions.SecurityPermission(Security.Permissions.SecurityAction.Demand, _
        Flags:=Security.Permissions.SecurityPermissionFlag.UnmanagedCode)> _
        Get
            Dim createParam As CreateParams = MyBase.CreateParams

            ' The bit is OR'd into the base form's ClassStyle, so the class-style bits already set
            ' by the base form stay in effect.
            createParam.ClassStyle = createParam.ClassStyle Or &H200
            Return createParam
        End Get
    End Property

    ''' <summary>
    ''' 二重枠付きメソッド
    ''' </summary>
    ''' <param name="Sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>主にフレーム、GroupBoxに使用</remarks>
    Private Sub GroupBox_Paint(Sender As Object, e As System.Windows.Forms.PaintEventArgs)
        ' Sender is late-bound, so any control with a ClientRectangle can use this handler; the
        ' border is redrawn over its whole client area on every paint.
        Dim rect As Rectangle = Sender.ClientRectangle
        System.Windows.Forms.ControlPaint.DrawBorder3D(e.Graphics, rect, Border3DStyle.Flat, Border3DSide.Middle)
        rect = Nothing
    End Sub

    Private Sub Btn_患者_Click(sender As Object, e As EventArgs) Handles Btn_患者.Click
        患者シート.Show()
        ' Hiding after Show keeps a sheet on screen throughout, and 患者名 is focused only after its
        ' form is visible because a hidden control cannot take focus.
        Me.Hide()
        患者シート.患者名.Focus()
    End Sub

    Private Sub Btn_保険証_Click(sender As Object, e As EventArgs) Handles Btn_保険証.Click
        With F保険証シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = Me.lbl_施術別.Text
            ' 続柄 and まる福 come straight from the patient sheet, while the other header labels come
            ' from this form's own copies.
            .lbl_続柄.Text = 患者シート.続柄.Text
            .lbl_まる福.Text = 患者シート.まる福.Text

            ' Index 0 of the patient sheet's 保険種別 is the only choice that enables 後高_市町村名; for まる福
            ' it is the reverse, and index 0 is the only choice that disables the まる福 group.
            If 患者シート.保険種別.SelectedIndex = 0 Then
                .後高_市町村名.Enabled = True
            Else
                .後高_市町村名.Enabled = False
            End If

            If 患者シート.まる福.SelectedIndex = 0 Then
                .GroupBoxまる福.Enabled = False
            Else
                .GroupBoxまる福.Enabled = True
            End If

            .Show()
            Me.Hide()
            .保険者番号.Focus()
        End With
    End Sub

    Private Sub Btn_施術_Click(sender As Object, e As EventArgs) Handles Btn_施術.Click
        ' When 施術シート設定 returns False, this form stays showing and nothing is copied.
        If 施術シート設定() = False Then Exit Sub

        With F施術シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            ' 施術別 becomes "0" for massage and "1" otherwise; only massage carries the two
            ' body-part counts, and the other branch clears them so counts left from an earlier
            ' patient do not remain.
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

            s_初療年月日 = F傷病シート.初療年号.Text + F傷病シート.初療年.Text.Trim + "年" + F傷病シート.初療月.Text.Trim + "月" + F傷病シート.初療日.Text.Trim + "日"

            ' The 初検料 box is enabled only when the first treatment falls in the same year and
            ' month as M月度; otherwise it is cleared and disabled, and a date that does not parse
            ' leaves it as it was.
            If Date.TryParse(s_初療年月日, CI_jaJP, DateTimeStyles.AssumeLocal, d_初療日) = True Then
                If d_初療日.ToString("yyyy/MM") = Date.Parse(M月度).ToString("yyyy/MM") Then
                    .Chk_初検料.Enabled = True
                Else
                    .Chk_初検料.Checked = False
                    .Chk_初検料.Enabled = False
                End If
            End If

            ' The print button sets the same flag to "0" after 施術シート設定.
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

            ' Massage enables only the massage panel and label; any other treatment type enables
            ' only the acupuncture ones, so one side is editable.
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
        ' Answering Yes runs the setup, the save check and the save in that order, and any False
        ' stops before printing; answering No goes straight to the print setup without saving.
        If MessageBox.Show("印刷する前に、この患者データを保存しますか？" + vbNewLine + "（はい：保存、いいえ：保存しない）", "保存確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            If 施術シート設定() = False Then Exit Sub
            F施術シート.画面制御FLG.Text = "0"
            If データ保存エラーチェック() = False Then Exit Sub
            If データ保存() = False Then Exit Sub
        End If
        印刷シート設定()

        ' A new print sheet is created on every click.
        Dim f As 印刷シート = New 印刷シート()
        f.Show()
        Me.Hide()
    End Sub

    Private Sub Btn_同意検索_Click(Sender As Object, e As EventArgs) Handles Btn_同意検索.Click
        検索結果CD = ""
        Using F同意医師Dialog As M同意医師Dialog = New M同意医師Dialog()
            F同意医師Dialog.ShowDialog(Me)
            F同意医師Dialog.Dispose()
        End Using
        Application.DoEvents()

        If String.IsNullOrEmpty(検索結果CD.Trim) = False Then
            ' Single quotes in the code are doubled so the value stays inside the SQL string
            ' literal; the shared Cmd and Rdr are used, only the first row fills the four doctor
            ' fields, and Rdr is closed whether or not a row was found.
            Cmd.CommandText = "SELECT * FROM [M_医師] WHERE 医師ID='" & Replace(検索結果CD, "'", "''") & "'"
            Rdr = Cmd.ExecuteReader
            If Rdr.HasRows Then
                Rdr.Read()
                Me.同意医師名.Text = Rdr.Item("医師名").ToString
                Me.同意フリガナ.Text = Rdr.Item("ﾌﾘｶﾞﾅ").ToString
                Me.同意病院名.Text = Rdr.Item("病院名").ToString
                Me.同意住所.Text = Rdr.Item("住所").ToString
            End If
            Rdr.Close()
        End If

        同意医師名.Focus()
    End Sub

    ''' <summary>
    ''' 初療日入力チェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 初療日_Validated(sender As Object, e As EventArgs) Handles 初療日.Validated
        ' Nothing happens until year, month and day are all filled and at least one was edited
        ' since the last check, or when 保険種別 is "99". The period is filled only when the first
        ' treatment is in the M月度 month and, if a consent date is given, falls before consent plus
        ' one month. The start copies the first-treatment date; the end is the last day of the
        ' month reached by adding M要加療期間1 months when the day is 15 or less, and M要加療期間2
        ' otherwise.
        Dim d_初療日 As Date
        Dim d_同意日 As Date
        Dim s_初療年月日 As String
        Dim s_同意日 As String

        s_初療年月日 = Me.初療年号.Text + Me.初療年.Text.Trim + "年" + Me.初療月.Text.Trim + "月" + Me.初療日.Text.Trim + "日"
        s_同意日 = Me.同意年号.Text + Me.同意年.Text.Trim + "年" + Me.同意月.Text.Trim + "月" + Me.同意日.Text.Trim + "日"

        If String.IsNullOrEmpty(Me.初療年.Text.Trim) = True Then Exit Sub
        If String.IsNullOrEmpty(Me.初療月.Text.Trim) = True Then Exit Sub
        If String.IsNullOrEmpty(Me.初療日.Text.Trim) = True Then Exit Sub
        If 患者シート.保険種別.SelectedValue = "99" Then Exit Sub

        If Me.初療年.Modified = False AndAlso Me.初療月.Modified = False AndAlso Me.初療日.Modified = False Then Exit Sub

        ' The flags are cleared before any error message, so unchanged values are not checked and
        ' reported again on the next validation.
        Me.初療年.Modified = False
        Me.初療月.Modified = False
        Me.初療日.Modified = False

        If Date.TryParse(s_初療年月日, CI_jaJP, DateTimeStyles.AssumeLocal, d_初療日) = False Then
            MessageBox.Show("[初療年月日]を確認して下さい。（日付形式不正）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.初療年.Focus()
            Exit Sub
        Else
            ' The typed era and year must equal the parsed date formatted back with "ggy" under
            ' CI_jaJP; since "y" has no leading zero, a year typed as "05" fails here even after a
            ' successful parse.
            If Me.初療年号.Text + Me.初療年.Text.Trim <> Date.Parse(d_初療日).ToString("ggy", CI_jaJP) Then
                MessageBox.Show("[初療年月日]を確認してください。" + vbNewLine + "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.初療年.Focus()
                Exit Sub
            End If
        End If

        Dim b_同意日 As Boolean = False
        ' The consent date is optional: it is checked only when all three parts are present, and
        ' b_同意日 records that so the one-month test below is skipped otherwise.
        If String.IsNullOrEmpty(Me.同意年.Text.Trim) = False AndAlso String.IsNullOrEmpty(Me.同意月.Text.Trim) = False AndAlso String.IsNullOrEmpty(Me.同意日.Text.Trim) = False Then
            b_同意日 = True

            If Date.TryParse(s_同意日, CI_jaJP, DateTimeStyles.AssumeLocal, d_同意日) = False Then
                MessageBox.Show("[同意日]を確認して下さい。（日付形式不正）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.同意年.Focus()
                Exit Sub
            Else
                If Me.同意年号.Text + Me.同意年.Text.Trim <> Date.Parse(d_同意日).ToString("ggy", CI_jaJP) Then
                    MessageBox.Show("[同意日]を確認してください。" + vbNewLine + "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.同意年.Focus()
                    Exit Sub
                End If
            End If
        End If

        '注意 初検日の当月チェックをして 並ぶ文字で「yyyy/MM」にしているのは、5/31⇒要加療期間(5/31+)用に日付を加算後、
        '「yyyy/MM/dd」の場合 6/1と 年月チェックは6/31となるため要加療期間の日数を考慮して「yyyy/MM」として文字列にする
        If Date.Parse(M月度).ToString("yyyy/MM") <> d_初療日.ToString("yyyy/MM") Then Exit Sub

        If b_同意日 = True Then
            Dim d要加療期間 As Date = d_同意日.AddMonths(1)
            ' Example: consent on the 10th gives the 10th of the next month; a first treatment on
            ' or after that day exits without filling the period.
            If d要加療期間 <= d_初療日 Then Exit Sub
        End If

        '要加療期間1
        If d_初療日.ToString("yyyy/MM/dd") < "2018/10/01" Then
            M要加療期間1 = 2
            M要加療期間2 = 3
        Else
            M要加療期間1 = 5
            M要加療期間2 = 6
        End If

        'セット(初療年月日セット)
        Me.同意自年号.SelectedIndex = Me.初療年号.SelectedIndex
        Me.同意自年.Text = Me.初療年.Text
        Me.同意自月.Text = Me.初療月.Text
        Me.同意自日.Text = Me.初療日.Text

        Dim d要加療期間年月日 As Date
        ' Example after the cutoff: a first treatment on day 20 of month 3 is past 15, so 6 months
        ' are added to give month 9, and 同意至日 becomes 30, the number of days in that month.
        If Int32.Parse(Me.初療日.Text) <= 15 Then
            d要加療期間年月日 = d_初療日.AddMonths(M要加療期間1)
        Else
            d要加療期間年月日 = d_初療日.AddMonths(M要加療期間2)
        End If

        Dim i要加療期間月末日 As Integer = System.DateTime.DaysInMonth(CInt(d要加療期間年月日.Year), CInt(d要加療期間年月日.Month))

        Me.同意至年号.Text = d要加療期間年月日.ToString("gg", CI_jaJP)
        ' Leading zeros are trimmed so the year matches the unpadded form that the "ggy" check
        ' expects, e.g. "05" becomes "5".
        Me.同意至年.Text = d要加療期間年月日.ToString("yy", CI_jaJP).TrimStart("0"c)
        Me.同意至月.Text = d要加療期間年月日.Month
        Me.同意至日.Text = i要加療期間月末日
    End Sub

    ''' <summary>
    ''' 同意日入力チェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 同意日_Validated(sender As Object, e As EventArgs) Handles 同意日.Validated
        ' Works like the first-treatment handler, but the consent period starts from the consent
        ' date. When the first treatment is in the M月度 month and falls before consent plus one
        ' month, it exits and leaves the period as the first-treatment handler set it.
        Dim d_初療日 As Date
        Dim d_同意日 As Date
        Dim s_同意日 As String

        s_同意日 = Me.同意年号.Text + Me.同意年.Text.Trim + "年" + Me.同意月.Text.Trim + "月" + Me.同意日.Text.Trim + "日"

        If String.IsNullOrEmpty(Me.同意年.Text.Trim) = True Then Exit Sub
        If String.IsNullOrEmpty(Me.同意月.Text.Trim) = True Then Exit Sub
        If String.IsNullOrEmpty(Me.同意日.Text.Trim) = True Then Exit Sub

        If Me.同意年.Modified = False AndAlso Me.同意月.Modified = False AndAlso Me.同意日.Modified = False Then Exit Sub

        Me.同意年.Modified = False
        Me.同意月.Modified = False
        Me.同意日.Modified = False

        If Date.TryParse(s_同意日, CI_jaJP, DateTimeStyles.AssumeLocal, d_同意日) = False Then
            MessageBox.Show("[同意日]を確認して下さい。（日付形式不正）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.同意年.Focus()
            Exit Sub
        Else
            If Me.同意年号.Text + Me.同意年.Text.Trim <> Date.Parse(d_同意日).ToString("ggy", CI_jaJP) Then
                MessageBox.Show("[同意日]を確認してください。" + vbNewLine + "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.同意年.Focus()
                Exit Sub
            End If
        End If

        'と言う事は必ず初療月期は上記チェック条件から外れているが、
        'チェック条件は同意月が初療月より小さい場合の条件文なので、文字列チェック(ToString("yyyy/MM"))で条件チェックしてる。
        Date.TryParse(Me.初療年号.Text + Me.初療年.Text.Trim + "年" + Me.初療月.Text.Trim + "月" + Me.初療日.Text.Trim + "日", CI_jaJP, DateTimeStyles.AssumeLocal, d_初療日)
        ' The first-treatment parse result above is not checked; if it fails, d_初療日 keeps Date's
        ' default value and that value is compared here.
        If Date.Parse(M月度).ToString("yyyy/MM") = d_初療日.ToString("yyyy/MM") Then
            Dim d要加療期間 As Date = DateAdd(DateInterval.Month, 1, d_同意日)

            ' yyyyMMdd strings compare in date order; a first treatment on or after consent plus
            ' one month falls through, and the consent date then sets the period.
            If d要加療期間.ToString("yyyyMMdd") > d_初療日.ToString("yyyyMMdd") Then Exit Sub
        End If

        '要加療期間1
        If d_同意日.ToString("yyyy/MM/dd") < "2018/10/01" Then
            M要加療期間1 = 2
            M要加療期間2 = 3
        Else
            M要加療期間1 = 5
            M要加療期間2 = 6
        End If

        'セット(同意開始年月日セット)
        Me.同意自年号.SelectedIndex = Me.同意年号.SelectedIndex
        Me.同意自年.Text = Me.同意年.Text
        Me.同意自月.Text = Me.同意月.Text
        Me.同意自日.Text = Me.同意日.Text

        Dim d要加療期間年月日 As Date
        If Int32.Parse(Me.同意日.Text) <= 15 Then
            d要加療期間年月日 = d_同意日.AddMonths(M要加療期間1)
        Else
            d要加療期間年月日 = d_同意日.AddMonths(M要加療期間2)
        End If

        Dim i要加療期間月末日 As Integer = System.DateTime.DaysInMonth(CInt(d要加療期間年月日.Year), CInt(d要加療期間年月日.Month))

        Me.同意至年号.Text = d要加療期間年月日.ToString("gg", CI_jaJP)
        Me.同意至年.Text = d要加療期間年月日.ToString("yy", CI_jaJP).TrimStart("0"c)
        Me.同意至月.Text = d要加療期間年月日.Month
        Me.同意至日.Text = i要加療期間月末日
    End Sub

    ''' <summary>
    ''' 同意医師名F1キーイベント
    ''' </summary>
    ''' <param name="Sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 同意医師名_KeyDown(Sender As Object, e As KeyEventArgs) Handles 同意医師名.KeyDown
        ' F1 in the doctor-name box runs the same search as clicking the button.
        Select Case e.KeyCode
            Case Keys.F1
                Btn_同意検索.PerformClick()
        End Select
    End Sub

    ''' <summary>
    ''' '同意期間指定オプション
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lbl_同意期間指定_Click(sender As Object, e As EventArgs) Handles lbl_同意期間指定.Click
        ' Clicking the label toggles the check box, so the label works as part of the control.
        Me.Chk_同意期間指定.Checked = Not Me.Chk_同意期間指定.Checked
    End Sub

    ''' <summary>
    ''' 上記傷病に同じチェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chk_同意傷病名_Click(sender As Object, e As EventArgs) Handles chk_同意傷病名.Click
        ' This only shows a message when M同意傷病名FLG is 1; the handler does not change Checked
        ' itself.
        If M同意傷病名FLG = 1 Then
            MessageBox.Show("「上記傷病名に同じ」チェックは変更できません。" + vbNewLine + "（チェックON固定です）", "チェック", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' 傷病名(複数選択同時入力処理)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 傷病名_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 傷病名.SelectedIndexChanged
        ' When the text saved by SelectionChangeCommitted ends in 、, ・ or 。, the newly selected
        ' item is appended to it, and the joined string is added as a new item and selected.
        ' Example: saved 腰痛、 and a pick of 肩こり adds and selects 腰痛、肩こり.
        If Not String.IsNullOrEmpty(s傷病名) Then
            Dim c As String = Mid(s傷病名, Len(s傷病名), 1)
            If c = "、" OrElse c = "・" OrElse c = "。" Then
                s傷病名 = s傷病名 & 傷病名.Text
                傷病名.Items.Add(s傷病名)
                Dim nIndex As Integer = 傷病名.FindStringExact(s傷病名)
                傷病名.SelectedIndex = nIndex
            End If
        End If
    End Sub

    Private Sub 傷病名_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles 傷病名.SelectionChangeCommitted
        ' Saves the text at each committed selection for the joining above.
        s傷病名 = 傷病名.Text
    End Sub

    Private Sub 傷病名_GotFocus(Sender As Object, e As EventArgs) Handles 傷病名.GotFocus
        ' Moves the caret to the end, so typing continues the existing name.
        If Sender.Text.Length > 0 Then
            Sender.SelectionStart = Sender.Text.Length
        End If
    End Sub

    ''' <summary>
    ''' 業務上外
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 業務上外_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 業務上外.SelectedIndexChanged
        ' Index 0 is the only choice that enables 業務上その他.
        If 業務上外.SelectedIndex = 0 Then
            業務上その他.Enabled = True
        Else
            業務上その他.Enabled = False
        End If
    End Sub

    Private Sub レセプト摘要_Enter(sender As Object, e As EventArgs) Handles レセプト摘要.Enter
        レセプト摘要.SelectionStart = 0
    End Sub
    Private Sub レセプト摘要_KeyDown(Sender As Object, e As KeyEventArgs) Handles レセプト摘要.KeyDown
        Select Case e.KeyCode
            Case Keys.F4
                ' F4 switches between the collapsed height (the label's height) and レセ摘要Height,
                ' and BringToFront lets the expanded box overlap the controls below; any height
                ' other than the label's collapses it.
                If レセプト摘要.Height = lbl_レセプト摘要.Height Then
                    レセプト摘要.Height = レセ摘要Height
                    レセプト摘要.BringToFront()
                Else
                    レセプト摘要.Height = Me.lbl_レセプト摘要.Height
                End If
        End Select
    End Sub
    Private Sub レセプト摘要_LostFocus(sender As Object, e As EventArgs) Handles レセプト摘要.LostFocus
        ' Losing focus collapses the box, so it does not stay expanded.
        If レセプト摘要.Height = レセ摘要Height Then
            レセプト摘要.Height = Me.lbl_レセプト摘要.Height
        End If
    End Sub

    Private Sub 紹介状_Enter(sender As Object, e As EventArgs) Handles 紹介状.Enter
        紹介状.SelectionStart = 0
    End Sub
    Private Sub 紹介状_KeyDown(Sender As Object, e As KeyEventArgs) Handles 紹介状.KeyDown
        Select Case e.KeyCode
            Case Keys.F4
                ' This is the same F4 switch as レセプト摘要, but collapsing also moves Top back to the
                ' label's Top.
                If 紹介状.Height = lbl_紹介状.Height Then
                    紹介状.Height = 紹介状Height
                    紹介状.Top = Me.紹介状.Top
                    紹介状.BringToFront()
                Else
                    紹介状.Height = Me.lbl_紹介状.Height
                    紹介状.Top = Me.lbl_紹介状.Top
                End If
        End Select
    End Sub
    Private Sub 紹介状_LostFocus(sender As Object, e As EventArgs) Handles 紹介状.LostFocus
        If 紹介状.Height = 紹介状Height Then
            紹介状.Height = Me.lbl_紹介状.Height
            紹介状.Top = Me.lbl_紹介状.Top
        End If
    End Sub

    Private Sub TextBox_Enter(Sender As Object, e As EventArgs)
        ' The exact type check skips controls derived from TextBox; IME-disabled boxes select all
        ' so typing replaces the value, and the others put the caret at the end.
        If Sender.GetType Is GetType(Windows.Forms.TextBox) Then
            If Sender.IMEMode = Windows.Forms.ImeMode.Disable Then
                Sender.SelectAll()
            Else
                Sender.SelectionStart = Sender.Text.Length
            End If
        End If
    End Sub

    Private Sub TextBox_TextChanged(Sender As Object, e As EventArgs)

        ' The byte limit applies only when MaxLength is 0 or less; a positive MaxLength leaves
        ' limiting to the control's own character count.
        If Sender.MaxLength > 0 Then
            Exit Sub
        End If
        Dim MaxByte As Integer               'TextBoxの文字数（最大バイト数）
        Dim StringByte As Integer            'TextBoxの文字数（現在のバイト数）
        Select Case True
            ' The byte limit is chosen by control Name, and any name not listed gets 50.
            Case Sender.Name = "発病年" Or Sender.Name = "発病月" Or Sender.Name = "発病日"
                MaxByte = 6  'UPDATE 2019/04/05
            Case Sender.Name = "傷病名"
                MaxByte = 60         'UPDATE 2014/04/04
            Case Sender.Name = "傷病名その他"
                MaxByte = 30          'UPDATE 2014/04/04
            Case Sender.Name = "症状" Or Sender.Name = "経過等1" Or Sender.Name = "経過等2" Or Sender.Name = "施術録備考" Or Sender.Name = "同意住所"
                MaxByte = 80
            Case Sender.Name = "業務上その他"
                MaxByte = 12
            Case Sender.Name = "同意医師名" Or Sender.Name = "同意フリガナ"
                MaxByte = 20
            Case Sender.Name = "レセプト摘要"
                MaxByte = 600  'UPDATE 2016/11/22
            Case Sender.Name = "口頭同意その他"
                MaxByte = 20  'UPDATE 2019/04/05
            Case Sender.Name = "依頼書症状" Or Sender.Name = "依頼書施術内容" Or Sender.Name = "紹介状"
                MaxByte = 500
            Case Else
                MaxByte = 50
        End Select

        ' Bytes are counted in code page 932, where a double-byte character counts 2. Example for
        ' 業務上その他, limit 12: six double-byte characters make 12 bytes and pass, while a seventh
        ' makes 14, so the text is cut back to its first 12 bytes.
        StringByte = System.Text.Encoding.GetEncoding(932).GetByteCount(Sender.Text)
        If MaxByte < StringByte Then
            Dim bt As Byte() = System.Text.Encoding.GetEncoding(932).GetBytes(Sender.Text)
            If System.Text.Encoding.GetEncoding(932).GetByteCount(System.Text.Encoding.GetEncoding(932).GetChars(bt, 0, MaxByte)) > MaxByte Then MaxByte -= 1 ' a cut inside a double-byte character: cut before it
            Sender.Text = System.Text.Encoding.GetEncoding(932).GetChars(bt, 0, MaxByte)
            Sender.SelectionStart = MaxByte
        End If

    End Sub

    Private Sub TextBox数値_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        ' Any key that is neither a digit nor a control character such as Backspace is dropped;
        ' Char.IsDigit also accepts full-width digits.
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub Check_CheckedChanged(Sender As Object, e As EventArgs)
        ' Checked boxes turn medium blue, and unchecked ones go back to the system text colour.
        If Sender.Checked = True Then
            Sender.ForeColor = Color.MediumBlue
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

#End Region

End Class
