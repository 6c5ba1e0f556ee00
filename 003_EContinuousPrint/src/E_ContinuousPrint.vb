' Builds print data for one patient and opens each printed form in a modal preview. Pressing Enter
' in the patient ID box finds the patient's 1-based position in the list ordered by フリガナ and then
' 患者ID, moves the scroll bar there and runs its ValueChanged handler. Every print button first
' checks that lbl_患者名 is filled, then clears the shared repDataSet, fills it through レセプト印刷データ作成
' and sometimes a second builder, and loads an .rpt file from Report_Path. It then binds the data,
' sets margins and parameters, shows Preview_Frm and disposes the report. The data must be built
' before SetDataSource is called. 余白設定 must run before the margin values w上余白 and its siblings are
' read.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class 連続印刷
    Inherits Form

#Region "患者ID 入力制限"

    ''' <summary>
    ''' Enter only searches while lbl_患者名 is empty, which is the state TextChanged leaves after any
    ''' edit. Pressing Enter again on a patient who is already shown does nothing.
    ''' </summary>
    Private Sub txt_患者ID_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_患者ID.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                If String.IsNullOrEmpty(lbl_患者名.Text) Then

                    ' Empty text, text that is longer than Integer can hold or text that is not all
                    ' digits, for example after a paste, is reported as an input error.
                    Dim 患者番号 As Integer
                    If Not Integer.TryParse(txt_患者ID.Text.Trim, 患者番号) Then
                        MessageBox.Show("患者IDを 確認して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If

                    ' Zero-pads the typed number to four digits, so "123" becomes "0123" and
                    ' matches the stored 患者ID text.
                    txt_患者ID.Text = String.Format("{0:D4}", 患者番号)

                    ' count is the 1-based row position, and it becomes the scroll bar value. If
                    ' the typed ID is on the third row of the ordered query, HScrollBar.Value is
                    ' set to 3.
                    Dim count As Integer = 1
                    Cmd.CommandText = "SELECT 患者ID FROM [Q_連続印刷（個別印刷）] ORDER BY ﾌﾘｶﾞﾅ,患者ID"
                    Rdr = Cmd.ExecuteReader

                    While Rdr.Read
                        If txt_患者ID.Text = Rdr("患者ID").ToString Then
                            ' The reader is closed on both exits, on a match and after the loop,
                            ' so Rdr is never left open when this handler returns.
                            Rdr.Close()

                            HScrollBar.Value = count
                            ' A ScrollBar raises ValueChanged only when its value actually
                            ' changes. The handler is called directly so that the patient is still
                            ' loaded when the bar already stands at that position.
                            HScrollBar_ValueChanged(HScrollBar, Nothing)
                            Exit Sub
                        End If
                        count = count + 1
                    End While
                    Rdr.Close()

                    ' When no row matches, the labels stay empty and the buttons stay disabled.
                    ' The text is selected so it can be typed over.
                    txt_患者ID.Focus()
                    txt_患者ID.SelectAll()
                End If
        End Select
    End Sub

    Private Sub 患者ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_患者ID.KeyPress
        ' Digits and control keys such as Backspace pass through. Any other character is swallowed
        ' before it reaches the box.
        If Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) Then Return

        e.Handled = True
    End Sub

    ''' <summary>
    ''' Any change to the text clears the shown patient, including the zero-padding done on Enter.
    ''' The labels are emptied, except lbl_往療料詳細, which is set to "0". The buttons disabled here are
    ''' re-enabled only once a patient is loaded. The 施術録, データ入力 and 領収書 buttons are not disabled
    ''' here; they rely on their own lbl_患者名 check instead.
    ''' </summary>
    Private Sub txt_患者ID_TextChanged(sender As Object, e As EventArgs) Handles txt_患者ID.TextChanged

        lbl_フリガナ.Text = ""
        lbl_患者名.Text = ""
        lbl_保険種別.Text = ""
        lbl_施術別.Text = ""

        lbl_保険種別CD.Text = ""
        lbl_保険者番号.Text = ""
        lbl_往療料詳細.Text = "0"
        lbl_まる福.Text = ""

        Btn_レセプト.Enabled = False
        Btn_福祉医療.Enabled = False
        Btn_施術報告書.Enabled = False
        Btn_往療内訳表.Enabled = False
        Btn_状態記入書.Enabled = False

        Btn_様式用紙.Enabled = False
        Btn_様式用紙福.Enabled = False

        lbl_償還払い.Visible = False
        ' K償還払FLG is reset with the patient, because the receipt print copies it into tbl領収書.
        K償還払FLG = 0

    End Sub

