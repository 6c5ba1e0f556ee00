' A form's batch-printing buttons and its single-patient browser. Each print button gathers
' patient IDs from a saved Access query and builds the printing data for each of them. It then
' sets the print order, binds a Crystal report and shows it in a modal Preview_Frm. The browser
' side maps the scroll bar position to the Nth patient in ﾌﾘｶﾞﾅ/患者ID order and fills the labels
' from that row. It also enables the per-patient buttons that the row's flags allow. All readers
' share the form-level Cmd and Rdr, so each reader is closed before the next command runs.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class 連続印刷
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds receipts for every patient returned by the receipt query and previews them, or warns
    ''' and stops when 領収書_連続印刷 leaves tbl領収書 empty.
    ''' </summary>
    Private Sub Btn_領収書_Click(Sender As Object, e As EventArgs) Handles Btn_領収書.Click

        ' repDataSet is shared by every print button, so it is cleared first to keep rows from an
        ' earlier run out of this report.
        repDataSet.Clear()

        ToolStripStatusLabel.Text = "連続印刷データ作成中..."
        Application.DoEvents()

        ' Only 患者ID is read here; everything else for each patient comes from calling レセプト印刷データ作成
        ' with that ID.
        Dim DA As New OleDbDataAdapter("SELECT 患者ID FROM [Q_連続印刷（連続印刷／領収書）]", Cnn)
        Dim DT As New DataTable
        DA.Fill(DT)

        Using dv As DataView = New DataView(DT)
            For Each drv As DataRowView In dv
                レセプト印刷データ作成(drv("患者ID").ToString())
            Next
        End Using

        DA.Dispose()

        ' When Z連続印刷順 is 0, 印刷順 is renumbered from 0 in ﾌﾘｶﾞﾅ then 患者ID order, so three patients
        ' sorted A, B, C get 0, 1, 2. Writing 印刷順 does not reorder the view because it is not a
        ' sort key.
        If Z連続印刷順 = 0 Then
            Dim I As Integer = 0
            Using dv As DataView = New DataView(repDataSet.tblレセプト患者)
                dv.Sort = "ﾌﾘｶﾞﾅ,患者ID"
                For Each drv As DataRowView In dv
                    drv("印刷順") = I
                    I += 1
                Next
            End Using
        End If

        領収書_連続印刷(Chk_領収日なし.Checked, Chk_領収0円.Checked)

        ' The empty check comes after the data build, because only the build shows whether any
        ' receipt rows exist.
        If repDataSet.tbl領収書.Rows.Count = 0 Then

            MessageBox.Show("該当するデータはありません", "領収書", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ToolStripStatusLabel.Text = ""

            Exit Sub

        End If

        Dim Kind As String = "領収書"

        ' The stored paper-size setting for 領収書 is read with 0 as the fallback, and it is also
        ' passed to the report as 用紙サイズ.
        Dim US As Double = 余白設定読込(Kind, "SIZE", 0)

        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim CR As New ReportDocument
        With CR
            .FileName = Report_Path & "CashReceipt.rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            ' Only the value 4 forces A4 portrait; any other value leaves the report's own page
            ' setup.
            If US = 4 Then
                .PrintOptions.PaperSize = CrystalDecisions.Shared.PaperSize.PaperA4
                .PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait
            End If

            .SetParameterValue("印刷FLG", 0)
            .SetParameterValue("用紙サイズ", US)
            ' Maps the monthly rounding setting to a label: 0 gives 切捨, 1 gives 切上, and anything
            ' else, such as 2, gives 四捨五入.
            .SetParameterValue("端数処理", IIf(Z_保険端数処理_月 = 0, "切捨", IIf(Z_保険端数処理_月 = 1, "切上", "四捨五入")))

            Using frmP As New Preview_Frm
                CRレポート名 = "領収書"
                frmP.CrystalReportViewer.ReportSource = CR
                ToolStripStatusLabel.Text = "プレビュー起動中..."
                Application.DoEvents()
                frmP.CrystalReportViewer.Zoom(2)
                frmP.ShowDialog(Me)
                frmP.Dispose()
            End Using

            .Dispose()
            CR = Nothing

            ToolStripStatusLabel.Text = ""
        End With

    End Sub

    ''' <summary>
    ''' Fills tbl発行一覧表 directly from the issue-list query through the shared reader and previews
    ''' R_IssueList with the month and practitioner as parameters.
    ''' </summary>
    Private Sub Btn_発行一覧表_Click(sender As Object, e As EventArgs) Handles Btn_発行一覧表.Click
        Dim objDS As New DataSet_連続印刷
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()
        Cmd.CommandText = "SELECT * FROM [Q_連続印刷（発行一覧表）]"
        Rdr = Cmd.ExecuteReader
        ' The reader is closed on this early exit as well, since later handlers reuse Cmd.
        If Rdr.HasRows = False Then
            MessageBox.Show("該当するデータはありません", "発行一覧表", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ToolStripStatusLabel.Text = ""
            Rdr.Close()
            Exit Sub
        End If
        Do Until Rdr.Read = False
            Dim HN As Integer
            ' A non-numeric 保険者番号 leaves HN at 0. The number is zero-padded to 8 digits and
            ' characters 3–4 are kept, so 138014 becomes 00138014 and then 13.
            Integer.TryParse(Rdr("保険者番号").ToString, HN)
            Dim STR保険者番号 As String = Mid(String.Format("{0:D8}", HN), 3, 2)
            ' Values are added by position and must follow the table's column order. When Z連続印刷順
            ' is 0, both insurer columns get 0 instead of the real values.
            objDS.tbl発行一覧表.Rows.Add(Rdr("患者ID").ToString, _
                                   Rdr("患者名").ToString, _
                                   Rdr("ﾌﾘｶﾞﾅ").ToString, _
                                   Rdr("施術種別"), _
                                   Rdr("法定FLG").ToString, _
                                   IIf(Z連続印刷順 = 0, 0, STR保険者番号), _
                                   Rdr("保険種別ｺｰﾄﾞ").ToString, _
                                   Rdr("保険種別名").ToString, _
                                   IIf(Z連続印刷順 = 0, 0, Rdr("保険者番号").ToString), _
                                   Rdr("続柄").ToString, _
                                   Rdr("まる福").ToString, _
                                   Rdr("施術日数"))
        Loop
        Rdr.Close()
        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim CR As New R_IssueList
        With CR
            .SetDataSource(objDS)
            ' Era and year come from M月度 formatted with CI_jaJP. TrimStart drops a leading zero,
            ' so 06 prints as 6.
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0"))
            .SetParameterValue("月度（月）", Date.Parse(M月度).Month)
            .SetParameterValue("施術者名", M施術者名)

            Using frmP As New Preview_Frm
                CRレポート名 = "発行一覧表"
                frmP.CrystalReportViewer.ReportSource = CR
                frmP.CrystalReportViewer.Zoom(2)
                frmP.ShowDialog(Me)
                frmP.Dispose()
            End Using

            .Dispose()
            CR = Nothing
            ToolStripStatusLabel.Text = ""
        End With
    End Sub

    ''' <summary>
    ''' Same pattern as the issue list, but the values are copied into tbl患者一覧表 by position, with
    ''' date parts already split by the query.
    ''' </summary>
    Private Sub Btn_患者一覧表_Click(sender As Object, e As EventArgs) Handles Btn_患者一覧表.Click
        Dim objDS As New DataSet_連続印刷
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()
        Cmd.CommandText = "SELECT * FROM [Q_連続印刷（患者一覧表）]"
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows = False Then
            MessageBox.Show("該当するデータはありません", "患者一覧表", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ToolStripStatusLabel.Text = ""
            Rdr.Close()
            Exit Sub
        End If
        Do Until Rdr.Read = False
            Dim HN As Integer
            Integer.TryParse(Rdr("保険者番号").ToString, HN)
            Dim STR保険者番号 As String = Mid(String.Format("{0:D8}", HN), 3, 2)
            objDS.tbl患者一覧表.Rows.Add(Rdr("患者ID").ToString, _
                                   Rdr("患者名").ToString, _
                                   Rdr("ﾌﾘｶﾞﾅ").ToString, _
                                   Rdr("施術種別"), _
                                   Rdr("生年月日（年号名）").ToString, _
                                   Rdr("生年月日（年）").ToString, _
                                   Rdr("生年月日（月）").ToString, _
                                   Rdr("生年月日（日）").ToString, _
                                   Rdr("法定FLG").ToString, _
                                   Rdr("保険種別ｺｰﾄﾞ").ToString, _
                                   Rdr("保険種別名").ToString, _
                                   Rdr("保険者番号").ToString, _
                                   Rdr("保険者名").ToString, _
                                   Rdr("被保険者証記号").ToString, _
                                   Rdr("被保険者証番号").ToString, _
                                   Rdr("発病年月日（年号）").ToString, _
                                   Rdr("発病年月日（年）").ToString, _
                                   Rdr("発病年月日（月）").ToString, _
                                   Rdr("発病年月日（日）").ToString, _
                                   Rdr("初療年月日（年号）").ToString, _
                                   Rdr("初療年月日（年）").ToString, _
                                   Rdr("初療年月日（月）").ToString, _
                                   Rdr("初療年月日（日）").ToString)
        Loop
        Rdr.Close()
        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim CR As New R_PatientList
        With CR
            .SetDataSource(objDS)

            Using frmP As New Preview_Frm
                CRレポート名 = "患者一覧表"
                frmP.CrystalReportViewer.ReportSource = CR
                frmP.CrystalReportViewer.Zoom(2)
                frmP.ShowDialog(Me)
                frmP.Dispose()
            End Using

            .Dispose()
            CR = Nothing
            ToolStripStatusLabel.Text = ""
        End With
    End Sub


    ''' <summary>
    ''' Prints the front and back data-entry sheets for the month after M月度, one row of day numbers
    ''' per patient plus 16 visit rows each.
    ''' </summary>
    Private Sub Btn_他データ入力用シート_Click(sender As Object, e As EventArgs) Handles Btn_他データ入力用シート.Click

        repDataSet.Clear()

        '翌月度取得
        Dim NM月度 As Date = Date.Parse(M月度).AddMonths(1)
        '翌月度：初日の曜日を取得（日曜始まり）
        Dim NM月度初日の曜日 As Integer = Weekday(NM月度, FirstDayOfWeek.Sunday)
        '翌月度の末日を取得
        Dim NM月度末日 As Integer = DateTime.DaysInMonth(Date.Parse(NM月度).Year, Date.Parse(NM月度).Month)

        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        Dim DA As New OleDbDataAdapter("SELECT 患者ID FROM [Q_連続印刷（連続印刷／その他）]", Cnn)
        Dim DT As New DataTable
        DA.Fill(DT)

        ' Unlike the receipt button, this one checks for no patients before building anything and
        ' releases the table and adapter on that path.
        If DT.Rows.Count = 0 Then

            MessageBox.Show("該当するデータはありません", "データ入力用シート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ToolStripStatusLabel.Text = ""

            DT.Dispose()
            DA.Dispose()

            Exit Sub

        End If

        Using dv As DataView = New DataView(DT)
            For Each drv As DataRowView In dv
                Dim ID As String = drv("患者ID").ToString()

                レセプト印刷データ作成(ID)

                Dim dr As DataRow
                dr = repDataSet.tblデータ入力用シート.NewRow
                dr(0) = drv("患者ID").ToString()
                '翌月度：初日の曜日の列から日付を順に設定
                Dim W曜日 As Integer = NM月度初日の曜日
                ' Column 0 holds the ID, so day 1 goes in the column equal to the weekday number
                ' (Sunday 1 to Saturday 7) and each later day in the next column. For a month
                ' starting Wednesday with 31 days, days 1–31 fill columns 4–34.
                For DD As Integer = 1 To NM月度末日
                    dr(W曜日) = DD
                    W曜日 += 1
                Next
                repDataSet.tblデータ入力用シート.Rows.Add(dr)

                ' Z_往療明細 is read inside the loop, right after レセプト印刷データ作成 for the same patient.
                ' Entries 0 through 15 are copied, with the index kept in column 1.
                For I As Integer = 0 To 15
                    dr = repDataSet.tblデータ入力用シート往療.NewRow
                    dr(0) = drv("患者ID").ToString()
                    dr(1) = I
                    dr(2) = Z_往療明細(I).前患家名
                    dr(3) = Z_往療明細(I).住所
                    dr(4) = Z_往療明細(I).距離
                    repDataSet.tblデータ入力用シート往療.Rows.Add(dr)
                Next

            Next
        End Using
        DT.Dispose()
        DA.Dispose()

        ' Same 印刷順 renumbering as the receipt button, run after every patient has been built.
        If Z連続印刷順 = 0 Then
            Dim I As Integer = 0
            Using dv As DataView = New DataView(repDataSet.tblレセプト患者)
                dv.Sort = "ﾌﾘｶﾞﾅ,患者ID"
                For Each drv As DataRowView In dv
                    drv("印刷順") = I
                    I += 1
                Next
            End Using
        End If

        ToolStripStatusLabel.Text = "データ入力用シート（表面）レポート初期化中..."
        Application.DoEvents()

        ' The front sheet's preview is modal, so the back sheet below opens only after it is
        ' closed.
        Dim CR As New ReportDocument
        With CR
            .FileName = Report_Path & "InputSheet.rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            .SetParameterValue("月度（年号）", NM月度.ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", NM月度.ToString("yy", CI_jaJP).TrimStart("0"))
            .SetParameterValue("月度（月）", NM月度.Month)

            Using frmP As New Preview_Frm
                CRレポート名 = "データ入力用シート"
                frmP.CrystalReportViewer.ReportSource = CR
                frmP.CrystalReportViewer.Zoom(2)
                frmP.ShowDialog(Me)
                frmP.Dispose()
            End Using

            .Dispose()
            CR = Nothing
        End With

        ToolStripStatusLabel.Text = "データ入力用シート（裏面）レポート初期化中..."
        Application.DoEvents()

        ' The back sheet binds the same repDataSet and gets the same month parameters.
        Dim CRB As New ReportDocument
        With CRB
            .FileName = Report_Path & "InputSheetBack.rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            .SetParameterValue("月度（年号）", NM月度.ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", NM月度.ToString("yy", CI_jaJP).TrimStart("0"))
            .SetParameterValue("月度（月）", NM月度.Month)

            Using frmP As New Preview_Frm
                CRレポート名 = "データ入力用シート（裏面）"
                frmP.CrystalReportViewer.ReportSource = CRB
                ToolStripStatusLabel.Text = "プレビュー起動中..."
                Application.DoEvents()
                frmP.CrystalReportViewer.Zoom(2)
                frmP.ShowDialog(Me)
                frmP.Dispose()
            End Using

            .Dispose()
            CRB = Nothing

            ToolStripStatusLabel.Text = ""
        End With

    End Sub


    ''' <summary>
    ''' Prints the receipt form layout for every patient in the other-print query, with the user's
    ''' margins and treatment printing forced on in the listed subreports.
    ''' </summary>
    Private Sub Btn_様式用紙連続_Click(sender As Object, e As EventArgs) Handles Btn_様式用紙連続.Click

        repDataSet.Clear()

        ToolStripStatusLabel.Text = "連続印刷データ作成中..."
        Application.DoEvents()

        Dim DA As New OleDbDataAdapter("SELECT 患者ID FROM [Q_連続印刷（連続印刷／その他）]", Cnn)
        Dim DT As New DataTable
        DA.Fill(DT)

        If DT.Rows.Count = 0 Then

            MessageBox.Show("該当するデータはありません", "様式用紙（施術なし）", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ToolStripStatusLabel.Text = ""

            DT.Dispose()
            DA.Dispose()

            Exit Sub

        End If

        Using dv As DataView = New DataView(DT)
            For Each drv As DataRowView In dv
                レセプト印刷データ作成(drv("患者ID").ToString())
            Next
        End Using
        DA.Dispose()

        If Z連続印刷順 = 0 Then
            Dim I As Integer = 0
            Using dv As DataView = New DataView(repDataSet.tblレセプト患者)
                dv.Sort = "ﾌﾘｶﾞﾅ,患者ID"
                For Each drv As DataRowView In dv
                    drv("印刷順") = I
                    I += 1
                Next
            End Using
        End If

        Dim R_FileName As String = "Receipt"
        Dim R_Kind As String = "レセプト"

        余白設定(R_Kind)


        ToolStripStatusLabel.Text = "様式用紙／レポート初期化中..."
        Application.DoEvents()
        Dim CR As New ReportDocument
        With CR
            .FileName = Report_Path & R_FileName & ".rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            Dim PM As PageMargins = .PrintOptions.PageMargins
            With PM
                ' The margin settings are multiplied by 10 and then by 56.6929 twips per
                ' millimetre, so a 1.5 setting becomes 15 mm, about 850 twips. The values take
                ' effect through ApplyPageMargins.
                .topMargin = (w上余白 * 10) * 56.6929
                .leftMargin = (w左余白 * 10) * 56.6929
                .bottomMargin = (w下余白 * 10) * 56.6929
                .rightMargin = (w右余白 * 10) * 56.6929
            End With
            .PrintOptions.ApplyPageMargins(PM)

            .SetParameterValue("印刷様式FLG", 0)
            ' The three-argument overload sets the same-named parameter inside the given
            ' subreport. Each subreport needs its own call besides the main report's.
            .SetParameterValue("印刷様式FLG", 0, "摘要")

            .SetParameterValue("施術印字FLG", 1)
            .SetParameterValue("施術印字FLG", 1, "マッサージ")
            .SetParameterValue("施術印字FLG", 1, "鍼灸")
            .SetParameterValue("施術印字FLG", 1, "施術日")

            Using frmP As New Preview_Frm
                CRレポート名 = "療養費支給申請書（様式用紙／施術なし）"
                frmP.CrystalReportViewer.ReportSource = CR
                frmP.CrystalReportViewer.Zoom(2)
                frmP.ShowDialog(Me)
                frmP.Dispose()
            End Using

            .Dispose()
            CR = Nothing

            ToolStripStatusLabel.Text = ""
        End With
    End Sub

    ''' <summary>
    ''' Opens the patient search dialog and, if a code comes back, moves the scroll bar to that
    ''' patient's position in the browse order.
    ''' </summary>
    Private Sub Btn_検索_Click(sender As Object, e As EventArgs) Handles Btn_検索.Click
        検索結果CD = ""
        F患者Dialog.ShowDialog()
        Application.DoEvents()
        If String.IsNullOrEmpty(検索結果CD.Trim) Then
            txt_患者ID.Focus()
            Exit Sub
        End If

        Dim XX As Integer = 0

        Cmd.CommandText = "SELECT 患者ID FROM [Q_連続印刷（個別印刷）] ORDER BY ﾌﾘｶﾞﾅ,患者ID"
        Rdr = Cmd.ExecuteReader
        ' XX counts 1-based positions in the same order the scroll handler uses, so the match's
        ' position equals the scroll value that shows that patient.
        Do Until Rdr.Read = False
            XX += 1
            If 検索結果CD = Rdr("患者ID").ToString Then
                ' The reader is closed before the handler runs, because the handler starts new
                ' readers on the same Cmd.
                Rdr.Close()
                HScrollBar.Value = XX
                ' Called directly because setting Value to its current value raises no
                ' ValueChanged, and the panel must still refresh.
                HScrollBar_ValueChanged(HScrollBar, Nothing)
                Exit Sub
            End If
        Loop
        Rdr.Close()
    End Sub

    ''' <summary>
    ''' Shows the patient at the scroll position and enables the buttons that apply to that patient.
    ''' </summary>
    Private Sub HScrollBar_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar.ValueChanged
        ' Mono raises ValueChanged when InitializeComponent sets Minimum, before the form and the
        ' database are open.
        If Not IsHandleCreated Then Exit Sub
        Dim ID As String = ""
        ' TOP n with the same ordering leaves ID at the nth patient, so Value 3 shows the third.
        ' Value 0 adds no TOP, and the loop ends on the last patient.
        Cmd.CommandText = "SELECT " & IIf(HScrollBar.Value > 0, "TOP " & HScrollBar.Value, "") & " * FROM [Q_連続印刷（個別印刷）] ORDER BY ﾌﾘｶﾞﾅ,患者ID"
        Rdr = Cmd.ExecuteReader
        Do Until Rdr.Read = False
            ID = Rdr("患者ID").ToString
        Loop
        Rdr.Close()

        If Not String.IsNullOrEmpty(ID) Then
            Cmd.CommandText = "SELECT * FROM [Q_連続印刷（個別印刷）] WHERE 患者ID=?"
            Cmd.Parameters.Clear()
            Cmd.Parameters.AddWithValue("患者ID", ID)
            Rdr = Cmd.ExecuteReader
            If Rdr.HasRows = True Then
                Rdr.Read()
                txt_患者ID.Text = Rdr("患者ID").ToString
                lbl_フリガナ.Text = Rdr("ﾌﾘｶﾞﾅ").ToString
                lbl_患者名.Text = Rdr("患者名").ToString
                lbl_保険種別.Text = Rdr("保険種別名").ToString
                lbl_まる福.Text = Rdr("まる福略称").ToString
                lbl_施術別.Text = IIf(Rdr("施術種別") = 0, "マ", "鍼")
                lbl_保険種別CD.Text = Rdr("保険種別ｺｰﾄﾞ").ToString
                lbl_保険者番号.Text = Rdr("保険者番号").ToString
                lbl_往療料詳細.Text = Rdr("領収書（形式）")
                ' Buttons are only switched on here, depending on the form flag, the
                ' welfare-medical setting with まる福種別, the report-issue flag, and the visit type.
                If Rdr("@ﾚｾﾌﾟﾄ表面").ToString <> "×" Then
                    Btn_レセプト.Enabled = True
                    Btn_様式用紙.Enabled = True
                End If
                If M福祉医療申請FLG = 1 AndAlso Rdr("まる福種別") > 0 Then
                    Btn_福祉医療.Enabled = True
                    Btn_様式用紙福.Enabled = True
                End If
                If Rdr("@施術報告書交付FLG") = 1 Then
                    Btn_施術報告書.Enabled = True
                End If
                If M月度 <= "2024/09/01" AndAlso Rdr("往療種別") = 1 Then
                    Btn_往療内訳表.Enabled = True
                End If
                Dim wDocFLG As Integer = 0

                ' @委任代理人 overrides @ﾚｾﾌﾟﾄ委任代理人 whenever it is 0 or more, so a negative value falls
                ' back to the receipt setting. A result of 2 marks the patient for 償還払い.
                wDocFLG = Rdr("@ﾚｾﾌﾟﾄ委任代理人")
                If Rdr("@委任代理人") >= 0 Then
                    wDocFLG = Rdr("@委任代理人")
                End If

                If wDocFLG = 2 Then
                    lbl_償還払い.Visible = True
                    K償還払FLG = 1
                End If
            End If
            Rdr.Close()
            Cmd.Parameters.Clear()
        End If
        ' M月度 is compared as a string with the fixed cutoff, which orders like a date only when
        ' both use the same zero-padded year/month/day layout.
        If M月度 <= "2024/09/01" Then
            Btn_様式用紙.Enabled = False
            Btn_様式用紙福.Enabled = False
        End If
        ' For a 月度 on the first of June, FROM is June 1 of the year before and TO is June 30 of
        ' that year, so the window covers the same month a year back.
        Dim STR初療年月日FROM As Date = Date.Parse(M月度).AddYears(-1)
        Dim STR初療年月日TO As Date = Date.Parse(M月度).AddMonths(-11)
        STR初療年月日TO = STR初療年月日TO.AddDays(-1)
        ' The condition-note button is enabled when first treatment falls before that window and
        ' the daily columns A1–A31 sum to at least 16.
        Cmd.CommandText = "SELECT 患者ID FROM [Q_連続印刷（状態記入書）] WHERE (患者ID=?) AND (初療年月日<#" & STR初療年月日FROM & "#) AND (A1+A2+A3+A4+A5+A6+A7+A8+A9+A10+A11+A12+A13+A14+A15+A16+A17+A18+A19+A20+A21+A22+A23+A24+A25+A26+A27+A28+A29+A30+A31)>=16"
        Cmd.Parameters.Clear()
        Cmd.Parameters.AddWithValue("患者ID", ID)
        If Not String.IsNullOrEmpty(Convert.ToString(Cmd.ExecuteScalar)) Then
            Btn_状態記入書.Enabled = True
        End If

        Dim iCNT As Integer = 0
        Cmd.CommandText = "SELECT * FROM [Q_連続印刷（状態記入書）] WHERE (患者ID=?) AND (初療年月日 BETWEEN #" & STR初療年月日FROM & "# AND #" & STR初療年月日TO & "#)"
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows = True Then
            Rdr.Read()
            ' For a first treatment inside the window, only days from 初療日 to 31 with a value above
            ' 0 are counted; for example, 初療日 10 checks A10 to A31.
            For I As Integer = Rdr("初療日") To 31
                If Rdr("A" & I.ToString) > 0 Then
                    iCNT += 1
                End If
            Next
        End If
        Rdr.Close()
        Cmd.Parameters.Clear()
        If iCNT >= 16 Then
            Btn_状態記入書.Enabled = True
        End If

        txt_患者ID.Focus()
        txt_患者ID.SelectAll()
    End Sub

    Private Sub txt_患者ID_Enter(sender As Object, e As EventArgs) Handles txt_患者ID.Enter
        ' Selects all the text when the ID box gains focus.
        sender.SelectAll()
    End Sub
End Class
