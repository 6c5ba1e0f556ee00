' Handles the input controls of the treatment calendar form: the visit toggles, the expandable
' progress notes box, the enlarge button for the home-visit grid, and the shared text box
' handlers. The visit handlers do nothing while 画面制御FLG holds "1", so code can set the controls
' without their styling changing. 往療DataGridView表示 fills the grid from the 16 shared entries in
' Module_施術カレンダー共有.往療Gd内容.
Imports E_CalendarInput.Module_施術カレンダー共有

Partial Public Class 施術カレンダー入力
    Inherits System.Windows.Forms.Form

    Private Sub 訪問_CheckedChanged(sender As System.Object, e As System.EventArgs)
        If 画面制御FLG.Text = "1" Then Exit Sub

        ' sender is typed as Object, so Checked, Font and BackColor are late-bound. A checked
        ' control turns bold and takes the colour of HK訪問色1, and an unchecked one returns to the
        ' default look.
        If sender.Checked = True Then
            sender.Font = New Font(KH訪問.Font.Name, 11, FontStyle.Bold)
            sender.BackColor = HK訪問色1.BackColor
        Else
            sender.Font = New Font(KH訪問.Font.Name, 11, FontStyle.Regular)
            sender.BackColor = System.Drawing.SystemColors.Control
        End If
    End Sub

    Private Sub 訪問_VisibleChanged(sender As System.Object, e As System.EventArgs)
        If 画面制御FLG.Text = "1" Then Exit Sub

        ' Only hiding is handled. The control is unchecked and reset so a hidden control never
        ' stays selected.
        If sender.Visible = False Then
            sender.Checked = False
            sender.Font = New Font(KH訪問.Font.Name, 11, FontStyle.Regular)
            sender.BackColor = System.Drawing.SystemColors.Control
        End If
    End Sub


    Private Sub 経過所見_Enter(sender As Object, e As System.EventArgs) Handles 経過所見.Enter
        経過所見.SelectionStart = 0
    End Sub

    Private Sub 経過所見_KeyDown(Sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles 経過所見.KeyDown
        'コンボボックスのプルダウンをキーボードでも行えるようにF4キーを追加
        Select Case e.KeyCode
            Case Keys.F4
                ' The box is taken as expanded whenever its Top differs from lbl_経過所見.Top. F4
                ' toggles between the expanded and normal layouts.
                If 経過所見.Top = lbl_経過所見.Top Then
                    経過所見.Top = lbl_曜日.Top '時間ラベルの上端に移動
                    経過所見.Height = 経過所見.Height + (lbl_経過所見.Top - lbl_曜日.Top) '時間ラベルの移動量の分だけ縦方向に拡大
                    経過所見.Font = New Font(経過所見.Font.Name, 経過所見.Font.Size + 2, FontStyle.Bold) '少し大きく太字に
                Else
                    経過所見.Top = lbl_経過所見.Top '時間ラベルの上端に移動
                    経過所見.Height = lbl_経過所見.Height '高さを時間ラベルに合わせる
                    経過所見.Font = New Font(経過所見.Font.Name, lbl_患者名.Font.Size, FontStyle.Regular) 'テキストボックスのフォントを戻す
                End If
        End Select
    End Sub

    Private Sub 経過所見_LostFocus(sender As System.Object, e As System.EventArgs) Handles 経過所見.LostFocus
        ' Leaving the box always returns it to its normal layout, so it never stays expanded over
        ' the controls above it.
        If 経過所見.Top <> lbl_経過所見.Top Then
            経過所見.Top = lbl_経過所見.Top '時間ラベルの上端に移動
            経過所見.Height = lbl_経過所見.Height '高さを時間ラベルに合わせる
            経過所見.Font = New Font(経過所見.Font.Name, lbl_患者名.Font.Size, FontStyle.Regular) 'テキストボックスのフォントを戻す
        End If
    End Sub

    Private Sub 経過所見_TextChanged(sender As System.Object, e As System.EventArgs) Handles 経過所見.TextChanged
        'テキストボックスに入力できるバイト数を制限する
        Dim LimitNum As Integer = 800 'バイト数を指定(半角2バイト 全角1文字2バイト)

        'テキストボックスの文字を取得
        'バイト数を調査
        Dim byteCount As Integer = System.Text.Encoding.GetEncoding(932).GetByteCount(sender.Text)

        'バイト数が制限を超えているか
        If LimitNum < byteCount Then
            '文字列をバイト型配列に変換
            Dim stB() As Byte = System.Text.Encoding.GetEncoding(932).GetBytes(sender.Text)
            'バイト型配列を制限するバイト数まで取得し、文字列に戻す
            If System.Text.Encoding.GetEncoding(932).GetByteCount(System.Text.Encoding.GetEncoding(932).GetChars(stB, 0, LimitNum)) > LimitNum Then LimitNum -= 1 ' a cut inside a double-byte character: cut before it
            ' Assigning Text raises TextChanged again. The second pass finds the text within the
            ' limit and stops there.
            sender.Text = System.Text.Encoding.GetEncoding(932).GetChars(stB, 0, LimitNum)
            '入力位置をテキストの末尾へ
            sender.SelectionStart = LimitNum
        End If
    End Sub

    Private Sub Btn_拡大表示_Click(sender As System.Object, e As System.EventArgs) Handles Btn_拡大表示.Click
        With DataGridView
            ' The expanded or normal state is read from the height itself. Any height other than
            ' 113 counts as expanded, so the next click sets it to 113.
            If .Height = 113 Then
                .Height = 254
                ' The label is stacked one character per line for the narrow button.
                Btn_拡大表示.Text = "縮" & vbNewLine & "小" & vbNewLine & "表" & vbNewLine & "示" & vbNewLine & " "
                ' This brings the taller grid in front of the controls it now overlaps.
                .BringToFront()
            Else
                .Height = 113
                Btn_拡大表示.Text = "拡" & vbNewLine & "大" & vbNewLine & "表" & vbNewLine & "示" & vbNewLine & " "
            End If
        End With
    End Sub

    Private Sub 往療DataGridView表示()
        '**********************************
        ' 訪問者の位置に表示 （上の方に訪問者を表示）
        '**********************************
        Dim DGV_row As Integer
        With DataGridView
            ' The grid is rebuilt from nothing each time, so rows never pile up across calls.
            If .RowCount <> 0 Then .Rows.Clear() '表示内容をクリア
            DGV_row = 0
            For i = 0 To 15
                ' 回数 is treated as a Boolean, so only entries with a nonzero count get a row. The
                ' rows keep index order with no gaps. For example, if only entries 2 and 5 have
                ' counts, they become rows 0 and 1.
                If Module_施術カレンダー共有.往療Gd内容(i).回数 Then
                    .Rows.Insert(DGV_row, 1)
                    .Item(0, DGV_row).Value = Module_施術カレンダー共有.往療Gd内容(i).前患家名
                    .Item(1, DGV_row).Value = Module_施術カレンダー共有.往療Gd内容(i).住所
                    ' The distance shows one decimal place with a leading zero, and with no
                    ' parentheses and no digit grouping.
                    .Item(2, DGV_row).Value = FormatNumber(Module_施術カレンダー共有.往療Gd内容(i).距離, 1, True, False, False)
                    .Item(3, DGV_row).Value = Module_施術カレンダー共有.往療Gd内容(i).回数
                    .Item(4, DGV_row).Value = Module_施術カレンダー共有.往療Gd内容(i).行
                    DGV_row += 1
                End If
            Next i
        End With
    End Sub
    Private Sub TextBox_Enter(Sender As Object, e As System.EventArgs)
        ' GetType Is compares the exact type, so controls derived from TextBox are skipped.
        If Sender.GetType Is GetType(TextBox) Then
            ' Fields with IME disabled are selected in full so typing replaces them. Other fields
            ' put the caret at the end.
            If Sender.IMEMode = ImeMode.Disable Then
                Sender.SelectAll() '全選択
            Else
                Sender.SelectionStart = Sender.Text.Length '編集時にカーソルをテキスト末尾にする
            End If
        End If
    End Sub

    Private Sub TextBox_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs)
        '0～9と、バックスペースとデリート以外の場合
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            '何もしない
            e.Handled = True
        End If
    End Sub

End Class