#End Region

#Region "施術録（表面）"

    Private Sub Btn_施術録表面_Click(sender As Object, e As EventArgs) Handles Btn_施術録表面.Click

        ' Trim makes a label that holds only spaces count as no patient selected.
        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        ' Clearing first keeps rows from an earlier print out of this report, because every report
        ' shares repDataSet.
        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        ' DoEvents lets the status label repaint before the long data build blocks the UI thread.
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)

        ToolStripStatusLabel.Text = "施術録（表面）／レポート初期化中..."
        Application.DoEvents()
        Dim rpt As New ReportDocument With {
            .FileName = Report_Path & "MedicalRecord.rpt"
        }
        ' The data source is bound only after the builder has filled repDataSet, so the report
        ' sees the finished tables.
        rpt.SetDataSource(repDataSet)
        rpt.Refresh()

        Using frm = New Preview_Frm
            CRレポート名 = "施術録（表面）"
            frm.CrystalReportViewer.ReportSource = rpt
            frm.CrystalReportViewer.Zoom(100)
            frm.ShowDialog(Me)
            frm.Dispose()
        End Using

        ' The report is disposed only after ShowDialog returns, because the viewer uses it while
        ' the preview is open.
        rpt.Dispose()
        rpt = Nothing
        ToolStripStatusLabel.Text = ""
    End Sub

#End Region

#Region "施術録（裏面）"

    ''' <summary>
    ''' Follows the same steps as the front side; only the MedicalRecordBack.rpt file and the title
    ''' differ.
    ''' </summary>
    Private Sub Btn_施術録裏面_Click(sender As Object, e As EventArgs) Handles Btn_施術録裏面.Click

        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)

        ToolStripStatusLabel.Text = "施術録（裏面）／レポート初期化中..."
        Application.DoEvents()
        Dim rpt As New ReportDocument With {
            .FileName = Report_Path & "MedicalRecordBack.rpt"
        }
        rpt.SetDataSource(repDataSet)
        rpt.Refresh()

        Using frm = New Preview_Frm
            CRレポート名 = "施術録（裏面）"
            frm.CrystalReportViewer.ReportSource = rpt
            frm.CrystalReportViewer.Zoom(100)
            frm.ShowDialog(Me)
            frm.Dispose()
        End Using

        rpt.Dispose()
        rpt = Nothing
        ToolStripStatusLabel.Text = ""
    End Sub

#End Region

#Region "レセプト"

    Private Sub Btn_レセプト_Click(sender As Object, e As EventArgs) Handles Btn_レセプト.Click

        Dim ReportName As String

        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)

        ReportName = "Receipt"
        ' Either rule gives the OLD_ layout, and the prefix is put once. M月度 is compared as text, so
        ' the comparison is chronological only for zero-padded yyyy/MM/dd values. September 2024
        ' itself still counts as old.
        If wレセプト様式 = 0 Then ReportName = "OLD_" & ReportName
        ' For example, M月度 "2024/10/01" with wレセプト様式 2 gives "Receipt", and the same month with
        ' wレセプト様式 0 gives "OLD_Receipt".
        If M月度 <= "2024/09/01" AndAlso wレセプト様式 <> 0 Then ReportName = "OLD_" & ReportName

        余白設定("レセプト")

        ToolStripStatusLabel.Text = "レセプト／レポート初期化中..."
        Application.DoEvents()
        Dim rpt As New ReportDocument
        With rpt
            ' The radio buttons pick a file variant. 標準 gives Receipt.rpt, データ gives
            ' ReceiptData.rpt, and anything else gives ReceiptTreat.rpt, each with the OLD_ prefix
            ' when chosen above.
            If rbtn_標準.Checked Then
                .FileName = Report_Path & ReportName & ".rpt"
            ElseIf rbtn_データ.Checked Then
                .FileName = Report_Path & ReportName & "Data.rpt"
            Else
                .FileName = Report_Path & ReportName & "Treat.rpt"
            End If

            .SetDataSource(repDataSet)
            .Refresh()

            ' Each margin is the stored value times 10 times 56.6929. A stored 1.5 gives 850.39,
            ' which becomes 850 when it is assigned to the margin field.
            Dim M = .PrintOptions.PageMargins
            M.topMargin = w上余白 * 10 * 56.6929
            M.leftMargin = w左余白 * 10 * 56.6929
            M.bottomMargin = w下余白 * 10 * 56.6929
            M.rightMargin = w右余白 * 10 * 56.6929
            .PrintOptions.ApplyPageMargins(M)

            ' A third argument sets the parameter in the subreport of that name. Each flag is
            ' therefore set in the main report and in every named subreport. 印刷様式FLG 0 and 施術印字FLG
            ' 0 separate this form from 福祉医療 (印刷様式FLG 1) and 様式用紙 (施術印字FLG 1).
            .SetParameterValue("印刷様式FLG", 0)
            .SetParameterValue("印刷様式FLG", 0, "摘要")
            .SetParameterValue("施術印字FLG", 0)
            .SetParameterValue("施術印字FLG", 0, "マッサージ")
            .SetParameterValue("施術印字FLG", 0, "鍼灸")
            .SetParameterValue("施術印字FLG", 0, "施術日")

            Using frm = New Preview_Frm
                CRレポート名 = "療養費支給申請書（レセプト）"
                frm.CrystalReportViewer.ReportSource = rpt
                frm.CrystalReportViewer.Zoom(100)
                frm.ShowDialog(Me)
                frm.Dispose()
            End Using
        End With

        rpt.Dispose()
        rpt = Nothing

        ToolStripStatusLabel.Text = ""
    End Sub

