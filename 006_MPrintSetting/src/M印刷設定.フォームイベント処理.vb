' Loads per-code print settings from an Access database into the Mデータ array and shows them through
' 20 rows of controls, paged by VScrollBar. Load resolves the setup path, reads a data-source
' folder name from the INI file, and opens the Cnn/Cmd objects that the reader Rdr uses. It then
' wires shared handlers onto the controls, fills the array and draws the first page through
' VScrollBar_ValueChanged. The key and mouse-wheel handlers call 明細格納 before every change to
' VScrollBar.Value. FormClosed disposes the command and connection.
Partial Public Class M印刷設定
    Inherits System.Windows.Forms.Form

    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label

    Private Sub M印刷設定_Frm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '選択項目の背景色をカスタマイズ（ハイコントラスト対応）
        If SystemInformation.HighContrast Then
            選択BackColor = System.Drawing.SystemColors.Highlight
        End If

        ' Showing the form and pumping messages lets the form and the status text paint before the
        ' slow startup steps run.
        Me.Show()
        Application.DoEvents()

        'セットアップパス設定
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Close alone would let Load carry on, so the End that follows stops the whole
            ' program.
            Me.Close()
            End
        End If

        '起動レコード
        Dim max取得レコード As Integer = 0

        'INIファイル検索（取得レコード）
        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()
        Dim sb As New Text.StringBuilder
        ' GetPrivateProfileString writes at most nSize-1 characters plus a terminator, so a name
        ' longer than 9 characters is cut short.
        sb.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", sb, sb.Capacity, 環境INI_Path)
        ' The default is an empty string, so a missing key and a missing INI file both end up
        ' here.
        If String.IsNullOrEmpty(sb.ToString) = True Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'データベース接続準備
        StatusBarLabel.Text = "データベース接続中..."
        Application.DoEvents()
        Try
            ' The path is built as DATA_Path, then the INI name, then "\Data.dat", so DATA_Path
            ' must already end with a separator.
            Cnn = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & sb.ToString & "\Data.dat;Jet OLEDB:Database Password=DATABASE_PASSWORD;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        'コントロール・インデックス取得
        GetCtrlIndex()

        'キーイベント登録
        For Each ctl As Control In Me.Controls

            ' Only direct children of the form are enumerated. Each TextBox gets two KeyDown
            ' handlers, which run in the order they are registered.
            If TypeOf ctl Is TextBox Then
                AddHandler ctl.Enter, AddressOf TextBox_Enter
                AddHandler ctl.KeyDown, AddressOf TextBox_KeyDown
                AddHandler ctl.KeyPress, AddressOf TextBox_KeyPress
                AddHandler ctl.Leave, AddressOf TextBox_Leave
                AddHandler ctl.KeyDown, AddressOf txt_CD_KeyDown
                AddHandler ctl.TextChanged, AddressOf txt_CD_TextChanged
                AddHandler ctl.Validating, AddressOf txt_CD_Validating
            ElseIf TypeOf ctl Is ComboBox Then
                AddHandler ctl.Enter, AddressOf TextBox_Enter
                AddHandler ctl.KeyDown, AddressOf ComboBox_KeyDown
                AddHandler ctl.Leave, AddressOf TextBox_Leave
            End If

        Next

        '総括票・イベント登録
        For hh As Integer = 0 To 19
            ' All 20 check boxes come from Ctrl_総括票 slots 0 to 19, one per visible row.
            AddHandler Ctrl_総括票(hh).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_総括票(hh).Leave, AddressOf TextBox_Leave
            AddHandler Ctrl_総括票(hh).CheckedChanged, AddressOf chk_総括票_CheckedChanged
        Next

        '開始TabIndex指定
        Dim ii As Integer = 0
        For jj As Integer = 0 To 19
            ' Tab order runs across each row: code, number, delegation, check box. Row jj takes
            ' indexes 4*jj to 4*jj+3, so row 2 takes 8 to 11.
            Ctrl_CD(jj).TabIndex = ii
            Ctrl_番号(jj).TabIndex = ii + 1
            Ctrl_委任(jj).TabIndex = ii + 2
            Ctrl_総括票(jj).TabIndex = ii + 3
            ii += 4
        Next

        '委任データ
        For hh As Integer = 0 To 19
            ' Index 0 is blank, index 1 is 代理人 and index 2 is 償還払い.
            Ctrl_委任(hh).Items.Add("")
            Ctrl_委任(hh).Items.Add("代理人")
            Ctrl_委任(hh).Items.Add("償還払い")
        Next

        'レコード操作
        StatusBarLabel.Text = "登録データ読込中...しばらくお待ち下さい"
        Application.DoEvents()

        'データ領域準備
        For i As Integer = 0 To 499
            ' All 500 slots are reset, with -1 rather than 0 for 番号 and 委任.
            With Mデータ(i)
                .CD = ""
                .名称 = ""
                .番号 = -1
                .委任 = -1
                .総括票 = 0
            End With
        Next

        'DB>ARRAY
        max取得レコード = 0
        ' Sorting by length first orders numeric codes by value, so "99" (length 2) comes before
        ' "100" (length 3).
        Cmd.CommandText = "SELECT * FROM [Q_M印刷設定] ORDER BY LEN(保険者番号),保険者番号"
        Rdr = Cmd.ExecuteReader()
        Do Until Rdr.Read = False
            With Mデータ(max取得レコード)
                .CD = Rdr("保険者番号")
                .名称 = Rdr("保険者名").ToString
                .番号 = Rdr("施術者番号")
                .委任 = Rdr("委任代理人")
                .総括票 = Rdr("支給申請総括票")
            End With
            ' This counts the rows read and is the index of the next slot to fill.
            max取得レコード += 1
        Loop
        Rdr.Close()

        '初期表示レイアウト
        If VScrollBar.Value = 0 Then
            ' Setting Value to its current value raises no ValueChanged event, so at 0 the handler
            ' is called directly. Otherwise, setting 0 raises the event.
            VScrollBar_ValueChanged(VScrollBar, Nothing)
        Else
            VScrollBar.Value = 0
        End If

        StatusBarLabel.Text = ""

        txt_CD00.Focus()

    End Sub

    Private Sub M印刷設定_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                e.Handled = True
                ' On the last row's check box, Enter scrolls by one row and returns to the code
                ' box in row 19.
                If Me.ActiveControl Is chk_総括票19 Then
                    ' With Maximum 499 and Value 480, 499 > 499 is false, so the view does not
                    ' scroll at the bottom.
                    If VScrollBar.Maximum > VScrollBar.Value + 19 Then
                        明細格納()
                        VScrollBar.Value += 1
                        txt_CD19.Focus()
                        txt_CD19.SelectAll()
                    End If
                Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If
            Case Keys.F12
                Btn_F12.PerformClick()
            Case Keys.Escape
                ' Escape closes through Btn_ESC only from the first code box on the first page.
                ' From anywhere else it returns to the top.
                If Me.ActiveControl Is txt_CD00 Then
                    If VScrollBar.Value = 0 Then
                        Btn_ESC.PerformClick()
                    Else
                        明細格納()
                        VScrollBar.Value = 0
                        txt_CD00.Focus()
                        txt_CD00.SelectAll()
                    End If
                Else
                    明細格納()
                    VScrollBar.Value = 0
                    txt_CD00.Focus()
                    txt_CD00.SelectAll()
                End If
        End Select

    End Sub

    Private Sub M印刷設定_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel

        明細格納()

        ' Delta is 120 per notch, and "/" divides as floating point. With 3 lines per notch, one
        ' notch gives 3 upward or -3 downward.
        Dim tmpMouse As Integer = CInt(Math.Floor(e.Delta * SystemInformation.MouseWheelScrollLines / 120))
        ' Subtracting LargeChange-1 caps the value at Maximum-LargeChange+1, the same top limit
        ' the scroll bar allows the user. With Maximum 499 and LargeChange 20, the cap is 480.
        Dim tmpLarge As Integer = VScrollBar.LargeChange - 1
        If (tmpMouse > 0) Then
            If VScrollBar.Value - tmpMouse <= 0 Then
                VScrollBar.Value = 0
            Else
                VScrollBar.Value -= tmpMouse
            End If
        Else
            If VScrollBar.Value + Math.Abs(tmpMouse) >= VScrollBar.Maximum - tmpLarge Then
                VScrollBar.Value = VScrollBar.Maximum - tmpLarge
            Else
                VScrollBar.Value += Math.Abs(tmpMouse)
            End If
        End If

    End Sub

    Private Sub M印刷設定_Frm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' Rdr was already closed in Load, so only the command and connection are released here.
        If Cmd Is Nothing = False Then Cmd.Dispose()
        If Cnn Is Nothing = False Then
            Cnn.Close()
            Cnn.Dispose()
        End If

        Me.Dispose()
    End Sub

End Class
