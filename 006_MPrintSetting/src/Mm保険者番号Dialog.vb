''' <summary>
''' Shows insurer numbers from the regular and late-elderly master tables in one grid and returns
''' the chosen number to the caller. Load runs both queries in turn through the shared command and
''' reader, then numbers the row headers and shows the count. Double-click or Enter on a row puts
''' its first cell in 検索結果CD and closes. Escape and the back button close without setting it, so the
''' caller's empty value stays.
''' </summary>
Public Class Mm保険者番号Dialog

    ''' <summary>
    ''' フォームロード時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Dialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer
        Dim RowNO As Integer

        'デフォルトスタイルの設定
        With DataGridView.RowTemplate.DefaultCellStyle

            '選択セルの色を変えずグレーにする
            .SelectionBackColor = 選択BackColor
            .SelectionForeColor = 選択ForeColor

        End With

        ' Shown before loading, so the status text can be seen during the queries.
        Show()

        '--------------------------------------
        '保険者番号データ取得（保険者番号・後期高齢者の順）

        'DataGridViewへの表示行位置
        RowNO = 0
        ToolStripStatusLabel.Text = "保険者番号マスタ取得中..."
        Application.DoEvents()

        ' Both queries return the columns 保険者番号 and 名称, so one loop reads either. Sorting by
        ' length first keeps "99" before "100".
        For Each SQL As String In New String() {
            "SELECT 保険者番号,保険者名 AS 名称 FROM [M_保険者番号] ORDER BY LEN(保険者番号),保険者番号",
            "SELECT 保険者番号,保険者名+'('+市町村名+')' AS 名称 FROM [M_保険者番号（後期高齢者）] ORDER BY LEN(保険者番号),保険者番号"}

            'SQL実行
            Cmd.CommandText = SQL
            Rdr = Cmd.ExecuteReader()

            Do Until Rdr.Read() = False

                ' RowNO carries over between the queries, so late-elderly rows follow the regular
                ' ones. For example, 3 regular rows fill 0 to 2, and the first late-elderly row
                ' goes to 3.
                DataGridView.Rows.Insert(RowNO, 1)
                DataGridView.Item(0, RowNO).Value = Rdr("保険者番号")
                DataGridView.Item(1, RowNO).Value = Rdr("名称").ToString

                RowNO += 1

            Loop

            'リーダーのクローズ
            Rdr.Close()

        Next

        '行ヘッダー0番から番号で埋める
        For i = 0 To DataGridView.Rows.Count - 1
            '行ヘッダーに行番号を表示
            DataGridView.Rows(i).HeaderCell.Value = (i + 1).ToString
        Next

        ' RowNO now counts the rows from both tables.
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

        ' Row index -1 is the column header, which holds no number.
        If e.RowIndex = -1 Then Exit Sub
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

End Class
