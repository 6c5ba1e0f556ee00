Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class 印刷シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 備考 and 保険外名 are the two free-text fields that TextBox_TextChanged limits by control name.
    ''' Their trimmed text goes into the receipt row in 領収書 and is written back to K領収書備考 and
    ''' K領収書保険名 in FormClosing.
    ''' </summary>
    Public WithEvents 備考 As System.Windows.Forms.TextBox
    Public WithEvents 保険外名 As TextBox
    ''' <summary>
    ''' Chk_申請者名印字FLG and Chk_まる福申請者名印字FLG together hold K申請者名印字FLG as two bits. 1 is the receipt, 2
    ''' is まる福 and 3 is both; Load decodes this and FormClosing adds the bits back together.
    ''' </summary>
    Public WithEvents Chk_申請者名印字FLG As CheckBox
    Public WithEvents Chk_まる福申請者名印字FLG As CheckBox
    ''' <summary>
    ''' This box is enabled in Shown when the patient row's 連合会FLG is 1 or 3. Its checked state is
    ''' saved as K連合会福祉番号FLG.
    ''' </summary>
    Public WithEvents Chk_福祉番号印字FLG As CheckBox

#Region " ================ 共通印刷プロシージャ（様式用紙） ================ "
    ''' <summary>
    ''' Handles both form-paper buttons, using sender to pick the receipt layout (印刷様式FLG 0, margins
    ''' from the レセプト section) or the welfare layout (1, まる福 section). The print flags are written
    ''' into row 0 of tblレセプト患者 before the report is loaded, because the report reads them from
    ''' repDataSet through SetDataSource. Unlike レセプト, this path passes 施術印字FLG 1 and only previews.
    ''' </summary>
    Private Sub Btn_様式用紙_Click(sender As Object, e As EventArgs) Handles Btn_様式用紙.Click, Btn_様式用紙福.Click

        ' Base report file name; the OLD_ prefix is added in front of it below, for example
        ' OLD_Receipt.
        Const REP_REC = "Receipt"

        Dim TBL_RecPat As DataTable
        Dim EX_糖 As Double


        Dim Top_mgn = 0.0
        Dim Left_mgn = 0.0
        Dim Bottom_mgn = 0.0
        Dim Right_mgn = 0.0

        Dim Section As String
        Dim Section_Key As String
        ' Passed as the third argument to each 余白設定読込 call and reset to 0 before every call.
        Dim return_值 As Short

        Dim REP_NM = REP_REC

        Dim REP_Key As String

        REP_Key = "レセプト様式"
        Section_Key = "TYPE"
        return_值 = 0
        ' A TYPE value of 0 in the レセプト様式 settings forces the OLD_ report layout whatever the
        ' month.
        If 余白設定読込(REP_Key, Section_Key, return_值) = 0 Then
            REP_NM = "OLD_" & REP_REC
        End If
        ' This is a text comparison, so M月度 must use the same zero-padded yyyy/MM/dd form for
        ' earlier months to sort below the cutoff and get the OLD_ layout.
        If M月度 <= "2024/09/01" Then
            REP_NM = "OLD_" & REP_REC
        End If


        ' Btn_様式用紙 writes the receipt name flag; the welfare button writes the まる福 flag instead.
        If sender Is Btn_様式用紙 Then
            ' The row value changes only while the box is enabled. A disabled box leaves whatever
            ' 委任欄氏名FLG the row already holds.
            If Chk_申請者名印字FLG.Enabled Then
                If Chk_申請者名印字FLG.Checked = True Then
                    repDataSet.tblレセプト患者.Rows(0).Item("委任欄氏名FLG") = 1
                Else
                    repDataSet.tblレセプト患者.Rows(0).Item("委任欄氏名FLG") = 0
                End If
            End If
        Else
            ' This box is enabled in Load when M福祉医療申請FLG is 1 and Z_まる福種別 is above 0.
            If Chk_まる福申請者名印字FLG.Enabled Then
                If Chk_まる福申請者名印字FLG.Checked = True Then
                    repDataSet.tblレセプト患者.Rows(0).Item("まる福委任欄氏名FLG") = 1
                Else
                    repDataSet.tblレセプト患者.Rows(0).Item("まる福委任欄氏名FLG") = 0
                End If
            End If
        End If

        ' The 連合会FLG row value is saved, cleared for printing, and put back after the preview.
        ' Restoring only when it was nonzero is enough, because clearing a zero changes nothing.
        Dim G_連合会FLG As Integer
        G_連合会FLG = 0
        If Chk_福祉番号印字FLG.Enabled Then
            If Not Chk_福祉番号印字FLG.Checked Then
                ' The old value is kept in a local Integer so that the end of this method can put
                ' it back after the preview closes.
                G_連合会FLG = repDataSet.tblレセプト患者.Rows(0).Item("連合会FLG")
                repDataSet.tblレセプト患者.Rows(0).Item("連合会FLG") = 0
            End If
        End If

        ' Welfare numbers print whenever the checkbox is disabled; only an enabled, unchecked box
        ' suppresses them.
        If Chk_福祉番号印字FLG.Enabled And Chk_福祉番号印字FLG.Checked = False Then
            repDataSet.tblレセプト患者.Rows(0).Item("連合会福祉番号FLG") = 0
        Else
            repDataSet.tblレセプト患者.Rows(0).Item("連合会福祉番号FLG") = 1
        End If


        Dim Top As Double = 0.0
        Dim Left As Double = 0.0
        Dim Bottom As Double = 0.0
        Dim Right As Double = 0.0
        ' Zoom level in percent, passed to the viewer's Zoom method.
        Dim Zoom As Double = 100.0
        Dim Key1 As String = "" ' INIファイルSECTION内KEY値
        Dim Key2 As String = "" ' INIファイルKEY値
        Dim P_seikyu As Integer

        Key2 = ""

        ' Late-bound Name check: the exact name Btn_様式用紙 selects the レセプト margin section, and
        ' every other sender (Btn_様式用紙福) selects まる福. Renaming the button would send it to the まる福
        ' margins.
        If sender.Name = "Btn_様式用紙" Then
            Key1 = "レセプト"
        Else
            Key1 = "まる福"
        End If
        Section_Key = "TOPMARGIN"
        return_值 = 0
        ' Margins are read in the order top, left, bottom, right. The first one that fails shows
        ' its key and leaves the method before any report object is created.
        Top_mgn = 余白設定読込(Key1, Section_Key, return_值)
        ' -1 is the read-failure result, so a margin of exactly -1 can never be configured.
        If Top_mgn = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(TOPMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Top = Top_mgn
        Section_Key = "LEFTMARGIN"
        return_值 = 0
        Left_mgn = 余白設定読込(Key1, Section_Key, return_值)
        If Left_mgn = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(LEFTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Left = Left_mgn
        Section_Key = "BOTTOMMARGIN"
        return_值 = 0
        Bottom_mgn = 余白設定読込(Key1, Section_Key, return_值)
        If Bottom_mgn = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(BOTTOMMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Bottom = Bottom_mgn
        Section_Key = "RIGHTMARGIN"
        return_值 = 0
        Right_mgn = 余白設定読込(Key1, Section_Key, return_值)
        If Right_mgn = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(RIGHTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Right = Right_mgn


        ToolStripStatusLabel.Text = "様式用紙／レポート初期化中..."
        ' Repaints the status text before the report load blocks the UI thread.
        Application.DoEvents()
        ' A new ReportDocument is made on each click and disposed after the modal preview returns.
        Dim Cry_Rep As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Cry_Rep
            ' Report_Path is joined to the name with no separator, so it has to carry its own
            ' trailing one.
            .FileName = Report_Path & REP_NM & ".rpt"
            ' The data source is bound after the flag columns were changed above, so the printed
            ' report sees the new values.
            .SetDataSource(repDataSet)
            .Refresh()
            ' PageMargins is a structure, so changing this copy has no effect until
            ' ApplyPageMargins passes it back to the report.
            Dim Margins As PageMargins = .PrintOptions.PageMargins
            With Margins
                ' Margin settings are read in centimetres: ×10 gives millimetres, and ×56.6929
                ' gives twips (1440 per inch ÷ 25.4), which Crystal margins use. For example, 1.5
                ' gives 15 mm, which is about 850 twips.
                .topMargin = Top * 10 * 56.6929 '１ミリあたり56.6929
                .leftMargin = Left * 10 * 56.6929
                .bottomMargin = Bottom * 10 * 56.6929
                .rightMargin = Right * 10 * 56.6929
            End With
            .PrintOptions.ApplyPageMargins(Margins)
            ' The value is 0 for the receipt button and 1 for the welfare button. The report reads
            ' it in place of the data row.
            .SetParameterValue("印刷様式FLG", IIf(sender.Name = "Btn_様式用紙", 0, 1))
            ' The main report and the 摘要 subreport each need their own parameter value.
            .SetParameterValue("印刷様式FLG", IIf(sender.Name = "Btn_様式用紙", 0, 1), "摘要")
            'カスタマイズ
            .SetParameterValue("施術印字FLG", 1)
            ' The same flag is set separately in each named subreport.
            .SetParameterValue("施術印字FLG", 1, "マッサージ")
            ' This path passes 1 to the main report and all three subreports, while the plain レセプト
            ' routine passes 0 to the same four targets.
            .SetParameterValue("施術印字FLG", 1, "鍼灸")
            .SetParameterValue("施術印字FLG", 1, "施術日")

            ' The title goes to the preview through the shared CRレポート名 variable, set before the
            ' form is shown, the same way 出力 does it.
            Using Rview As New Preview_Frm
                CRレポート名 = "様式用紙（" & IIf(sender.Name = "Btn_様式用紙", "レセプト", "福祉医療") & "）"
                Rview.CrystalReportViewer.ReportSource = Cry_Rep
                ToolStripStatusLabel.Text = "プレビュー起動中..."
                Application.DoEvents()
                Rview.CrystalReportViewer.Zoom(Zoom)
                ' ShowDialog blocks until the preview closes, so the 連合会FLG value is restored only
                ' after viewing or printing from the viewer has finished.
                Rview.ShowDialog(Me)
                Rview.Dispose()
            End Using
            .Dispose()
        End With
        If G_連合会FLG <> 0 Then
            repDataSet.tblレセプト患者.Rows(0).Item("連合会FLG") = G_連合会FLG
        End If
        Me.ToolStripStatusLabel.Text = ""
    End Sub
#End Region

#Region " ================ フォーム ================ "
    ''' <summary>
    ''' Copies the header labels from 患者シート and attaches input handlers to every nested control. It
    ''' then fills the era list, restores the receipt fields from the K variables, and shows totals
    ''' from the Z values along with counts from tbl施術明細. Finally it enables the print buttons that
    ''' apply this month. The receipt print data is built later, in Shown.
    ''' </summary>
    Private Sub 印刷シート_Load(sender As Object, e As EventArgs) Handles Me.Load

        lbl_当月度.Text = 患者シート.lbl_当月度.Text
        lbl_施術者名.Text = 患者シート.lbl_施術者名.Text
        lbl_患者ID.Text = 患者シート.患者ID.Text
        lbl_患者名.Text = 患者シート.患者名.Text
        lbl_保険種別.Text = 患者シート.保険種別.Text
        lbl_施術別.Text = IIf(患者シート.Opt_マッサージ.Checked, "マ", "鍼")

        '----------------------------------
        '  テキストボックス・チェックボックスの制御
        '----------------------------------
        For Each ctl As Control In GetAllControls(Me)
            ' A text box's ImeMode decides its rules. Boxes with the IME disabled are numeric:
            ' digits only, commas removed on entry and added back on Validated. All other text
            ' boxes get the Shift_JIS byte limit.
            If TypeOf ctl Is TextBox Then
                AddHandler ctl.Enter, AddressOf TextBox_Enter
                If ctl.ImeMode = ImeMode.Disable Then
                    AddHandler ctl.KeyPress, AddressOf TextBox数値_KeyPress
                    AddHandler ctl.Enter, AddressOf TextBox数値_Enter
                    AddHandler ctl.Validated, AddressOf TextBox数値_Validated
                Else
                    AddHandler ctl.TextChanged, AddressOf TextBox_TextChanged
                End If
            ElseIf TypeOf ctl Is CheckBox Then
                ' Each check box gets the colour handler, so a checked box shows in MediumBlue.
                AddHandler CType(ctl, CheckBox).CheckedChanged, AddressOf Check_CheckedChanged
            End If
        Next
        ' 保険外料金 also gets comma handling on Enter and Leave, added on top of whatever the loop
        ' attached.
        AddHandler 保険外料金.Enter, AddressOf txt_金額_Enter
        AddHandler 保険外料金.Leave, AddressOf txt_金額_Leave

        '領収年号
        Cmd.CommandText = "SELECT * FROM [M_年号] WHERE 現在FLG>0 ORDER BY 現在FLG"
        Rdr = Cmd.ExecuteReader
        While Rdr.Read
            領収年号.Items.Add(Rdr("年号名").ToString)
        End While
        Rdr.Close()

        '領収書発行欄・印字FLG
        領収年号.Text = K領収書年号
        領収年.Text = K領収書年
        領収月.Text = K領収書月
        領収日.Text = K領収書日
        保険外名.Text = K領収書保険名
        保険外料金.Text = K領収書保険外
        備考.Text = K領収書備考
        ' K領収書形式 1 means the detailed 往療料 receipt; any other value leaves the box unchecked.
        Chk_往療料詳細.Checked = (K領収書形式 = 1)
        ' Bit decoding: 1 checks only the receipt box, 2 only the まる福 box, 3 both, and 0 neither.
        Chk_申請者名印字FLG.Checked = (K申請者名印字FLG = 1 OrElse K申請者名印字FLG = 3)
        Chk_まる福申請者名印字FLG.Checked = (K申請者名印字FLG = 2 OrElse K申請者名印字FLG = 3)
        Chk_福祉番号印字FLG.Checked = (K連合会福祉番号FLG = 1)

        '金額
        lbl_施術回.Text = Z_施術日数
        lbl_施術金額.Text = FormatNumber(Z_施術金額, 0)
        lbl_往療回.Text = Z_往療日数
        lbl_往療金額.Text = FormatNumber(Z_往療金額, 0)
        ' Counts are taken by DataTable.Select on the detail rows. A row with 特別地域料金 above 0
        ' counts as a 特地 visit. 訪問FLG 0 with 施術料 above 0 counts as 通所, and 訪問FLG 1 to 4 are each
        ' counted apart.
        lbl_特地回.Text = repDataSet.tbl施術明細.Select("特別地域料金>0").Length
        lbl_特地金額.Text = FormatNumber(Z_特別地域金額, 0)
        lbl_通所.Text = repDataSet.tbl施術明細.Select("訪問FLG=0 AND 施術料>0").Length
        lbl_訪問1.Text = repDataSet.tbl施術明細.Select("訪問FLG=1").Length
        lbl_訪問2.Text = repDataSet.tbl施術明細.Select("訪問FLG=2").Length
        lbl_訪問3.Text = repDataSet.tbl施術明細.Select("訪問FLG=3").Length
        lbl_訪問4.Text = repDataSet.tbl施術明細.Select("訪問FLG=4").Length
        lbl_施術報告書交付料.Text = FormatNumber(Z_施術報告書交付料, 0)
        lbl_合計金額.Text = FormatNumber(Z_施術総金額, 0)
        ' The share is shown in 割 (tenths); for example, a Z_負担割合 of 3 shows 一部負担額 (3割).
        lbl_負担割合.Text = "一部負担額 (" & Z_負担割合 & "割)"
        lbl_一部負担額.Text = FormatNumber(Z_一部負担金, 0)
        lbl_まる福負担額.Text = FormatNumber(Z_まる福負担金, 0)
        lbl_窓口負担額.Text = FormatNumber(Z_自己負担金, 0)

        '----------------------------------
        '  印刷ボタンの制御（連続印刷と同じ判定）
        '----------------------------------
        If M福祉医療申請FLG = 1 AndAlso Z_まる福種別 > 0 Then
            ' This code only switches these buttons on; when the condition fails they keep the
            ' state they already had.
            Btn_福祉医療.Enabled = True
            Btn_様式用紙福.Enabled = True
            Chk_まる福申請者名印字FLG.Enabled = True
        End If
        If F報告書シート.chk_交付.Checked Then
            Btn_施術報告書.Enabled = True
        End If
        ' 往療内訳表 is offered only for months up to the cutoff, and only when F_往療FLG is 1.
        If M月度 <= "2024/09/01" AndAlso F_往療FLG = 1 Then
            Btn_往療内訳表.Enabled = True
        End If
        ' This runs after the まる福 block, so for months on or before the cutoff Btn_様式用紙福 ends
        ' disabled even when welfare applies.
        If M月度 <= "2024/09/01" Then
            Btn_様式用紙.Enabled = False
            Btn_様式用紙福.Enabled = False
        End If
        '状態記入書：初療から１年を超え、月16回以上
        Dim 初療日 As Date
        ' The first-treatment date is built from era text, year, 年, month, 月, day and 日 and parsed
        ' with CI_jaJP. If it does not parse, the button keeps its state.
        If Date.TryParse(F傷病シート.初療年号.Text & F傷病シート.初療年.Text.Trim & "年" & F傷病シート.初療月.Text.Trim & "月" & F傷病シート.初療日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, 初療日) Then
            ' FROM is the first of the month one year back, and TO is the last day of that month.
            ' For example, M月度 2025/03/01 gives FROM 2024/03/01 and TO 2024/03/31 (2024/04/01
            ' minus one day).
            Dim STR初療年月日FROM As Date = Date.Parse(M月度).AddYears(-1)
            Dim STR初療年月日TO As Date = Date.Parse(M月度).AddMonths(-11).AddDays(-1)
            Dim iCNT As Integer = 0
            For I As Integer = 0 To Z_施術明細.Length - 1
                If (Z_施術明細(I).施術A > 0 OrElse Z_施術明細(I).施術B > 0) AndAlso (初療日 < STR初療年月日FROM OrElse I + 1 >= 初療日.Day) Then iCNT += 1
            Next
            ' The first treatment must fall on or before TO, and at least 16 treated days must
            ' have been counted.
            If 初療日 <= STR初療年月日TO AndAlso iCNT >= 16 Then
                Btn_状態記入書.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' The print data is built only after the form is visible, so the status text can show while it
    ''' works. Row 0 of tblレセプト患者 is read after レセプト印刷データ作成 returns.
    ''' </summary>
    Private Sub 印刷シート_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()
        レセプト印刷データ作成()
        If Z_償還払FLG = 1 Then lbl_償還払い.Visible = True
        Dim 連合会FLG As Integer = repDataSet.tblレセプト患者.Rows(0).Item("連合会FLG")
        ' The welfare-number box stays disabled for any other 連合会FLG value. Both print paths then
        ' treat a disabled box as printing the number.
        If 連合会FLG = 1 OrElse 連合会FLG = 3 Then Chk_福祉番号印字FLG.Enabled = True
        ToolStripStatusLabel.Text = ""
    End Sub

    '-------------------------------------------------------------------------------
    '　キーイベント処理
    '-------------------------------------------------------------------------------
    Private Sub 印刷シート_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Enter moves focus to the next control, and SuppressKeyPress keeps the key from reaching
        ' the focused control. Alt+F4 is consumed and routed to the patient button, and Shift+F5
        ' to Shift+F9 jump to the other sheets.
        Select Case e.KeyCode
            Case Keys.Enter
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                e.SuppressKeyPress = True
            Case Keys.F4 'Alt+F4無効用にコード追加
                If e.Alt Then
                    e.Handled = True
                    Btn_患者.PerformClick()
                End If
            Case Keys.F5
                If e.Shift Then
                    Btn_患者.PerformClick()
                End If
            Case Keys.F6
                If e.Shift Then
                    Btn_傷病.PerformClick()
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
        End Select
    End Sub

    '-------------------------------------------------------------------------------
    '   領収書発行欄・印字FLGを患者データへ戻す（データ保存で保存される）
    '-------------------------------------------------------------------------------
    Private Sub 印刷シート_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The era text is stored as is, and the other fields are trimmed. Saving to storage
        ' happens elsewhere, from these variables.
        K領収書年号 = 領収年号.Text
        K領収書年 = 領収年.Text.Trim
        K領収書月 = 領収月.Text.Trim
        K領収書日 = 領収日.Text.Trim
        K領収書保険名 = 保険外名.Text.Trim
        K領収書保険外 = 保険外料金.Text.Trim
        K領収書備考 = 備考.Text.Trim
        K領収書形式 = IIf(Chk_往療料詳細.Checked, 1, 0)
        ' The two boxes are re-encoded as bits: receipt alone gives 1, まる福 alone gives 2, and both
        ' give 3.
        K申請者名印字FLG = IIf(Chk_申請者名印字FLG.Checked, 1, 0) + IIf(Chk_まる福申請者名印字FLG.Checked, 2, 0)
        K連合会福祉番号FLG = IIf(Chk_福祉番号印字FLG.Checked, 1, 0)
    End Sub

    '-------------------------------------------------------------------------------
    '   解放
    '-------------------------------------------------------------------------------
    Private Sub 印刷シート_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        MyBase.Dispose()
        ' Closed without a sheet button (the window's close box): back to the patient sheet.
        If Not (F傷病シート.Visible OrElse F保険証シート.Visible OrElse F報告書シート.Visible OrElse F施術シート.Visible) Then
            患者シート.Show()
        End If
    End Sub
#End Region

#Region " ================ シート移動 ================ "
    ''' <summary>
    ''' 患者シート is shown before Close, so its focus call runs after this form is gone.
    ''' </summary>
    Private Sub Btn_患者_Click(sender As Object, e As EventArgs) Handles Btn_患者.Click
        患者シート.Show()
        Me.Close()
        患者シート.患者名.Focus()
    End Sub

    ''' <summary>
    ''' Each sheet button shows its target before calling Me.Close(). When FormClosed runs it finds
    ''' that sheet Visible and does not bring 患者シート back as well.
    ''' </summary>
    Private Sub Btn_傷病_Click(sender As Object, e As EventArgs) Handles Btn_傷病.Click
        With F傷病シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = Me.lbl_施術別.Text
            .Show()
            Me.Close()
            .発病年号.Focus()
        End With
    End Sub

    Private Sub Btn_保険証_Click(sender As Object, e As EventArgs) Handles Btn_保険証.Click
        With F保険証シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = Me.lbl_施術別.Text
            .lbl_続柄.Text = 患者シート.続柄.Text
            .lbl_まる福.Text = 患者シート.まる福.Text
            ' The municipality field opens only when 保険種別 is the first entry, and the まる福 group
            ' only when まる福 is not the first entry.
            .後高_市町村名.Enabled = (患者シート.保険種別.SelectedIndex = 0)
            .GroupBoxまる福.Enabled = (患者シート.まる福.SelectedIndex <> 0)
            .Show()
            Me.Close()
            .保険者番号.Focus()
        End With
    End Sub

    Private Sub Btn_報告書_Click(sender As Object, e As EventArgs) Handles Btn_報告書.Click
        With F報告書シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = Me.lbl_施術別.Text
            ' Only the panel and label for the current treatment type (massage or acupuncture) are
            ' enabled.
            .Panelマ.Enabled = 患者シート.Opt_マッサージ.Checked
            .Panel鍼.Enabled = Not 患者シート.Opt_マッサージ.Checked
            .lbl_マッサージ.Enabled = 患者シート.Opt_マッサージ.Checked
            .lbl_はりきゅう.Enabled = Not 患者シート.Opt_マッサージ.Checked
            .Show()
            Me.Close()
            .chk_交付.Focus()
        End With
    End Sub

    Private Sub Btn_施術_Click(sender As Object, e As EventArgs) Handles Btn_施術.Click
        ' A False result from 施術シート設定 stops the move, so this form stays open.
        If 施術シート設定() = False Then Exit Sub

        With F施術シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            If 患者シート.Opt_マッサージ.Checked = True Then
                ' 施術別 is "0" for massage and "1" otherwise. Body-part counts are copied only for
                ' massage and are cleared for the other type.
                .施術別.Text = "0"
                .マ部位数1.Text = 患者シート.マッサージ部位数.Text
                .マ部位数2.Text = 患者シート.マッサージ部位数2.Text
            Else
                .施術別.Text = "1"
                .マ部位数1.Text = ""
                .マ部位数2.Text = ""
            End If

            Dim d_初療日 As Date
            If Date.TryParse(F傷病シート.初療年号.Text & F傷病シート.初療年.Text.Trim & "年" & F傷病シート.初療月.Text.Trim & "月" & F傷病シート.初療日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, d_初療日) = True Then
                ' 初検料 can be chosen only when the first treatment falls in the same year and month
                ' as M月度; otherwise it is unchecked and locked. If the date does not parse, the
                ' box is left untouched.
                If d_初療日.ToString("yyyy/MM") = Date.Parse(M月度).ToString("yyyy/MM") Then
                    .Chk_初検料.Enabled = True
                Else
                    .Chk_初検料.Checked = False
                    .Chk_初検料.Enabled = False
                End If
            End If

            .画面制御FLG.Text = "0"
            .Show()
            Me.Close()
            .転帰.Focus()
        End With
    End Sub
