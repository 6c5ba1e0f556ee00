' Sets up a form for entering one patient's treatment days for a month, and routes navigation to
' the other sheets. On first load it scales the grid and lays out one calendar cell per day of the
' month in M月度. Each cell gets a day label, three treatment toggles, a practitioner-number box, a
' previous-home dropdown, a visit toggle and a hidden flag label. Each kind of control is kept in
' a shared Ctrl_ array indexed from zero by day. Form-level key handling maps Enter and the
' function keys onto focus moves and the navigation buttons, and the button handlers copy header
' values into the target form before showing it and hiding this one.
Partial Public Class 施術シート
    Inherits System.Windows.Forms.Form

#Region "FORM LOAD"
    Private Sub 施術シート_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono raises Load again when the start-up pre-show's ShowInTaskbar change remakes the
        ' handle; the day controls (and the lists 施術シート設定 fills) are made once.
        If Ctrl_日 IsNot Nothing Then Exit Sub
        lbl_当月度.Text = 患者シート.lbl_当月度.Text
        lbl_施術者名.Text = 患者シート.lbl_施術者名.Text

        '*** ビュー設計での作成環境と実行環境の設定サイズの違いを相殺（DPI100%なら1.0） ***
        aScale率 = CDec(AutoScaleDimensions.Height / 96.0F)

        ' Each size is multiplied by aScale率. For example, a factor of 1.25 turns a 20-pixel row
        ' template into 25 pixels. CInt rounds the result.
        With DataGridView

            '列見出し
            .ColumnHeadersHeight = CInt(.ColumnHeadersHeight * aScale率)
            '行
            .RowTemplate.Height = CInt(.RowTemplate.Height * aScale率)
            '行ヘッダー
            .RowHeadersWidth = CInt(.RowHeadersWidth * aScale率)
            '列
            For ColNum As Integer = 0 To 5 - 1
                ' Only the first five columns are scaled, so the grid must have at least five
                ' columns or this indexing throws.
                .Columns(ColNum).Width = CInt(.Columns(ColNum).Width * aScale率)
            Next ColNum

        End With

        With DataGridView.RowTemplate.DefaultCellStyle
            .SelectionBackColor = 選択BackColor
            .SelectionForeColor = 選択ForeColor
        End With


        ' Weekday with Sunday first returns 1 to 7, so subtracting 1 gives the column of day 1.
        ' For example, a month starting on Wednesday gives 4 - 1 = 3, so three blank cells come
        ' before day 1.
        Dim w初日 As Short = CShort(Weekday(Date.Parse(M月度), FirstDayOfWeek.Sunday) - 1) '初日の曜日、日=0,月=1,火=2,,,,,土=6

        ' w末日 is 28 to 31, and it sizes every per-day array and loop below.
        w末日 = System.DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month)
        Dim y As Short = 0
        ' x is the weekday column of the next cell and y is its week row. Both start where day 1
        ' falls.
        Dim x As Short = w初日

        Dim w行 As Short = 0
        Dim w列 As Short = 0
        ' KH日 is a layout template: its scaled position is the calendar origin, and its size and
        ' font are copied into every day cell.
        Dim aLeft As Short = CShort((KH日.Location.X) * aScale率)
        Dim aTop As Short = CShort((KH日.Location.Y) * aScale率)
        ' Each day uses six consecutive tab indexes, so day 1 gets 9 to 14, day 2 gets 15 to 20,
        ' and so on.
        Dim aTabindex As Short = 9         'タブインデックス

        ' Layout stays suspended while dozens of controls are added, until ResumeLayout below.
        Me.SuspendLayout()

        '製表月度の初日までの空白セルを設定する
        If (x > 0) Then
            ' The filler labels are not kept in any array. They step by a fixed 139 units scaled,
            ' not by the KH日 width.
            For i As Integer = 0 To x - 1
                Dim Window As New Label
                Window.Name = "wLabel" + i.ToString
                Window.Location = New Point(CInt(aLeft + (139 * aScale率) * i), aTop)
                Window.Size = KH日.Size
                Window.BorderStyle = BorderStyle.FixedSingle
                Window.BackColor = SystemColors.Control
                Me.Controls.Add(Window)
            Next
        End If

        ' Index 0 of every array is day 1, so a day's number is always Idx + 1.
        ReDim Ctrl_日(w末日 - 1)
        ReDim Ctrl_施術A(w末日 - 1)
        ReDim Ctrl_施術B(w末日 - 1)
        ReDim Ctrl_施術C(w末日 - 1)
        ReDim Ctrl_訪問(w末日 - 1)
        ReDim Ctrl_前患家名(w末日 - 1)
        ReDim Ctrl_施術者番号(w末日 - 1)
        ReDim Ctrl_施術FLG(w末日 - 1)

        For Idx As Integer = 0 To w末日 - 1                                                   '末日まで繰り返し

            Ctrl_日(Idx) = New Label
            Ctrl_施術A(Idx) = New CheckBox
            Ctrl_施術B(Idx) = New CheckBox
            Ctrl_施術C(Idx) = New CheckBox
            Ctrl_訪問(Idx) = New CheckBox
            Ctrl_前患家名(Idx) = New ComboBox
            Ctrl_施術者番号(Idx) = New TextBox
            Ctrl_施術FLG(Idx) = New Label

            '日付行が6行を超えないよう
            If (x >= 7) Then                                                                '１週は７日
                ' When the column passes Saturday, the cell wraps to Sunday of the next row. A
                ' 31-day month starting on Friday needs 5 + 31 = 36 cells, which ends on row y =
                ' 5, the sixth row.
                x = 0
                y = y + 1
            End If

            Dim w施術行Top As Integer                                                             '各行の上部座標
            Dim w施術列Left As Integer                                                            '各列の内部座標
            ' The step is one pixel less than the cell size, so neighbouring FixedSingle cells
            ' overlap and share a single border line.
            w行 = CShort((KH日.Size.Height - 1) * aScale率 * y)
            w列 = CShort((KH日.Size.Width - 1) * aScale率 * x)

            Ctrl_日(Idx).Name = "日" + String.Format("{0:D2}", Idx)
            Ctrl_日(Idx).Location = New Point(aLeft + w列, aTop + w行)
            Ctrl_日(Idx).Size = KH日.Size
            Ctrl_日(Idx).BorderStyle = BorderStyle.FixedSingle
            Ctrl_日(Idx).BackColor = SystemColors.Window
            Ctrl_日(Idx).Text = (Idx + 1).ToString
            Ctrl_日(Idx).Font = KH日.Font
            ' Column 0 is Sunday, and its day numbers are drawn in maroon.
            If x = 0 Then
                Ctrl_日(Idx).ForeColor = Color.Maroon
            Else
                Ctrl_日(Idx).ForeColor = SystemColors.WindowText
            End If

            ' The inner controls take X from the template's own form position, so aLeft is not
            ' added. Their Y is aTop plus the row offset, nudged 2 units down.
            w施術列Left = KH施術.Location.X                                                     '各列の内部座標
            Ctrl_施術A(Idx).Name = "施術A" + String.Format("{0:D2}", Idx)
            ' Tag holds the zero-based day index, which is the control's position in each Ctrl_
            ' array, so a handler given only the sender can find its day.
            Ctrl_施術A(Idx).Tag = Idx
            ' Button appearance makes the checkbox a toggle button.
            Ctrl_施術A(Idx).Appearance = Appearance.Button
            Ctrl_施術A(Idx).FlatStyle = FlatStyle.Standard
            Ctrl_施術A(Idx).Location = New Point(CInt(w列 + w施術列Left * aScale率), CInt(aTop + w行 + (2 * aScale率)))
            Ctrl_施術A(Idx).Size = KH施術.Size
            Ctrl_施術A(Idx).Font = KH施術.Font
            Ctrl_施術A(Idx).BackColor = SystemColors.Control
            Ctrl_施術A(Idx).ForeColor = SystemColors.ControlText
            Ctrl_施術A(Idx).TextAlign = ContentAlignment.MiddleCenter
            Ctrl_施術A(Idx).TabIndex = aTabindex

            ' Treatments A, B and C step by width - 1 so their borders overlap, while the step
            ' before the practitioner box uses the full width.
            w施術列Left = w施術列Left + (KH施術.Size.Width - 1)                                 '次の列への移動
            Ctrl_施術B(Idx).Name = "施術B" + String.Format("{0:D2}", Idx)
            Ctrl_施術B(Idx).Tag = Idx
            Ctrl_施術B(Idx).Appearance = Appearance.Button
            Ctrl_施術B(Idx).FlatStyle = FlatStyle.Standard
            Ctrl_施術B(Idx).Location = New Point(CInt(w列 + w施術列Left * aScale率), CInt(aTop + w行 + (2 * aScale率)))
            Ctrl_施術B(Idx).Size = KH施術.Size
            Ctrl_施術B(Idx).Font = KH施術.Font
            Ctrl_施術B(Idx).BackColor = SystemColors.Control
            Ctrl_施術B(Idx).ForeColor = SystemColors.ControlText
            Ctrl_施術B(Idx).TextAlign = ContentAlignment.MiddleCenter
            Ctrl_施術B(Idx).TabIndex = aTabindex + 1

            w施術列Left = w施術列Left + (KH施術.Size.Width - 1)                                 '次の列への移動
            Ctrl_施術C(Idx).Name = "施術C" + String.Format("{0:D2}", Idx)
            Ctrl_施術C(Idx).Tag = Idx
            Ctrl_施術C(Idx).Appearance = Appearance.Button
            Ctrl_施術C(Idx).FlatStyle = FlatStyle.Standard
            Ctrl_施術C(Idx).Location = New Point(CInt(w列 + w施術列Left * aScale率), CInt(aTop + w行 + (2 * aScale率)))
            Ctrl_施術C(Idx).Size = KH施術.Size
            Ctrl_施術C(Idx).Font = KH施術.Font
            Ctrl_施術C(Idx).BackColor = SystemColors.Control
            Ctrl_施術C(Idx).ForeColor = SystemColors.ControlText
            Ctrl_施術C(Idx).TextAlign = ContentAlignment.MiddleCenter
            Ctrl_施術C(Idx).TabIndex = aTabindex + 2

            w施術列Left = w施術列Left + KH施術.Size.Width                                      '次の列への移動
            Ctrl_施術者番号(Idx).Name = "施術者番号" + String.Format("{0:D2}", Idx)
            Ctrl_施術者番号(Idx).Tag = Idx
            Ctrl_施術者番号(Idx).AutoSize = False
            Ctrl_施術者番号(Idx).BorderStyle = BorderStyle.FixedSingle
            ' With ImeMode set to Disable, the loop at the end of Load also attaches
            ' TextBox_KeyPress to these per-day boxes. MaxLength keeps each entry to one
            ' character.
            Ctrl_施術者番号(Idx).ImeMode = ImeMode.Disable
            Ctrl_施術者番号(Idx).Font = KH施術者番号.Font
            Ctrl_施術者番号(Idx).Size = KH施術者番号.Size
            Ctrl_施術者番号(Idx).MaxLength = 1
            Ctrl_施術者番号(Idx).TextAlign = HorizontalAlignment.Center
            Ctrl_施術者番号(Idx).Location = New Point(CInt(w列 + w施術列Left * aScale率), CInt(aTop + w行 + (4 * aScale率)))
            Ctrl_施術者番号(Idx).TabIndex = aTabindex + 3

            w施術列Left = KH前患家名.Location.X                                                 '各列の内部座標
            w施術行Top = KH前患家名.Location.Y                                                  '各行の上部座標
            Ctrl_前患家名(Idx).Name = "前患家名" + String.Format("{0:D2}", Idx)
            Ctrl_前患家名(Idx).Tag = Idx
            ' The combo's Y uses the template's form-absolute Y scaled plus the row offset,
            ' without aTop. DropDownList allows only listed items to be chosen.
            Ctrl_前患家名(Idx).Location = New Point(CInt(w列 + w施術列Left * aScale率), CInt(w行 + w施術行Top * aScale率))
            Ctrl_前患家名(Idx).Font = KH前患家名.Font
            Ctrl_前患家名(Idx).DropDownStyle = ComboBoxStyle.DropDownList
            Ctrl_前患家名(Idx).DropDownWidth = 120
            Ctrl_前患家名(Idx).Width = KH前患家名.Width
            Ctrl_前患家名(Idx).TabIndex = aTabindex + 4

            '訪問
            w施術列Left = w施術列Left + Ctrl_前患家名(Idx).Width
            ' The visit toggle sits just right of the combo and 2 units higher.
            w施術行Top = w施術行Top - 2
            Ctrl_訪問(Idx).Name = "訪問" + String.Format("{0:D2}", Idx)
            Ctrl_訪問(Idx).Tag = Idx
            Ctrl_訪問(Idx).Appearance = Appearance.Button
            Ctrl_訪問(Idx).FlatStyle = FlatStyle.Standard
            Ctrl_訪問(Idx).Location = New Point(CInt(w列 + w施術列Left * aScale率), CInt(w行 + w施術行Top * aScale率))
            Ctrl_訪問(Idx).Size = KH訪問.Size
            Ctrl_訪問(Idx).Font = KH訪問.Font
            Ctrl_訪問(Idx).BackColor = SystemColors.Control
            Ctrl_訪問(Idx).ForeColor = SystemColors.ControlText
            Ctrl_訪問(Idx).Text = "訪問"
            Ctrl_訪問(Idx).TextAlign = ContentAlignment.MiddleCenter
            ' With AutoCheck off, a click does not toggle Checked, so the state changes only when
            ' code sets it. The Click handler wired below receives the clicks.
            Ctrl_訪問(Idx).AutoCheck = False
            Ctrl_訪問(Idx).TabIndex = aTabindex + 5

            ' The hidden flag label keeps a per-day state as text, starting at "0".
            Ctrl_施術FLG(Idx).Name = "施術FLG" + String.Format("{0:D2}", Idx)
            Ctrl_施術FLG(Idx).Tag = Idx
            Ctrl_施術FLG(Idx).Location = New Point(aLeft + w列, aTop + w行)
            Ctrl_施術FLG(Idx).Size = 施術FLG.Size
            Ctrl_施術FLG(Idx).BorderStyle = BorderStyle.FixedSingle
            Ctrl_施術FLG(Idx).Text = "0"
            Ctrl_施術FLG(Idx).Visible = False

            ' Controls added later sit lower in z-order, so at this point each day label is above
            ' the controls placed over it.
            Me.Controls.Add(Ctrl_日(Idx))
            Me.Controls.Add(Ctrl_施術A(Idx))
            Me.Controls.Add(Ctrl_施術B(Idx))
            Me.Controls.Add(Ctrl_施術C(Idx))
            Me.Controls.Add(Ctrl_訪問(Idx))
            Me.Controls.Add(Ctrl_前患家名(Idx))
            Me.Controls.Add(Ctrl_施術者番号(Idx))
            Me.Controls.Add(Ctrl_施術FLG(Idx))

            ' The handlers are attached once per control, and the guard at the top of Load keeps
            ' them from being attached twice.
            AddHandler Ctrl_施術A(Idx).CheckedChanged, AddressOf 施術A_CheckedChanged
            AddHandler Ctrl_施術B(Idx).CheckedChanged, AddressOf 施術B_CheckedChanged
            AddHandler Ctrl_施術C(Idx).CheckedChanged, AddressOf 施術C_CheckedChanged
            AddHandler Ctrl_訪問(Idx).Click, AddressOf 訪問_Click
            AddHandler Ctrl_訪問(Idx).CheckedChanged, AddressOf 訪問_CheckedChanged
            AddHandler Ctrl_訪問(Idx).VisibleChanged, AddressOf 訪問_VisibleChanged
            AddHandler Ctrl_前患家名(Idx).SelectedIndexChanged, AddressOf 前患家名_SelectedIndexChanged
            AddHandler Ctrl_前患家名(Idx).KeyDown, AddressOf 前患家名_KeyDown

            ' Advancing aTabindex by 6 keeps each day's block contiguous, matching the offsets +0
            ' to +5 above.
            x = x + 1                                                                           '次の列へ
            aTabindex = CShort(aTabindex + 6)                                                   'タブ順を更新
        Next Idx
        ' The labels are already children of the form. Re-adding them serves to push them behind
        ' the buttons, combo and box drawn over each cell.
        Me.Controls.AddRange(Ctrl_日)
        ' Mono leaves a child that is added again where it is, so the labels are sent back here as .NET does.
        Array.ForEach(Ctrl_日, Sub(c) c.SendToBack())

        ' A sixth week row pushes the notes box down. At a scale of 1.0 it becomes 108 high with
        ' its top at 580, and its label and caption follow it.
        If y = 5 Then
            経過所見.Height = CInt(150 * aScale率 - 42 * aScale率)
            経過所見.Top = CInt(538 * aScale率 + 42 * aScale率)
            lbl_経過所見.Height = 経過所見.Height
            lbl_経過所見.Top = 経過所見.Top
            lbl_経過所見説明.Top = 経過所見.Top - lbl_経過所見説明.Height
        End If
        経過所見.TabIndex = aTabindex + 1
        ' After a 31-day month, aTabindex is 9 + 6 × 31 = 195, so the notes box gets 196 and the
        ' reset button gets 201. Both come after every day's controls.
        Btn_リセット.TabIndex = aTabindex + 6

        Me.ResumeLayout()
        '配列をリセット
        For Idx As Integer = 0 To w末日 - 1
            ' All per-day inputs start hidden, leaving only the day labels showing. The flag
            ' labels were already made invisible.
            Ctrl_施術A(Idx).Visible = False
            Ctrl_施術B(Idx).Visible = False
            Ctrl_施術C(Idx).Visible = False
            Ctrl_訪問(Idx).Visible = False
            Ctrl_前患家名(Idx).Visible = False
            Ctrl_施術者番号(Idx).Visible = False
        Next Idx

        For idx As Integer = 0 To 7 - 1
            ' The list holds seven months starting from the sheet's own month, so index 0 is the
            ' current month. Each entry is formatted with the era pattern "ggy" of CI_jaJP.
            Dim aDate As Date = Date.Parse(M月度).AddMonths(idx)
            集計月度.Items.Add(aDate.ToString("ggy", CI_jaJP) + "年" + CStr(aDate.Month) + "月分")
        Next
        '集計月度
        集計月度.SelectedIndex = 0
        '転帰
        転帰.SelectedIndex = 0

        ' Turning sorting off keeps the grid rows in the order they were filled.
        For Each DGVC As DataGridViewColumn In DataGridView.Columns                           '列のソートを禁止
            DGVC.SortMode = DataGridViewColumnSortMode.NotSortable
        Next DGVC

        ' The legend lists name 0 without a number, then each non-empty name under its index, and
        ' always ends with 9. For example, names {"A", "", "C"} give " ：A", "2：C" and "9：印字しない".
        If M従事施術者FLG = 1 Then
            lbl_施術者番号.Text = "◆従事施術者◆"
            lbl_施術者番号.Text += vbCrLf + " ：" + M従事施術者名(0) + vbCrLf
            For idx As Integer = 1 To M従事施術者名.Length - 1
                If M従事施術者名(idx) <> "" Then
                    lbl_施術者番号.Text += idx.ToString + "：" + M従事施術者名(idx) + vbCrLf
                End If
            Next
            lbl_施術者番号.Text += "9：印字しない"
        End If

        ' Only direct children of the form are visited. TextBoxes inside containers get neither
        ' handler.
        For Each Ctl As Control In Me.Controls
            If TypeOf Ctl Is TextBox Then
                AddHandler Ctl.Enter, AddressOf TextBox_Enter
                If Ctl.ImeMode = ImeMode.Disable Then
                    AddHandler Ctl.KeyPress, AddressOf TextBox_KeyPress
                End If
            End If
        Next Ctl
        ' The notes box is excluded from TextBox_Enter after the loop may have attached it.
        RemoveHandler 経過所見.Enter, AddressOf TextBox_Enter

    End Sub
