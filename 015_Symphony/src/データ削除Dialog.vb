''' <summary>
''' Shows how many monthly data folders exist under DATA_Path, and deletes the ones older than a
''' chosen number of years. When the form is shown, it reads the yyyyMM folder names, sorts them and
''' reports the earliest month and the number of months. The delete button works out a cutoff month
''' from M月度 and the selected year count, and asks for confirmation. It then sends each month folder
''' at or before the cutoff to the recycle bin, counts them, reports the count and closes.
''' </summary>
Public Class データ削除Dialog
    Public BKドライブ名 As String = ""
    Private Sub データ削除_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '削除年の初期値
        Cmb_削除年.SelectedIndex = 0
    End Sub

    Private Sub データ削除Dialog_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ToolStripStatusLabel.Text = "履歴データ 確認中..."

        Dim DI As New System.IO.DirectoryInfo(DATA_Path)
        Dim 年月Folder() As System.IO.DirectoryInfo = DI.GetDirectories()
        ' An ordinal sort of yyyyMM names is also date order, so the first entry is the earliest
        ' month.
        Array.Sort(年月Folder, Function(a, b) String.CompareOrdinal(a.Name, b.Name))
        If 年月Folder.Length = 0 Then Exit Sub

        ' The slot for the "000000" folder stays Nothing and is dropped by the FindAll below.
        Dim 履歴データ(年月Folder.Length - 1) As String
        For i As Integer = 0 To 年月Folder.Length - 1
            ' Every other name is read as yyyyMM, so 202304 becomes "2023/04/01".
            If 年月Folder(i).Name <> "000000" Then
                履歴データ(i) = 年月Folder(i).Name.Substring(0, 4) & "/" & 年月Folder(i).Name.Substring(4, 2) & "/01"
            End If
        Next
        履歴データ = Array.FindAll(履歴データ, Function(d) d IsNot Nothing)

        ' The start month comes from the first month folder, and the count is the number of month
        ' folders ("000000" is not one).
        lbl_履歴.Text = "★" & Date.Parse(履歴データ(0)).ToString("ggy", CI_jaJP) & "年(" & Date.Parse(履歴データ(0)).Year & "年)" & Date.Parse(履歴データ(0)).Month & "月度から、" & (履歴データ.Length).ToString & "ヵ月分のデータ保存されています。"
        ToolStripStatusLabel.Text = ""
    End Sub

    '=====================================================================================
    '　キー制御
    '=====================================================================================
    Private Sub データ削除_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                e.Handled = True
                ' Enter moves focus to the next control the way Tab does, wrapping around at the
                ' end.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            Case Keys.Escape
                ' The first Escape returns focus to the year combo, and a second Escape closes the
                ' dialog.
                If ActiveControl Is Cmb_削除年 Then
                    Me.Close()
                Else
                    Cmb_削除年.Focus()
                End If
        End Select
    End Sub

    Private Sub データ削除Dialog_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    Private Sub Btn_データ削除_Click(sender As Object, e As EventArgs) Handles Btn_データ削除.Click
        Dim 削除年 As Integer = Integer.Parse(Cmb_削除年.SelectedItem)
        ' With M月度 of 2024/04/01 and 2 selected, this gives 2022/04/01. The next line makes it
        ' 2022/03, so folders up to 202203 are removed.
        Dim btn As Date = Date.Parse(M月度).AddYears(0 - 削除年)
        btn = btn.AddMonths(-1)

        If MessageBox.Show("データ削除を実行しますが、よろしいですか？" & vbNewLine & vbNewLine &
                                   "【 " & btn.ToString("yyyy年M月") & " 】以前のデータが削除されます。", "データ削除",
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
            Cmb_削除年.Focus()
            Exit Sub
        End If

        Dim btn年月 As Integer = Integer.Parse(btn.ToString("yyyyMM"))
        Dim 削除件数 As Integer = 0
        ToolStripStatusLabel.Text = "データ削除 実行中...しばらくお待ちください"
        ' Lets the status text repaint before the loop below holds the UI thread.
        Application.DoEvents()

        Try
            Dim DI As New System.IO.DirectoryInfo(DATA_Path)
            Dim 年月Folder() As System.IO.DirectoryInfo = DI.GetDirectories()
            If 年月Folder.Length = 0 Then Exit Sub

            For i As Integer = 0 To 年月Folder.Length - 1
                Dim foldername As Integer = 0
                Integer.TryParse(年月Folder(i).Name, foldername)
                ' Folder names are compared as yyyyMM integers, and the cutoff month itself is
                ' included. "000000" and a name that is not a number give 0 and are kept.
                If foldername > 0 AndAlso btn年月 >= foldername Then
                    ' With DoNothing, a user who cancels the error dialog causes no exception.
                    My.Computer.FileSystem.DeleteDirectory(年月Folder(i).FullName, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin, FileIO.UICancelOption.DoNothing)
                    削除件数 += 1
                End If
            Next

        Catch ex As Exception
            ' Folders deleted before the error stay deleted, and the dialog stays open.
            MessageBox.Show("エラーが発生しました。データ削除処理を中断します。" & vbNewLine &
                                   ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ToolStripStatusLabel.Text = "データ削除 エラー中断しました..."
            Exit Sub
        End Try
        ToolStripStatusLabel.Text = ""
        MessageBox.Show("データ削除が完了しました。" & vbNewLine & vbNewLine &
               "【 " & 削除件数 & "件 】の年月データが削除されました。", "データ削除",
                               MessageBoxButtons.OK, MessageBoxIcon.Information)
        Close()
    End Sub

End Class