#End Region

#Region " ================ 印刷 ================ "
    ''' <summary>
    ''' Each button passes "プレビュー" to the shared routine, and 全印刷 calls the same routines with "印刷".
    ''' </summary>
    Private Sub Btn_施術録表面_Click(sender As Object, e As EventArgs) Handles Btn_施術録表面.Click
        施術録("プレビュー", "MedicalRecord", "施術録（表面）")
    End Sub

    Private Sub Btn_施術録裏面_Click(sender As Object, e As EventArgs) Handles Btn_施術録裏面.Click
        施術録("プレビュー", "MedicalRecordBack", "施術録（裏面）")
    End Sub

    Private Sub Btn_レセプト_Click(sender As Object, e As EventArgs) Handles Btn_レセプト.Click
        レセプト("プレビュー", 0)
    End Sub

    Private Sub Btn_福祉医療_Click(sender As Object, e As EventArgs) Handles Btn_福祉医療.Click
        レセプト("プレビュー", 1)
    End Sub

    Private Sub Btn_施術報告書_Click(sender As Object, e As EventArgs) Handles Btn_施術報告書.Click
        施術報告書("プレビュー")
    End Sub

    Private Sub Btn_往療内訳表_Click(sender As Object, e As EventArgs) Handles Btn_往療内訳表.Click
        往療内訳表("プレビュー")
    End Sub

    Private Sub Btn_状態記入書_Click(sender As Object, e As EventArgs) Handles Btn_状態記入書.Click
        状態記入書("プレビュー")
    End Sub

    ''' <summary>
    ''' The button name is passed through, and 領収書 matches it as a string to choose monthly, one-day
    ''' or no-amount output.
    ''' </summary>
    Private Sub Btn_領収書_Click(sender As Object, e As EventArgs) Handles Btn_領収書.Click, Btn_領収書1日.Click, Btn_領収書なし.Click
        領収書("プレビュー", sender.Name)
    End Sub

    ''' <summary>
    ''' 0 gives the monthly statement and 1 the per-day statement.
    ''' </summary>
    Private Sub Btn_一部負担金明細書_Click(sender As Object, e As EventArgs) Handles Btn_一部負担金明細書.Click, Btn_一部負担金明細書1日.Click
        一部負担金明細書("プレビュー", IIf(sender Is Btn_一部負担金明細書, 0, 1))
    End Sub

    ''' <summary>
    ''' 0 prints the 同意書 with its back page, and 1 prints the 診断書 only.
    ''' </summary>
    Private Sub Btn_同意書_Click(sender As Object, e As EventArgs) Handles Btn_同意書.Click, Btn_診断書.Click
        同意書("プレビュー", IIf(sender Is Btn_同意書, 0, 1))
    End Sub

    Private Sub Btn_同意依頼状_Click(sender As Object, e As EventArgs) Handles Btn_同意依頼状.Click
        ToolStripStatusLabel.Text = "同意依頼状／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New ReportDocument
        With Rpt
            .FileName = Report_Path & "ConsentIntroduction.rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            ' The doctor-name flag is fixed at 0 for this letter.
            .SetParameterValue("医師名FLG", 0)
        End With
        出力(Rpt, "プレビュー", "同意依頼状")
    End Sub

    ''' <summary>
    ''' Builds a calendar of the following month. Column 0 holds the patient ID, and day numbers
    ''' start at the column of the first day's weekday (Sunday is 1). For example, a month starting
    ''' on Wednesday puts day 1 in column 4 and day 31 in column 34. The table therefore needs
    ''' columns up to index 37.
    ''' </summary>
    Private Sub Btn_データ入力_Click(sender As Object, e As EventArgs) Handles Btn_データ入力.Click
        '翌月のカレンダー
        Dim 月度 As Date = Date.Parse(M月度).AddMonths(1)
        repDataSet.tblデータ入力用シート.Clear()
        repDataSet.tblデータ入力用シート往療.Clear()
        Dim 行data As DataRow = repDataSet.tblデータ入力用シート.NewRow()
        行data(0) = lbl_患者ID.Text
        Dim 曜日idx As Integer = Weekday(月度, FirstDayOfWeek.Sunday)
        For i = 1 To Date.DaysInMonth(月度.Year, 月度.Month)
            行data(曜日idx) = i
            曜日idx = 曜日idx + 1
        Next
        repDataSet.tblデータ入力用シート.Rows.Add(行data)
        ' Sixteen 往療 rows are written from Z_往療明細 entries 0 to 15, so that array needs at least 16
        ' entries.
        For i = 0 To 15
            repDataSet.tblデータ入力用シート往療.Rows.Add(lbl_患者ID.Text, i, Z_往療明細(i).前患家名, Z_往療明細(i).住所, Z_往療明細(i).距離)
        Next

        ' The front and back sheets are separate reports, each shown in its own preview in turn.
        For Each 面 In {"InputSheet", "InputSheetBack"}
            ToolStripStatusLabel.Text = "データ入力用シート／レポート初期化中..."
            Application.DoEvents()
            Dim Rpt As New ReportDocument
            With Rpt
                .FileName = Report_Path & 面 & ".rpt"
                .SetDataSource(repDataSet)
                .Refresh()
                .SetParameterValue("月度（年号）", 月度.ToString("gg", CI_jaJP))
                ' The leading zero is removed from the two-digit year; for example, "07" becomes
                ' "7".
                .SetParameterValue("月度（年）", 月度.ToString("yy", CI_jaJP).TrimStart("0"c))
                .SetParameterValue("月度（月）", 月度.Month)
            End With
            出力(Rpt, "プレビュー", IIf(面 = "InputSheet", "データ入力用シート", "データ入力用シート（裏面）"))
        Next
    End Sub

    ''' <summary>
    ''' 全印刷: the month's documents this sheet has enabled, straight to the printer.
    ''' </summary>
    Private Sub Btn_全印刷_Click(sender As Object, e As EventArgs) Handles Btn_全印刷.Click
        If MessageBox.Show("印刷を開始しますが、よろしいですか？", "印刷", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
            Exit Sub
        End If
        ' Only documents whose buttons are enabled are printed, in this order. A margin read
        ' failure in either レセプト call stops the rest, while the other routines return no status.
        ' The receipt uses the monthly variant and the statement the monthly form. 同意書, データ入力,
        ' 様式用紙 and 同意依頼状 are not part of this run.
        If Btn_施術録表面.Enabled Then 施術録("印刷", "MedicalRecord", "施術録（表面）")
        If Btn_施術録裏面.Enabled Then 施術録("印刷", "MedicalRecordBack", "施術録（裏面）")
        If Btn_レセプト.Enabled AndAlso Not レセプト("印刷", 0) Then Exit Sub
        If Btn_福祉医療.Enabled AndAlso Not レセプト("印刷", 1) Then Exit Sub
        If Btn_施術報告書.Enabled Then 施術報告書("印刷")
        If Btn_往療内訳表.Enabled Then 往療内訳表("印刷")
        If Btn_状態記入書.Enabled Then 状態記入書("印刷")
        If Btn_領収書.Enabled Then 領収書("印刷", Btn_領収書.Name)
        If Btn_一部負担金明細書.Enabled Then 一部負担金明細書("印刷", 0)
    End Sub

    ''' <summary>Shows the report in Preview_Frm, or with 処理 "印刷" prints it on the default printer.</summary>
    Private Sub 出力(Rpt As ReportDocument, 処理 As String, レポート名 As String)
        ' Printing uses the default printer's name and paper source, taken from a new
        ' PrintDocument. PrintToPrinter prints one copy, uncollated, with 0, 0 meaning all pages.
        If 処理 = "印刷" Then
            Dim PrintDoc As New System.Drawing.Printing.PrintDocument
            Rpt.PrintOptions.PrinterName = PrintDoc.PrinterSettings.PrinterName
            Rpt.PrintOptions.PaperSource = PrintDoc.PrinterSettings.DefaultPageSettings.PaperSource.RawKind
            ToolStripStatusLabel.Text = "印刷中..."
            Application.DoEvents()
            Rpt.PrintToPrinter(1, False, 0, 0) 'プリント
        Else
            Using Rview As New Preview_Frm
                CRレポート名 = レポート名
                Rview.CrystalReportViewer.ReportSource = Rpt
                ToolStripStatusLabel.Text = "プレビュー起動中..."
                Application.DoEvents()
                Rview.CrystalReportViewer.Zoom(100)
                Rview.ShowDialog(Me)
                Rview.Dispose()
            End Using
        End If
        ' The report is disposed on both paths, so callers must not use Rpt after this call.
        Rpt.Dispose()
        ToolStripStatusLabel.Text = ""
    End Sub

    Private Sub 施術録(処理 As String, レポート As String, レポート名 As String)
        ToolStripStatusLabel.Text = レポート名 & "／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New ReportDocument
        With Rpt
            .FileName = Report_Path & レポート & ".rpt"
            .SetDataSource(repDataSet)
            .Refresh()
        End With
        出力(Rpt, 処理, レポート名)
    End Sub

    ''' <summary>療養費支給申請書 (印刷様式FLG 0) or 福祉医療 (1), the check boxes applied as 様式用紙 does.</summary>
    Private Function レセプト(処理 As String, 印刷様式FLG As Integer) As Boolean
        Dim ReportName As String = "Receipt"
        ' The same OLD_ rule as in 様式用紙 is used here in one condition. The Data or Treat suffix
        ' then comes from the radio buttons, and 標準 adds none; for example, OLD_ReceiptData.
        If 余白設定読込("レセプト様式", "TYPE", 0) = 0 OrElse M月度 <= "2024/09/01" Then ReportName = "OLD_" & ReportName
        If rbtn_データ.Checked Then
            ReportName = ReportName & "Data"
        ElseIf rbtn_施術.Checked Then
            ReportName = ReportName & "Treat"
        End If

        ' The applicant-name flags follow the same rule as the form-paper button, but 連合会FLG in
        ' the row is not changed here.
        With repDataSet.tblレセプト患者.Rows(0)
            If 印刷様式FLG = 0 Then
                If Chk_申請者名印字FLG.Enabled Then .Item("委任欄氏名FLG") = IIf(Chk_申請者名印字FLG.Checked, 1, 0)
            Else
                If Chk_まる福申請者名印字FLG.Enabled Then .Item("まる福委任欄氏名FLG") = IIf(Chk_まる福申請者名印字FLG.Checked, 1, 0)
            End If
            ' The value is 0 only when the welfare-number box is enabled and unchecked; in every
            ' other case it is 1.
            .Item("連合会福祉番号FLG") = IIf(Chk_福祉番号印字FLG.Enabled And Chk_福祉番号印字FLG.Checked = False, 0, 1)
        End With

        Dim Key1 As String = IIf(印刷様式FLG = 0, "レセプト", "まる福")
        ' Four elements, indexed 0 to 3 in the same order as Section_Key.
        Dim Margin(3) As Double
        Dim Section_Key() As String = {"TOPMARGIN", "LEFTMARGIN", "BOTTOMMARGIN", "RIGHTMARGIN"}
        For I As Integer = 0 To 3
            Margin(I) = 余白設定読込(Key1, Section_Key(I), 0)
            If Margin(I) = -1 Then
                MessageBox.Show("INIファイル読み込みに失敗しました。(" & Section_Key(I) & ")", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        Next

        ToolStripStatusLabel.Text = IIf(印刷様式FLG = 0, "レセプト", "福祉医療") & "／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New ReportDocument
        With Rpt
            .FileName = Report_Path & ReportName & ".rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            Dim M As PageMargins = .PrintOptions.PageMargins
            M.topMargin = Margin(0) * 10 * 56.6929
            M.leftMargin = Margin(1) * 10 * 56.6929
            M.bottomMargin = Margin(2) * 10 * 56.6929
            M.rightMargin = Margin(3) * 10 * 56.6929
            .PrintOptions.ApplyPageMargins(M)
            .SetParameterValue("印刷様式FLG", 印刷様式FLG)
            .SetParameterValue("印刷様式FLG", 印刷様式FLG, "摘要")
            ' This path prints with 施術印字FLG 0 for the main report and all three subreports.
            .SetParameterValue("施術印字FLG", 0)
            .SetParameterValue("施術印字FLG", 0, "マッサージ")
            .SetParameterValue("施術印字FLG", 0, "鍼灸")
            .SetParameterValue("施術印字FLG", 0, "施術日")
        End With
        出力(Rpt, 処理, IIf(印刷様式FLG = 0, "療養費支給申請書（レセプト）", "福祉医療養費支給申請書"))
        ' True after the report was shown or printed; False only when a margin could not be read.
        Return True
    End Function

    Private Sub 施術報告書(処理 As String)
        ToolStripStatusLabel.Text = "施術報告書／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New ReportDocument
        With Rpt
            .FileName = Report_Path & "DoctorReports.rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            .SetParameterValue("医師名FLG", IIf(chk_医師名.Checked, 1, 0)) '0:医師有,1:医師無
        End With
        出力(Rpt, 処理, "施術報告書")
    End Sub

    Private Sub 往療内訳表(処理 As String)
        往療内訳表データ作成(0)
        ToolStripStatusLabel.Text = "往療内訳表 レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New ReportDocument
        With Rpt
            .FileName = Report_Path & "VisitContents.rpt"
            .SetDataSource(repDataSet)
            .Refresh()
        End With
        出力(Rpt, 処理, "往療内訳表")
    End Sub

    ''' <summary>The 状態記入書 row from the 報告書シート, as 連続印刷 builds it from the saved sheet.</summary>
    Private Sub 状態記入書(処理 As String)
        ' The table is cleared and refilled with one row. Items 0 to 17 are set by position, so
        ' their order has to match the table's columns.
        repDataSet.tbl状態記入書.Clear()
        Dim Zrow As DataRow = repDataSet.tbl状態記入書.NewRow()
        With F報告書シート
            Zrow.Item(0) = lbl_患者ID.Text
            Zrow.Item(1) = .評価年号.Text
            ' A year, month or day whose Val is 0 (empty or not numeric) is stored as an empty
            ' string.
            Zrow.Item(2) = IIf(Val(.評価年.Text) = 0, "", .評価年.Text.Trim)
            Zrow.Item(3) = IIf(Val(.評価月.Text) = 0, "", .評価月.Text.Trim)
            Zrow.Item(4) = IIf(Val(.評価日.Text) = 0, "", .評価日.Text.Trim)
            Zrow.Item(5) = IIf(.chk_筋麻痺.Checked, 1, 0)
            Zrow.Item(6) = IIf(.chk_関節拘縮.Checked, 1, 0)
            Zrow.Item(7) = IIf(Not String.IsNullOrEmpty(.症状その他.Text.Trim), 1, 0)
            Zrow.Item(8) = .症状その他.Text.Trim
            Zrow.Item(9) = .寝返り.SelectedIndex
            Zrow.Item(10) = .起き上がり.SelectedIndex
            Zrow.Item(11) = .座位.SelectedIndex
            Zrow.Item(12) = .立ち上がり.SelectedIndex
            Zrow.Item(13) = .立位.SelectedIndex
            Zrow.Item(14) = .痛みの強さ.SelectedIndex
            ' 2 means evaluated and 1 not evaluated. The improvement index is stored only when
            ' evaluated; otherwise it is 0.
            Zrow.Item(15) = IIf(.Opt_評価有り.Checked, 2, 1)
            Zrow.Item(16) = IIf(.Opt_評価有り.Checked, .改善変化.SelectedIndex, 0)
            Zrow.Item(17) = .必要な理由.Text.Trim
        End With

        'DEF:頻回理由区分
        Dim z誕生日 As Date
        Dim z初療日 As Date
        ' Both the birth date and the first-treatment date must parse; if either fails, the 頻回
        ' columns are left unset.
        If Date.TryParse(患者シート.年号.Text & 患者シート.年.Text.Trim & "年" & 患者シート.月.Text.Trim & "月" & 患者シート.日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, z誕生日) AndAlso
           Date.TryParse(F傷病シート.初療年号.Text & F傷病シート.初療年.Text.Trim & "年" & F傷病シート.初療月.Text.Trim & "月" & F傷病シート.初療日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, z初療日) Then
            状態記入書_頻回確認(患者シート.患者名.Text.TrimEnd, z誕生日.ToString("yyyy/M/d"), z初療日.ToString("yyyy/MM/dd"))
            For I As Integer = 0 To 4
                If Not String.IsNullOrEmpty(Z状態記入書頻回(0).年号) Then
                    Zrow.Item("頻回年号" & I + 1) = Z状態記入書頻回(I).年号
                    Zrow.Item("頻回年" & I + 1) = Z状態記入書頻回(I).年
                    Zrow.Item("頻回月" & I + 1) = Z状態記入書頻回(I).月
                Else
                    Zrow.Item("頻回年号" & I + 1) = Date.Parse(M月度).ToString("gg", CI_jaJP)
                End If
            Next
        End If
        ' The row is added only after every item has been set, and the report is then bound to the
        ' refilled table.
        repDataSet.tbl状態記入書.Rows.Add(Zrow)

        ToolStripStatusLabel.Text = "状態記入書 レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New ReportDocument
        With Rpt
            .FileName = Report_Path & "ConditionSheet.rpt"
            .SetDataSource(repDataSet)
            .Refresh()
        End With
        出力(Rpt, 処理, "状態記入書")
    End Sub

    ''' <summary>
    ''' 領収書: the month (Btn_領収書), the day typed in 施術日 (Btn_領収書1日), or without amounts
    ''' (Btn_領収書なし); the receipt date, 保険外 and 備考 come from this sheet.
    ''' </summary>
    Private Sub 領収書(処理 As String, 種類 As String)
        Dim w施術日 As Integer
        If 種類 = "Btn_領収書1日" Then
            ' The day must be a whole number from 1 to the length of the M月度 month; for example, 1
            ' to 28 for 2025/02.
            If Integer.TryParse(施術日.Text, w施術日) = False OrElse w施術日 < 1 OrElse w施術日 > Date.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month) Then
                MessageBox.Show("[施術日]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                施術日.Focus()
                Exit Sub
            End If
        End If

        ' One row keyed by the patient ID is created, and every later write addresses row 0.
        repDataSet.tbl領収書.Clear()
        repDataSet.tbl領収書.Rows.Add(lbl_患者ID.Text)
        repDataSet.tbl領収書(0).Item("償還払FLG") = Z_償還払FLG
        ' Btn_領収書なし builds no amount data, so only the header fields below are filled.
        If 種類 = "Btn_領収書" Then
            領収書_月間データ作成()
        ElseIf 種類 = "Btn_領収書1日" Then
            領収書_１日データ作成(w施術日)
        End If
        With repDataSet.tbl領収書(0)
            .Item("領収年号") = 領収年号.Text
            ' With 領収日なし checked, the year, month and day columns are left unset, but the era is
            ' still written.
            If Chk_領収日なし.Checked = False Then
                .Item("領収年") = 領収年.Text.Trim
                .Item("領収月") = 領収月.Text.Trim
                .Item("領収日") = 領収日.Text.Trim
            End If
            .Item("保険外名") = 保険外名.Text.Trim
            ' Commas are removed before Val, so "12,345" stores 12345 and empty text stores 0.
            .Item("保険外料金") = Val(保険外料金.Text.Replace(",", ""))
            .Item("備考") = 備考.Text.Trim
        End With

        ' A SIZE value of 4 switches the report to A4 portrait. The value is also passed to the
        ' report as a parameter.
        Dim 用紙サイズ As Double = 余白設定読込("領収書", "SIZE", 0)
        ToolStripStatusLabel.Text = "領収書／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New ReportDocument
        With Rpt
            .FileName = Report_Path & "CashReceipt.rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            If 用紙サイズ = 4 Then
                .PrintOptions.PaperSize = PaperSize.PaperA4
                .PrintOptions.PaperOrientation = PaperOrientation.Portrait
            End If
            .SetParameterValue("印刷FLG", 0)
            .SetParameterValue("用紙サイズ", 用紙サイズ)
            ' Rounding code 0 gives 切捨, 1 gives 切上, and any other value gives 四捨五入.
            .SetParameterValue("端数処理", IIf(Z_保険端数処理_月 = 0, "切捨", IIf(Z_保険端数処理_月 = 1, "切上", "四捨五入")))
        End With
        出力(Rpt, 処理, "領収書")
    End Sub

    ''' <summary>一部負担金明細書: 印刷形式 0 the month, 1 each day.</summary>
    Private Sub 一部負担金明細書(処理 As String, 印刷形式 As Integer)
        一部負担金明細書データ作成(0)
        ' The statement data is rebuilt just before this. The OLD_ layout applies to months up to
        ' the cutoff, and 印刷形式 goes to the main report and both subreports.
        Dim ReportName As String = "BurdenStatement"
        If M月度 <= "2024/09/01" Then ReportName = "OLD_" & ReportName
        ToolStripStatusLabel.Text = "一部負担金明細書／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New ReportDocument
        With Rpt
            .FileName = Report_Path & ReportName & ".rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            .SetParameterValue("印刷形式", 印刷形式)
            .SetParameterValue("印刷形式", 印刷形式, "マッサージ")
            .SetParameterValue("印刷形式", 印刷形式, "鍼灸")
        End With
        出力(Rpt, 処理, "一部負担金明細書")
    End Sub

    ''' <summary>同意書 (同意書FLG 0, with its back) or 診断書 (1).</summary>
    Private Sub 同意書(処理 As String, 同意書FLG As Integer)
        ToolStripStatusLabel.Text = "同意書・診断書／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New ReportDocument
        With Rpt
            .FileName = Report_Path & "ConsentForm.rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            ' The company name is the two parts joined with no space between them.
            .SetParameterValue("会社名", M会社名1 & M会社名2)
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("同意書FLG", 同意書FLG)  '0:同意書 , 1:診断書
            .SetParameterValue("傷病名FLG", IIf(chk_傷病名.Checked, 1, 0))
        End With
        出力(Rpt, 処理, IIf(同意書FLG = 0, "同意書", "診断書"))

        '同意書の場合のみ裏面を印刷する
        If 同意書FLG = 0 Then
            Dim RptBack As New ReportDocument
            With RptBack
                .FileName = Report_Path & "ConsentFormBack.rpt"
                .SetDataSource(repDataSet)
                .Refresh()
            End With
            出力(RptBack, 処理, "同意書（裏面）")
        End If
    End Sub
#End Region

#Region "テキストボックス（数値）"
    ''' <summary>
    ''' Attached only to 保険外料金 in Load.
    ''' </summary>
    Private Sub txt_金額_Enter(Sender As Object, e As EventArgs)
        ' Commas are removed on entry so the field is edited as plain digits.
        Sender.Text = Sender.Text.Replace(",", "")
    End Sub

    Private Sub txt_金額_Leave(Sender As Object, e As EventArgs)
        Dim w_Val As Integer
        ' Parses the text as an Integer; text that parses is regrouped with commas on Leave.
        If Integer.TryParse(CStr(Sender.Text), w_Val) Then
            ' Text that is not digits within Integer range, for example after a paste, is left as
            ' typed. For example, 12345 becomes "12,345".
            Sender.Text = FormatNumber(w_Val, 0, TriState.True, TriState.UseDefault, TriState.True)
        End If
    End Sub
#End Region

#Region "テキストボックス（初期化・表示関連"
    ''' <summary>
    ''' Clearing the other two options explicitly keeps the three choices mutually exclusive.
    ''' </summary>
    Private Sub rbtn_標準_CheckedChanged(Sender As Object, e As EventArgs) Handles rbtn_標準.CheckedChanged
        ' The option just checked clears the other two.
        If Sender.Checked = True Then
            rbtn_データ.Checked = False
            rbtn_施術.Checked = False
        End If
    End Sub
    Private Sub rbtn_施術_CheckedChanged(Sender As Object, e As EventArgs) Handles rbtn_施術.CheckedChanged
        ' The chosen non-standard option is shown in dark red.
        If Sender.Checked = True Then
            Sender.ForeColor = Color.DarkRed
            rbtn_標準.Checked = False
            rbtn_データ.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub
    Private Sub rbtn_データ_CheckedChanged(Sender As Object, e As EventArgs) Handles rbtn_データ.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.DarkRed
            rbtn_標準.Checked = False
            rbtn_施術.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub
#End Region

#Region "テキストボックス入力制限"
    Private Sub TextBox_Enter(Sender As Object, e As EventArgs)
        ' This is an exact type match, so a control derived from TextBox still gets the handler
        ' but is ignored here.
        If Sender.GetType() Is GetType(TextBox) Then

            ' Number fields with the IME disabled select all so typing overwrites; other fields
            ' put the caret at the end.
            If Sender.IMEMode = ImeMode.Disable Then
                Sender.SelectAll()
            Else
                Sender.SelectionStart = Sender.Text.Length
            End If
        End If
    End Sub


    Private Sub TextBox_TextChanged(Sender As Object, e As EventArgs)

        Dim byteAmout As Integer
        Dim byteCount As Integer

        Select Case Sender.Name
            Case "備考"
                byteAmout = 60
            Case "保険外名"
                byteAmout = 20
        End Select

        ' The limit is measured in bytes of code page 932 (Shift_JIS), not in characters.
        Dim sjisEnc As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)
        byteCount = sjisEnc.GetByteCount(Sender.Text)
        ' 備考 allows 60 Shift_JIS bytes and 保険外名 allows 20, so a full-width character counts as 2.
        ' For example, 備考 holds 30 full-width characters.
        If byteAmout < byteCount Then
            Dim bSjisBuffer() As Byte
            bSjisBuffer = System.Text.Encoding.GetEncoding(932).GetBytes(Sender.Text)
            ' A cut inside a double-byte character stops before it (Mono gives a NUL there, and the
            ' handler would run again without end).
            Sender.Text = System.Text.Encoding.GetEncoding(932).GetChars(bSjisBuffer, 0, byteAmout - If(sjisEnc.GetByteCount(sjisEnc.GetChars(bSjisBuffer, 0, byteAmout)) > byteAmout, 1, 0))
            Sender.SelectionStart = byteAmout
        End If
    End Sub


#End Region

#Region "テキストボックス（数値)"
    ''' <summary>
    ''' Only typed characters are filtered; digits and control characters pass, and everything else
    ''' is dropped.
    ''' </summary>
    Private Sub TextBox数値_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Control characters stay allowed so Backspace and clipboard shortcuts still work. Pasted
        ' text is not filtered here.
        If Char.IsDigit(e.KeyChar) = False AndAlso _
            Char.IsControl(e.KeyChar) = False Then
            '数字やコントロール文字でない時はイベントをキャンセルする
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox数値_Enter(sender As Object, e As EventArgs)
        ' Commas are removed so editing sees raw digits; Validated adds them back.
        sender.Text = sender.Text.Replace(",", "")
    End Sub
    Private Sub TextBox数値_Validated(sender As Object, e As EventArgs)
        ' Non-empty numeric text is regrouped after the commas are removed; for example, 1234567
        ' becomes 1,234,567.
        If Not String.IsNullOrEmpty(sender.Text.ToString.Trim) AndAlso IsNumeric(sender.Text) Then
            '数値を3位ごとにコンマ区切り
            sender.Text = FormatNumber(sender.Text.Replace(",", ""), 0, TriState.UseDefault, TriState.UseDefault, TriState.True)
        End If
    End Sub

#End Region

#Region "チェックボックス"
    ''' <summary>
    ''' Checked boxes show in MediumBlue, and unchecked ones go back to the system text colour.
    ''' </summary>
    Private Sub Check_CheckedChanged(Sender As Object, e As EventArgs)


        If Sender.Checked = True Then
            Sender.ForeColor = Color.MediumBlue
        Else
            Sender.ForeColor = SystemColors.ControlText

        End If


    End Sub

#End Region

End Class