#End Region

#Region "福祉医療"

    ''' <summary>
    ''' Uses the same file choice as レセプト. It differs only in the "まる福" margin set, in 印刷様式FLG 1 and
    ''' in the preview title.
    ''' </summary>
    Private Sub Btn_福祉医療_Click(sender As Object, e As EventArgs) Handles Btn_福祉医療.Click
        Dim ReportName As String

        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)

        ReportName = "Receipt"
        If wレセプト様式 = 0 Then ReportName = "OLD_" & ReportName
        If M月度 <= "2024/09/01" AndAlso wレセプト様式 <> 0 Then ReportName = "OLD_" & ReportName

        余白設定("まる福")

        ToolStripStatusLabel.Text = "福祉医療／レポート初期化中..."
        Application.DoEvents()
        Dim rpt As New ReportDocument
        With rpt
            If rbtn_標準.Checked Then
                .FileName = Report_Path & ReportName & ".rpt"
            ElseIf rbtn_データ.Checked Then
                .FileName = Report_Path & ReportName & "Data.rpt"
            Else
                .FileName = Report_Path & ReportName & "Treat.rpt"
            End If
            .SetDataSource(repDataSet)
            .Refresh()

            Dim M = .PrintOptions.PageMargins
            M.topMargin = w上余白 * 10 * 56.6929
            M.leftMargin = w左余白 * 10 * 56.6929
            M.bottomMargin = w下余白 * 10 * 56.6929
            M.rightMargin = w右余白 * 10 * 56.6929
            .PrintOptions.ApplyPageMargins(M)

            .SetParameterValue("印刷様式FLG", 1)
            .SetParameterValue("印刷様式FLG", 1, "摘要")
            .SetParameterValue("施術印字FLG", 0)
            .SetParameterValue("施術印字FLG", 0, "マッサージ")
            .SetParameterValue("施術印字FLG", 0, "鍼灸")
            .SetParameterValue("施術印字FLG", 0, "施術日")

            Using frm = New Preview_Frm
                CRレポート名 = "福祉医療養費支給申請書"
                frm.CrystalReportViewer.ReportSource = rpt
                frm.CrystalReportViewer.Zoom(100)
                frm.ShowDialog(Me)
                frm.Dispose()
            End Using
        End With

        rpt.Dispose()
        rpt = Nothing
        ToolStripStatusLabel.Text = ""
    End Sub

#End Region

#Region "施術報告書"

    ''' <summary>
    ''' Runs two builders in order, the receipt data and then the report data for the same patient
    ''' ID with 0, so both fill repDataSet before binding.
    ''' </summary>
    Private Sub Btn_施術報告書_Click(sender As Object, e As EventArgs) Handles Btn_施術報告書.Click

        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)
        施術報告書データ作成(txt_患者ID.Text, 0)

        ToolStripStatusLabel.Text = "施術報告書／レポート初期化中..."
        Application.DoEvents()
        Dim rpt As New ReportDocument With {
            .FileName = Report_Path & "DoctorReports.rpt"
        }
        rpt.SetDataSource(repDataSet)
        rpt.Refresh()
        ' 医師名FLG is given after Refresh, once the report is loaded and bound.
        rpt.SetParameterValue("医師名FLG", 0)

        Using frm = New Preview_Frm
            CRレポート名 = "施術報告書"
            frm.CrystalReportViewer.ReportSource = rpt
            frm.CrystalReportViewer.Zoom(100)
            frm.ShowDialog(Me)
            frm.Dispose()
        End Using

        rpt.Dispose()
        rpt = Nothing
        ToolStripStatusLabel.Text = ""
    End Sub

