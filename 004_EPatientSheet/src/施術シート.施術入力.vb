' Runs the treatment-entry part of the 施術シート form: a day-by-day calendar of A, B and C treatment
' checkboxes, a visit checkbox, a practitioner-number box and a previous-house combo. Each control
' finds its day slot through its Tag. 画面制御FLG.Text works as a shared re-entry guard: "1" makes the
' handlers ignore changes the code makes itself, and "A" tells the B handler that the A handler is
' already running. After each change the code recounts treatment days and home-visit days and
' rebuilds the visit grid from 往療Gd内容. The 経過所見 notes box has an F4 enlarged mode and an 800-byte
' limit.
Partial Public Class 施術シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for confirmation with No as the default. On Yes it sets the guard to "1" so the per-day
    ''' handlers stay silent while every slot is cleared. It then zeroes both counters, empties the
    ''' grid and sets the guard back to "0". Focus moves to 経過所見 whatever the answer.
    ''' </summary>
    Private Sub Btn_リセット_Click(sender As Object, e As EventArgs) Handles Btn_リセット.Click
        If MessageBox.Show("カレンダーリセットを行います。" & vbCrLf & "よろしいですか？？", "施術シート", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            画面制御FLG.Text = "1"
            ' Only the first w末日 day slots are reset, while the counting loops in the handlers
            ' walk every entry of Ctrl_日.
            For i As Integer = 0 To w末日 - 1
                Ctrl_施術A(i).Checked = False
                Ctrl_施術B(i).Checked = False
                Ctrl_施術C(i).Checked = False
                Ctrl_訪問(i).Checked = False
                Ctrl_訪問(i).Visible = False
                Ctrl_訪問(i).Text = "訪問"
                Ctrl_施術者番号(i).Text = ""
                Ctrl_施術者番号(i).Visible = False
                Ctrl_前患家名(i).SelectedIndex = -1
                Ctrl_前患家名(i).Visible = False
                ' "0" is the unchecked state of the A handler's click cycle, so the next click on
                ' A starts from the first state.
                Ctrl_施術FLG(i).Text = "0"

                ' When 施術別 is "0", the A handler replaces A's caption with the 部位数 value, so the
                ' caption has to be put back to "マ".
                If 施術別.Text = "0" Then
                    Ctrl_施術A(i).Text = "マ"
                End If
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

            lbl_施術日数.Text = "0" : lbl_往療日数.Text = "0"
            If DataGridView.RowCount <> 0 Then
                DataGridView.Rows.Clear()
            End If
            画面制御FLG.Text = "0"
        End If

        経過所見.Focus()
    End Sub

    ''' <summary>
    ''' The value 6 is the numeric value of DialogResult.Yes, so only Yes clears the notes.
    ''' </summary>
    Private Sub Btn_経過所見内容削除_Click(sender As Object, e As EventArgs) Handles Btn_経過所見内容削除.Click
        If MessageBox.Show("施術経過所見の内容を全削除しますが、よろしいですか？",
                           "施術シート", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = 6 Then
            経過所見.Text = ""
        End If
        経過所見.Focus()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Runs only when the guard is neither "1" nor "A". Its own assignments to A's Checked raise it
    ''' again, and the "A" value stops that repeat run. It also makes the B handler skip the B
    ''' changes this method makes. Sender.Tag is the day index used for every Ctrl_ array.
    ''' </summary>
    Private Sub 施術A_CheckedChanged(ByVal Sender As Object, ByVal e As System.EventArgs)
        'Visualバージョン違いの為、Handles削除
        If 画面制御FLG.Text <> "1" Then
            If 画面制御FLG.Text <> "A" Then
                画面制御FLG.Text = "A"
                Dim w明細No As Integer = Sender.Tag
                ' When 施術別 is "0", each click steps Ctrl_施術FLG through 0→1→2→0. For example, with
                ' マ部位数1 "3" and マ部位数2 "5", the clicks show "３" (FLG 1), then "５" (FLG 2), then
                ' unchecked "マ" (FLG 0). The guard is "1" during this, so the forced Checked
                ' changes are ignored.
                If 施術別.Text = "0" Then
                    画面制御FLG.Text = "1"
                    If Ctrl_施術FLG(w明細No).Text = "0" Then
                        ' If マ部位数2 is empty, the cycle is only 0↔1 and the caption stays "マ" while
                        ' checked.
                        If マ部位数2.Text = "" Then
                            Ctrl_施術A(w明細No).Checked = True
                            Ctrl_施術FLG(w明細No).Text = "1"
                        Else
                            Ctrl_施術A(w明細No).Checked = True
                            Ctrl_施術A(w明細No).Text = StrConv(マ部位数1.Text, VbStrConv.Wide)
                            Ctrl_施術FLG(w明細No).Text = "1"
                        End If
                    ElseIf Ctrl_施術FLG(w明細No).Text = "1" Then
                        If マ部位数2.Text = "" Then
                            Ctrl_施術A(w明細No).Checked = False
                            Ctrl_施術A(w明細No).Text = "マ"
                            Ctrl_施術FLG(w明細No).Text = "0"
                        Else
                            Ctrl_施術A(w明細No).Checked = True
                            Ctrl_施術A(w明細No).Text = StrConv(マ部位数2.Text, VbStrConv.Wide)
                            Ctrl_施術FLG(w明細No).Text = "2"
                        End If
                    Else
                        Ctrl_施術A(w明細No).Checked = False
                        Ctrl_施術A(w明細No).Text = "マ"
                        Ctrl_施術FLG(w明細No).Text = "0"
                    End If
                    画面制御FLG.Text = "0"
                Else
                    ' In the other modes, FLG just mirrors the checkbox.
                    If Sender.Checked = True Then
                        Ctrl_施術FLG(w明細No).Text = "1"
                    Else
                        Ctrl_施術FLG(w明細No).Text = "0"
                    End If
                End If

                ' In the 施術別 "0" path the guard is already back to "0" here, so the B and C
                ' assignments below run their own handlers. In the other path it is still "A",
                ' which makes the B handler skip.
                If Sender.Checked = True Then
                    Sender.Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                    Sender.BackColor = Color.Orange
                    ' Checking A also checks B and C on the same day when they are visible, so a
                    ' day's entries move together.
                    If Ctrl_施術B(w明細No).Visible Then
                        If Ctrl_施術B(w明細No).Checked = False Then
                            Ctrl_施術B(w明細No).Checked = True
                            Ctrl_施術B(w明細No).Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                            Ctrl_施術B(w明細No).BackColor = Color.Orange
                        End If
                    End If
                    If Ctrl_施術C(w明細No).Visible Then If Ctrl_施術C(w明細No).Checked = False Then Ctrl_施術C(w明細No).Checked = True
                    If M従事施術者FLG = 1 Then
                        Ctrl_施術者番号(w明細No).Visible = True
                    End If
                    ' Day colour rule: LightGreen means treated. With 往療あり it becomes Khaki when a
                    ' house with index above 0 is chosen, and IndianRed when nothing is selected
                    ' (-1). Index 0 keeps LightGreen.
                    Ctrl_日(w明細No).BackColor = Color.LightGreen
                    With 患者シート
                        If .Opt_往療あり.Checked Then
                            If Ctrl_前患家名(w明細No).Visible = False Then
                                Ctrl_前患家名(w明細No).Visible = True
                                ' The first time the combo is shown it defaults to index 1. That
                                ' change raises 前患家名_SelectedIndexChanged, which sets the visit
                                ' box, recounts home visits and redraws the grid.
                                Ctrl_前患家名(w明細No).SelectedIndex = 1
                            End If
                            If Ctrl_前患家名(w明細No).SelectedIndex > 0 Then
                                Ctrl_日(w明細No).BackColor = Color.Khaki
                            ElseIf Ctrl_前患家名(w明細No).SelectedIndex < 0 Then
                                Ctrl_日(w明細No).BackColor = Color.IndianRed
                            End If
                        End If
                    End With
                    ' Lets pending window messages, such as repaints of the recoloured controls,
                    ' run before the recount.
                    Application.DoEvents()
                Else
                    Sender.Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                    Sender.BackColor = SystemColors.Control
                    ' When 施術別 is "0", B always follows A off. In other modes a day keeps its
                    ' extras while B is still checked.
                    If 施術別.Text = "0" Then
                        Ctrl_施術B(w明細No).Checked = False
                        Ctrl_施術B(w明細No).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                        Ctrl_施術B(w明細No).BackColor = SystemColors.Control
                    End If
                    If Ctrl_施術B(w明細No).Checked = False Then
                        Ctrl_施術C(w明細No).Checked = False
                        Ctrl_施術者番号(w明細No).Text = ""
                        Ctrl_施術者番号(w明細No).Visible = False
                        ' Setting index -1 raises the combo handler, which hides the visit box and
                        ' recounts home visits.
                        Ctrl_前患家名(w明細No).SelectedIndex = -1
                        Ctrl_前患家名(w明細No).Visible = False
                        Ctrl_施術FLG(w明細No).Text = "0"
                        Ctrl_日(w明細No).BackColor = SystemColors.Window
                    End If
                End If

                画面制御FLG.Text = "0"
                ' A day counts once if A or B is checked. For example, a day with both checked
                ' still adds 1.
                Dim w施 As Integer = 0
                For i As Integer = 0 To Ctrl_日.Length - 1
                    If Ctrl_施術A(i).Checked Or Ctrl_施術B(i).Checked Then
                        w施 += 1
                    End If
                Next
                lbl_施術日数.Text = w施
            End If
        End If

    End Sub

    ''' <summary>
    ''' Skips its work while the guard is "1" or "A", so B changes made by the A handler don't run
    ''' this logic a second time.
    ''' </summary>
    Private Sub 施術B_CheckedChanged(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        'Visualバージョン違いの為、Handles削除
        If 画面制御FLG.Text <> "1" AndAlso 画面制御FLG.Text <> "A" Then
            Dim w明細No As Integer = Sender.Tag
            If Sender.Checked = True Then
                Sender.Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                Sender.BackColor = Color.Orange
                ' When 施術別 is "0", B only makes sure A is checked. The A handler then does the day
                ' setup and the recount. If A is already checked, the day is already counted.
                If 施術別.Text = "0" Then
                    If Ctrl_施術A(w明細No).Checked Then
                        Exit Sub
                    Else
                        Ctrl_施術A(w明細No).Checked = True
                        Exit Sub
                    End If
                Else
                    ' Checking a hidden-or-unchecked A hands the work over to the A handler; B is
                    ' already checked, so that handler leaves B alone.
                    If Ctrl_施術A(w明細No).Visible Then
                        If Ctrl_施術A(w明細No).Checked = False Then
                            Ctrl_施術A(w明細No).Checked = True
                            Exit Sub
                        End If
                    End If
                    ' Reached when A is hidden or already checked, and repeats the A handler's day
                    ' setup: C, practitioner box, colour and house combo.
                    If Ctrl_施術C(w明細No).Visible Then
                        If Ctrl_施術C(w明細No).Checked = False Then
                            Ctrl_施術C(w明細No).Checked = True
                        End If
                    End If
                    If M従事施術者FLG = 1 Then
                        Ctrl_施術者番号(w明細No).Visible = True
                    End If
                    Ctrl_日(w明細No).BackColor = Color.LightGreen

                    With 患者シート
                        If .Opt_往療あり.Checked Then
                            If Ctrl_前患家名(w明細No).Visible = False Then
                                Ctrl_前患家名(w明細No).Visible = True
                                Ctrl_前患家名(w明細No).SelectedIndex = 1
                            End If
                            If Ctrl_前患家名(w明細No).SelectedIndex > 0 Then
                                Ctrl_日(w明細No).BackColor = Color.Khaki
                            ElseIf Ctrl_前患家名(w明細No).SelectedIndex < 0 Then
                                Ctrl_日(w明細No).BackColor = Color.IndianRed
                            End If
                        End If
                    End With
                    Application.DoEvents()
                End If
            Else
                Sender.Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                Sender.BackColor = SystemColors.Control
                ' Unchecking B clears the day's extras only when 施術別 is "1" and A is also
                ' unchecked.
                If 施術別.Text = "1" Then
                    If Ctrl_施術A(w明細No).Checked = False Then
                        Ctrl_施術C(w明細No).Checked = False
                        Ctrl_施術者番号(w明細No).Text = ""
                        Ctrl_施術者番号(w明細No).Visible = False
                        Ctrl_前患家名(w明細No).SelectedIndex = -1
                        Ctrl_前患家名(w明細No).Visible = False
                        Ctrl_施術FLG(w明細No).Text = "0"
                        Ctrl_日(w明細No).BackColor = SystemColors.Window
                    End If
                End If
            End If

            Dim w施 As Integer = 0
            For i As Integer = 0 To Ctrl_日.Length - 1
                If Ctrl_施術A(i).Checked Or Ctrl_施術B(i).Checked Then
                    w施 += 1
                End If
            Next
            lbl_施術日数.Text = w施

        End If
    End Sub

    ''' <summary>
    ''' C may stay checked only while A or B is checked on the same day.
    ''' </summary>
    Private Sub 施術C_CheckedChanged(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        'Visualバージョン違いの為、Handles削除
        '施術C用　変更時
        If 画面制御FLG.Text <> "1" Then
            Dim w明細No As Integer = Sender.Tag
            If Sender.Checked = True Then
                If Ctrl_施術A(w明細No).Checked = False AndAlso Ctrl_施術B(w明細No).Checked = False Then
                    ' Setting Checked back to False raises this handler again, and that run
                    ' restores the regular style.
                    Sender.Checked = False
                Else
                    Sender.Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                    Sender.BackColor = Color.Orange
                End If
            Else
                Sender.Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                Sender.BackColor = SystemColors.Control
            End If
        End If
    End Sub

    Private Sub 前患家名_KeyDown(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        'Visualバージョン違いの為、Handles削除
        Select Case e.KeyCode
            Case Keys.Delete
                ' Delete picks index 0, which the change handler treats as no visit while keeping
                ' the day LightGreen; index -1 would turn it IndianRed.
                Sender.Selectedindex = 0
        End Select
    End Sub

    Private Sub 前患家名_SelectedIndexChanged(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        'Visualバージョン違いの為、Handles削除
        '前患家名　変更時
        If 画面制御FLG.Text <> "1" Then
            Dim w明細No As Integer = Sender.Tag

            ' Index 0 and -1 both mean no house, so the visit box is hidden and reset.
            If Sender.SelectedIndex <= 0 Then
                Ctrl_訪問(w明細No).Visible = False
                Ctrl_訪問(w明細No).Checked = False
                Ctrl_訪問(w明細No).Text = "訪問"
            Else
                ' Combo item n maps to 往療Gd内容(n - 1); for example, SelectedIndex 3 reads entry 2,
                ' and index 0 has no entry.
                Dim w番号 As Integer = Sender.SelectedIndex - 1
                ' A zero or negative distance gets no visit box. Otherwise an unchecked box
                ' becomes "訪１", while a box already checked keeps its current level.
                If 往療Gd内容(w番号).距離 <= 0 Then
                    Ctrl_訪問(w明細No).Visible = False
                    Ctrl_訪問(w明細No).Checked = False
                    Ctrl_訪問(w明細No).Text = "訪問"
                ElseIf Ctrl_訪問(w明細No).Checked = False Then
                    Ctrl_訪問(w明細No).Checked = True
                    Ctrl_訪問(w明細No).Text = "訪１"
                    Ctrl_訪問(w明細No).BackColor = HK訪問色1.BackColor
                    Ctrl_訪問(w明細No).Visible = True
                End If
            End If

            ' Visit counts are rebuilt from scratch on every change. For each treated day with a
            ' house chosen, the first entry whose 前患家名 equals the combo text gets +1; for example,
            ' days 3 and 7 at the same house give 回数 2 and 往療日数 2. This loop also recolours every
            ' day.
            For i As Integer = 0 To 往療Gd内容.Length - 1
                往療Gd内容(i).回数 = 0
            Next
            Dim w往数 As Integer = 0
            For i As Integer = 0 To Ctrl_日.Length - 1
                If Ctrl_施術A(i).Checked Or Ctrl_施術B(i).Checked Then
                    Ctrl_日(i).BackColor = Color.LightGreen
                    If 患者シート.Opt_往療あり.Checked Then
                        If Ctrl_前患家名(i).SelectedIndex > 0 Then
                            Ctrl_日(i).BackColor = Color.Khaki
                            w往数 += 1
                            For kri As Integer = 0 To 往療Gd内容.Length - 1
                                If 往療Gd内容(kri).前患家名 = Ctrl_前患家名(i).Text Then
                                    往療Gd内容(kri).回数 += 1
                                    Exit For
                                End If
                            Next
                        ElseIf Ctrl_前患家名(i).SelectedIndex < 0 Then
                            Ctrl_日(i).BackColor = Color.IndianRed
                        End If
                    End If
                End If
            Next
            lbl_往療日数.Text = w往数
            往療DataGridView表示()
        End If
    End Sub

    ''' <summary>
    ''' Each click moves the caption one step: 訪問→訪１→訪２→訪３→訪４→訪問. Levels 2–4 take their colour from
    ''' HK訪問色2–4. Leaving "訪問" checks the box, which gives colour 1 through 訪問_CheckedChanged;
    ''' leaving "訪４" unchecks it.
    ''' </summary>
    Private Sub 訪問_Click(ByVal sender As Object, ByVal e As EventArgs)
        'Visualバージョン違いの為、Handles削除
        Dim w明細No As Integer = sender.Tag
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

    ''' <summary>
    ''' Sets the checked style to bold on colour 1 and the unchecked style to regular on the system
    ''' colour. Skipped during reset.
    ''' </summary>
    Private Sub 訪問_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        'Visualバージョン違いの為、Handles削除
        If 画面制御FLG.Text <> "1" Then
            If sender.Checked = True Then
                sender.Font = New Font(KH訪問.Font.Name, 11, FontStyle.Bold)
                sender.BackColor = HK訪問色1.BackColor
            Else
                sender.Font = New Font(KH訪問.Font.Name, 11, FontStyle.Regular)
                sender.BackColor = SystemColors.Control
            End If
        End If
    End Sub

    Private Sub 訪問_VisibleChanged(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        'Visualバージョン違いの為、Handles削除
        If 画面制御FLG.Text <> "1" Then
            ' Hiding a visit box also unchecks it and removes its style, so a hidden box never
            ' stays counted or coloured.
            If Sender.Visible = False Then
                Sender.Checked = False
                Sender.Font = New Font(KH訪問.Font.Name, 11, FontStyle.Regular)
                Sender.BackColor = SystemColors.Control
            End If
        End If
    End Sub

    ' ===========================================================================
    '  経過所見の実装
    ' ===========================================================================

    '経過所見欄　表示位置復元
    Private Sub 経過所見_Enter(sender As Object, e As EventArgs) Handles 経過所見.Enter
        経過所見.SelectionStart = 0
    End Sub

    ''' <summary>
    ''' F4 switches between normal and enlarged mode. Enlarged mode moves the box up to lbl_曜日,
    ''' grows it by the same amount and makes the font 2 points larger and bold. For example, label
    ''' tops of 400 and 100 give Top 100 and Height +300. Pressing F4 again restores the label's
    ''' position and height and the font size of lbl_患者名.
    ''' </summary>
    Private Sub 経過所見_KeyDown(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 経過所見.KeyDown
        Select Case e.KeyCode
            Case Keys.F4
                ' A Top equal to the label's Top is the sign of normal mode.
                If 経過所見.Top = lbl_経過所見.Top Then
                    経過所見.Top = lbl_曜日.Top
                    経過所見.Height += lbl_経過所見.Top - lbl_曜日.Top
                    経過所見.Font = New Font(経過所見.Font.Name, 経過所見.Font.Size + 2, FontStyle.Bold)
                Else
                    経過所見.Top = lbl_経過所見.Top
                    経過所見.Height = lbl_経過所見.Height
                    経過所見.Font = New Font(経過所見.Font.Name, lbl_患者名.Font.Size, FontStyle.Regular)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Leaving the box always restores normal mode, so the enlarged view lasts only while the box
    ''' has focus.
    ''' </summary>
    Private Sub 経過所見_LostFocus(sender As Object, e As EventArgs) Handles 経過所見.LostFocus
        If 経過所見.Top <> lbl_経過所見.Top Then
            経過所見.Top = lbl_経過所見.Top
            経過所見.Height = lbl_経過所見.Height
            経過所見.Font = New Font(経過所見.Font.Name, lbl_患者名.Font.Size, FontStyle.Regular)
        End If
    End Sub

    '入力可能バイト数制御
    Private Sub 経過所見_TextChanged(sender As Object, e As EventArgs) Handles 経過所見.TextChanged
        ' Code page 932 is Shift_JIS; the limit is counted in its bytes, so double-byte characters
        ' count as 2.
        Dim sjis As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)
        Dim lngLen As Integer

        Const BYTES_MAX = 800
        lngLen = sjis.GetByteCount(sender.Text)

        If BYTES_MAX < lngLen Then
            Dim bytes As Byte() = System.Text.Encoding.GetEncoding(932).GetBytes(sender.Text)
            ' Decodes the first 800 bytes and re-encodes them. If that comes to more than 800
            ' bytes, it decodes 799 instead. Setting Text raises this handler again, but the
            ' shorter text passes the check.
            sender.Text = System.Text.Encoding.GetEncoding(932).GetChars(bytes, 0, BYTES_MAX - If(sjis.GetByteCount(sjis.GetChars(bytes, 0, BYTES_MAX)) > BYTES_MAX, 1, 0))

            ' A character count is never above its byte count, so index 800 is at or past the end
            ' of the text and the caret goes to the end.
            sender.SelectionStart = BYTES_MAX

            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Switches the grid between 113 and 254 pixels high. Any height other than 113 counts as
    ''' enlarged. BringToFront lets the tall grid lie over nearby controls, and the captions use
    ''' line breaks so they read vertically.
    ''' </summary>
    Private Sub Btn_拡大表示_Click(sender As Object, e As EventArgs) Handles Btn_拡大表示.Click
        If DataGridView.Height = 113 Then
            DataGridView.Height = 254
            Btn_拡大表示.Text = "縮" & vbCrLf & "小" & vbCrLf & "表" & vbCrLf & "示" & vbCrLf & " "
            DataGridView.BringToFront()
        Else
            DataGridView.Height = 113
            Btn_拡大表示.Text = "拡" & vbCrLf & "大" & vbCrLf & "表" & vbCrLf & "示" & vbCrLf & " "
        End If

    End Sub

    '   往療DataGridView表示()
    Private Sub 往療DataGridView表示()
        ' Rebuilds the grid with one row, in array order, for each 往療Gd内容 entry whose 回数 is not 0;
        ' the columns are house name, address, distance, count and 行.
        With DataGridView
            If .RowCount <> 0 Then
                .Rows.Clear()
            End If
            Dim w行 As Integer = 0
            For i As Integer = 0 To 往療Gd内容.Length - 1
                If 往療Gd内容(i).回数 <> 0 Then
                    .Rows.Insert(w行, 1)
                    .Item(0, w行).Value = 往療Gd内容(i).前患家名
                    .Item(1, w行).Value = 往療Gd内容(i).住所
                    ' Shows the distance with one decimal, a leading zero and no grouping; for
                    ' example, 0.5 gives "0.5" and 1200 gives "1200.0".
                    .Item(2, w行).Value = FormatNumber(往療Gd内容(i).距離, 1, TriState.True, TriState.False, TriState.False)
                    .Item(3, w行).Value = 往療Gd内容(i).回数
                    .Item(4, w行).Value = 往療Gd内容(i).行
                    w行 += 1
                End If
            Next
        End With
    End Sub

    Private Sub TextBox_Enter(Sender As Object, e As System.EventArgs)
        ' Applies only to controls whose exact type is TextBox. Boxes with IME disabled get
        ' select-all; other boxes get the caret at the end of the text.
        If Sender.GetType Is GetType(TextBox) Then
            If Sender.IMEMode = ImeMode.Disable Then
                Sender.SelectAll() '全選択
            Else
                Sender.SelectionStart = Sender.Text.Length '編集時にカーソルをテキスト末尾にする
            End If
        End If
    End Sub

    ''' <summary>
    ''' Allows only digits and control keys such as Backspace. Char.IsDigit also accepts full-width
    ''' digits.
    ''' </summary>
    Private Sub TextBox_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs)
        '0～9と、バックスペースとデリート以外の場合
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            '何もしない
            e.Handled = True
        End If
    End Sub

End Class
