' Runs a one-month treatment calendar entry form backed by an ACE OLE DB database. On first
' display it reads the data-source folder name from the INI file, opens the connection and one
' reusable command, and loads the first row of Q_施術者 into form fields. Those fields hold the
' target month, institution ID, practitioner names, travel distance and report fee. It then builds
' a Sunday-first weekly grid with one set of input controls per day and hooks their shared event
' handlers. Keyboard, save and close handlers all key off 転帰.Enabled, which is true only while a
' patient's data is open for editing.
Imports System.Text

Partial Public Class 施術カレンダー入力
    Inherits System.Windows.Forms.Form

    Private Sub 施術カレンダー入力_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' A return of -1 means no setup path. End stops the process at once, and nothing has been
        ' opened yet at this point.
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End If

        ToolStripStatusLabel.Text = " INIファイル（DATASOURCE） 読み込み中..."
        ' DoEvents lets the status bar repaint before the blocking INI read and connection open.
        Application.DoEvents()

        Dim wData_Path As String
        Dim wLeft As Short, wTop As Short
        Dim wTabIdx As Short
        Dim wX As Short, wY As Short
        Dim wTop_Add As Short, wLeft_Add As Short
        Dim wX_Add As Integer, wY_Add As Integer

        Dim wName As New StringBuilder
        ' This capacity is also the buffer size given to GetPrivateProfileString, so the NAME
        ' value is limited to what fits in 10 characters including its terminator.
        wName.Capacity = 10
        'データソース - 名前     読み込み
        GetPrivateProfileString("DATASOURCE", "NAME", "", wName, wName.Capacity, 環境INI_Path)
        'データ有り
        If String.IsNullOrEmpty(wName.ToString) = True Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If
        ' The folder name is appended straight to DATA_Path with no separator, so DATA_Path must
        ' already end with one. For example, "C:\D\" plus "A01" opens "C:\D\A01\Data.dat".
        wData_Path = wName.ToString

        ToolStripStatusLabel.Text = " データベース接続中...しばらくお待ち下さい"
        Application.DoEvents()
        Try
            Cnn = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & wData_Path & "\Data.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Cnn.Open()
            ' This single command is reused for every query on this form and is disposed together
            ' with Cnn in FormClosed.
            Cmd = Cnn.CreateCommand
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        ToolStripStatusLabel.Text = " 管理マスタ・施術情報 取得中...しばらくお待ち下さい"
        Application.DoEvents()
        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        Rdr = Cmd.ExecuteReader()
        ' Only the first row of Q_施術者 is used. An empty result is treated as a broken master and
        ' ends the program.
        If Rdr.HasRows = False Then
            Rdr.Close()

            ToolStripStatusLabel.Text = ""
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If
        Rdr.Read()
        ' M月度 is kept as a "yyyy/MM/dd" string and re-parsed with Date.Parse wherever it is
        ' needed.
        M月度 = Date.Parse(Rdr("月度")).ToString("yyyy/MM/dd")
        M機関ID = Rdr("@機関ID")
        M施術所住所 = Rdr("所在地").ToString
        ' With an empty institution ID the name label shows a warning and the month label is left
        ' unset. All other fields are still loaded.
        If String.IsNullOrEmpty(Rdr("@機関ID").ToString) Then
            Me.lbl_施術者名.Text = "？？施術者を確認して下さい"
        Else
            Me.lbl_施術者名.Text = Rdr("施術者名").ToString()
            ' "ggy" formats the era and year according to CI_jaJP, followed by the month number,
            ' giving a heading of the form "[ <era><year>年<month>月分 ]".
            Me.lbl_当月度.Text = " [ " & Date.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & Date.Parse(M月度).Month & "月分 ]"
        End If
        Z_往療基準距離 = Rdr("往療基準距離")
        ' 「従事施術者」の項目（チェック）
        M従事施術者名(0) = Rdr("施術者名").ToString
        ' Slot 0 is the main practitioner. Slots 1 to Length-1 read columns 従事施術者名1, 従事施術者名2 and
        ' so on, and any non-empty slot sets the flag. The flag is only ever set here, never
        ' cleared.
        For ii = 1 To M従事施術者名.Length - 1
            M従事施術者名(ii) = Rdr("従事施術者名" & ii.ToString).ToString
            If Not String.IsNullOrEmpty(M従事施術者名(ii)) Then
                M従事施術者FLG = 1
            End If
        Next
        T_施術報告書交付料 = Rdr("施術報告書交付料")
        Rdr.Close()

        ' This must run before the day grid is built, because the A/B/C buttons copy KH施術.Size.
        ' Without assistants they therefore take the wider KH施術なし width.
        If M従事施術者FLG Then
            Me.lbl_施術者番号.Visible = True
        Else
            Me.KH施術.Width = Me.KH施術なし.Width
        End If


        ToolStripStatusLabel.Text = "端数処理　読込中...しばらくお待ちください"
        Application.DoEvents()
        Dim rtn As Double
        Dim cnt月度 As String, cnt日度 As String
        Dim cnt数値 As Short
        cnt月度 = "保険請求端数処理" : cnt日度 = "DAY" : cnt数値 = 0
        ' The three arguments are reassigned before each call. A negative result means the setting
        ' could not be read, so the existing value of Z_保険端数処理_日 or Z_保険端数処理_月 is kept.
        rtn = 余白設定読込(cnt月度, cnt日度, cnt数値)
        If rtn > -1 Then
            Z_保険端数処理_日 = rtn
        End If
        cnt月度 = "保険請求端数処理" : cnt日度 = "MONTH" : cnt数値 = 0
        rtn = 余白設定読込(cnt月度, cnt日度, cnt数値)
        If rtn > -1 Then
            Z_保険端数処理_月 = rtn
        End If


        Dim wWeek As Short
        ' Weekday with Sunday first returns 1 to 7, so subtracting 1 gives the 0-based column of
        ' day 1. For a month starting on Wednesday: Weekday 4, so wX=3 and three blank cells fill
        ' Sunday to Tuesday.
        wWeek = Weekday(Date.Parse(M月度), FirstDayOfWeek.Sunday)
        wWeek = wWeek - 1

        ' The number of days in the month sizes every per-day control array below.
        w末日 = DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month)

        wY = 0 : wX = wWeek : wTop_Add = 0 : wLeft_Add = 0
        wLeft = KH日.Location.X * aScale率
        wTop = KH日.Location.Y * aScale率

        ' Day controls take tab indexes from 9 upward, six per day: A, B, C, practitioner number,
        ' combo, then visit.
        wTabIdx = 9
        Me.SuspendLayout()
        ' These blank labels fill the weekdays before day 1 in the first row; they get no handlers
        ' and no array slot.
        If wX > 0 Then
            For ii = 0 To wX - 1
                Dim wLabel As New Label
                wLabel.Name = "wLabel" & ii.ToString()
                wLabel.Location = New Point(wLeft + 139 * aScale率 * ii, wTop)
                wLabel.Size = KH日.Size
                wLabel.BorderStyle = BorderStyle.FixedSingle
                wLabel.BackColor = System.Drawing.SystemColors.Control
                Me.Controls.Add(wLabel)
            Next
        End If

        ' ReDim replaces the arrays outright, so index ii always maps to day ii+1 of the month.
        ReDim Ctrl_日(w末日 - 1)
        ReDim Ctrl_施術A(w末日 - 1)
        ReDim Ctrl_施術B(w末日 - 1)
        ReDim Ctrl_施術C(w末日 - 1)
        ReDim Ctrl_訪問(w末日 - 1)
        ReDim Ctrl_前患家名(w末日 - 1)
        ReDim Ctrl_施術者番号(w末日 - 1)
        ReDim Ctrl_施術FLG(w末日 - 1)

        For ii = 0 To w末日 - 1
            Ctrl_日(ii) = New Label
            Ctrl_施術A(ii) = New CheckBox
            Ctrl_施術B(ii) = New CheckBox
            Ctrl_施術C(ii) = New CheckBox
            Ctrl_訪問(ii) = New CheckBox
            Ctrl_前患家名(ii) = New ComboBox
            Ctrl_施術者番号(ii) = New TextBox
            Ctrl_施術FLG(ii) = New Label

            '曜日制御
            If wX >= 7 Then
                wX = 0 : wY += 1
            End If
            ' Stepping by size minus 1 makes adjacent cells overlap by one pixel of border.
            wTop_Add = (KH日.Size.Height - 1) * aScale率 * wY
            wLeft_Add = (KH日.Size.Width - 1) * aScale率 * wX

            '行単位で項目設定
            ' **** 日付
            Ctrl_日(ii).Name = "日" + String.Format("{0:D2}", ii) '番号セット
            Ctrl_日(ii).Location = New Point(wLeft + wLeft_Add, wTop + wTop_Add) '位置

            Ctrl_日(ii).Size = KH日.Size
            Ctrl_日(ii).BorderStyle = BorderStyle.FixedSingle
            Ctrl_日(ii).BackColor = System.Drawing.SystemColors.Window
            Ctrl_日(ii).Text = (ii + 1).ToString '日付がキー
            Ctrl_日(ii).Font = KH日.Font
            ' Only column 0, Sunday, gets a distinct text colour; Saturday uses the normal colour.
            Select Case wX
                Case 0 ' 日曜
                    Ctrl_日(ii).ForeColor = Color.Maroon
                Case Else
                    Ctrl_日(ii).ForeColor = SystemColors.WindowText
            End Select

            ' **** 施術A
            wX_Add = KH施術.Location.X

            Ctrl_施術A(ii).Name = "施術A" + String.Format("{0:D2}", ii) '番号セット
            ' Tag carries the 0-based day index so the shared event handlers can find the other
            ' controls in the same day.
            Ctrl_施術A(ii).Tag = ii '番号セット
            Ctrl_施術A(ii).Appearance = Appearance.Button '外観（押しボタン)
            Ctrl_施術A(ii).FlatStyle = FlatStyle.Standard '平面スタイル
            ' The A/B/C buttons use the template's form X plus the cell offset, not wLeft. B and C
            ' are each shifted by width minus 1 so their borders overlap.
            Ctrl_施術A(ii).Location = New Point(wLeft_Add + (wX_Add * aScale率), wTop + wTop_Add + 2 * aScale率) '位置
            Ctrl_施術A(ii).Size = KH施術.Size
            Ctrl_施術A(ii).Font = KH施術.Font
            Ctrl_施術A(ii).BackColor = System.Drawing.SystemColors.Control
            Ctrl_施術A(ii).ForeColor = System.Drawing.SystemColors.ControlText
            Ctrl_施術A(ii).TextAlign = Drawing.ContentAlignment.MiddleCenter
            Ctrl_施術A(ii).TabIndex = wTabIdx

            ' **** 施術B
            wX_Add += (KH施術.Size.Width - 1)

            Ctrl_施術B(ii).Name = "施術B" + String.Format("{0:D2}", ii) '番号セット
            Ctrl_施術B(ii).Tag = ii '番号セット
            Ctrl_施術B(ii).Appearance = Appearance.Button '外観（押しボタン)
            Ctrl_施術B(ii).FlatStyle = FlatStyle.Standard '平面スタイル
            Ctrl_施術B(ii).Location = New Point(wLeft_Add + (wX_Add * aScale率), wTop + wTop_Add + 2 * aScale率) '位置
            Ctrl_施術B(ii).Size = KH施術.Size
            Ctrl_施術B(ii).Font = KH施術.Font
            Ctrl_施術B(ii).BackColor = System.Drawing.SystemColors.Control
            Ctrl_施術B(ii).ForeColor = System.Drawing.SystemColors.ControlText
            Ctrl_施術B(ii).TextAlign = Drawing.ContentAlignment.MiddleCenter
            Ctrl_施術B(ii).TabIndex = wTabIdx + 1

            ' **** 施術C
            wX_Add += (KH施術.Size.Width - 1)

            Ctrl_施術C(ii).Name = "施術C" + String.Format("{0:D2}", ii) '番号セット
            Ctrl_施術C(ii).Tag = ii '番号セット
            Ctrl_施術C(ii).Appearance = Appearance.Button '外観（押しボタン)
            Ctrl_施術C(ii).FlatStyle = FlatStyle.Standard '平面スタイル
            Ctrl_施術C(ii).Location = New Point(wLeft_Add + (wX_Add * aScale率), wTop + wTop_Add + 2 * aScale率) '位置
            Ctrl_施術C(ii).Size = KH施術.Size
            Ctrl_施術C(ii).Font = KH施術.Font
            Ctrl_施術C(ii).BackColor = System.Drawing.SystemColors.Control
            Ctrl_施術C(ii).ForeColor = System.Drawing.SystemColors.ControlText
            Ctrl_施術C(ii).TextAlign = Drawing.ContentAlignment.MiddleCenter
            Ctrl_施術C(ii).TabIndex = wTabIdx + 2

            ' **** 施術者番号
            wX_Add += KH施術.Size.Width

            Ctrl_施術者番号(ii).Name = "施術者番号" + String.Format("{0:D2}", ii) '番号セット
            Ctrl_施術者番号(ii).Tag = ii '番号セット
            Ctrl_施術者番号(ii).AutoSize = False '自動サイズ変更 無効
            Ctrl_施術者番号(ii).BorderStyle = BorderStyle.FixedSingle '単一罫線
            Ctrl_施術者番号(ii).ImeMode = ImeMode.Disable
            Ctrl_施術者番号(ii).Font = KH施術者番号.Font
            Ctrl_施術者番号(ii).Size = KH施術者番号.Size

            ' One character lets the number box hold exactly one of the single-digit codes listed
            ' in lbl_施術者番号.
            Ctrl_施術者番号(ii).MaxLength = 1 '最大文字数
            Ctrl_施術者番号(ii).TextAlign = HorizontalAlignment.Center '配置（センタリング）
            Ctrl_施術者番号(ii).Location = New Point(wLeft_Add + (wX_Add * aScale率), wTop + wTop_Add + 4 * aScale率) '位置

            Ctrl_施術者番号(ii).TabIndex = wTabIdx + 3

            ' **** 前患家名
            wX_Add = KH前患家名.Location.X
            wY_Add = KH前患家名.Location.Y

            Ctrl_前患家名(ii).Name = "前患家名" + String.Format("{0:D2}", ii) '番号セット
            Ctrl_前患家名(ii).Tag = ii '番号セット
            Ctrl_前患家名(ii).Location = New Point(wLeft_Add + (wX_Add * aScale率), wTop_Add + (wY_Add * aScale率)) '位置
            Ctrl_前患家名(ii).Font = KH前患家名.Font
            Ctrl_前患家名(ii).DropDownStyle = ComboBoxStyle.DropDownList
            Ctrl_前患家名(ii).DropDownWidth = 120
            Ctrl_前患家名(ii).Width = KH前患家名.Width

            Ctrl_前患家名(ii).TabIndex = wTabIdx + 4

            wX_Add += Ctrl_前患家名(ii).Width
            ' The visit button sits right of the combo and 2 units higher.
            wY_Add = wY_Add - 2

            ' **** 訪問
            Ctrl_訪問(ii).Name = "訪問" + String.Format("{0:D2}", ii) '番号セット
            Ctrl_訪問(ii).Tag = ii '番号セット
            Ctrl_訪問(ii).Appearance = Appearance.Button '外観（押しボタン)
            Ctrl_訪問(ii).FlatStyle = FlatStyle.Standard '平面スタイル
            Ctrl_訪問(ii).Location = New Point(wLeft_Add + (wX_Add * aScale率), wTop_Add + (wY_Add * aScale率)) '位置
            Ctrl_訪問(ii).Size = KH訪問.Size
            Ctrl_訪問(ii).Font = KH訪問.Font
            Ctrl_訪問(ii).BackColor = System.Drawing.SystemColors.Control
            Ctrl_訪問(ii).ForeColor = System.Drawing.SystemColors.ControlText
            Ctrl_訪問(ii).Text = "訪問"
            Ctrl_訪問(ii).TextAlign = Drawing.ContentAlignment.MiddleCenter
            ' With AutoCheck off, a click does not toggle the button by itself; its Checked state
            ' is left to the 訪問_Click handler.
            Ctrl_訪問(ii).AutoCheck = False
            Ctrl_訪問(ii).TabIndex = wTabIdx + 5

            ' **** 施術FLG（Hidden)
            Ctrl_施術FLG(ii).Name = "施術FLG" + String.Format("{0:D2}", ii) '番号セット
            Ctrl_施術FLG(ii).Tag = ii '番号セット
            ' This hidden label is placed on the day cell, and each day's flag starts as "0".
            Ctrl_施術FLG(ii).Location = New Point(wLeft + wLeft_Add, wTop + wTop_Add) '位置
            Ctrl_施術FLG(ii).Size = 施術FLG.Size
            Ctrl_施術FLG(ii).BorderStyle = BorderStyle.FixedSingle
            Ctrl_施術FLG(ii).Text = "0"
            Ctrl_施術FLG(ii).Visible = False

            '処理分類の追加
            Me.Controls.Add(Me.Ctrl_日(ii))
            Me.Controls.Add(Me.Ctrl_施術A(ii))
            Me.Controls.Add(Me.Ctrl_施術B(ii))
            Me.Controls.Add(Me.Ctrl_施術C(ii))
            Me.Controls.Add(Me.Ctrl_訪問(ii))
            Me.Controls.Add(Me.Ctrl_前患家名(ii))
            Me.Controls.Add(Me.Ctrl_施術者番号(ii))
            Me.Controls.Add(Me.Ctrl_施術FLG(ii))
            'イベント定義
            AddHandler Ctrl_施術A(ii).CheckedChanged, AddressOf 施術A_CheckedChanged
            AddHandler Ctrl_施術B(ii).CheckedChanged, AddressOf 施術B_CheckedChanged
            AddHandler Ctrl_施術C(ii).CheckedChanged, AddressOf 施術C_CheckedChanged
            AddHandler Ctrl_訪問(ii).Click, AddressOf 訪問_Click
            AddHandler Ctrl_訪問(ii).CheckedChanged, AddressOf 訪問_CheckedChanged
            AddHandler Me.Ctrl_訪問(ii).VisibleChanged, AddressOf 訪問_VisibleChanged
            AddHandler Me.Ctrl_前患家名(ii).SelectedIndexChanged, AddressOf 前患家名_SelectedIndexChanged
            AddHandler Ctrl_前患家名(ii).KeyDown, AddressOf 前患家名_KeyDown

            wX += 1 '曜日進める
            wTabIdx += 6 'タブ進める
        Next ' ii

        Me.Controls.AddRange(Me.Ctrl_日)
        ' .NET sends a child that is added again to the back, below its day's buttons; Mono leaves it on top.
        Array.ForEach(Me.Ctrl_日, Sub(c) c.SendToBack())

        ' wY reaches 5 only when the month spills into a sixth week row. 経過所見 and its two labels
        ' are then shortened and moved down by the same amount.
        If wY = 5 Then
            Me.経過所見.Height = (130 * aScale率) - (42 * aScale率)
            Me.経過所見.Top = (538 * aScale率) + (42 * aScale率)
            Me.lbl_経過所見.Height = Me.経過所見.Height
            Me.lbl_経過所見.Top = Me.経過所見.Top
            Me.lbl_経過所見説明.Top = Me.経過所見.Top - Me.lbl_経過所見説明.Height
        End If

        ' The remaining controls continue the tab order after the last day. For a 30-day month
        ' 経過所見 gets 9+6*30 = 189 and Btn_ESC gets 195.
        Me.経過所見.TabIndex = wTabIdx
        Me.Btn_リセット.TabIndex = wTabIdx + 1
        Me.Btn_連続発行.TabIndex = wTabIdx + 2
        Me.Btn_金額確認.TabIndex = wTabIdx + 3
        Me.Btn_拡大表示.TabIndex = wTabIdx + 4
        Me.Btn_保存.TabIndex = wTabIdx + 5
        Me.Btn_ESC.TabIndex = wTabIdx + 6

        Me.ResumeLayout()

        '入力欄　全クリア（使用しないので）
        For ii = 0 To w末日 - 1
            Me.Ctrl_施術A(ii).Visible = False
            Me.Ctrl_施術B(ii).Visible = False
            Me.Ctrl_施術C(ii).Visible = False
            Me.Ctrl_訪問(ii).Visible = False
            Me.Ctrl_前患家名(ii).Visible = False
            Me.Ctrl_施術者番号(ii).Visible = False
        Next

        '集計月度初期表示（7ヶ月分）セット
        Dim wC月度 As String, ii年 As Date
        ' Seven entries are added, from the loaded month (index 0) through six months later, each
        ' in the same era-year format as the heading.
        For ii = 0 To 6
            ii年 = Date.Parse(M月度).AddMonths(ii)
            wC月度 = ii年.ToString("ggy", CI_jaJP) & "年" & ii年.Month & "月分"
            集計月度.Items.Add(wC月度)
        Next

        For Each wColumn As DataGridViewColumn In DataGridView.Columns
            wColumn.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        ' Me.Controls lists only direct children of the form, so text boxes inside containers are
        ' not hooked. IME-disabled boxes, including every day's number box, also get the key
        ' filter.
        For Each wControl As Control In Me.Controls
            If TypeOf wControl Is TextBox Then
                AddHandler wControl.Enter, AddressOf TextBox_Enter
                If wControl.ImeMode = ImeMode.Disable Then
                    AddHandler wControl.KeyPress, AddressOf TextBox_KeyPress
                End If
            End If
        Next
        ' 経過所見 is taken back out of the shared Enter handling after the loop.
        RemoveHandler 経過所見.Enter, AddressOf TextBox_Enter

        ' 「従事施術者」の項目（チェック）
        ' 従事施術者表示
        If M従事施術者FLG = 1 Then
            Me.lbl_施術者番号.Text = "◆従事施術者◆"
            Me.lbl_施術者番号.Text &= vbCrLf & " ：" & M従事施術者名(0) & vbCrLf
            ' Each non-empty assistant slot is listed with its index, the digit to type into a
            ' day's number box; 9 is listed as meaning not printed.
            For ii = 1 To M従事施術者名.Length - 1
                If Not M従事施術者名(ii) = "" Then
                    Me.lbl_施術者番号.Text &= ii.ToString & "：" & M従事施術者名(ii) & vbCrLf
                End If
            Next
            Me.lbl_施術者番号.Text &= "9：印字しない"
        End If

        ToolStripStatusLabel.Text = ""
    End Sub
    Private Sub 施術カレンダー入力_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Return
                ' Enter moves focus to the next control, except in 患者ID, in レセプト患家名, or with Ctrl
                ' held, where it is left to other handling.
                If Me.ActiveControl.Name.ToString = "患者ID" Then
                    Exit Sub ' 処理会未定
                End If
                If Me.ActiveControl.Name.ToString = "レセプト患家名" Then Exit Sub
                If (e.Modifiers And Keys.Control) = Keys.Control Then
                    Exit Sub
                End If
                e.Handled = True
                ' Arguments are forward, tab stops only, include nested controls and wrap around.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

            Case Keys.F12 ' F12(保存）
                Me.Btn_保存.PerformClick()

            Case Keys.Escape ' ESC
                If Me.ActiveControl.Name.ToString = "レセプト患家名" Then Exit Sub
                ' Escape in 転帰 abandons the open patient and applies the same reset as after a
                ' save. Escape anywhere else just returns focus to 転帰.
                If Me.ActiveControl.Name.ToString = "転帰" Then
                    画面クリア()
                    Me.転帰.Enabled = False
                    Me.集計月度.Enabled = False
                    Me.提出回数.Enabled = False
                    Me.経過所見.Enabled = False
                    Me.Chk_施術終了.Enabled = False
                    Me.Chk_返戻会.Enabled = False
                    Me.Chk_返戻保.Enabled = False
                    Me.Btn_拡大表示.Enabled = False
                    Me.Btn_連続発行.Enabled = False
                    Me.Btn_金額確認.Enabled = False
                    Me.Btn_保存.Enabled = False
                    Me.Btn_リセット.Enabled = False

                    Me.患者ID.Enabled = True
                    Me.Btn_検索.Enabled = True
                    Me.患者ID.Focus()
                Else
                    転帰.Focus()
                End If
        End Select
    End Sub
    Private Sub 施術カレンダー入力_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Outside 経過所見, characters typed with Ctrl held are swallowed.
        If Me.ActiveControl IsNot 経過所見 Then 'Ctrl+Enter以外を無視したいできればEnter自体を無視はしたくない場合
            If Control.ModifierKeys = Keys.Control Then e.Handled = True : Exit Sub
        End If

        Select Case e.KeyChar
            ' A carriage return is always marked handled, so Enter never reaches the control as a
            ' character.
            Case Chr(13)
                e.Handled = True
        End Select
    End Sub
    Private Sub 施術カレンダー入力_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '✯終了時再確認
        If Me.転帰.Enabled = True Then
            If MessageBox.Show("施術データは保存されていませんが" & vbCrLf & "終了してもよろしいですか？",
                     "終了",
                     MessageBoxButtons.YesNo,
                     MessageBoxIcon.Question) <> DialogResult.Yes Then
                e.Cancel = True
                Me.転帰.Focus()
                Exit Sub
            End If
        End If
    End Sub
    Private Sub 施術カレンダー入力_FormClosed(eventSender As Object, eventArgs As FormClosedEventArgs) Handles Me.FormClosed
        ' These release the command and connection opened in the Shown handler; either may be
        ' Nothing if startup stopped early.
        If (Cmd IsNot Nothing) Then Cmd.Dispose()
        If (Cnn IsNot Nothing) Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        Me.Dispose()
    End Sub
    Private Sub Btn_ESC_Click(eventSender As Object, eventArgs As EventArgs) Handles Btn_ESC.Click
        '　画面を閉じる
        Me.Close()
    End Sub

    Private Sub Btn_検索_Click(sender As Object, e As EventArgs) Handles Btn_検索.Click
        '　ID検索処理（既存処理を流用）
        Call 患者ID_KeyDown(Me.患者ID, New System.Windows.Forms.KeyEventArgs(Keys.F1))
    End Sub
    Private Sub Btn_保存_Click(sender As Object, e As EventArgs) Handles Btn_保存.Click
        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        ' If データ保存 fails, the form is left as it is so the input can be corrected and saved again.
        If データ保存() = False Then Exit Sub

        '✯転帰のドロップダウンは残しておく
        Call 画面クリア()
        Me.転帰.Enabled = False
        Me.集計月度.Enabled = False
        Me.提出回数.Enabled = False
        Me.経過所見.Enabled = False
        Me.Chk_施術終了.Enabled = False
        Me.Chk_返戻会.Enabled = False
        Me.Chk_返戻保.Enabled = False
        Me.Btn_拡大表示.Enabled = False
        Me.Btn_連続発行.Enabled = False
        Me.Btn_金額確認.Enabled = False
        Me.Btn_保存.Enabled = False
        Me.Btn_リセット.Enabled = False

        Me.患者ID.Enabled = True
        Me.Btn_検索.Enabled = True
        Me.患者ID.Focus()
    End Sub

End Class