#End Region

#Region "往療内訳表"

    ''' <summary>
    ''' After the receipt data is built, 往療内訳表データ作成 is called with only 0 and no patient ID.
    ''' </summary>
    Private Sub Btn_往療内訳表_Click(sender As Object, e As EventArgs) Handles Btn_往療内訳表.Click

        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)
        往療内訳表データ作成(0)

        ToolStripStatusLabel.Text = "往療内訳表 レポート初期化中..."
        Application.DoEvents()
        Dim rpt As New ReportDocument With {
            .FileName = Report_Path & "VisitContents.rpt"
        }
        rpt.SetDataSource(repDataSet)
        rpt.Refresh()

        Using frm = New Preview_Frm
            CRレポート名 = "往療内訳表"
            frm.CrystalReportViewer.ReportSource = rpt
            ToolStripStatusLabel.Text = "プレビュー起動中..."
            Application.DoEvents()
            frm.CrystalReportViewer.Zoom(100)
            frm.ShowDialog(Me)
            frm.Dispose()
        End Using

        rpt.Dispose()
        rpt = Nothing
        ToolStripStatusLabel.Text = ""
    End Sub

#End Region

#Region "状態記入書"

    ''' <summary>
    ''' Adds the condition-sheet data to the receipt data before ConditionSheet.rpt is bound.
    ''' </summary>
    Private Sub Btn_状態記入書_Click(sender As Object, e As EventArgs) Handles Btn_状態記入書.Click

        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)
        状態記入書データ作成(txt_患者ID.Text)

        ToolStripStatusLabel.Text = "状態記入書 レポート初期化中..."
        Application.DoEvents()
        Dim rpt As New ReportDocument With {
            .FileName = Report_Path & "ConditionSheet.rpt"
        }
        rpt.SetDataSource(repDataSet)
        rpt.Refresh()

        Using frm = New Preview_Frm
            CRレポート名 = "状態記入書"
            frm.CrystalReportViewer.ReportSource = rpt
            ToolStripStatusLabel.Text = "プレビュー起動中..."
            Application.DoEvents()
            frm.CrystalReportViewer.Zoom(100)
            frm.ShowDialog(Me)
            frm.Dispose()
        End Using

        rpt.Dispose()
        rpt = Nothing
        ToolStripStatusLabel.Text = ""
    End Sub

#End Region

#Region "様式用紙"

    ''' <summary>
    ''' One handler serves both buttons, and sender.Name (a late-bound call on Object) decides the
    ''' variant. Btn_様式用紙 uses the "レセプト" margins and 印刷様式FLG 0. Btn_様式用紙福 uses "まる福" and 1.
    ''' </summary>
    Private Sub Btn_様式用紙_Click(sender As Object, e As EventArgs) Handles Btn_様式用紙.Click, Btn_様式用紙福.Click

        Dim ReportName As String

        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)

        ReportName = "Receipt"
        Dim ゲン As String
        If sender.Name.ToString = "Btn_様式用紙" Then
            ゲン = "レセプト"
        Else
            ゲン = "まる福"
        End If
        余白設定(ゲン)

        ToolStripStatusLabel.Text = "様式用紙／レポート初期化中..."
        Application.DoEvents()
        Dim rpt As New ReportDocument
        With rpt
            ' Always uses Receipt.rpt. The radio buttons, wレセプト様式 and M月度 have no effect here.
            .FileName = Report_Path & ReportName & ".rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            Dim M = .PrintOptions.PageMargins
            M.topMargin = w上余白 * 10 * 56.6929
            M.leftMargin = w左余白 * 10 * 56.6929
            M.bottomMargin = w下余白 * 10 * 56.6929
            M.rightMargin = w右余白 * 10 * 56.6929
            .PrintOptions.ApplyPageMargins(M)

            .SetParameterValue("印刷様式FLG", IIf(sender.Name.ToString = "Btn_様式用紙", 0, 1))
            .SetParameterValue("印刷様式FLG", IIf(sender.Name.ToString = "Btn_様式用紙", 0, 1), "摘要")
            ' 施術印字FLG is 1 here, where the レセプト and 福祉医療 prints pass 0.
            .SetParameterValue("施術印字FLG", 1)
            .SetParameterValue("施術印字FLG", 1, "マッサージ")
            .SetParameterValue("施術印字FLG", 1, "鍼灸")
            .SetParameterValue("施術印字FLG", 1, "施術日")

            Using frm = New Preview_Frm
                CRレポート名 = "療養費支給申請書（様式用紙／施術なし）"
                frm.CrystalReportViewer.ReportSource = rpt
                frm.CrystalReportViewer.Zoom(100)
                frm.ShowDialog(Me)
                frm.Dispose()
            End Using
        End With

        rpt.Dispose()
        rpt = Nothing

        ToolStripStatusLabel.Text = ""
    End Sub

