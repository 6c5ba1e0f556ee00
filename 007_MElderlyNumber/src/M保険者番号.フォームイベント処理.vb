' Maintains an in-memory list of insurer records (number, name, municipality, location) that the
' user edits through a fixed grid of 20 text-box rows, paged by a vertical scroll bar. On load it
' reads a data-source name from an INI file, opens an OLE DB connection, fills Mデータ from the table
' and paints the first page. The grid and the array stay in sync through two steps: 明細格納 copies
' the visible rows into the array at the current scroll offset, and VScrollBar_ValueChanged
' repaints the rows from the array. So every action that moves the offset or reshapes the array
' stores first. Saving validates every slot, then replaces the whole table inside one transaction.
Imports System.Data.OleDb
Imports System.Text

Partial Public Class M保険者番号
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Startup runs in a fixed order: paths, INI, connection, control arrays, handlers, data, then
    ''' the first page. Any failure before the data load shows a message and ends the process with
    ''' End.
    ''' </summary>
    Private Sub M保険者番号_Frm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer
        Dim Sb As New StringBuilder

        '** システムカラーカスタマイズ(ハイコントラスト時のアクセシビリティ対応)
        If SystemInformation.HighContrast = True Then
            選択BackColor = SystemColors.Highlight
        End If

        'フォームを表示する
        Me.Show()
        ' The form is shown and messages are pumped so that the status-bar text is visible while
        ' the slower steps run.
        Application.DoEvents()

        'アプリケーションパス取得
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'INI読み込み
        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()

        ' The buffer capacity is passed as the size limit, so the INI value returned is at most
        ' that long. An empty result is treated as a missing setting.
        Sb.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", Sb, Sb.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(Sb.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        StatusBarLabel.Text = "データベース接続中..."
        Application.DoEvents()

        Try
            ' The database file is DATA_Path, then the INI data-source name, then \Data.dat. The
            ' opened connection and its single command are shared by the load and save code below.
            Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & Sb.ToString & "\Data.dat" & ";Jet OLEDB:Database Password=<password>;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand()
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        ' The control arrays must exist before handlers are attached and before any repaint
        ' indexes Ctrl_CD and the others.
        Call GetCtrlIndex()

        'イベント追加
        For i = 0 To 19
            AddHandler Ctrl_CD(i).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_CD(i).KeyDown, AddressOf TextBox_KeyDown
            AddHandler Ctrl_CD(i).KeyPress, AddressOf TextBox_KeyPress
            AddHandler Ctrl_CD(i).Leave, AddressOf TextBox_Leave

            AddHandler Ctrl_名称(i).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_名称(i).KeyDown, AddressOf TextBox_KeyDown
            AddHandler Ctrl_名称(i).TextChanged, AddressOf TextBox_TextChanged
            AddHandler Ctrl_名称(i).Leave, AddressOf TextBox_Leave

            AddHandler Ctrl_市町村名(i).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_市町村名(i).KeyDown, AddressOf TextBox_KeyDown
            AddHandler Ctrl_市町村名(i).TextChanged, AddressOf TextBox_TextChanged
            AddHandler Ctrl_市町村名(i).Leave, AddressOf TextBox_Leave

            AddHandler Ctrl_所在地(i).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_所在地(i).KeyDown, AddressOf TextBox_KeyDown
            AddHandler Ctrl_所在地(i).TextChanged, AddressOf TextBox_TextChanged
            AddHandler Ctrl_所在地(i).Leave, AddressOf TextBox_Leave
        Next

        '** データ読込
        StatusBarLabel.Text = "登録データ読込中...しばらくお待ち下さい"
        Application.DoEvents()

        ' Every slot starts as an empty string, so the later Trim calls in validation and save
        ' never see Nothing in slots the query did not fill.
        For i = 0 To 499
            With Mデータ(i)
                .CD = ""
                .名称 = ""
                .市町村名 = ""
                .所在地 = ""
            End With
        Next

        i = 0
        ' Ordering by length before value keeps numeric codes in numeric order. For example, "9"
        ' (length 1) sorts before "10" (length 2), although "10" < "9" as text.
        Cmd.CommandText = "SELECT * FROM [M_保険者番号（後期高齢者）] ORDER BY LEN(保険者番号),保険者番号"
        Rdr = Cmd.ExecuteReader()
        Do Until Rdr.Read = False
            With Mデータ(i)
                .CD = Rdr("保険者番号").ToString
                .名称 = Rdr("保険者名").ToString
                .市町村名 = Rdr("市町村名").ToString
                .所在地 = Rdr("所在地").ToString()
            End With
            i += 1
        Loop
        Rdr.Close()

        '初期表示
        If VScrollBar.Value = 0 Then
            ' Assigning 0 when Value is already 0 raises no ValueChanged, so the repaint is called
            ' directly in that case.
            Call VScrollBar_ValueChanged(VScrollBar, Nothing)
        Else
            VScrollBar.Value = 0
        End If

        StatusBarLabel.Text = ""
        '---------------------------------------------------------------------

        txt_CD00.Focus()

    End Sub

    ''' <summary>
    ''' Enter moves focus forward. On the last box of the bottom row, Enter instead scrolls one
    ''' record down, as long as more rows exist below. F12 and Esc are routed to the save and exit
    ''' buttons.
    ''' </summary>
    Private Sub M保険者番号_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                e.Handled = True

                If Me.ActiveControl Is txt_所在地19 Then
                    ' Scrolling stops when Value + 19 reaches Maximum. For example, if Maximum is
                    ' 499, Value 480 gives 499 > 499, which is false, so the box only reselects
                    ' its text.
                    If VScrollBar.Maximum > VScrollBar.Value + 19 Then
                        明細格納()
                        VScrollBar.Value += 1
                        txt_CD19.Focus()
                        txt_CD19.SelectAll()
                    Else
                        txt_所在地19.SelectAll()
                        Exit Sub
                    End If
                Else
                    ' SelectNextControl walks the tab order, wrapping around and including nested
                    ' controls.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If

            Case Keys.F12
                Call Btn_F12.PerformClick()

            Case Keys.Escape
                ' Esc closes only from the first box on the top page. Anywhere else it first
                ' stores the page and jumps back to record 1.
                If Me.ActiveControl Is txt_CD00 AndAlso VScrollBar.Value = 0 Then
                    Call Btn_ESC.PerformClick()
                Else
                    明細格納()
                    VScrollBar.Value = 0
                    txt_CD00.Focus()
                    txt_CD00.SelectAll()
                End If
        End Select

    End Sub

    ''' <summary>
    ''' The wheel scrolls by records, not pages, and the visible page is stored before the offset
    ''' changes.
    ''' </summary>
    Private Sub M保険者番号_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel

        Dim Amount As Integer
        Dim FullPageNum As Integer

        明細格納()

        ' One notch is 120 delta units. With 3 lines per notch, delta 120 gives 3 (scroll up 3)
        ' and delta -120 gives -3 (scroll down 3).
        Amount = CInt(Math.Floor(e.Delta * SystemInformation.MouseWheelScrollLines / 120))
        ' A scroll bar's highest reachable Value is Maximum - LargeChange + 1. Scrolling down is
        ' clamped there, so the last page stays full.
        FullPageNum = VScrollBar.LargeChange - 1

        If Amount > 0 Then
            If VScrollBar.Value - Amount <= 0 Then
                VScrollBar.Value = 0
            Else
                VScrollBar.Value -= Amount
            End If
        Else
            If VScrollBar.Value + Math.Abs(Amount) >= VScrollBar.Maximum - FullPageNum Then
                VScrollBar.Value = VScrollBar.Maximum - FullPageNum
            Else
                VScrollBar.Value += Math.Abs(Amount)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Frees the shared command and connection opened during load.
    ''' </summary>
    Private Sub M保険者番号_Frm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        If Cmd IsNot Nothing Then Cmd.Dispose()
        If Cnn IsNot Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        Me.Dispose()

    End Sub

    Private Sub GetCtrlIndex()

        ' Each array holds 20 entries, one per grid row, indexed 0 to 19 to match the two-digit
        ' suffix of the control names. The insert and delete handlers rely on that suffix.
        ReDim Ctrl_行(19), Ctrl_CD(19), Ctrl_名称(19), Ctrl_市町村名(19), Ctrl_所在地(19)

        Ctrl_行(0) = lbl_行00
        Ctrl_行(1) = lbl_行01
        Ctrl_行(2) = lbl_行02
        Ctrl_行(3) = lbl_行03
        Ctrl_行(4) = lbl_行04
        Ctrl_行(5) = lbl_行05
        Ctrl_行(6) = lbl_行06
        Ctrl_行(7) = lbl_行07
        Ctrl_行(8) = lbl_行08
        Ctrl_行(9) = lbl_行09
        Ctrl_行(10) = lbl_行10
        Ctrl_行(11) = lbl_行11
        Ctrl_行(12) = lbl_行12
        Ctrl_行(13) = lbl_行13
        Ctrl_行(14) = lbl_行14
        Ctrl_行(15) = lbl_行15
        Ctrl_行(16) = lbl_行16
        Ctrl_行(17) = lbl_行17
        Ctrl_行(18) = lbl_行18
        Ctrl_行(19) = lbl_行19

        Ctrl_CD(0) = txt_CD00
        Ctrl_CD(1) = txt_CD01
        Ctrl_CD(2) = txt_CD02
        Ctrl_CD(3) = txt_CD03
        Ctrl_CD(4) = txt_CD04
        Ctrl_CD(5) = txt_CD05
        Ctrl_CD(6) = txt_CD06
        Ctrl_CD(7) = txt_CD07
        Ctrl_CD(8) = txt_CD08
        Ctrl_CD(9) = txt_CD09
        Ctrl_CD(10) = txt_CD10
        Ctrl_CD(11) = txt_CD11
        Ctrl_CD(12) = txt_CD12
        Ctrl_CD(13) = txt_CD13
        Ctrl_CD(14) = txt_CD14
        Ctrl_CD(15) = txt_CD15
        Ctrl_CD(16) = txt_CD16
        Ctrl_CD(17) = txt_CD17
        Ctrl_CD(18) = txt_CD18
        Ctrl_CD(19) = txt_CD19

        Ctrl_名称(0) = txt_名称00
        Ctrl_名称(1) = txt_名称01
        Ctrl_名称(2) = txt_名称02
        Ctrl_名称(3) = txt_名称03
        Ctrl_名称(4) = txt_名称04
        Ctrl_名称(5) = txt_名称05
        Ctrl_名称(6) = txt_名称06
        Ctrl_名称(7) = txt_名称07
        Ctrl_名称(8) = txt_名称08
        Ctrl_名称(9) = txt_名称09
        Ctrl_名称(10) = txt_名称10
        Ctrl_名称(11) = txt_名称11
        Ctrl_名称(12) = txt_名称12
        Ctrl_名称(13) = txt_名称13
        Ctrl_名称(14) = txt_名称14
        Ctrl_名称(15) = txt_名称15
        Ctrl_名称(16) = txt_名称16
        Ctrl_名称(17) = txt_名称17
        Ctrl_名称(18) = txt_名称18
        Ctrl_名称(19) = txt_名称19

        Ctrl_市町村名(0) = txt_市町村名00
        Ctrl_市町村名(1) = txt_市町村名01
        Ctrl_市町村名(2) = txt_市町村名02
        Ctrl_市町村名(3) = txt_市町村名03
        Ctrl_市町村名(4) = txt_市町村名04
        Ctrl_市町村名(5) = txt_市町村名05
        Ctrl_市町村名(6) = txt_市町村名06
        Ctrl_市町村名(7) = txt_市町村名07
        Ctrl_市町村名(8) = txt_市町村名08
        Ctrl_市町村名(9) = txt_市町村名09
        Ctrl_市町村名(10) = txt_市町村名10
        Ctrl_市町村名(11) = txt_市町村名11
        Ctrl_市町村名(12) = txt_市町村名12
        Ctrl_市町村名(13) = txt_市町村名13
        Ctrl_市町村名(14) = txt_市町村名14
        Ctrl_市町村名(15) = txt_市町村名15
        Ctrl_市町村名(16) = txt_市町村名16
        Ctrl_市町村名(17) = txt_市町村名17
        Ctrl_市町村名(18) = txt_市町村名18
        Ctrl_市町村名(19) = txt_市町村名19

        Ctrl_所在地(0) = txt_所在地00
        Ctrl_所在地(1) = txt_所在地01
        Ctrl_所在地(2) = txt_所在地02
        Ctrl_所在地(3) = txt_所在地03
        Ctrl_所在地(4) = txt_所在地04
        Ctrl_所在地(5) = txt_所在地05
        Ctrl_所在地(6) = txt_所在地06
        Ctrl_所在地(7) = txt_所在地07
        Ctrl_所在地(8) = txt_所在地08
        Ctrl_所在地(9) = txt_所在地09
        Ctrl_所在地(10) = txt_所在地10
        Ctrl_所在地(11) = txt_所在地11
        Ctrl_所在地(12) = txt_所在地12
        Ctrl_所在地(13) = txt_所在地13
        Ctrl_所在地(14) = txt_所在地14
        Ctrl_所在地(15) = txt_所在地15
        Ctrl_所在地(16) = txt_所在地16
        Ctrl_所在地(17) = txt_所在地17
        Ctrl_所在地(18) = txt_所在地18
        Ctrl_所在地(19) = txt_所在地19

    End Sub

    Private Sub Btn_ESC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click

        If MessageBox.Show("終了しますが、よろしいですか？", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Me.Close()

    End Sub

    ''' <summary>
    ''' Validates each slot, in order, before anything is written. The first failing row is shown
    ''' and focused, and the save stops there.
    ''' </summary>
    Private Sub Btn_F12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_F12.Click

        Dim i As Integer
        Dim j As Integer
        Dim ctrlIndex As Integer

        Dim Msg(4) As String

        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub

        '** 明細格納
        明細格納()

        For i = 0 To 499
            With Mデータ(i)
                ' A row counts as filled if its number, name or location has text. A municipality
                ' alone does not mark a row, so it is silently dropped on save.
                If String.IsNullOrEmpty(.CD.Trim) = False OrElse _
                   String.IsNullOrEmpty(.名称.Trim) = False OrElse String.IsNullOrEmpty(.所在地.Trim) = False Then

                    ' Checks run in order: number, name, municipality, then duplicates. Only the
                    ' first problem in a row is reported, with its row number starting at 1.
                    If String.IsNullOrEmpty(.CD.Trim) = True Then
                        MessageBox.Show("[保険者番号]を確認してください。(" & i + 1 & "行目)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ElseIf String.IsNullOrEmpty(.名称.Trim) = True Then
                        MessageBox.Show("[保険者名]を確認してください。(" & i + 1 & "行目)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ElseIf String.IsNullOrEmpty(.市町村名.Trim) = True Then
                        MessageBox.Show("[市町村名]を確認してください。(" & i + 1 & "行目)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Else
                        'キー重複チェック
                        For j = 0 To i - 1
                            ' Each number is compared with every earlier slot, so a duplicate is
                            ' reported at its second occurrence, naming both rows.
                            If .CD = Mデータ(j).CD Then
                                Msg(0) = "[保険者番号]が重複しています。確認してください。" & vbCrLf & "（"
                                Msg(1) = j + 1
                                Msg(2) = "行目 － "
                                Msg(3) = i + 1
                                Msg(4) = "行目）"

                                MessageBox.Show(String.Concat(Msg), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                ' Jumps into the shared error branch that scrolls to the faulty
                                ' row and focuses it.
                                GoTo NextCheckError
                            End If
                        Next

                        ' A row that passes every check skips the error branch and moves on to the
                        ' next slot.
                        Continue For
                    End If

NextCheckError:
                    If i >= 20 Then
                        ' The scroll offset is set to the start of the record's page of 20. For
                        ' example, i = 47 gives Int(2.35) * 20 = 40 as Value, and 47 - 40 = 7 as
                        ' the grid row.
                        ctrlIndex = Int(i / 20) * 20
                        VScrollBar.Value = ctrlIndex
                        ctrlIndex = i - ctrlIndex
                    Else
                        VScrollBar.Value = 0
                        ctrlIndex = i
                    End If
                    Ctrl_CD(ctrlIndex).Focus()
                    Ctrl_CD(ctrlIndex).SelectAll()

                    Exit Sub
                End If

            End With
        Next

        '** 保険者番号　保存
        StatusBarLabel.Text = "保険者番号データ 保存中..."
        Application.DoEvents()

        Try
            ' The delete and inserts share one transaction, so a failure part-way leaves the table
            ' as it was before.
            OLETxn = Cnn.BeginTransaction() : Cmd.Transaction = OLETxn
            ' Saving replaces the whole table rather than updating individual rows.
            Cmd.CommandText = "DELETE FROM [M_保険者番号（後期高齢者）]"
            Cmd.ExecuteNonQuery()

            ' OLE DB binds parameters by position, not by name. The parameters must therefore be
            ' added in the table's column order, because VALUES gives no column list.
            Cmd.CommandText = "INSERT INTO [M_保険者番号（後期高齢者）] VALUES(@CD,@名称,@市町村名,@所在地)"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@CD", OleDbType.VarChar)
            Cmd.Parameters.Add("@名称", OleDbType.VarChar)
            Cmd.Parameters.Add("@市町村名", OleDbType.VarChar)
            Cmd.Parameters.Add("@所在地", OleDbType.VarChar)

            For i = 0 To 499
                With Mデータ(i)
                    ' Only slots with a number are written. Validation has already ensured that
                    ' every such slot has a name and municipality.
                    If String.IsNullOrEmpty(.CD.Trim) = False Then
                        Cmd.Parameters("@CD").Value = .CD.Trim
                        Cmd.Parameters("@名称").Value = .名称.Trim
                        Cmd.Parameters("@市町村名").Value = .市町村名.Trim
                        Cmd.Parameters("@所在地").Value = .所在地.Trim
                        Cmd.ExecuteNonQuery()
                    End If
                End With
            Next

            OLETxn.Commit()

            StatusBarLabel.Text = ""
            MessageBox.Show("保存が完了しました。", "保険者番号", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Me.Close()

        Catch ex As Exception
            ' The transaction is undone and the form stays open, so the user can correct the data
            ' and retry.
            If OLETxn IsNot Nothing Then OLETxn.Rollback()
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
        End Try

        StatusBarLabel.Text = ""

    End Sub

    ''' <summary>
    ''' The row index comes from the last two characters of the focused control's name, plus the
    ''' scroll offset.
    ''' </summary>
    Private Sub Btn_行挿入_Click(sender As Object, e As EventArgs) Handles Btn_行挿入.Click

        Dim CurrentCtrlIndex As Integer
        Dim i, ii As Integer

        '** 明細格納
        明細格納()

        ' 選択行返還
        CurrentCtrlIndex = Integer.Parse(Microsoft.VisualBasic.Strings.Right(Me.ActiveControl.Name, 2))
        ' Records from i to the second-to-last slot shift down one position, and the last slot's
        ' record is dropped. Slot i is then cleared to form the blank row.
        i = VScrollBar.Value + CurrentCtrlIndex

        ' 行移動
        Array.Copy(Mデータ, i, Mデータ, i + 1, Mデータ.Length - i - 1)

        ' 空行
        ii = i
        Mデータ(ii).CD = ""
        Mデータ(ii).名称 = ""
        Mデータ(ii).市町村名 = ""
        Mデータ(ii).所在地 = ""

        ' 再表示
        Call VScrollBar_ValueChanged(VScrollBar, e)

        'フォーカス
        Me.ActiveControl.Focus()

    End Sub

    ''' <summary>
    ''' Mirrors the insert: the focused record is removed, the rest shift up, and the freed last
    ''' slot is cleared.
    ''' </summary>
    Private Sub Btn_行削除_Click(sender As Object, e As EventArgs) Handles Btn_行削除.Click

        Dim CurrentCtrlIndex As Integer
        Dim i, ii As Integer

        If MessageBox.Show("行削除しますが、よろしいですか？", "行削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
            Me.ActiveControl.Focus()
            Exit Sub
        End If

        '** 明細格納
        明細格納()

        ' 選択行返還
        CurrentCtrlIndex = Integer.Parse(Microsoft.VisualBasic.Strings.Right(Me.ActiveControl.Name, 2))
        ' For example, focus on txt_名称05 with Value 40 gives 40 + 5 = 45, the 46th record.
        i = VScrollBar.Value + CurrentCtrlIndex

        ' 行移動
        Array.Copy(Mデータ, i + 1, Mデータ, i, Mデータ.Length - i - 1)

        ' 空行
        ii = Mデータ.Length - 1
        Mデータ(ii).CD = ""
        Mデータ(ii).名称 = ""
        Mデータ(ii).市町村名 = ""
        Mデータ(ii).所在地 = ""

        ' 再表示
        Call VScrollBar_ValueChanged(VScrollBar, e)

        'フォーカス
        Me.ActiveControl.Focus()

    End Sub

    ''' <summary>
    ''' Copies the 20 visible rows into slots Value through Value+19, trimming each field. It must
    ''' run before Value changes, because the repaint overwrites the boxes from the array.
    ''' </summary>
    Private Sub 明細格納()

        Dim i, j As Integer

        For i = 0 To 19
            j = VScrollBar.Value + i
            With Mデータ(j)
                .CD = Ctrl_CD(i).Text.Trim
                .名称 = Ctrl_名称(i).Text.Trim
                .市町村名 = Ctrl_市町村名(i).Text.Trim
                .所在地 = Ctrl_所在地(i).Text.Trim
            End With
        Next
    End Sub

    ''' <summary>
    ''' Repaints all 20 rows from the array at the new offset and renumbers the row labels starting
    ''' at 1. It does not store anything, so unsaved box edits are lost unless 明細格納 ran first.
    ''' </summary>
    Private Sub VScrollBar_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar.ValueChanged

        Dim i, ItemIndex As Integer

        '** クリア
        For i = 0 To 19
            Ctrl_CD(i).Text = ""
            Ctrl_名称(i).Text = ""
            Ctrl_市町村名(i).Text = ""
            Ctrl_所在地(i).Text = ""
        Next

        '** 表示
        For i = 0 To 19
            ' Row labels show record numbers starting at 1. For example, Value 40 labels the first
            ' row 41.
            Ctrl_行(i).Text = i + VScrollBar.Value + 1
            ItemIndex = i + VScrollBar.Value
            With Mデータ(ItemIndex)
                Ctrl_CD(i).Text = .CD
                Ctrl_名称(i).Text = .名称
                Ctrl_市町村名(i).Text = .市町村名
                Ctrl_所在地(i).Text = .所在地
            End With
        Next

    End Sub

    ''' <summary>
    ''' Scroll is raised before the new Value is applied, so this stores the page at the old offset
    ''' before ValueChanged repaints it.
    ''' </summary>
    Private Sub VScrollBar_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar.Scroll
        Call 明細格納()
    End Sub

    '** コントロールイベント **'
    Private Sub TextBox_Enter(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        '背景色変更
        Sender.BackColor = 選択BackColor
        '文字列すべて選択
        If Sender.GetType() Is GetType(System.Windows.Forms.TextBox) Then
            ' Only plain TextBox instances get their text selected on entry, while every control
            ' wired here is highlighted.
            Sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Restores the normal background that TextBox_Enter changed.
    ''' </summary>
    Private Sub TextBox_Leave(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        '背景色戻す
        Sender.BackColor = System.Drawing.SystemColors.Window
    End Sub

    ''' <summary>
    ''' Wired only to the number boxes, so those accept digits plus control keys such as Backspace.
    ''' </summary>
    Private Sub TextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        '数値・バックスペース以外の場合イベントをキャンセルする
        If (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar)) = False Then
            'キャンセル
            e.Handled = True
        End If
    End Sub

End Class