#End Region

#Region "FORM KEYDOWN/KEYPRESS"
    ''' <summary>
    ''' Enter moves focus forward with tab stops, nesting and wrap-around, except in レセプト患家名 or with
    ''' Ctrl held. Shift+F5 to Shift+F10 and Alt+F4 press the navigation buttons, and F9 does
    ''' nothing.
    ''' </summary>
    Private Sub 施術シート_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown            'キー操作

        Select Case e.KeyCode
            Case Keys.Enter
                If Me.ActiveControl.Name.ToString = "レセプト患家名" Then GoTo In_End
                If (e.Modifiers And Keys.Control) = Keys.Control Then GoTo In_End
                e.Handled = True
                ' The arguments are: forward, tab-stop controls only, include nested controls, and
                ' wrap past the last control.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            Case Keys.F4
                If e.Alt = False Then GoTo In_End
                e.Handled = True
                Btn_患者.PerformClick()
            Case Keys.F5
                If e.Shift = False Then GoTo In_End
                Btn_患者.PerformClick()
            Case Keys.F6
                If e.Shift = False Then GoTo In_End
                Btn_傷病.PerformClick()
            Case Keys.F7
                If e.Shift = False Then GoTo In_End
                Btn_保険証.PerformClick()
            Case Keys.F8
                If e.Shift = False Then GoTo In_End
                Btn_報告書.PerformClick()
            Case Keys.F10
                If e.Shift = False Then GoTo In_End
                Btn_印刷.PerformClick()
            Case Keys.Escape
                GoTo In_Esc
            Case Keys.F9
                GoTo In_End
        End Select
        Exit Sub
In_Esc:
        ' Escape jumps to 転帰 unless focus is in レセプト患家名.
        If Me.ActiveControl.Name.ToString <> "レセプト患家名" Then 転帰.Focus()
In_End:
    End Sub

    ''' <summary>
    ''' While Ctrl is down, typed characters are swallowed everywhere except the notes box. A
    ''' carriage return is always marked handled so it inserts nothing.
    ''' </summary>
    Private Sub 施術シート_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress       'キー操作
        If Me.ActiveControl IsNot 経過所見 AndAlso Control.ModifierKeys = Keys.Control Then e.Handled = True : Exit Sub
        If e.KeyChar = Chr(13) Then e.Handled = True
    End Sub

#End Region

#Region "FORM_CLOSED イベント"
    ''' <summary>
    ''' Disposing on close also disposes every child control, including the per-day controls created
    ''' in Load.
    ''' </summary>
    Private Sub 施術シート_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Me.Dispose()

    End Sub
#End Region

#Region " CREATEPARAMS ペイント制御 "
    ''' <summary>
    ''' The extra class-style bit is ORed into the base parameters, so it takes effect whenever the
    ''' window handle is created.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        <System.Security.Permissions.SecurityPermission(Security.Permissions.SecurityAction.Demand, Flags:=Security.Permissions.SecurityPermissionFlag.UnmanagedCode)> Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property
