' Prints or previews a batch of Crystal Reports forms for the patients returned by a query, with
' checkboxes choosing the forms and radio buttons choosing the claim-form layout. Btn_印刷_Click
' rebuilds the shared repDataSet one patient at a time and numbers the print order. It then runs
' each checked form in a fixed order through 印刷処理, either directly or through 連続印刷レセプト_印刷, which
' picks the claim-form file. Before each claim form, 印刷FLG on the patient rows is set so it marks
' one insurance group. 印刷処理 can set 連続印刷中断FLG to 1, and the caller checks it after every report to
' stop the rest of the run.
Imports CrystalDecisions.[Shared]
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class 連続印刷
    Inherits Form

    ''' <summary>
    ''' The three layout radio buttons are kept exclusive by hand. Clearing another button raises
    ''' that button's own handler, which only resets its colour because it is then unchecked.
    ''' </summary>
    Private Sub rbtn_標準_CheckedChanged(Sender As Object, e As EventArgs) Handles rbtn_標準.CheckedChanged
        If Sender.Checked = True Then
            rbtn_データ.Checked = False
            rbtn_施術.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' A checked non-standard layout turns red, so it stands out from the standard one.
    ''' </summary>
    Private Sub rbtn_施術_CheckedChanged(Sender As Object, e As EventArgs) Handles rbtn_施術.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.Red
            rbtn_標準.Checked = False
            rbtn_データ.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub
    Private Sub rbtn_データ_CheckedChanged(Sender As Object, e As EventArgs) Handles rbtn_データ.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.Red
            rbtn_標準.Checked = False
            rbtn_施術.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub


    ''' <summary>
    ''' One handler serves four option checkboxes and only toggles their colour: blue when checked,
    ''' the default text colour when not.
    ''' </summary>
    Private Sub Chk_領収日なし_CheckedChanged(Sender As Object, e As EventArgs) Handles Chk_領収日なし.CheckedChanged, Chk_往療料詳細.CheckedChanged, chk_傷病名.CheckedChanged, Chk_領収0円.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.MediumBlue
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub
    ''' <summary>
    ''' Totals the sheet counts of every checked form into lbl_必要枚数. For example, if only 施術録表
    ''' ("3枚") and 国保 ("5枚") are checked, the label becomes "8枚". Each count label must hold a
    ''' number once "枚" is removed, or Integer.Parse throws. Sender must be one of the thirteen
    ''' listed checkboxes so that 枚数Obj gets a label to recolour.
    ''' </summary>
    Private Sub Chk_印刷物_CheckedChanged(Sender As Object, e As EventArgs)
        Dim 枚数 As Integer = Nothing
        Dim 枚数Obj As Object = Nothing

        If Chk_施術録表.Checked = True Then 枚数 += Integer.Parse(Replace(lbl_枚数_施術録表.Text, "枚", ""))
        If Chk_施術録裏.Checked = True Then 枚数 += Integer.Parse(Replace(lbl_枚数_施術録裏.Text, "枚", ""))
        If Chk_往療内訳表.Checked = True Then 枚数 += Integer.Parse(Replace(lbl_枚数_往療内訳表.Text, "枚", ""))
        If Chk_施術報告書.Checked = True Then 枚数 += Integer.Parse(Replace(lbl_枚数_施術報告書.Text, "枚", ""))
        If Chk_状態記入書.Checked = True Then 枚数 += Integer.Parse(Replace(lbl_枚数_状態記入書.Text, "枚", ""))
        If Chk_一部負担金明細書.Checked = True Then 枚数 += Integer.Parse(Replace(lbl_枚数_一部負担金明細書.Text, "枚", ""))
        If Chk_後高.Checked = True Then 枚数 += Integer.Parse(Replace(lbl_枚数_後高.Text, "枚", ""))
        If Chk_国保.Checked = True Then 枚数 += Integer.Parse(Replace(lbl_枚数_国保.Text, "枚", ""))
        If Chk_退職者.Checked = True Then 枚数 += Integer.Parse(Replace(lbl_枚数_退職者.Text, "枚", ""))
        If Chk_協会.Checked = True Then 枚数 += Integer.Parse(Replace(lbl_枚数_協会.Text, "枚", ""))
        If Chk_組合.Checked = True Then 枚数 += Integer.Parse(Replace(lbl_枚数_組合.Text, "枚", ""))
        If Chk_共済.Checked = True Then 枚数 += Integer.Parse(Replace(lbl_枚数_共済.Text, "枚", ""))
        If Chk_福祉医療.Checked = True Then 枚数 += Integer.Parse(Replace(lbl_枚数_福祉医療.Text, "枚", ""))
        lbl_必要枚数.Text = 枚数 & "枚"

        Select Case Sender.Name
            Case "Chk_施術録表" : 枚数Obj = lbl_枚数_施術録表
            Case "Chk_施術録裏" : 枚数Obj = lbl_枚数_施術録裏
            Case "Chk_往療内訳表" : 枚数Obj = lbl_枚数_往療内訳表
            Case "Chk_施術報告書" : 枚数Obj = lbl_枚数_施術報告書
            Case "Chk_状態記入書" : 枚数Obj = lbl_枚数_状態記入書
            Case "Chk_一部負担金明細書" : 枚数Obj = lbl_枚数_一部負担金明細書
            Case "Chk_後高" : 枚数Obj = lbl_枚数_後高
            Case "Chk_国保" : 枚数Obj = lbl_枚数_国保
            Case "Chk_退職者" : 枚数Obj = lbl_枚数_退職者
            Case "Chk_協会" : 枚数Obj = lbl_枚数_協会
            Case "Chk_組合" : 枚数Obj = lbl_枚数_組合
            Case "Chk_共済" : 枚数Obj = lbl_枚数_共済
            Case "Chk_福祉医療" : 枚数Obj = lbl_枚数_福祉医療
        End Select
        If Sender.Checked = True Then
            Sender.ForeColor = Color.MediumBlue
            枚数Obj.ForeColor = Color.MediumBlue
        Else
            Sender.ForeColor = SystemColors.ControlText
            枚数Obj.ForeColor = SystemColors.ControlText
        End If
    End Sub

    ''' <summary>
    ''' Checks only enabled checkboxes that sit directly in Panel連続印刷, and each change raises that
    ''' box's CheckedChanged handler.
    ''' </summary>
    Private Sub Btn_チェックON_Click(Sender As Object, e As EventArgs) Handles Btn_チェックON.Click
        For Each ctl As Control In Panel連続印刷.Controls
            If TypeOf ctl Is CheckBox Then
                If CType(ctl, CheckBox).Enabled = True Then CType(ctl, CheckBox).Checked = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' Unlike the ON button, this also clears disabled checkboxes.
    ''' </summary>
    Private Sub Btn_チェックOFF_Click(Sender As Object, e As EventArgs) Handles Btn_チェックOFF.Click
        For Each ctl As Control In Panel連続印刷.Controls
            If TypeOf ctl Is CheckBox Then
                CType(ctl, CheckBox).Checked = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shared by the print and preview buttons. The sender's name is passed down as R処理, and 印刷処理
    ''' prints only when it equals "Btn_印刷"; anything else previews.
    ''' </summary>
    Private Sub Btn_印刷_Click(Sender As Object, e As EventArgs) Handles Btn_印刷.Click, Btn_プレビュー.Click
        If Sender.Name.ToString = "Btn_印刷" Then
            ' Only printing asks for confirmation, and the message names the layout when it is not
            ' the standard one.
            If MessageBox.Show("印刷を開始しますが、よろしいですか？" & vbCrLf & IIf(rbtn_施術.Checked, "印刷様式は【施術のみ印刷】です", IIf(rbtn_データ.Checked, "印刷様式は【データ印刷】です", "")), "連続印刷", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                Exit Sub
            End If
        End If
        ' At least one form must be checked before any data is built.
        If Chk_施術録表.Checked = False AndAlso Chk_施術録裏.Checked = False AndAlso Chk_往療内訳表.Checked = False AndAlso
            Chk_施術報告書.Checked = False AndAlso Chk_状態記入書.Checked = False AndAlso Chk_一部負担金明細書.Checked = False AndAlso
             Chk_後高.Checked = False AndAlso Chk_国保.Checked = False AndAlso Chk_退職者.Checked = False AndAlso Chk_協会.Checked = False AndAlso
             Chk_組合.Checked = False AndAlso Chk_共済.Checked = False AndAlso Chk_福祉医療.Checked = False Then
            MessageBox.Show("[印刷物]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Chk_施術録表.Focus()
            Exit Sub
        End If

        連続印刷中断FLG = 0
        'データセットのCLEAR
        Module_Calculate.repDataSet.Clear()

        ' DoEvents lets the status text paint before the long data build blocks the UI thread.
        ToolStripStatusLabel.Text = "連続印刷データ作成中..."
        Application.DoEvents()

        '患者ID取得→データ作成
        Dim cmd_y As New Data.OleDb.OleDbDataAdapter("SELECT 患者ID FROM [Q_連続印刷（枚数確認）]", Module_ALL.Cnn)
        Dim dt_y As New DataTable
        ' Each 患者ID from the query is passed to レセプト印刷データ作成, which runs once per patient after
        ' repDataSet has been cleared.
        cmd_y.Fill(dt_y)
        Using dv_y As New DataView(dt_y)
            For Each drv_y As DataRowView In dv_y
                レセプト印刷データ作成(drv_y("患者ID").ToString)
            Next
        End Using
        cmd_y.Dispose()

        '印刷順ナシのときにカナ順でNoセット
        If Z連続印刷順 = 0 Then
            ' With no stored print order, rows are numbered 0, 1, 2… by ﾌﾘｶﾞﾅ, with 患者ID breaking
            ' ties. For example, two patients with the same reading and IDs 12 and 7 get 0 for ID
            ' 7 and 1 for ID 12.
            Dim 印刷順 As Integer = 0
            Using dv_y As New DataView(Module_Calculate.repDataSet.tblレセプト患者)
                dv_y.Sort = "ﾌﾘｶﾞﾅ,患者ID"
                For Each drv_y As DataRowView In dv_y
                    ' Writing through the DataRowView updates the table row. The sort keys do not
                    ' include 印刷順, so the order does not shift during the loop.
                    drv_y("印刷順") = 印刷順
                    印刷順 = 印刷順 + 1
                Next
            End Using
        End If

        '連続印刷()---------------------------------------------------------------------------------------------   
        If Chk_施術録表.Checked = True Then
            ' Each report gets a fresh ReportDocument, because 印刷処理 disposes the one it is given.
            Dim rpt_Frm As New ReportDocument
            rpt_Frm.FileName = Module_ALL.Report_Path & "MedicalRecord.rpt"
            印刷処理(rpt_Frm, Sender.Name.ToString, "施術録(表面)")
            ' A Cancel in 印刷処理 ends the whole run here, and the remaining forms are skipped.
            If 連続印刷中断FLG = 1 Then Exit Sub

        End If
        If Chk_施術録裏.Checked = True Then
            Dim rpt_Frm As New ReportDocument
            rpt_Frm.FileName = Module_ALL.Report_Path & "MedicalRecordBack.rpt"
            印刷処理(rpt_Frm, Sender.Name.ToString, "施術録(裏面)")
            If 連続印刷中断FLG = 1 Then Exit Sub

        End If
        If Chk_往療内訳表.Checked = True Then
            ' The visit-detail data is built just before its report so that it reads the current
            ' repDataSet.
            Module_Calculate.往療内訳表データ作成(1)
            Dim rpt_Frm As New ReportDocument
            rpt_Frm.FileName = Module_ALL.Report_Path & "VisitContents.rpt"
            印刷処理(rpt_Frm, Sender.Name.ToString, "往療内訳表")
            If 連続印刷中断FLG = 1 Then Exit Sub

        End If
        If Chk_状態記入書.Checked = True Then
            状態記入書データ作成("")    '往療内訳表データ作成と同じ
            Dim rpt_Frm As New ReportDocument
            rpt_Frm.FileName = Module_ALL.Report_Path & "ConditionSheet.rpt"
            印刷処理(rpt_Frm, Sender.Name.ToString, "状態記入書")
            If 連続印刷中断FLG = 1 Then Exit Sub

        End If
        If Chk_一部負担金明細書.Checked = True Then
            Module_Calculate.一部負担金明細書データ作成(Z連続印刷順)
            Dim rpt_Frm As New ReportDocument
            Dim FLE_NAME As String = "BurdenStatement.rpt"
            ' This is a plain string comparison, so choosing the OLD_ file works only while M月度 is
            ' written in the same year/month/day form as the literal.
            If M月度 <= "2024/09/01" Then FLE_NAME = "OLD_" & FLE_NAME
            rpt_Frm.FileName = Module_ALL.Report_Path & FLE_NAME
            印刷処理(rpt_Frm, Sender.Name.ToString, "一部負担金明細書")
            If 連続印刷中断FLG = 1 Then Exit Sub

        End If
        ' The treatment report runs after the burden statement regardless of where its checkbox
        ' sits on the screen.
        If Chk_施術報告書.Checked = True Then
            施術報告書データ作成("", Z連続印刷順)
            Dim rpt_Frm As New ReportDocument
            rpt_Frm.FileName = Module_ALL.Report_Path & "DoctorReports.rpt"
            印刷処理(rpt_Frm, Sender.Name.ToString, "施術報告書")
            If 連続印刷中断FLG = 1 Then Exit Sub

        End If
        連続印刷___レセプト処理:
        ' Before each claim form, 印刷FLG is rebuilt for one insurance type code (2, 3, 1, 5, 6, 7
        ' in the order below). All forms share the "Receipt" file name and differ only in title
        ' and rows.
        If Chk_国保.Checked = True Then
            連続印刷レセプト_印刷FLG更新(2)
            連続印刷レセプト_印刷("Receipt", "療養費支給申請書【国保】", "レセプト", Sender.Name.ToString)
            If 連続印刷中断FLG = 1 Then Exit Sub

        End If
        If Chk_退職者.Checked = True Then
            連続印刷レセプト_印刷FLG更新(3)
            連続印刷レセプト_印刷("Receipt", "療養費支給申請書【退職者】", "レセプト", Sender.Name.ToString)
            If 連続印刷中断FLG = 1 Then Exit Sub

        End If
        If Chk_後高.Checked = True Then
            連続印刷レセプト_印刷FLG更新(1)
            連続印刷レセプト_印刷("Receipt", "療養費支給申請書【後期高齢者】", "レセプト", Sender.Name.ToString)
            If 連続印刷中断FLG = 1 Then Exit Sub

        End If
        If Chk_協会.Checked = True Then
            連続印刷レセプト_印刷FLG更新(5)
            連続印刷レセプト_印刷("Receipt", "療養費支給申請書【協会】", "レセプト", Sender.Name.ToString)
            If 連続印刷中断FLG = 1 Then Exit Sub

        End If
        If Chk_組合.Checked = True Then
            連続印刷レセプト_印刷FLG更新(6)
            連続印刷レセプト_印刷("Receipt", "療養費支給申請書【組合】", "レセプト", Sender.Name.ToString)
            If 連続印刷中断FLG = 1 Then Exit Sub

        End If
        If Chk_共済.Checked = True Then
            連続印刷レセプト_印刷FLG更新(7)
            連続印刷レセプト_印刷("Receipt", "療養費支給申請書【共済】", "レセプト", Sender.Name.ToString)
            If 連続印刷中断FLG = 1 Then Exit Sub

        End If
        If Chk_福祉医療.Checked = True Then
            ' The welfare form marks rows by まる福種別 > 0 rather than by insurance type, after first
            ' clearing every flag.
            For Each dr_y As DataRow In Module_Calculate.repDataSet.tblレセプト患者.Rows
                dr_y("印刷FLG") = 0
            Next
            For Each dr_y As DataRow In Module_Calculate.repDataSet.tblレセプト患者.Select("まる福種別>0")
                dr_y("印刷FLG") = 1
            Next
            連続印刷レセプト_印刷("Receipt", "福祉医療", "まる福", Sender.Name.ToString)
            If 連続印刷中断FLG = 1 Then Exit Sub

        End If

        ' The status text is cleared here only when the run finishes; cancelled reports clear it
        ' inside 印刷処理.
        ToolStripStatusLabel.Text = ""
    End Sub
    ''' <summary>
    ''' Setting every row to 0 first is needed because flags from the previous insurance type would
    ''' otherwise stay at 1. Afterwards only rows whose 保険種別ｺｰﾄﾞ equals the given code carry 印刷FLG =
    ''' 1.
    ''' </summary>
    Private Sub 連続印刷レセプト_印刷FLG更新(ByVal 保険種別CD As Integer)
        For Each dr_y As DataRow In Module_Calculate.repDataSet.tblレセプト患者.Rows
            dr_y("印刷FLG") = 0
        Next
        For Each dr_y As DataRow In Module_Calculate.repDataSet.tblレセプト患者.Select("保険種別ｺｰﾄﾞ=" & 保険種別CD)
            dr_y("印刷FLG") = 1
        Next
    End Sub
    ''' <summary>
    ''' Builds the report file name from the base name, layout style, month and radio choice. For
    ''' example, "Receipt" with wレセプト様式 nonzero, a month after the cut-off and rbtn_データ checked
    ''' gives "ReceiptData.rpt". The two OLD_ conditions cannot both hold, so the prefix is added at
    ''' most once.
    ''' </summary>
    Private Sub 連続印刷レセプト_印刷(ByVal Rレセプト名 As String, ByVal Rプレビュー名 As String, ByVal R余白名 As String, ByVal R処理 As String)
        '余白設定-------------------------------------------
        余白設定(R余白名)
        '-------------------------------------------------------

        If wレセプト様式 = 0 Then Rレセプト名 = "OLD_" & Rレセプト名
        ' Uses the same string-ordered month comparison as the burden statement.
        If M月度 <= "2024/09/01" AndAlso wレセプト様式 <> 0 Then Rレセプト名 = "OLD_" & Rレセプト名

        Dim rpt_Frm As New ReportDocument
        ' "Treat" is used whenever neither the standard nor the data button is checked.
        If rbtn_標準.Checked = True Then
            rpt_Frm.FileName = Module_ALL.Report_Path & Rレセプト名 & ".rpt"
        ElseIf rbtn_データ.Checked = True Then
            rpt_Frm.FileName = Module_ALL.Report_Path & Rレセプト名 & "Data.rpt"
        Else
            rpt_Frm.FileName = Module_ALL.Report_Path & Rレセプト名 & "Treat.rpt"
        End If
        印刷処理(rpt_Frm, R処理, Rプレビュー名)
    End Sub
    ''' <summary>
    ''' Loads repDataSet into the report, applies margins and parameters, and then prints or
    ''' previews it. On every path it disposes the document, and it sets 連続印刷中断FLG to 1 only when
    ''' the user chooses Cancel.
    ''' </summary>
    Private Sub 印刷処理(ByVal RepDocument As ReportDocument, ByVal R処理 As String, ByVal Rレポート名 As String)

        ToolStripStatusLabel.Text = Rレポート名 & "／レポート初期化中..."
        Application.DoEvents()

        With RepDocument
            ' The data source must be set before Refresh and before the page count is read below.
            .SetDataSource(repDataSet)
            .Refresh()
            '余白設定---------------------------------------------------
            If w上余白 > 0 OrElse w左余白 > 0 Then
                Dim myPageMargins As CrystalDecisions.[Shared].PageMargins = RepDocument.PrintOptions.PageMargins
                ' 1 ミリメートルは約 56.6929 TWIP です。
                myPageMargins.topMargin = w上余白 * 10 * 56.6929
                myPageMargins.leftMargin = w左余白 * 10 * 56.6929
                myPageMargins.bottomMargin = w下余白 * 10 * 56.6929
                myPageMargins.rightMargin = w右余白 * 10 * 56.6929
                RepDocument.PrintOptions.ApplyPageMargins(myPageMargins)
            End If
            '-------------------------------------------------------------

            'パラメーター
            If Rレポート名.Substring(0, 3) = "療養費" OrElse Rレポート名 = "福祉医療" Then
                If Rレポート名 = "福祉医療" Then
                    .SetParameterValue("印刷様式FLG", 1)
                    .SetParameterValue("印刷様式FLG", 1, "摘要")
                Else
                    .SetParameterValue("印刷様式FLG", 0)
                    .SetParameterValue("印刷様式FLG", 0, "摘要")
                End If
                .SetParameterValue("施術印字FLG", 0)
                .SetParameterValue("施術印字FLG", 0, "マッサージ")
                .SetParameterValue("施術印字FLG", 0, "鍼灸")
                .SetParameterValue("施術印字FLG", 0, "施術日")
            End If
            If Rレポート名 = "一部負担金明細書" Then
                .SetParameterValue("印刷形式", 0)
                .SetParameterValue("印刷形式", 0, "マッサージ")
                .SetParameterValue("印刷形式", 0, "鍼灸")
            End If
            If Rレポート名 = "施術報告書" Then
                .SetParameterValue("医師名FLG", 0)
            End If

            ' The Yes/No/Cancel prompt shows the page count, which formats the report first. No
            ' skips only this report. Cancel also sets the abort flag that the caller checks.
            If R処理 = "Btn_印刷" Then
                Dim ret As DialogResult = MessageBox.Show(Rレポート名 & "の印刷を開始します。" & vbCrLf & "用紙を [" & RepDocument.FormatEngine.GetLastPageNumber(New CrystalDecisions.[Shared].ReportPageRequestContext()) & "枚] 準備して下さい。" & vbCrLf & vbCrLf & "※いいえを選択すると、連続印刷を中止します。" & vbCrLf & "　キャンセルを選択すると、連続印刷を全中止します", "連続印刷", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information)
                If ret = DialogResult.Cancel Then
                    連続印刷中断FLG = 1
                    ToolStripStatusLabel.Text = ""
                    GoTo 連続印刷印刷処理_終了
                Else
                    If ret = DialogResult.No Then
                        ToolStripStatusLabel.Text = ""
                        GoTo 連続印刷印刷処理_終了
                    End If
                End If

                ' A new PrintDocument supplies the default printer and its default paper tray,
                ' which override the printer and tray stored in the report.
                Dim p As New System.Drawing.Printing.PrintDocument     '現在のプリンタ情報の取得
                .PrintOptions.PrinterName = p.PrinterSettings.PrinterName   'デフォルトプリンタのセット
                .PrintOptions.PaperSource = p.PrinterSettings.DefaultPageSettings.PaperSource.RawKind
                ToolStripStatusLabel.Text = Rレポート名 & "／印刷中..."
                Application.DoEvents()

                ' Prints one uncollated copy; 0, 0 as the page range means all pages.
                .PrintToPrinter(1, False, 0, 0)
            Else
                ' CRレポート名 is set before the modal preview so the shared field names the report
                ' being shown.
                Using frm As New Preview_Frm

                    CRレポート名 = Rレポート名
                    frm.CrystalReportViewer.ReportSource = RepDocument
                    ToolStripStatusLabel.Text = Rレポート名 & " プレビュー起動中..."
                    Application.DoEvents()

                    '関連フォームの表示
                    frm.CrystalReportViewer.Zoom(100)
                    frm.ShowDialog(Me)
                    frm.Dispose()
                End Using
            End If
        End With
連続印刷印刷処理_終了:
        ' Both the skip and cancel paths jump here, so the document is disposed either way. Only
        ' top and left margins are reset, which is enough to skip the margin block for the next
        ' report unless they are set again.
        RepDocument.Dispose()
        RepDocument = Nothing
        w上余白 = 0
        w左余白 = 0
    End Sub
End Class
