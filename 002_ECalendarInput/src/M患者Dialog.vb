''' <summary>
''' 患者検索画面: lists Q_患者検索画面; double-click or Enter on a row sets 検索結果CD to its 患者ID,
''' Esc closes without a choice.
''' </summary>
Public Class M患者Dialog

    ''' <summary>
    ''' フォームロード時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Dialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Colum_A As Integer
        Dim Colum_B As Integer
        Dim Colum_C As Integer
        Dim i As Integer
        Dim RowNO As Integer

        'デフォルトスタイルの設定
        With DataGridView.RowTemplate.DefaultCellStyle

            '選択セルの色を変えずグレーにする
            .SelectionBackColor = 選択BackColor
            .SelectionForeColor = 選択ForeColor

        End With

        '--------------------------------------
        '患者データ取得

        'DataGridViewへの表示行位置
        RowNO = 0
        ' A kept dialog runs Load at each opening: the rows of the last one go first.
        DataGridView.Rows.Clear()
        ToolStripStatusLabel.Text = "患者データ取得中..."
        ' This lets the status label repaint before ExecuteReader blocks the UI thread.
        Application.DoEvents()

        'SQL設定
        Cmd.CommandText = "SELECT 患者ID,患者名,住所名 FROM [Q_患者検索画面] ORDER BY 患者ID"

        'SQL実行
        Rdr = Cmd.ExecuteReader()

        'フィールド位置番号を取得
        Colum_A = Rdr.GetOrdinal("患者ID")
        Colum_B = Rdr.GetOrdinal("患者名")
        Colum_C = Rdr.GetOrdinal("住所名")

        Do Until Rdr.Read() = False

            ' RowNO always equals the current row count, so each insert appends in 患者ID order.
            ' Cells follow the designer's columns: 患者ID, 患者名, 住所名.
            DataGridView.Rows.Insert(RowNO, 1)
            DataGridView.Item(0, RowNO).Value = Rdr(Colum_A)
            DataGridView.Item(1, RowNO).Value = Rdr(Colum_B)
            DataGridView.Item(2, RowNO).Value = Rdr(Colum_C)

            RowNO += 1

        Loop

        'リーダーのクローズ
        Rdr.Close()

        '行ヘッダー0番から番号で埋める
        For i = 0 To DataGridView.Rows.Count - 1
            '行ヘッダーに行番号を表示
            DataGridView.Rows(i).HeaderCell.Value = (i + 1).ToString
        Next

        ToolStripStatusLabel.Text = "データ件数 " & RowNO & "件"

    End Sub

    ''' <summary>
    ''' キーダウン時：エスケープでフォームクローズ処理を行います。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Dialog_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Escape
                ' Closing here leaves 検索結果CD unchanged.
                Me.Close()
        End Select

    End Sub

    ''' <summary>
    ''' 戻るボタンをクリックした時のイベントハンドル
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Btn_ESC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' グリッド行をダブルクリックした時のイベントハンドル
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView.CellDoubleClick

        ' A RowIndex of -1 is a column header double-click, which selects nothing.
        If e.RowIndex = -1 Then Exit Sub
        ' With no rows CurrentRow is Nothing, so the ID cannot be read.
        If DataGridView.RowCount <= 0 Then Exit Sub

        検索結果CD = CStr(DataGridView.CurrentRow.Cells(0).Value)

        Me.Close()

    End Sub


    ''' <summary>
    ''' データグリッドビューでキーが押された時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView.KeyDown

        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Enter

                If DataGridView.RowCount <= 0 Then Exit Sub

                検索結果CD = CStr(DataGridView.CurrentRow.Cells(0).Value)

                Me.Close()

        End Select

    End Sub

    ''' <summary>
    ''' ソート後イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DataGridView_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView.Sorted
        ' Header numbers stay with their rows when sorted, so they are renumbered from 1 in the
        ' new order.
        Dim i As Integer
        '行がないときはナニもしない
        If DataGridView.Rows.Count = 0 Then Exit Sub

        '行ヘッダーに並び順を振りなおし
        For i = 0 To Me.DataGridView.Rows.Count - 1
            '行ヘッダーに行番号を表示
            DataGridView.Rows(i).HeaderCell.Value = (i + 1).ToString
        Next

        '最初の行のカレントセルを表示時に選択されるようにする
        DataGridView.CurrentCell = Me.DataGridView.Rows(0).Cells(1)

    End Sub

End Class
