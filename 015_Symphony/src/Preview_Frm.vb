' Shows a Crystal report in a fixed-size preview window and relabels the viewer's first tab with
' CRレポート名 on load; the buttons close the form, print through the viewer's own print dialog, or,
' after a Yes confirmation, send one copy straight to the default printer.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing

Public Class Preview_Frm

#Region "Frmへ画面サイズを格納"

    Private Sub Preview_Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Size(1020, 720)
        Me.Btn_閉じる.Location = New Point(835, Me.Btn_印刷.Location.Y)

        Dim ctl As Object ''CrystalReportViewerの下層を取り出して
        Dim ctl2 As Object

        ' Walks the viewer's child controls by type name to reach the page view's TabControl; if
        ' nothing matches, the tab keeps its default label.
        For Each ctl In Me.CrystalReportViewer.Controls
            If ctl.GetType.Name = "PageView" Then
                For Each ctl2 In ctl.Controls
                    If ctl2.GetType.Name = "TabControl" Then
                        CType(ctl2, TabControl).TabPages(0).Text = CRレポート名
                    End If
                Next
            End If
        Next

    End Sub

#End Region

    Private Sub Btn_閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_閉じる.Click
        Me.Close()
    End Sub

    Private Sub Btn_設定印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_設定印刷.Click
        Me.CrystalReportViewer.PrintReport()
    End Sub

    Private Sub Btn_印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_印刷.Click
        If MessageBox.Show("印刷を開始しますが、よろしいですか？", "印刷", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Dim rpt = Me.CrystalReportViewer.ReportSource, pd As PrintDocument

        pd = New PrintDocument
        ' A new PrintDocument supplies the system default printer and its default paper tray,
        ' which replace the report's own print settings.
        rpt.PrintOptions.PrinterName = pd.PrinterSettings.PrinterName
        rpt.PrintOptions.PaperSource = pd.PrinterSettings.DefaultPageSettings.PaperSource.RawKind
        ' Prints one uncollated copy; start and end page 0 mean all pages.
        rpt.PrintToPrinter(1, False, 0, 0)

        rpt = Nothing
    End Sub

End Class