#End Region

#Region "データ入力用シート"

    ''' <summary>
    ''' Builds a one-row calendar for the month after M月度, then 16 visit rows, and then previews the
    ''' front and back sheets one after the other.
    ''' </summary>
    Private Sub Btn_データ入力_Click(sender As Object, e As EventArgs) Handles Btn_データ入力.Click

        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)

        ToolStripStatusLabel.Text = "※※　カレンダー 設定中　※※"

        '--------------------------------------------------------------------
        '   カレンダー作成
        '--------------------------------------------------------------------
        Dim 月度 As Date
        月度 = Date.Parse(M月度).AddMonths(1)

        Dim 行data As DataRow
        Dim 曜日idx As Integer

        行data = repDataSet.tblデータ入力用シート.NewRow()

        行data(0) = txt_患者ID.Text

        曜日idx = Weekday(月度, FirstDayOfWeek.Sunday)

        ' Column 0 holds the patient ID, and day i goes into column Weekday + i - 1, with Sunday
        ' as 1. For M月度 "2024/09/01", 月度 is 2024/10/01, a Tuesday (3). Day 1 goes into column 3
        ' and day 31 into column 33. A month that starts on a Saturday and has 31 days reaches
        ' column 37.
        For i = 1 To Date.DaysInMonth(Date.Parse(月度).Year, Date.Parse(月度).Month)
            行data(曜日idx) = i
            曜日idx = 曜日idx + 1
        Next

        repDataSet.tblデータ入力用シート.Rows.Add(行data)

        ' Writes entries 0 to 15 of Z_往療明細, each tagged with the patient ID and its index. So
        ' Z_往療明細 needs at least 16 entries.
        For i = 0 To 15
            行data = repDataSet.tblデータ入力用シート往療.NewRow()
            行data(0) = txt_患者ID.Text
            行data(1) = i
            行data(2) = Z_往療明細(i).前患家名
            行data(3) = Z_往療明細(i).住所
            行data(4) = Z_往療明細(i).距離
            repDataSet.tblデータ入力用シート往療.Rows.Add(行data)
        Next


        '--------------------------------------------------------------------
        '   印刷（表面）
        '--------------------------------------------------------------------
        ToolStripStatusLabel.Text = "データ入力用シート（表面）レポート初期化中..."
        Application.DoEvents()
        Dim rpt1 As New ReportDocument With {
            .FileName = Report_Path & "InputSheet.rpt"
        }
        rpt1.SetDataSource(repDataSet)
        rpt1.Refresh()

        ' The era and year come from 月度 formatted through CI_jaJP. Leading zeros are trimmed from
        ' the two-digit year, so "06" becomes "6", while "10" stays as it is.
        rpt1.SetParameterValue("月度（年号）", 月度.ToString("gg", CI_jaJP))
        rpt1.SetParameterValue("月度（年）", 月度.ToString("yy", CI_jaJP).TrimStart("0"c))
        rpt1.SetParameterValue("月度（月）", 月度.Month)

        Using frm = New Preview_Frm
            CRレポート名 = "データ入力用シート"
            frm.CrystalReportViewer.ReportSource = rpt1
            ToolStripStatusLabel.Text = "プレビュー起動中..."
            Application.DoEvents()
            frm.CrystalReportViewer.Zoom(100)
            frm.ShowDialog(Me)
            frm.Dispose()
        End Using

        ' The front report is disposed before the back is loaded. The back preview opens only
        ' after the front dialog has closed.
        rpt1.Dispose()
        rpt1 = Nothing

        '--------------------------------------------------------------------
        '   印刷（裏面）
        '--------------------------------------------------------------------
        ToolStripStatusLabel.Text = "データ入力用シート（裏面）レポート初期化中..."
        Application.DoEvents()
        Dim rpt2 As New ReportDocument With {
            .FileName = Report_Path & "InputSheetBack.rpt"
        }
        rpt2.SetDataSource(repDataSet)
        rpt2.Refresh()

        rpt2.SetParameterValue("月度（年号）", 月度.ToString("gg", CI_jaJP))
        rpt2.SetParameterValue("月度（年）", 月度.ToString("yy", CI_jaJP).TrimStart("0"c))
        rpt2.SetParameterValue("月度（月）", 月度.Month)

        Using frm = New Preview_Frm
            CRレポート名 = "データ入力用シート（裏面）"
            frm.CrystalReportViewer.ReportSource = rpt2
            ToolStripStatusLabel.Text = "プレビュー起動中..."
            Application.DoEvents()
            frm.CrystalReportViewer.Zoom(100)
            frm.ShowDialog(Me)
            frm.Dispose()
        End Using

        rpt2.Dispose()
        rpt2 = Nothing
        ToolStripStatusLabel.Text = ""
    End Sub

