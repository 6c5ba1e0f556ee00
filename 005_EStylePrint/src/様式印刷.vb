''' <summary>
''' Lets the user tick printed forms and summary sheets, then either sends each one to the default
''' printer or opens it in a modal preview window. Load resolves the setup path, reads the data
''' source name from the INI file and opens the shared OLE DB connection and command. Shown reads
''' the first master row into the shared M-prefixed fields and greys out forms that do not apply.
''' The print/preview click runs each ticked form in a fixed order; each form method fills
''' repDataSet or syuDataSet, binds a Crystal Reports document to it and hands it to 印刷処理 or
''' Preview_Frm.
''' </summary>
Public Class 様式印刷

    Private Sub M様式印刷_Frm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The form is shown and the message queue is pumped before setup starts, so each status
        ' bar text set below is painted while the INI read and the database open are running.
        Show() : Application.DoEvents()

        'セットアップパス取得
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End If

        ToolStripStatusLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..." : Application.DoEvents()
        ' The buffer capacity is also passed as the size limit. GetPrivateProfileString counts the
        ' terminating null in that size, so at most 9 characters of the NAME value reach iniID. An
        ' empty result, including a missing key (the default is ""), stops the program.
        Dim iniID As New System.Text.StringBuilder
        iniID.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", iniID, iniID.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(iniID.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End If

        ToolStripStatusLabel.Text = "データベース接続中..." : Application.DoEvents()
        Try
            ' The database path is DATA_Path, then the data source name read above, then
            ' \Data.dat. Any failure to build or open the connection is reported and ends the
            ' program, because every later query on this form goes through Cnn and Cmd.
            Cnn = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;" & _
                                            "DATA SOURCE=" & DATA_Path & iniID.ToString() & "\Data.dat;" & _
                                            "Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Cnn.Open()
            ' Cmd is created once here and reused for every query on this form, so the master read
            ' in Shown depends on Load having reached this line.
            Cmd = Cnn.CreateCommand
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End Try

        ' Setting the Japanese calendar on this culture makes the later "gg" and "yy" formats give
        ' an era name and an era year instead of Gregorian values. Every 月度（年号）, 月度（年） and 申請年号
        ' parameter in this class relies on it.
        CI_jaJP.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar

    End Sub

    Private Sub M様式印刷_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ToolStripStatusLabel.Text = " 管理マスタ 取得中...しばらくお待ち下さい" : Application.DoEvents() '取得時の遅れ解消

        ' Only the first row of Q_施術者 is used. An empty result ends the program, since none of the
        ' forms can be filled without these values.
        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows = False Then
            Rdr.Close()
            ToolStripStatusLabel.Text = ""
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End If

        Rdr.Read()
        ' 月度 is normalised to a zero-padded yyyy/MM/dd string, so the plain string comparisons
        ' with "2024/09/01" later in this class follow date order. For example, "2024/10/01" sorts
        ' after "2024/09/01" and "2024/08/01" sorts before it.
        Dim 月度変換 As Date = Date.Parse(Rdr("月度"))
        M月度 = 月度変換.ToString("yyyy/MM/dd")
        M会社名1 = Rdr("会社名1").ToString
        M会社名2 = Rdr("会社名2").ToString
        ' Both institution codes are kept. The summary sheets print the acupuncture code when it
        ' is non-empty and fall back to the massage code otherwise.
        M機関CD_鍼 = Rdr("機関ｺｰﾄﾞ（鍼灸）").ToString
        M機関CD_マ = Rdr("機関ｺｰﾄﾞ（ﾏｯｻｰｼﾞ）").ToString
        M登録記号番号 = Rdr("登録記号番号").ToString
        M施術者登録番号 = Rdr("施術者登録番号").ToString
        M施術所名 = Rdr("施術所名").ToString
        M施術者名 = Rdr("施術者名").ToString
        M施術所郵便番号 = Rdr("郵便番号").ToString
        M施術所住所 = Rdr("所在地").ToString
        M施術所電話番号 = Rdr("電話番号").ToString
        M施術所FAX番号 = Rdr("FAX番号").ToString
        M県番号 = Rdr("県番号").ToString
        M特別会費率 = Rdr("特別会費率")
        ' A value of 0 in this flag disables both welfare medical checkboxes below and makes the
        ' select-all button untick them again.
        M福祉医療申請FLG = CInt(Rdr("福祉医療申請FLG"))
        Rdr.Close()

        ToolStripStatusLabel.Text = "端数処理　読込中...しばらくお待ちください" : Application.DoEvents()
        ' The month's rounding mode is replaced only when the read returns a value above -1;
        ' otherwise Z_保険端数処理_月 keeps the value it already held. 領収書 later maps 0 to 切捨, 1 to 切上
        ' and anything else to 四捨五入.
        Dim tempVal As Double = 余白設定読込("保険請求端数処理", "MONTH", 0)
        If tempVal > -1 Then
            Z_保険端数処理_月 = tempVal
        End If

        ' The string comparison means only months strictly after 2024/09/01 disable the visiting
        ' breakdown; 2024/09/01 itself keeps it available. The strikeout font marks the box as
        ' unavailable, and Btn_チェックON repeats the same test to keep it unticked.
        If M月度 > "2024/09/01" Then
            Chk_往療内訳表.Enabled = False
            Chk_往療内訳表.Font = New Font(Chk_往療内訳表.Font, FontStyle.Strikeout)
        End If

        ' The strikeout styling matches the visiting-breakdown case above. Both the new and the
        ' old welfare forms are switched off together.
        If M福祉医療申請FLG = 0 Then
            Chk_福祉医療.Enabled = False
            Chk_福祉医療旧.Enabled = False
            Chk_福祉医療.Font = New Font(Chk_福祉医療.Font, FontStyle.Strikeout)
            Chk_福祉医療旧.Font = New Font(Chk_福祉医療旧.Font, FontStyle.Strikeout)
        End If

        ' The highlight handler is attached here at runtime, not by Handles, to each CheckBox that
        ' is a direct child of the form. A box placed inside a container would not be found by
        ' this loop, nor by the on/off buttons, which walk the same collection. Shown is raised
        ' only on first display, so each box gets the handler once.
        For Each ctl As Control In Me.Controls
            If TypeOf ctl Is CheckBox Then
                AddHandler DirectCast(ctl, CheckBox).CheckedChanged, AddressOf Chk_印刷物_CheckedChanged
            End If
        Next

        ToolStripStatusLabel.Text = ""

    End Sub

    Private Sub M様式印刷_KeyDown(Sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Enter moves focus along the tab order, wrapping at the end, and is marked handled so it
        ' does not reach the focused control. Esc goes through the close button, so both ways out
        ' share Btn_ESC_Click.
        Select Case e.KeyCode
            Case Keys.Enter        'Enter
                e.Handled = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            Case Keys.Escape       'Esc
                Btn_ESC.PerformClick()
        End Select
    End Sub

    Private Sub M様式印刷_Frm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The shared command and connection opened in Load are released here. The Nothing checks
        ' allow for a close that happens before they were created.
        If Not (Cmd Is Nothing) Then Cmd.Dispose()
        If Not (Cnn Is Nothing) Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        Me.Dispose()
    End Sub

    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' One handler serves both treatment-type buttons and uses late binding on Sender, so it needs
    ''' a sender with Checked and ForeColor members. The checked button turns MediumBlue and the
    ''' other returns to the normal text colour. The checked button also decides the 0 (massage) or
    ''' 1 passed to 印刷データ作成 and to the 施術種別 parameter.
    ''' </summary>
    Private Sub RBtn_マッサージ_CheckedChanged(Sender As Object, e As EventArgs) Handles RBtn_マッサージ.CheckedChanged, RBtn_鍼灸.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.MediumBlue
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    ''' <summary>
    ''' Attached in Shown to every top-level CheckBox. It colours each ticked form MediumBlue so the
    ''' current selection stands out, and puts an unticked one back to the normal colour.
    ''' </summary>
    Private Sub Chk_印刷物_CheckedChanged(Sender As Object, e As EventArgs)
        If Sender.Checked = True Then
            Sender.ForeColor = Color.MediumBlue
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    ''' <summary>
    ''' Selecting the whole text on entry lets a new copy count be typed straight over the old one.
    ''' </summary>
    Private Sub 印刷枚数_Enter(Sender As Object, e As EventArgs) Handles 印刷枚数.Enter
        Sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Only digits and control keys such as Backspace get through. Pasted text is not filtered
    ''' here, so the print button still checks the value with Integer.TryParse.
    ''' </summary>
    Private Sub 印刷枚数_KeyPress(sender As Object, e As KeyPressEventArgs) Handles 印刷枚数.KeyPress
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' After every top-level checkbox is ticked, the forms that Shown disabled are unticked again
    ''' using the same month and flag tests. This keeps a disabled box from staying selected.
    ''' </summary>
    Private Sub Btn_チェックON_Click(sender As Object, e As EventArgs) Handles Btn_チェックON.Click
        For Each ctl As Control In Me.Controls
            If TypeOf ctl Is CheckBox Then
                DirectCast(ctl, CheckBox).Checked = True
            End If
        Next

        If M月度 > "2024/09/01" Then
            Chk_往療内訳表.Checked = False
        End If

        If M福祉医療申請FLG = 0 Then
            Chk_福祉医療.Checked = False
            Chk_福祉医療旧.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Clears every top-level checkbox. Each change also fires the colour handler, so every label
    ''' returns to the normal colour.
    ''' </summary>
    Private Sub Btn_チェックOFF_Click(sender As Object, e As EventArgs) Handles Btn_チェックOFF.Click
        For Each ctl As Control In Me.Controls
            If TypeOf ctl Is CheckBox Then
                DirectCast(ctl, CheckBox).Checked = False
            End If
        Next
    End Sub

    Private Sub Btn_印刷プレビュー_Click(sender As Object, e As EventArgs) Handles Btn_印刷.Click, Btn_プレビュー.Click
        ' The copy count is checked only for printing; preview ignores 印刷枚数. A non-numeric or
        ' too-large value fails TryParse, and "0" or "00" parse to zero, which is also rejected.
        ' 印刷処理 relies on this check before it calls Integer.Parse.
        If sender.Name = "Btn_印刷" Then
            If MessageBox.Show("印刷を開始しますが、よろしいですか？", "印刷", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                Exit Sub
            End If
            Dim intBuff As Integer
            If Integer.TryParse(印刷枚数.Text, intBuff) = False Then
                MessageBox.Show("[印刷枚数]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                印刷枚数.Focus() : Exit Sub
            ElseIf intBuff = 0 Then
                MessageBox.Show("[印刷枚数]を確認してください。（1枚以上で指定）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                印刷枚数.Focus() : Exit Sub
            End If
        End If

        ' Nothing runs unless at least one form is ticked. Any new form checkbox must be added
        ' both to this test and to the call list below.
        If Chk_施術録表.Checked = False AndAlso Chk_施術録裏.Checked = False AndAlso _
           Chk_レセプト.Checked = False AndAlso Chk_福祉医療.Checked = False AndAlso _
           Chk_施術報告書.Checked = False AndAlso Chk_領収書.Checked = False AndAlso _
           Chk_データ入力用シート.Checked = False AndAlso Chk_状態記入書.Checked = False AndAlso _
           Chk_往療内訳表.Checked = False AndAlso Chk_一部負担金明細書.Checked = False AndAlso _
           Chk_一部負担金明細書1日分.Checked = False AndAlso Chk_同意依頼状.Checked = False AndAlso _
           Chk_同意書.Checked = False AndAlso Chk_診断書.Checked = False AndAlso _
           Chk_施術計画書.Checked = False AndAlso Chk_支給申請総括票1.Checked = False AndAlso _
           Chk_支給申請総括票2.Checked = False AndAlso Chk_レセプト旧.Checked = False AndAlso _
           Chk_福祉医療旧.Checked = False AndAlso Chk_療養費申請書集計表.Checked = False AndAlso _
           Chk_健康保険診療報酬請求総括表.Checked = False AndAlso Chk_後期高齢者総括表.Checked = False AndAlso _
           Chk_後期高齢者内訳書.Checked = False AndAlso Chk_国保総括表.Checked = False AndAlso _
           Chk_国保連総括集計表.Checked = False AndAlso Chk_医療費助成事業総括表.Checked = False AndAlso _
           Chk_医療費助成事業対象一覧表.Checked = False AndAlso Chk_子ども医療費助成事業総括表.Checked = False AndAlso _
           Chk_子ども医療費助成事業対象一覧表.Checked = False Then
            MessageBox.Show("[印刷物]を選択してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Focus goes to the first form checkbox so the user can tick one immediately.
            Chk_施術録表.Focus() : Exit Sub
        End If

        ' 処理 is the only mode switch passed to the form methods. Each one compares it with "印刷"
        ' and treats any other value as a preview.
        Dim 処理 As String : 処理 = "印刷"
        If sender.Name = "Btn_プレビュー" Then 処理 = "プレビュー"

        ' Forms run in this fixed order, which differs from the order of the test above. A False
        ' result skips every later form. Of the methods called here, only レセプト and 福祉医療 can return
        ' False, when a margin setting cannot be read.
        If Chk_施術録表.Checked = True AndAlso 施術録表面(処理) = False Then Exit Sub
        If Chk_施術録裏.Checked = True AndAlso 施術録裏面(処理) = False Then Exit Sub

        ' The second argument chooses the report file: "" uses Receipt.rpt, and "旧様式" (used by the
        ' last two calls) uses OLD_Receipt.rpt.
        If Chk_レセプト.Checked = True AndAlso レセプト(処理, "") = False Then Exit Sub
        If Chk_福祉医療.Checked = True AndAlso 福祉医療(処理, "") = False Then Exit Sub
        If Chk_施術報告書.Checked = True AndAlso 施術報告書(処理) = False Then Exit Sub
        If Chk_領収書.Checked = True AndAlso 領収書(処理) = False Then Exit Sub

        If Chk_データ入力用シート.Checked = True AndAlso データ入力(処理) = False Then Exit Sub
        If Chk_状態記入書.Checked = True AndAlso 状態記入書(処理) = False Then Exit Sub
        If Chk_往療内訳表.Checked = True AndAlso 往療内訳表(処理) = False Then Exit Sub
        If Chk_一部負担金明細書.Checked = True AndAlso 一部負担金明細書(処理) = False Then Exit Sub
        If Chk_一部負担金明細書1日分.Checked = True AndAlso 一部負担金明細書1日分(処理) = False Then Exit Sub

        If Chk_同意依頼状.Checked = True AndAlso 同意依頼状(処理) = False Then Exit Sub
        ' One method serves both documents. Flag 0 produces the consent form with its back side;
        ' flag 1 produces the diagnosis form front only.
        If Chk_同意書.Checked = True AndAlso 同意書(処理, 0) = False Then Exit Sub
        If Chk_診断書.Checked = True AndAlso 同意書(処理, 1) = False Then Exit Sub
        If Chk_施術計画書.Checked = True AndAlso 施術計画書(処理) = False Then Exit Sub

        If Chk_療養費申請書集計表.Checked = True AndAlso 療養費申請書集計表(処理) = False Then Exit Sub
        If Chk_健康保険診療報酬請求総括表.Checked = True AndAlso 健康保険診療報酬請求総括表(処理) = False Then Exit Sub
        If Chk_後期高齢者総括表.Checked = True AndAlso 後期高齢者総括表(処理) = False Then Exit Sub
        If Chk_後期高齢者内訳書.Checked = True AndAlso 後期高齢者内訳書(処理) = False Then Exit Sub
        If Chk_国保総括表.Checked = True AndAlso 国保総括表(処理) = False Then Exit Sub
        If Chk_国保連総括集計表.Checked = True AndAlso 国保連総括集計表(処理) = False Then Exit Sub
        If Chk_医療費助成事業総括表.Checked = True AndAlso 医療費助成事業総括表(処理) = False Then Exit Sub
        If Chk_医療費助成事業対象一覧表.Checked = True AndAlso 医療費助成事業対象一覧表(処理) = False Then Exit Sub
        If Chk_子ども医療費助成事業総括表.Checked = True AndAlso 子ども医療費助成事業総括表(処理) = False Then Exit Sub
        If Chk_子ども医療費助成事業対象一覧表.Checked = True AndAlso 子ども医療費助成事業対象一覧表(処理) = False Then Exit Sub

        If Chk_支給申請総括票1.Checked = True AndAlso 支給申請総括票1(処理) = False Then Exit Sub
        If Chk_支給申請総括票2.Checked = True AndAlso 支給申請総括票2(処理) = False Then Exit Sub

        If Chk_レセプト旧.Checked = True AndAlso レセプト(処理, "旧様式") = False Then Exit Sub
        If Chk_福祉医療旧.Checked = True AndAlso 福祉医療(処理, "旧様式") = False Then Exit Sub

    End Sub

    ''' <summary>
    ''' Prints to the printer a new PrintDocument reports, which is the system default, using that
    ''' printer's default paper source. Each loop pass sends one copy of the whole report, since a
    ''' start and end page of 0 means all pages. A count of 3 therefore makes three separate
    ''' PrintToPrinter calls.
    ''' </summary>
    Private Sub 印刷処理(RepDocument As CrystalDecisions.CrystalReports.Engine.ReportDocument)

        Dim PrintDoc As New System.Drawing.Printing.PrintDocument
        RepDocument.PrintOptions.PrinterName = PrintDoc.PrinterSettings.PrinterName
        RepDocument.PrintOptions.PaperSource = PrintDoc.PrinterSettings.DefaultPageSettings.PaperSource.RawKind

        ToolStripStatusLabel.Text = "印刷中..."
        Application.DoEvents()
        For i As Integer = 1 To Integer.Parse(印刷枚数.Text)
            RepDocument.PrintToPrinter(1, False, 0, 0) 'プリント
        Next i

    End Sub

    ''' <summary>
    ''' 施術録 表面
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 施術録表面(処理 As String) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        ' 印刷データ作成 is called just above with an empty first argument and 0 for massage or 1
        ' otherwise. The report below is bound to repDataSet, which that call prepares.
        ToolStripStatusLabel.Text = "施術録（表面）／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            ' The same sequence is shared by every form method: set the .rpt file, bind the data
            ' set, Refresh, set any parameters, print or preview, then dispose the document last.
            .FileName = Report_Path & "MedicalRecord.rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                ' ShowDialog is modal, so the report document is disposed at the end of the With
                ' block only after the user closes the preview. CRレポート名 is assigned before the
                ' window opens, so it holds this report's name while the preview is shown. Zoom
                ' level 2 opens the viewer at whole-page view.
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "施術録（表面）"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    ToolStripStatusLabel.Text = "プレビュー起動中..."
                    Application.DoEvents() 'Form表示時間つぶし
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 施術録 裏面
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 施術録裏面(処理 As String) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        ToolStripStatusLabel.Text = "施術録（裏面）／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            ' When both sides are ticked, 印刷データ作成 runs again for the back side with the same
            ' arguments as the front.
            .FileName = Report_Path & "MedicalRecordBack.rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "施術録（裏面）"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' レセプト（療養費支給申請書）
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function レセプト(処理 As String, 種類 As String) As Boolean
        印刷データ作成("レセプト", IIf(RBtn_マッサージ.Checked, 0, 1))

        ' Receipt.rpt is the current layout. "旧様式" adds the OLD_ prefix to pick the older layout
        ' file from the same report folder.
        Dim reportFileName As String = "Receipt"
        If 種類 = "旧様式" Then reportFileName = "OLD_" & reportFileName

        Dim dblTMargin, dblLMargin, dblBMargin, dblRMargin As Double
        dblTMargin = 0 : dblLMargin = 0 : dblBMargin = 0 : dblRMargin = 0

        Dim wkMargin As Double
        ' Each of the four margins is read from the レセプト section. A -1 result names the failing
        ' key and returns False, which makes the click handler skip every form after this one.
        wkMargin = 余白設定読込("レセプト", "TOPMARGIN", 0)
        If wkMargin = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(TOPMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            dblTMargin = wkMargin
        End If
        wkMargin = 余白設定読込("レセプト", "LEFTMARGIN", 0)
        If wkMargin = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(LEFTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            dblLMargin = wkMargin
        End If
        wkMargin = 余白設定読込("レセプト", "BOTTOMMARGIN", 0)
        If wkMargin = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(BOTTOMMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            dblBMargin = wkMargin
        End If
        wkMargin = 余白設定読込("レセプト", "RIGHTMARGIN", 0)
        If wkMargin = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(RIGHTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            dblRMargin = wkMargin
        End If

        ToolStripStatusLabel.Text = "レセプト／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & reportFileName & ".rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            Dim myMargin As CrystalDecisions.Shared.PageMargins = .PrintOptions.PageMargins  'マージンオブジェクト設定
            ' Each margin is the setting × 10 × 56.6929, rounded by CInt. For example, a setting
            ' of 1.5 gives 850.39, stored as 850. Crystal page margins are whole twips. The
            ' changed structure takes effect only through ApplyPageMargins.
            myMargin.topMargin = CInt(dblTMargin * 10 * 56.6929)
            myMargin.leftMargin = CInt(dblLMargin * 10 * 56.6929)
            myMargin.bottomMargin = CInt(dblBMargin * 10 * 56.6929)
            myMargin.rightMargin = CInt(dblRMargin * 10 * 56.6929)
            .PrintOptions.ApplyPageMargins(myMargin)

            ' 印刷様式FLG 0 is set in the main report and in the 摘要 subreport, and 施術印字FLG 1 in the
            ' main report and three subreports. 福祉医療 uses the same files with 印刷様式FLG 1, so this
            ' flag is what separates the two documents.
            .SetParameterValue("印刷様式FLG", 0)
            .SetParameterValue("印刷様式FLG", 0, "摘要")
            .SetParameterValue("施術印字FLG", 1)
            .SetParameterValue("施術印字FLG", 1, "マッサージ")
            .SetParameterValue("施術印字FLG", 1, "鍼灸")
            .SetParameterValue("施術印字FLG", 1, "施術日")

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "療養費支給申請書（レセプト）"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 福祉医療支給申請書
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 福祉医療(処理 As String, 種類 As String) As Boolean
        印刷データ作成("レセプト", IIf(RBtn_マッサージ.Checked, 0, 1))
        ' Uses the same Receipt or OLD_Receipt files as レセプト. Only the margin section and the
        ' 印刷様式FLG value differ.
        Dim reportFileName As String = "Receipt" '通常処理
        If 種類 = "旧様式" Then reportFileName = "OLD_" & reportFileName '旧様式

        Dim dblTMargin, dblLMargin, dblBMargin, dblRMargin As Double
        dblTMargin = 0 : dblLMargin = 0 : dblBMargin = 0 : dblRMargin = 0

        Dim wkMargin As Double
        ' Margins come from the まる福 section, so this form can be positioned apart from the レセプト
        ' form. Any failed read returns False and stops the rest of the batch.
        wkMargin = 余白設定読込("まる福", "TOPMARGIN", 0)
        If wkMargin = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(TOPMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            dblTMargin = wkMargin
        End If
        wkMargin = 余白設定読込("まる福", "LEFTMARGIN", 0)
        If wkMargin = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(LEFTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            dblLMargin = wkMargin
        End If
        wkMargin = 余白設定読込("まる福", "BOTTOMMARGIN", 0)
        If wkMargin = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(BOTTOMMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            dblBMargin = wkMargin
        End If
        wkMargin = 余白設定読込("まる福", "RIGHTMARGIN", 0)
        If wkMargin = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(RIGHTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            dblRMargin = wkMargin
        End If

        ToolStripStatusLabel.Text = "レセプト／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & reportFileName & ".rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            Dim myMargin As CrystalDecisions.Shared.PageMargins = .PrintOptions.PageMargins  'マージンオブジェクト設定
            myMargin.topMargin = CInt(dblTMargin * 10 * 56.6929)
            myMargin.leftMargin = CInt(dblLMargin * 10 * 56.6929)
            myMargin.bottomMargin = CInt(dblBMargin * 10 * 56.6929)
            myMargin.rightMargin = CInt(dblRMargin * 10 * 56.6929)
            .PrintOptions.ApplyPageMargins(myMargin)

            ' Value 1 here, against 0 in レセプト, tells the shared report layout to produce the
            ' welfare form.
            .SetParameterValue("印刷様式FLG", 1)
            .SetParameterValue("印刷様式FLG", 1, "摘要")
            .SetParameterValue("施術印字FLG", 1)
            .SetParameterValue("施術印字FLG", 1, "マッサージ")
            .SetParameterValue("施術印字FLG", 1, "鍼灸")
            .SetParameterValue("施術印字FLG", 1, "施術日")

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "福祉医療支給申請書"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 施術報告書
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 施術報告書(処理 As String) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        ToolStripStatusLabel.Text = "施術報告書／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            ' Built from repDataSet after 印刷データ作成, like the medical record pages.
            .FileName = Report_Path & "DoctorReports.rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            .SetParameterValue("医師名FLG", 0)        '0:医師有,1:医師無

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "施術報告書"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 領収書
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 領収書(処理 As String) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))
        ' Paper size is read from the 領収書 section. Only a value of 4 forces A4 portrait below; any
        ' other value keeps the report's own paper settings. The same value is also passed on as
        ' the 用紙サイズ parameter.
        Dim 用紙サイズ As Double = 余白設定読込("領収書", "SIZE", 0)

        ToolStripStatusLabel.Text = "領収書／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "CashReceipt.rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            If 用紙サイズ = 4 Then
                .PrintOptions.PaperSize = CrystalDecisions.Shared.PaperSize.PaperA4
                .PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait
            End If

            .SetParameterValue("印刷FLG", 1) '0:40部単位印刷、1:1人単位印刷
            .SetParameterValue("用紙サイズ", 用紙サイズ)
            ' Turns the monthly rounding mode read in Shown into the text the report prints: 0
            ' becomes 切捨, 1 becomes 切上 and any other value 四捨五入.
            .SetParameterValue("端数処理", IIf(Z_保険端数処理_月 = 0, "切捨", IIf(Z_保険端数処理_月 = 1, "切上", "四捨五入")))

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "領収書"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' データ入力用シート
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function データ入力(処理 As String) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        '翌月
        Dim 翌月 As Date = Date.Parse(M月度).AddMonths(1)

        'tblデータ入力用シート 作成
        Dim dRow As DataRow = repDataSet.tblデータ入力用シート.NewRow
        ' The sheet row is laid out like a calendar: the column index is the weekday number of the
        ' first day plus the day offset. For M月度 2024/10/01 the next month starts on 2024/11/01, a
        ' Friday; Weekday with vbSunday gives 6, so days 1 to 30 go into columns 6 to 35. A 31-day
        ' month starting on Saturday reaches column 37.
        dRow.Item(0) = "0000"
        Dim w月初 As Date
        Dim 開始曜日 As Integer
        ' The first day of the following month is both the calendar start and the source of the
        ' month length below.
        w月初 = 翌月
        開始曜日 = Weekday(w月初, vbSunday)
        ''月末
        Dim w月末 As Integer = DateTime.DaysInMonth(Date.Parse(w月初).Year, Date.Parse(w月初).Month)
        ' The loop bound comes from DaysInMonth for that year and month, so February gets 28 or 29
        ' days as the calendar says.
        For i As Integer = 1 To w月末
            dRow.Item(開始曜日) = i
            開始曜日 = 開始曜日 + 1
        Next
        repDataSet.tblデータ入力用シート.Rows.Add(dRow)

        'tblデータ入力用シート往療 作成
        repDataSet.tblデータ入力用シート往療.Rows.Add( _
            New Object() {"0000", 0, "施術所", M施術所住所, 0})

        ' Sequence 0 is the clinic address row added just above. Rows 1 to 15 are blank entries
        ' under key "0000", giving the visiting list a fixed 16 rows.
        For i As Integer = 1 To 15
            Dim dRow2 As DataRow = repDataSet.tblデータ入力用シート往療.NewRow
            dRow2.Item(0) = "0000"
            dRow2.Item(1) = i
            dRow2.Item(2) = ""
            dRow2.Item(3) = ""
            dRow2.Item(4) = 0
            repDataSet.tblデータ入力用シート往療.Rows.Add(dRow2)
        Next

        ToolStripStatusLabel.Text = "データ入力用シート（表面）レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "InputSheet.rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            ' The front side gets only the era name, with blank year and month. The back side
            ' below gets era, era year and month. Under the Japanese calendar set in Load, "yy"
            ' gives a two-digit era year and TrimStart drops a leading zero, so "06" prints as 6
            ' while "10" stays 10.
            .SetParameterValue("月度（年号）", 翌月.ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "データ入力用シート"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With

        ' The back side is a separate report document bound to the same repDataSet rows built
        ' above. It is printed or previewed only after the front has finished and been disposed.
        ToolStripStatusLabel.Text = "データ入力用シート（裏面）レポート初期化中..."
        Application.DoEvents()
        Dim RptBack As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With RptBack
            .FileName = Report_Path & "InputSheetBack.rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", 翌月.ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", 翌月.ToString("yy", CI_jaJP).TrimStart("0"c))
            .SetParameterValue("月度（月）", 翌月.Month)

            If 処理 = "印刷" Then
                印刷処理(RptBack)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "データ入力用シート（裏面）"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = RptBack
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 状態記入書
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 状態記入書(処理 As String) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        ' Bound to the repDataSet rows from 印刷データ作成 with no extra parameters.
        ToolStripStatusLabel.Text = "状態記入書／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "ConditionSheet.rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "状態記入書"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 往療内訳表
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 往療内訳表(処理 As String) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        ' Always reachable through the button code, but the checkbox is disabled and unticked for
        ' months after 2024/09/01.
        ToolStripStatusLabel.Text = "往療内訳表／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "VisitContents.rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "往療内訳表"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 一部負担金明細書
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 一部負担金明細書(処理 As String) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        'reportFileName
        Dim backUpVer As String = "BurdenStatement"
        ' Months up to and including 2024/09/01 use OLD_BurdenStatement.rpt, and later months use
        ' BurdenStatement.rpt, compared as yyyy/MM/dd strings.
        If M月度 <= "2024/09/01" Then
            backUpVer = "OLD_" & backUpVer
        End If

        ToolStripStatusLabel.Text = "一部負担金明細書／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & backUpVer & ".rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            ' 印刷形式 0 is set in the main report and in the マッサージ and 鍼灸 subreports. 一部負担金明細書1日分
            ' uses the same file choice with 1, and that is the only difference between the two
            ' methods.
            .SetParameterValue("印刷形式", 0)
            .SetParameterValue("印刷形式", 0, "マッサージ")
            .SetParameterValue("印刷形式", 0, "鍼灸")

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                CRレポート名 = "一部負担金明細書"
                Using Cry_PrevFrm As New Preview_Frm
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 一部負担金明細書(1日分)
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 一部負担金明細書1日分(処理 As String) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        'reportFileName
        Dim backUpVer As String = "BurdenStatement"
        If M月度 <= "2024/09/01" Then
            backUpVer = "OLD_" & backUpVer
        End If

        ToolStripStatusLabel.Text = "一部負担金明細書(1日分)／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & backUpVer & ".rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            ' Same file selection as 一部負担金明細書, with 印刷形式 1 in all three places. The preview window
            ' is given the same name as that method's.
            .SetParameterValue("印刷形式", 1)
            .SetParameterValue("印刷形式", 1, "マッサージ")
            .SetParameterValue("印刷形式", 1, "鍼灸")

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                CRレポート名 = "一部負担金明細書"
                Using Cry_PrevFrm As New Preview_Frm
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 療養費申請書集計表
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 療養費申請書集計表(処理 As String) As Boolean
        ' Clearing syuDataSet empties every table in it, so rows added by an earlier summary in
        ' the same run do not carry over. This report is bound to the emptied data set.
        syuDataSet.Clear()
        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "Spreadsheet_Summary.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            ' Only the era of the current month is printed; year and month are passed as empty
            ' strings.
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            .SetParameterValue("施術者名", M施術者名)

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    CRレポート名 = "療養費申請書集計表"
                    ToolStripStatusLabel.Text = "プレビュー起動中..."
                    Application.DoEvents() 'Form表示時間つぶし
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 健康保険診療報酬請求総括表
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 健康保険診療報酬請求総括表(処理 As String) As Boolean
        ' Same clear-then-bind sequence as 療養費申請書集計表, using the S variant of the summary report
        ' file.
        syuDataSet.Clear()

        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "Spreadsheet_SummaryS.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            .SetParameterValue("施術者名", M施術者名)

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    CRレポート名 = "健康保険診療報酬請求総括表"
                    ToolStripStatusLabel.Text = "プレビュー起動中..."
                    Application.DoEvents() 'Form表示時間つぶし
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 後期高齢者総括表
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 後期高齢者総括表(処理 As String) As Boolean
        syuDataSet.Clear()
        '2020/10/09 鍼灸追記
        Dim dRow2 As DataRow = syuDataSet.tbl集計表_後期総括表.NewRow
        ' After the clear, one row with an empty 保険者番号 is added, giving the report exactly one
        ' blank row to lay out.
        dRow2.Item("保険者番号") = ""
        syuDataSet.tbl集計表_後期総括表.Rows.Add(dRow2)

        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "Spreadsheet_KoukiS.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            '2020/10/09 鍼灸追記
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術者名", M施術者名)
            .SetParameterValue("施術所在地", M施術所住所)
            ' Prints the acupuncture institution code when it is non-empty and the massage code
            ' otherwise. IIf evaluates both arguments, and both are plain strings here.
            .SetParameterValue("機関コード", IIf(Not String.IsNullOrEmpty(M機関CD_鍼), M機関CD_鍼, M機関CD_マ))
            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    '2020/10/09 鍼灸追記
                    CRレポート名 = "後期高齢者 療養費支給申請書　総括表"
                    ToolStripStatusLabel.Text = "プレビュー起動中..."
                    Application.DoEvents() 'Form表示時間つぶし
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 後期高齢者内訳書
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 後期高齢者内訳書(処理 As String) As Boolean
        syuDataSet.Clear()
        ' Uses the same single blank row in tbl集計表_後期総括表 as the summary sheet, with the U report
        ' file in place of S.
        Dim dRow2 As DataRow = syuDataSet.tbl集計表_後期総括表.NewRow
        dRow2.Item("保険者番号") = ""
        syuDataSet.tbl集計表_後期総括表.Rows.Add(dRow2)

        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "Spreadsheet_KoukiU.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            '2020/10/09 鍼灸追記
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術者名", M施術者名)
            .SetParameterValue("施術所在地", M施術所住所)
            .SetParameterValue("機関コード", IIf(Not String.IsNullOrEmpty(M機関CD_鍼), M機関CD_鍼, M機関CD_マ))
            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    '2020/10/09 鍼灸追記
                    CRレポート名 = "後期高齢者 療養費支給申請書　内訳書"
                    ToolStripStatusLabel.Text = "プレビュー起動中..."
                    Application.DoEvents() 'Form表示時間つぶし
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 国保総括表
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 国保総括表(処理 As String) As Boolean
        syuDataSet.Clear()
        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "Spreadsheet_Kokuho.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            ' The National Health Insurance sheets also take a blank day and the clinic phone
            ' number, on top of the fields the elderly-care sheets use.
            .SetParameterValue("月度（日）", "")
            '2020/10/09 鍼灸追記
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術者名", M施術者名)
            .SetParameterValue("施術所在地", M施術所住所)
            .SetParameterValue("施術所電話番号", M施術所電話番号)
            .SetParameterValue("機関コード", IIf(Not String.IsNullOrEmpty(M機関CD_鍼), M機関CD_鍼, M機関CD_マ))

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    '2020/10/09 鍼灸追記
                    CRレポート名 = "国保 療養費支給申請書　総括表"
                    ToolStripStatusLabel.Text = "プレビュー起動中..."
                    Application.DoEvents() 'Form表示時間つぶし
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 国保連総括集計表
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 国保連総括集計表(処理 As String) As Boolean
        syuDataSet.Clear()
        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            ' Same parameter set as 国保総括表, bound to the Kokuhoren report file.
            .FileName = Report_Path & "Spreadsheet_Kokuhoren.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            .SetParameterValue("月度（日）", "")
            '2020/10/09 鍼灸追記
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術者名", M施術者名)
            .SetParameterValue("施術所在地", M施術所住所)
            .SetParameterValue("施術所電話番号", M施術所電話番号)
            .SetParameterValue("機関コード", IIf(Not String.IsNullOrEmpty(M機関CD_鍼), M機関CD_鍼, M機関CD_マ))
            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    '2020/10/09 鍼灸追記
                    CRレポート名 = "国保連　総括集計票"
                    ToolStripStatusLabel.Text = "プレビュー起動中..."
                    Application.DoEvents() 'Form表示時間つぶし
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 医療費助成事業総括表
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 医療費助成事業総括表(処理 As String) As Boolean
        ' 福祉医療コード追加 is called after the clear, so whatever it adds to syuDataSet is not wiped
        ' before the report is bound.
        syuDataSet.Clear()
        福祉医療コード追加()

        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "Spreadsheet_FukushiS.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            '2020/10/09 鍼灸追記
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術所在地", M施術所住所)
            .SetParameterValue("機関コード", IIf(Not String.IsNullOrEmpty(M機関CD_鍼), M機関CD_鍼, M機関CD_マ))

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    '2020/10/09 鍼灸追記
                    CRレポート名 = "医療費助成事業総括表"
                    ToolStripStatusLabel.Text = "プレビュー起動中..."
                    Application.DoEvents() 'Form表示時間つぶし
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 医療費助成事業対象一覧表
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 医療費助成事業対象一覧表(処理 As String) As Boolean
        syuDataSet.Clear()

        '初期データセット作成
        For i As Integer = 1 To 5
            ' Five placeholder rows with an empty 市町村ｺｰﾄﾞ, 負担割合 10 and the birth-date template
            ' text make up the list body.
            Dim dRow As DataRow = syuDataSet.tbl集計表_福祉一覧表.NewRow
            dRow.Item("市町村ｺｰﾄﾞ") = ""
            dRow.Item("負担割合") = 10
            dRow.Item("生年月日") = "年　月　日生"
            syuDataSet.tbl集計表_福祉一覧表.Rows.Add(dRow)
        Next

        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "Spreadsheet_FukushiSi.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            '2020/10/09 鍼灸追記
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術所在地", M施術所住所)
            .SetParameterValue("機関コード", IIf(Not String.IsNullOrEmpty(M機関CD_鍼), M機関CD_鍼, M機関CD_マ))

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    '2020/10/09 鍼灸追記
                    CRレポート名 = "医療費助成事業対象一覧表"
                    ToolStripStatusLabel.Text = "プレビュー起動中..."
                    Application.DoEvents() 'Form表示時間つぶし
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 子ども医療費助成事業総括表
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 子ども医療費助成事業総括表(処理 As String) As Boolean
        ' Same preparation as 医療費助成事業総括表, including 福祉医療コード追加 after the clear. Only the report
        ' file and the preview name differ.
        syuDataSet.Clear()
        福祉医療コード追加()

        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "Spreadsheet_FukushiK.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            '2020/10/09 鍼灸追記
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術所在地", M施術所住所)
            .SetParameterValue("機関コード", IIf(Not String.IsNullOrEmpty(M機関CD_鍼), M機関CD_鍼, M機関CD_マ))
            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    '2020/10/09 鍼灸追記
                    CRレポート名 = "子ども医療費助成事業総括表"
                    ToolStripStatusLabel.Text = "プレビュー起動中..."
                    Application.DoEvents() 'Form表示時間つぶし
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 子ども医療費助成事業対象一覧表
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 子ども医療費助成事業対象一覧表(処理 As String) As Boolean
        syuDataSet.Clear()

        '初期データセット作成
        For i As Integer = 1 To 8
            ' Eight placeholder rows with the same defaults as the adult list, but without the
            ' birth-date text.
            Dim dRow As DataRow = syuDataSet.tbl集計表_子ども一覧表.NewRow
            dRow.Item("市町村ｺｰﾄﾞ") = ""
            dRow.Item("負担割合") = 10
            syuDataSet.tbl集計表_子ども一覧表.Rows.Add(dRow)
        Next

        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "Spreadsheet_FukushiKi.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            '2020/10/09 鍼灸追記
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術所在地", M施術所住所)
            .SetParameterValue("機関コード", IIf(Not String.IsNullOrEmpty(M機関CD_鍼), M機関CD_鍼, M機関CD_マ))

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    '2020/10/09 鍼灸追記
                    CRレポート名 = "子ども医療費助成事業対象一覧表"
                    ToolStripStatusLabel.Text = "プレビュー起動中..."
                    Application.DoEvents() 'Form表示時間つぶし
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 支給申請総括票（Ⅰ）
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 支給申請総括票1(処理 As String) As Boolean
        syuDataSet.Clear()
        '2020/10/09 鍼灸追記
        Dim dRow2 As DataRow
        '初期データセット作成
        For i As Integer = 1 To 10
            ' Ten rows with 保険者番号 "99999" are added after the clear and bound with the AppForm1
            ' report.
            dRow2 = syuDataSet.tbl集計表_支給申請総括票1.NewRow
            dRow2.Item("保険者番号") = "99999"
            dRow2.Item("法定FLG") = dRow2.Item("法定FLG")
            syuDataSet.tbl集計表_支給申請総括票1.Rows.Add(dRow2)
        Next

        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "Spreadsheet_AppForm1.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            '2020/10/09 鍼灸追記
            .SetParameterValue("登録記号番号", M登録記号番号)
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術者名", M施術者名)
            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "支給申請総括票１"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 支給申請総括票（Ⅱ）
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 支給申請総括票2(処理 As String) As Boolean
        ' Unlike 支給申請総括票1, no placeholder rows are added, so this report is bound to the emptied
        ' data set.
        syuDataSet.Clear()

        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "Spreadsheet_AppForm2.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            '2020/10/09 鍼灸追記
            .SetParameterValue("登録記号番号", M登録記号番号)
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術者名", M施術者名)
            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "支給申請総括票２"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 同意依頼状
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 同意依頼状(処理 As String) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        ToolStripStatusLabel.Text = "同意依頼状／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "ConsentIntroduction.rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            ' Passes 医師名FLG 0 to the report, the same value 施術報告書 uses.
            .SetParameterValue("医師名FLG", 0)

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "同意依頼状"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 同意書・診断書
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <param name="同意書FLG">0=同意書,1=診断書</param>
    ''' <returns></returns>
    Private Function 同意書(処理 As String, 同意書FLG As Integer) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        ToolStripStatusLabel.Text = "同意書・診断書／レポート初期化中..."
        Application.DoEvents()
        Dim Rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With Rpt
            .FileName = Report_Path & "ConsentForm.rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            ' The two company name parts are joined with no separator.
            .SetParameterValue("会社名", M会社名1 & M会社名2)
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("同意書FLG", 同意書FLG)  '0:同意書 , 1:診断書
            .SetParameterValue("傷病名FLG", 0)        '0:通常傷病名9行 , 1:傷病名3行

            If 処理 = "印刷" Then
                印刷処理(Rpt)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = IIf(同意書FLG = 0, "同意書", "診断書")
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = Rpt
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With

        '同意書の場合のみ裏面を印刷する
        If 同意書FLG = 0 Then
            ' The back side is a second document bound to the same repDataSet. It is handled only
            ' after the front's print or preview has finished and been disposed.
            Dim RptBack As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            With RptBack
                .FileName = Report_Path & "ConsentFormBack.rpt"
                .SetDataSource(repDataSet)
                .Refresh()
                If 処理 = "印刷" Then
                    印刷処理(RptBack)
                Else
                    Using Cry_PrevFrm As New Preview_Frm
                        CRレポート名 = "同意書（裏面）"
                        Cry_PrevFrm.CrystalReportViewer.ReportSource = RptBack
                        Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                        Cry_PrevFrm.ShowDialog(Me)
                        Cry_PrevFrm.Dispose()
                    End Using
                End If
                .Dispose()
            End With
        End If
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 施術計画書
    ''' </summary>
    ''' <param name="処理"></param>
    ''' <returns></returns>
    Private Function 施術計画書(処理 As String) As Boolean

        ToolStripStatusLabel.Text = "施術計画書／レポート初期化中..."
        Application.DoEvents()

        ' Unlike the other forms, neither plan report is given a data source, and 印刷データ作成 is not
        ' called. Both sides are driven only by parameters, with 施術種別 0 for massage and 1
        ' otherwise.
        Dim R施術計画書 As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim R施術計画書裏 As CrystalDecisions.CrystalReports.Engine.ReportDocument
        With R施術計画書
            .FileName = Report_Path & "TreatmentPlan.rpt"
            .Refresh()
            .SetParameterValue("施術種別", IIf(RBtn_マッサージ.Checked, 0, 1))

            If 処理 = "印刷" Then
                印刷処理(R施術計画書)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "施術計画書"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = R施術計画書
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With

        ' The back-side document is created only after the front has been printed or previewed and
        ' disposed.
        R施術計画書裏 = New CrystalDecisions.CrystalReports.Engine.ReportDocument
        With R施術計画書裏
            .FileName = Report_Path & "TreatmentPlanBack.rpt"
            .Refresh()
            .SetParameterValue("施術種別", IIf(RBtn_マッサージ.Checked, 0, 1))
            ' The back side also receives the era of the current month, formatted with the
            ' Japanese calendar set in Load.
            .SetParameterValue("申請年号", Date.Parse(M月度).ToString("gg", CI_jaJP))
            If 処理 = "印刷" Then
                印刷処理(R施術計画書裏)
            Else
                Using Cry_PrevFrm As New Preview_Frm
                    CRレポート名 = "施術計画書(裏面）"
                    Cry_PrevFrm.CrystalReportViewer.ReportSource = R施術計画書裏
                    Cry_PrevFrm.CrystalReportViewer.Zoom(2)
                    Cry_PrevFrm.ShowDialog(Me)
                    Cry_PrevFrm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
        Return True

    End Function

End Class
