' Prints two kinds of patient report through Crystal Reports, each previewed in a modal
' Preview_Frm: the partial-burden statement, and the consent or medical certificate. Each handler
' checks that a patient is chosen, clears the shared repDataSet, and fills it from txt_患者ID before
' loading the .rpt file from Report_Path. CRレポート名 is set before each preview opens. The consent
' form is followed by a second preview of its back side.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Partial Public Class 連続印刷
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 一部負担金明細書出力
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Btn_一部負担金明細書_Click(sender As Object, e As EventArgs) Handles Btn_一部負担金明細書.Click
        ' An empty patient-name label means no patient is loaded, so the handler warns, returns
        ' focus to the ID box and stops before repDataSet is touched.
        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) = True Then  '患者IDテキストボックス
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.txt_患者ID.Focus()
            Exit Sub
        End If

        ' Clearing first keeps rows from an earlier print out of this report.
        repDataSet.Clear()              '初期化
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        ' DoEvents lets the status text repaint before the data build runs.
        Application.DoEvents()
        レセプト印刷データ作成(Me.txt_患者ID.Text)
        一部負担金明細書データ作成(0)
        Dim 帳票 As String = "BurdenStatement" '一部負担金明細書
        ' This compares strings, so "2024/08/01" selects OLD_BurdenStatement.rpt and "2024/10/01"
        ' selects BurdenStatement.rpt.
        If M月度 <= "2024/09/01" Then           '2024.9.18 一部負担金修正
            帳票 = "OLD_" & 帳票
        End If

        ToolStripStatusLabel.Text = "一部負担金明細書 レポート初期化中..."
        Application.DoEvents()

        Dim rpt As New ReportDocument
        With rpt
            ' The name is joined directly to Report_Path, so that path needs its trailing
            ' separator.
            .FileName = Report_Path & 帳票 & ".rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            ' The three-argument calls set the same parameter inside the subreports named マッサージ
            ' and 鍼灸.
            .SetParameterValue("印刷形式", 0)     'マッサージ
            .SetParameterValue("印刷形式", 0, "マッサージ")  'マッサージ
            .SetParameterValue("印刷形式", 0, "鍼灸")     '鍼灸

            'プレビュー画面へデータを渡す
            Using frm As New Preview_Frm
                CRレポート名 = "一部負担金明細書"
                frm.CrystalReportViewer.ReportSource = rpt
                ToolStripStatusLabel.Text = "プレビュー起動中..."
                Application.DoEvents()

                frm.CrystalReportViewer.Zoom(100)
                ' ShowDialog blocks until the preview closes, so the report is disposed only after
                ' viewing.
                frm.ShowDialog(Me)
                frm.Dispose()
            End Using

            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""

    End Sub

    ''' <summary>
    ''' 同意書出力
    ''' </summary>
    ''' <param name="Sender"></param>
    ''' <param name="e"></param>
    Private Sub Btn_同意書_Click(Sender As Object, e As EventArgs) Handles Btn_同意書.Click, Btn_診断書.Click
        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) = True Then  '患者IDテキストボックス
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()              '初期化
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()
        レセプト印刷データ作成(Me.txt_患者ID.Text)

        ToolStripStatusLabel.Text = "同意書／レポート初期化中..."
        Application.DoEvents()
        Dim rpt As New ReportDocument
        With rpt
            .FileName = Report_Path & "ConsentForm.rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            .SetParameterValue("会社名", M会社名1 & M会社名2)
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP)) '和暦年取得
            ' One handler serves both buttons: Btn_同意書 yields 0 and Btn_診断書 yields 1, read through
            ' late-bound Sender.Name.
            .SetParameterValue("同意書FLG", IIf(Sender.Name = "Btn_同意書", 0, 1))  '同意書0、診断書1
            .SetParameterValue("傷病名FLG", IIf(chk_傷病名.Checked = True, 1, 0))

            'プレビュー画面へデータを渡す
            Using frm As New Preview_Frm
                CRレポート名 = IIf(Sender.Name = "Btn_同意書", "同意書", "診断書")
                frm.CrystalReportViewer.ReportSource = rpt
                ToolStripStatusLabel.Text = "プレビュー起動中..."
                Application.DoEvents()

                frm.CrystalReportViewer.Zoom(2)
                frm.ShowDialog(Me)
                frm.Dispose()
            End Using
            .Dispose()
        End With

        '同意書と同時に裏面を！
        If Sender.Name = "Btn_同意書" Then
            Dim rptBack As New ReportDocument
            With rptBack
                .FileName = Report_Path & "ConsentFormBack.rpt"
                .SetDataSource(repDataSet)
                .Refresh()

                'プレビュー画面へデータを渡す
                Using frm As New Preview_Frm
                    CRレポート名 = "同意書（裏面）"
                    frm.CrystalReportViewer.ReportSource = rptBack

                    frm.CrystalReportViewer.Zoom(2)
                    frm.ShowDialog(Me)
                    frm.Dispose()
                End Using
                .Dispose()
            End With
        End If

        ' The status is cleared only after every preview has closed.
        ToolStripStatusLabel.Text = ""

    End Sub

End Class