#End Region

#Region "領収書"


    Private Sub Btn_領収書施術_Click(Sender As Object, e As EventArgs) Handles Btn_領収書施術.Click
        Dim PaperWidth As Double

        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)

        ' repDataSet.Clear above emptied tbl領収書, so the row added here is row 0, which the
        ' following lines write into.
        repDataSet.tbl領収書.Rows.Add(txt_患者ID.Text)

        repDataSet.tbl領収書(0).Item("償還払FLG") = K償還払FLG

        領収書_月間データ作成()

        ' Doubling single quotes keeps an ID that contains ' inside the SQL literal.
        Cmd.CommandText = "SELECT [領収書（年号）],[領収書（年）],[領収書（月）],[領収書（日）]," _
                        & "[領収書（保険外名）],[領収書（保険外料金）],[領収書（備考）] " _
                        & " FROM [E_患者シート] WHERE (患者ID='" & txt_患者ID.Text.Replace("'", "''") & "')"
        Rdr = Cmd.ExecuteReader

        ' Only the first matching row is read. With no row, the receipt fields keep their
        ' defaults.
        If Rdr.HasRows Then
            Rdr.Read()
            repDataSet.tbl領収書(0).Item("領収年号") = Rdr("領収書（年号）").ToString
            repDataSet.tbl領収書(0).Item("領収年") = Rdr("領収書（年）").ToString
            repDataSet.tbl領収書(0).Item("領収月") = Rdr("領収書（月）").ToString
            repDataSet.tbl領収書(0).Item("領収日") = Rdr("領収書（日）").ToString
            repDataSet.tbl領収書(0).Item("保険外名") = Rdr("領収書（保険外名）").ToString
            ' Unlike the other fields, 保険外料金 is copied as the raw value without ToString, so a
            ' database null stays DBNull.
            repDataSet.tbl領収書(0).Item("保険外料金") = Rdr("領収書（保険外料金）")
            repDataSet.tbl領収書(0).Item("備考") = Rdr("領収書（備考）").ToString

        End If
        Rdr.Close()

        ' The 領収書 SIZE setting gives the paper width. It also goes to the 用紙サイズ parameter.
        PaperWidth = 余白設定読込("領収書", "SIZE", 0)

        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim rpt As New ReportDocument       ' 領収書用
        With rpt
            .FileName = Report_Path & "CashReceipt.rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            ' Only a width of 4 forces A4 portrait; any other value keeps the report's own page
            ' setup.
            If PaperWidth = 4 Then
                rpt.PrintOptions.PaperSize = PaperSize.PaperA4
                rpt.PrintOptions.PaperOrientation = PaperOrientation.Portrait
            End If

            .SetParameterValue("印刷FLG", 0)
            .SetParameterValue("用紙サイズ", PaperWidth)
            ' The rounding label maps 0 to 切捨 and 1 to 切上, and any other value, such as 2, to
            ' 四捨五入.
            .SetParameterValue("端数処理", IIf(Z_保険端数処理_月 = 0, "切捨",
                              IIf(Z_保険端数処理_月 = 1, "切上", "四捨五入")))

            Using frm = New Preview_Frm
                CRレポート名 = "領収書"
                frm.CrystalReportViewer.ReportSource = rpt
                frm.CrystalReportViewer.Zoom(100)
                frm.ShowDialog(Me)
                frm.Dispose()
            End Using
        End With
        rpt.Dispose()

        rpt = Nothing

        ToolStripStatusLabel.Text = ""

    End Sub

#End Region

End Class