#End Region

#Region "患者遷移は保存なしのため要注意"
    ''' <summary>
    ''' Nothing is saved here, so edits on this sheet are not saved. The patient sheet is shown
    ''' before this one hides, and focus is set only after it is visible.
    ''' </summary>
    Private Sub Btn_患者_Click(sender As Object, e As EventArgs) Handles Btn_患者.Click

        患者シート.Show()
        Me.Hide()
        患者シート.患者名.Focus()

    End Sub
#End Region

#Region "傷病シートへ"
    Private Sub Btn_傷病_Click(sender As Object, e As EventArgs) Handles Btn_傷病.Click

        ' The header labels are copied before Show so they are already filled when the sheet
        ' appears. The treatment type is "マ" when the massage option is checked and "鍼" otherwise.
        With F傷病シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = IIf(患者シート.Opt_マッサージ.Checked = True, "マ", "鍼")

            .Show()
            Me.Hide()
            .発病年号.Focus()
        End With

    End Sub
#End Region

#Region "保険証シートへ"
    Private Sub Btn_保険証_Click(sender As Object, e As EventArgs) Handles Btn_保険証.Click

        With F保険証シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = IIf(患者シート.Opt_マッサージ.Checked, "マ", "鍼")
            .lbl_続柄.Text = 患者シート.続柄.Text
            .lbl_まる福.Text = 患者シート.まる福.Text
            ' The municipality field is enabled only for insurance type index 0, and the まる福 group
            ' only when a non-first まる福 entry is selected.
            .後高_市町村名.Enabled = If(患者シート.保険種別.SelectedIndex = 0, True, False)
            .GroupBoxまる福.Enabled = If(患者シート.まる福.SelectedIndex = 0, False, True)
            .Show()
            Me.Hide()
            .保険者番号.Focus()

        End With

    End Sub
