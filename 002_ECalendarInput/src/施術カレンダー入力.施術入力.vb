' Event handlers for a treatment calendar entry form. Each day is one index shared by the Ctrl_
' arrays, and each per-day control carries that index in its Tag. Checking A, B or C for a day
' cascades into the day's other checkboxes, the practitioner number, the previous-house combo and
' the visit button, and sets the day's colour. 画面制御FLG.Text is a shared guard: "1" makes the
' calendar handlers ignore events during bulk changes, and "A" marks that the A handler is running
' so the B handler skips its cascaded calls. Changing a previous-house selection recounts visits
' per destination and refreshes the visit grid.
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class 施術カレンダー入力
    Inherits System.Windows.Forms.Form

    Private Sub 患者ID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 患者ID.KeyPress
        ' Only digits and control keys such as Backspace reach the box; setting Handled swallows
        ' every other typed character.
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub 集計月度_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 集計月度.SelectedIndexChanged
        ' With index 0 selected, both return checkboxes are cleared and locked, so they can only
        ' be set for other selections.
        If 集計月度.SelectedIndex = 0 Then
            Chk_返戻会.Checked = False
            Chk_返戻会.Enabled = False
            Chk_返戻保.Checked = False
            Chk_返戻保.Enabled = False
        Else
            Chk_返戻会.Enabled = True
            Chk_返戻保.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The two return checkboxes clear each other, so at most one is checked. Unchecking the other
    ''' one re-enters its own handler, which then only resets its colour.
    ''' </summary>
    Private Sub Chk_返戻会_CheckedChanged(Sender As Object, e As EventArgs) Handles Chk_返戻会.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.Red
            Chk_返戻保.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    Private Sub Chk_返戻保_CheckedChanged(Sender As Object, e As EventArgs) Handles Chk_返戻保.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.Red
            Chk_返戻会.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    Private Sub Chk_初検料_CheckedChanged(Sender As Object, e As EventArgs) Handles Chk_初検料.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.Red
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    Private Sub Chk_施術終了_CheckedChanged(Sender As Object, e As EventArgs) Handles Chk_施術終了.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.Red
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    ''' <summary>
    ''' The toggle's caption and colour mirror its Checked state, so the user can see whether
    ''' continuous printing is on.
    ''' </summary>
    Private Sub 連続発行FLG_CheckedChanged(sender As Object, e As EventArgs) Handles Btn_連続発行.CheckedChanged
        If Btn_連続発行.Checked = True Then
            Btn_連続発行.ForeColor = Color.Red
            Btn_連続発行.Text = "連続印刷 ON"
        Else
            Btn_連続発行.ForeColor = SystemColors.ControlText
            Btn_連続発行.Text = "連続印刷 OFF"
        End If
    End Sub

    ''' <summary>
    ''' レセプト印刷データ作成 must run first, because it is called to produce the data the report binds to
    ''' through repDataSet. DoEvents lets the status text repaint before the report loads.
    ''' </summary>
    Private Sub Btn_金額確認_Click(sender As Object, e As EventArgs) Handles Btn_金額確認.Click

        'レセプト印刷データ作成
        レセプト印刷データ作成()

        'サブスタテスバーにメッセージ表示
        ToolStripStatusLabel.Text = "金額確認／レポート初期化中..."
        Application.DoEvents()

        '金額確認処理
        Dim cr請求書 As New R_CheckSheet

        '金額確認レポート定義
        cr請求書.SetDataSource(repDataSet)

        '金額確認レポート表示
        CRレポート名 = "金額確認"
        ' The preview is modal, so the report object is released only after the viewer closes.
        Using _PvFrm As New Preview_Frm
            _PvFrm.CrystalReportViewer.ReportSource = cr請求書
            _PvFrm.CrystalReportViewer.Zoom(120)
            _PvFrm.ShowDialog(Me)
            _PvFrm.Dispose()
        End Using
        cr請求書.Dispose()

        'サブスタテスバーのメッセージ消去
        ToolStripStatusLabel.Text = ""

        'フリーパネルの日付項目にフォーカスを移動
        転帰.Focus()
        Exit Sub

    End Sub

    Private Sub Btn_リセット_Click(sender As Object, e As EventArgs) Handles Btn_リセット.Click

        'カレンダーリセット(変数,チェックボックス,DBグリッド,テキスト往療G5初期化)

        If MessageBox.Show("カレンダーリセットを行います。" & vbCrLf &
            "よろしいですか？？", "施術シート", MessageBoxButtons.YesNo,
                           MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) =
            Windows.Forms.DialogResult.Yes Then

            画面制御FLG.Text = "1"  'カレンダーチェックイベント抑止

            ' Only days 0 to w末日-1 are reset. The guard value "1" set above keeps the calendar
            ' handlers from cascading while each Checked is cleared.
            For i As Integer = 0 To w末日 - 1

                'カレンダーコントロールデータ初期化
                Ctrl_施術A(i).Checked = False
                Ctrl_施術B(i).Checked = False
                Ctrl_施術C(i).Checked = False
                Ctrl_訪問(i).Checked = False
                Ctrl_訪問(i).Visible = False
                Ctrl_訪問(i).Text = "訪問"
                Ctrl_前患家名(i).SelectedIndex = -1
                Ctrl_前患家名(i).Visible = False
                Ctrl_施術者番号(i).Text = ""
                Ctrl_施術者番号(i).Visible = False
                Ctrl_施術FLG(i).Text = "0"

                'カレンダーコントロールフォント／BackColor初期化
                If db施術別.Text = "0" Then Ctrl_施術A(i).Text = "マ"
                Ctrl_施術A(i).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                Ctrl_施術B(i).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                Ctrl_施術C(i).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                Ctrl_訪問(i).Font = New Font(KH施術.Font.Name, 10, FontStyle.Regular)

                Ctrl_施術A(i).BackColor = SystemColors.Control
                Ctrl_施術B(i).BackColor = SystemColors.Control
                Ctrl_施術C(i).BackColor = SystemColors.Control
                Ctrl_訪問(i).BackColor = SystemColors.Control
                Ctrl_日(i).BackColor = SystemColors.Window

            Next

            '施術/往療日数ラベルの初期化
            lbl_施術日数.Text = "0"
            lbl_往療日数.Text = "0"

            '往療計データグリッドの初期化
            If DataGridView.RowCount <> 0 Then DataGridView.Rows.Clear() '初期化

            画面制御FLG.Text = "0"  'カレンダーチェックイベント抑止解除

        End If

        経過所見.Focus()


    End Sub

    ''' <summary>
    ''' Entry returns at once while a bulk update ("1") or another A cascade ("A") is running. It
    ''' then sets "A" so that the B handler ignores the B checks made here.
    ''' </summary>
    Private Sub 施術A_CheckedChanged(ByVal Sender As Object, ByVal e As System.EventArgs)

        If 画面制御FLG.Text = "1" Then Exit Sub


        If 画面制御FLG.Text = "A" Then Exit Sub

        画面制御FLG.Text = "A"  'チェックイベント重複実行抑止

        ' Tag holds the day index used for every Ctrl_ array.
        Dim 日付 As Integer = Sender.Tag

        ' In mode "0", each click steps Ctrl_施術FLG through a cycle, with the guard at "1" so the
        ' forced Checked values do not re-enter. For example, with dbマ部位数1 "3" and dbマ部位数2 "5",
        ' clicks go マ(0) → ３(1) → ５(2) → マ(0). With dbマ部位数2 empty, the cycle is マ(0) → checked(1)
        ' → マ(0).
        If db施術別.Text = "0" Then

            画面制御FLG.Text = "1"

            If Ctrl_施術FLG(日付).Text = "0" Then

                If dbマ部位数2.Text = "" Then

                    Ctrl_施術A(日付).Checked = True
                    Ctrl_施術FLG(日付).Text = "1"

                Else

                    Ctrl_施術A(日付).Checked = True
                    Ctrl_施術A(日付).Text = StrConv(dbマ部位数1.Text, VbStrConv.Wide, 0)
                    Ctrl_施術FLG(日付).Text = "1"

                End If

            ElseIf Ctrl_施術FLG(日付).Text = "1" Then

                If dbマ部位数2.Text = "" Then

                    Ctrl_施術A(日付).Checked = False
                    Ctrl_施術A(日付).Text = "マ"
                    Ctrl_施術FLG(日付).Text = "0"

                Else

                    Ctrl_施術A(日付).Checked = True
                    Ctrl_施術A(日付).Text = StrConv(dbマ部位数2.Text, VbStrConv.Wide, 0)
                    Ctrl_施術FLG(日付).Text = "2"

                End If

            Else

                Ctrl_施術A(日付).Checked = False
                Ctrl_施術A(日付).Text = "マ"
                Ctrl_施術FLG(日付).Text = "0"

            End If

            画面制御FLG.Text = "0"

        Else

            If Sender.Checked = True Then

                Ctrl_施術FLG(日付).Text = "1"

            Else

                Ctrl_施術FLG(日付).Text = "0"

            End If

        End If

        ' Checking A also checks B and styles it here, because the B handler exits while the guard
        ' is "A". C is checked too, and its handler runs because it only tests for "1".
        If Sender.Checked = True Then

            Sender.Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
            Sender.BackColor = Color.Orange

            If Ctrl_施術B(日付).Visible = True AndAlso Ctrl_施術B(日付).Checked = False Then
                Ctrl_施術B(日付).Checked = True
                Ctrl_施術B(日付).Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                Ctrl_施術B(日付).BackColor = Color.Orange
            End If

            If Ctrl_施術C(日付).Visible = True AndAlso Ctrl_施術C(日付).Checked = False Then
                Ctrl_施術C(日付).Checked = True
            End If

            If M従事施術者FLG = 1 Then
                Ctrl_施術者番号(日付).Visible = True
            End If
            Ctrl_日(日付).BackColor = Color.LightGreen

            ' When visits apply, a newly shown combo defaults to index 1, and that triggers the
            ' combo handler's recount. Index above 0 colours the day Khaki, -1 colours it
            ' IndianRed, and 0 leaves it LightGreen.
            If db往療.Text = "1" Then   '往療有りの場合

                If Ctrl_前患家名(日付).Visible = False Then

                    Ctrl_前患家名(日付).Visible = True
                    Ctrl_前患家名(日付).SelectedIndex = 1

                End If

                If Ctrl_前患家名(日付).SelectedIndex > 0 Then

                    Ctrl_日(日付).BackColor = Color.Khaki

                ElseIf Ctrl_前患家名(日付).SelectedIndex < 0 Then

                    Ctrl_日(日付).BackColor = Color.IndianRed

                End If

            End If
            Application.DoEvents()
        Else
            ' In mode "0", A and B are cleared together. The day's C, practitioner number, combo
            ' and flag are cleared only once B is also off. Setting the combo to -1 fires its
            ' handler, which hides the visit button and recounts.
            Sender.Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
            Sender.BackColor = SystemColors.Control
            If db施術別.Text = "0" Then
                Ctrl_施術B(日付).Checked = False
                Ctrl_施術B(日付).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                Ctrl_施術B(日付).BackColor = SystemColors.Control
            End If
            If Ctrl_施術B(日付).Checked = False Then
                Ctrl_施術C(日付).Checked = False
                Ctrl_施術者番号(日付).Text = ""
                Ctrl_施術者番号(日付).Visible = False
                Ctrl_前患家名(日付).SelectedIndex = -1
                Ctrl_前患家名(日付).Visible = False
                Ctrl_施術FLG(日付).Text = "0"
                Ctrl_日(日付).BackColor = SystemColors.Window
            End If
        End If

        画面制御FLG.Text = "0"

        ' The treatment day count is rebuilt over every day. A day counts if A or B is checked, so
        ' a day with both counts once.
        Dim intN As Integer = 0
        For intI As Integer = 0 To Ctrl_日.Length - 1
            If Ctrl_施術A(intI).Checked = True OrElse Ctrl_施術B(intI).Checked = True Then

                intN += 1
            End If
        Next
        lbl_施術日数.Text = intN

    End Sub

    ''' <summary>
    ''' Exits under "A" as well as "1", so B changes made by the A handler do not loop back into A.
    ''' </summary>
    Private Sub 施術B_CheckedChanged(ByVal Sender As Object, ByVal e As System.EventArgs)

        If 画面制御FLG.Text = "1" Then Exit Sub

        If 画面制御FLG.Text = "A" Then Exit Sub

        Dim 日付 As Integer = Sender.Tag

        If Sender.Checked = True Then
            Sender.Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
            Sender.BackColor = Color.Orange
            ' Checking B forces A on and returns. The A handler then finishes the day's setup and
            ' the day count. In mode "0" this happens whether or not A is visible; in other modes
            ' only when A is visible.
            If db施術別.Text = "0" Then
                If Ctrl_施術A(日付).Checked = False Then
                    Ctrl_施術A(日付).Checked = True
                End If
                Exit Sub
            Else
                If Ctrl_施術A(日付).Visible = True AndAlso Ctrl_施術A(日付).Checked = False Then
                    Ctrl_施術A(日付).Checked = True
                    Exit Sub
                End If
            End If

            ' Reached only when A is already checked or hidden. B then sets up the rest of the day
            ' the same way A does.
            If Ctrl_施術C(日付).Visible = True AndAlso Ctrl_施術C(日付).Checked = False Then
                Ctrl_施術C(日付).Checked = True
            End If
            If M従事施術者FLG = 1 Then
                Ctrl_施術者番号(日付).Visible = True
            End If
            Ctrl_日(日付).BackColor = Color.LightGreen

            If db往療.Text = "1" Then   '往療有りの場合

                If Ctrl_前患家名(日付).Visible = False Then

                    Ctrl_前患家名(日付).Visible = True
                    Ctrl_前患家名(日付).SelectedIndex = 1

                End If

                If Ctrl_前患家名(日付).SelectedIndex > 0 Then

                    Ctrl_日(日付).BackColor = Color.Khaki

                ElseIf Ctrl_前患家名(日付).SelectedIndex < 0 Then

                    Ctrl_日(日付).BackColor = Color.IndianRed

                End If

            End If

            Application.DoEvents()

        Else
            ' Outside mode "1", unchecking B only resets its own style and leaves A's state alone.
            ' In mode "1" the day is fully cleared only when A is off too.
            Sender.Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
            Sender.BackColor = SystemColors.Control
            If db施術別.Text = "1" Then
                If Ctrl_施術A(日付).Checked = False Then
                    Ctrl_施術C(日付).Checked = False
                    Ctrl_施術者番号(日付).Text = ""
                    Ctrl_施術者番号(日付).Visible = False
                    Ctrl_前患家名(日付).SelectedIndex = -1
                    Ctrl_前患家名(日付).Visible = False
                    Ctrl_施術FLG(日付).Text = "0"
                    Ctrl_日(日付).BackColor = SystemColors.Window
                End If
            End If
        End If

        Dim intN As Integer = 0
        For intI As Integer = 0 To Ctrl_日.Length - 1
            If Ctrl_施術A(intI).Checked = True OrElse Ctrl_施術B(intI).Checked = True Then

                intN += 1
            End If
        Next
        lbl_施術日数.Text = intN

    End Sub

    ''' <summary>
    ''' C may only be checked on a day where A or B is checked. Otherwise it is reverted, and that
    ''' change re-enters this handler with Checked False, which restores the regular style.
    ''' </summary>
    Private Sub 施術C_CheckedChanged(ByVal Sender As Object, ByVal e As System.EventArgs)

        If 画面制御FLG.Text = "1" Then Exit Sub

        Dim 日付 As Integer = Sender.Tag

        If Sender.Checked = True Then
            If Ctrl_施術A(日付).Checked = False AndAlso
               Ctrl_施術B(日付).Checked = False Then
                Sender.Checked = False
                Exit Sub
            End If
            Sender.Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
            Sender.BackColor = Color.Orange

        Else
            Sender.Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
            Sender.BackColor = SystemColors.Control
        End If

    End Sub

    Private Sub 前患家名_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        Select Case e.KeyCode
            Case Keys.Delete

                ' Delete selects index 0, the no-destination entry. The selection handler then
                ' hides the day's visit button and leaves the day out of the visit count.
                Sender.Selectedindex = 0

        End Select

    End Sub

    Private Sub 前患家名_SelectedIndexChanged(ByVal Sender As Object, ByVal e As System.EventArgs)
        'CT前患家名_KeyDownでDeleteキー時CTのSelectedIndexを0にした時も呼ばれる。

        If 画面制御FLG.Text = "1" Then Exit Sub

        If Sender IsNot Nothing Then

            Dim 日付 As Integer = Sender.Tag

            ' An index of 0 or -1 means no destination, so the visit button is hidden and reset to
            ' "訪問".
            If Sender.SelectedIndex <= 0 Then

                Ctrl_訪問(日付).Visible = False
                Ctrl_訪問(日付).Checked = False
                Ctrl_訪問(日付).Text = "訪問"

            Else

                Dim int As Integer '往療先名
                Dim kis As Decimal '距離
                ' Combo index 1 maps to 往療Gd内容(0); for example, index 3 reads entry 2.
                int = Sender.SelectedIndex - 1
                kis = 往療Gd内容(int).距離

                ' A destination with a distance of 0 or less gets no visit button.
                If kis <= 0 Then

                    Ctrl_訪問(日付).Visible = False
                    Ctrl_訪問(日付).Checked = False
                    Ctrl_訪問(日付).Text = "訪問"
                Else
                    ' The button is initialised to "訪１" only when unchecked, so a day already at
                    ' 訪２–訪４ keeps its level.
                    If Ctrl_訪問(日付).Checked = False Then
                        Ctrl_訪問(日付).Checked = True
                        Ctrl_訪問(日付).Text = "訪１"
                        Ctrl_訪問(日付).BackColor = HK訪問色1.BackColor
                        Ctrl_訪問(日付).Visible = True
                    End If
                End If

            End If

        End If

        'カレンダーに表示される前患家名を配列にセットし表示
        For intI As Integer = 0 To 15
            往療Gd内容(intI).回数 = 0
        Next
        ' All 16 destination counts were zeroed above, and every day is recounted from scratch.
        ' Incremental updates would drift when selections change or are cleared.
        Dim 往療数 As Integer = 0
        For intK As Integer = 0 To Ctrl_日.Length - 1

            If Ctrl_施術A(intK).Checked = True OrElse Ctrl_施術B(intK).Checked = True Then

                Ctrl_日(intK).BackColor = Color.LightGreen

                If db往療.Text = "1" Then   '往療有りの場合

                    If Ctrl_前患家名(intK).SelectedIndex > 0 Then  '前患家名が選択されている場合

                        Ctrl_日(intK).BackColor = Color.Khaki

                        往療数 += 1

                        For intJ As Integer = 0 To 15
                            ' Days are matched to a destination by the combo's displayed text.
                            ' Only the first matching entry is counted.
                            If 往療Gd内容(intJ).前患家名 = Ctrl_前患家名(intK).Text Then

                                往療Gd内容(intJ).回数 += 1

                                Exit For
                            End If
                        Next

                    ElseIf Ctrl_前患家名(intK).SelectedIndex < 0 Then   '前患家名が選択されていない場合

                        Ctrl_日(intK).BackColor = Color.IndianRed

                    End If

                End If

            End If

        Next
        ' The visit day count is the number of treated days that have a destination selected.
        lbl_往療日数.Text = 往療数

        往療DataGridView表示()

    End Sub

    Private Sub 訪問_Click(sender As Object, e As EventArgs)

        Dim 日付 As Integer = sender.Tag

        ' Each click steps the caption 訪問 → 訪１ → 訪２ → 訪３ → 訪４ and back to 訪問, setting the matching
        ' colour from the HK訪問色 swatches. Case Else catches 訪４ and any other caption, and unchecks
        ' the button.
        Select Case sender.Text

            Case "訪問"
                sender.Text = "訪１"
                sender.Checked = True
            Case "訪１"
                sender.Text = "訪２"
                sender.BackColor = HK訪問色2.BackColor
            Case "訪２"
                sender.Text = "訪３"
                sender.BackColor = HK訪問色3.BackColor
            Case "訪３"
                sender.Text = "訪４"
                sender.BackColor = HK訪問色4.BackColor
            Case Else
                sender.Text = "訪問"
                sender.Checked = False
        End Select
    End Sub

End Class
