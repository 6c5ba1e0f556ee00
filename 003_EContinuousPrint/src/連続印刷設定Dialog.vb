''' <summary>
''' 連続印刷設定: lists the patients of 連続印刷 (Q_連続印刷（個別印刷）, same order) with their
''' E_患者シート.連続発行FLG as a tick; 登録 saves the ticks, Esc / 戻る closes without saving.
''' The caller counts the sheets again (印刷枚数) after it closes.
''' </summary>
Public Class 連続印刷設定Dialog

    Private Sub Dialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim RowNO As Integer

        'デフォルトスタイルの設定
        With DataGridView.RowTemplate.DefaultCellStyle
            .SelectionBackColor = 選択BackColor
            .SelectionForeColor = 選択ForeColor
        End With

        ToolStripStatusLabel.Text = "患者データ取得中..."
        Application.DoEvents()

        Cmd.CommandText = "SELECT Q.患者ID,Q.患者名,Q.保険種別名,E.連続発行FLG FROM [Q_連続印刷（個別印刷）] AS Q" &
                          " INNER JOIN [E_患者シート] AS E ON Q.患者ID=E.患者ID ORDER BY Q.ﾌﾘｶﾞﾅ,Q.患者ID"
        Rdr = Cmd.ExecuteReader()

        RowNO = 0
        Do Until Rdr.Read() = False
            ' Cells follow the designer's columns: 連続発行, 患者ID, 患者名, 保険種別.
            DataGridView.Rows.Add(Rdr("連続発行FLG").ToString = "1", Rdr("患者ID").ToString, Rdr("患者名").ToString, Rdr("保険種別名").ToString)
            DataGridView.Rows(RowNO).HeaderCell.Value = (RowNO + 1).ToString
            RowNO += 1
        Loop
        Rdr.Close()

        件数表示()

    End Sub

    Private Sub 件数表示()
        Dim 件数 As Integer = 0
        For Each row As DataGridViewRow In DataGridView.Rows
            If CBool(row.Cells(0).Value) Then 件数 += 1
        Next
        ToolStripStatusLabel.Text = "連続発行 " & 件数 & "件 ／ データ件数 " & DataGridView.Rows.Count & "件"
    End Sub

    Private Sub DataGridView_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles DataGridView.CurrentCellDirtyStateChanged
        ' The tick is committed at once so the count follows each click.
        If DataGridView.IsCurrentCellDirty Then DataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView.CellContentClick
        ' Mono ticks the box without marking the cell dirty: the edit is committed here too, so the
        ' count and 登録 read the tick just made.
        DataGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub DataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView.CellValueChanged
        If e.RowIndex >= 0 Then 件数表示()
    End Sub

    Private Sub Dialog_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.F12
                Btn_登録.PerformClick()
        End Select
    End Sub

    Private Sub Btn_ESC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 登録: writes every row's tick to E_患者シート.連続発行FLG in one transaction, then closes.
    ''' </summary>
    Private Sub Btn_登録_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_登録.Click

        ToolStripStatusLabel.Text = "連続発行 更新中..."
        Application.DoEvents()

        Try
            OLETxn = Cnn.BeginTransaction
            Cmd.Transaction = OLETxn

            Cmd.CommandText = "UPDATE [E_患者シート] SET 連続発行FLG=? WHERE (患者ID=?)"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@連続発行FLG", OleDbType.Integer)
            Cmd.Parameters.Add("@患者ID", OleDbType.VarChar)

            For Each row As DataGridViewRow In DataGridView.Rows
                Cmd.Parameters("@連続発行FLG").Value = IIf(CBool(row.Cells(0).Value), 1, 0)
                Cmd.Parameters("@患者ID").Value = row.Cells(1).Value
                Cmd.ExecuteNonQuery()
            Next

            OLETxn.Commit()
            Cmd.Parameters.Clear()
            Cmd.Transaction = Nothing

        Catch ex As Exception
            OLETxn.Rollback()
            Cmd.Parameters.Clear()
            Cmd.Transaction = Nothing
            MessageBox.Show("連続発行の更新に失敗しました。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            件数表示()
            Exit Sub
        End Try

        Me.Close()

    End Sub

End Class