#End Region

#Region "報告書へ"
    Private Sub Btn_報告書_Click(sender As Object, e As EventArgs) Handles Btn_報告書.Click

        With F報告書シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = IIf(患者シート.Opt_マッサージ.Checked, "マ", "鍼")

            ' Only the panel and label matching the treatment type are enabled. The other pair is
            ' disabled.
            If 患者シート.Opt_マッサージ.Checked Then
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
#End Region

#Region "印刷"
    Private Sub Btn_印刷_Click(sender As Object, e As EventArgs) Handles Btn_印刷.Click

        ' Choosing Yes runs the check and then the save, and either one failing cancels printing.
        ' Choosing No prints without saving.
        If MessageBox.Show("印刷する前に、この患者データを保存しますか？" + vbCrLf + "（はい：保存、いいえ：保存しない）", "保存確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            If Not データ保存エラーチェック() Then Exit Sub
            If Not データ保存() Then Exit Sub
        End If
        ' A new print form is created on every click, after 印刷シート設定 has prepared its data.
        Call 印刷シート設定()
        Dim fPrint As New 印刷シート
        fPrint.Show()
        Me.Hide()

    End Sub
#End Region

    Private Sub 集計月度_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 集計月度.SelectedIndexChanged

        ' Index 0 is the sheet's own month, where both return options are cleared and locked.
        ' Setting SelectedIndex to 0 in Load runs this as well.
        If 集計月度.SelectedIndex = 0 Then
            Chk_返戻会.Checked = False
            Chk_返戻会.Enabled = False
            Chk_返戻保.Checked = False
            Chk_返戻保.Enabled = False
        Else
            Chk_返戻会.Enabled = True
            Chk_返戻保.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The two return checkboxes exclude each other. Checking one unchecks the other, whose own
    ''' handler then resets its colour. Sender is late-bound, so the property access resolves at run
    ''' time.
    ''' </summary>
    Private Sub Chk_返戻会_CheckedChanged(Sender As Object, e As EventArgs) Handles Chk_返戻会.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.Red
            Chk_返戻保.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    Private Sub Chk_返戻保_CheckedChanged(Sender As Object, e As EventArgs) Handles Chk_返戻保.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.Red
            Chk_返戻会.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    ''' <summary>
    ''' A checked box is shown in red so a charged first-visit fee stands out.
    ''' </summary>
    Private Sub Chk_初検料_CheckedChanged(Sender As Object, e As EventArgs) Handles Chk_初検料.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.Red
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    ''' <summary>
    ''' A checked box is shown in red so the end-of-treatment state stands out.
    ''' </summary>
    Private Sub Chk_施術終了_CheckedChanged(Sender As Object, e As EventArgs) Handles Chk_施術終了.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.Red
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

End Class
