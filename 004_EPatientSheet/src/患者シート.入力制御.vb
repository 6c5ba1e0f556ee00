' Handles input on the patient sheet form. Two sets of body-diagram checkboxes share one oval
' shape per body part and combine into four looks: clear, navy forward hatch, orange backward
' hatch and green cross hatch. Text boxes get caret or select-all behaviour on entry. Numeric
' boxes take digits and one decimal point, then reformat to one decimal place. Named text fields
' are cut to a Shift-JIS (code page 932) byte limit.
Partial Public Class 患者シート
    Inherits System.Windows.Forms.Form

    '人体図部位の塗色と枠色
    Private Sub Chk_人体図_CheckedChanged(ByVal Sender As Object, ByVal e As System.EventArgs)
        ' While the body-diagram group box is disabled, checkbox changes leave the shapes as they
        ' are.
        If GroupBox_人体図.Enabled = False Then Exit Sub
        Dim w_Obj As PowerPacks.OvalShape
        Select Case Sender.Name.ToString
            Case "Chk_後体幹" : w_Obj = Shape_後体幹
            Case "Chk_後腰" : w_Obj = Shape_後腰
            Case "Chk_後首" : w_Obj = Shape_後首
            Case "Chk_後右肩" : w_Obj = Shape_後右肩
            Case "Chk_後右腕" : w_Obj = Shape_後右腕
            Case "Chk_後右足" : w_Obj = Shape_後右足
            Case "Chk_後左肩" : w_Obj = Shape_後左肩
            Case "Chk_後左腕" : w_Obj = Shape_後左腕
            Case "Chk_後左足" : w_Obj = Shape_後左足
            Case "Chk_前体幹" : w_Obj = Shape_前体幹
            Case "Chk_前右腕" : w_Obj = Shape_前右腕
            Case "Chk_前右足" : w_Obj = Shape_前右足
            Case "Chk_前左腕" : w_Obj = Shape_前左腕
            Case "Chk_前左足" : w_Obj = Shape_前左足
        End Select
        ' The shape's fill style records which sets are on: Transparent means neither, navy
        ' ForwardDiagonal means the first set only, orange BackwardDiagonal means the second set
        ' only, and green DiagonalCross means both. Checking adds this set's navy mark.
        If Sender.Checked = True Then
            If w_Obj.FillStyle = PowerPacks.FillStyle.Transparent Then
                w_Obj.BorderColor = Color.Navy : w_Obj.FillColor = Color.Navy '前上
                w_Obj.FillStyle = PowerPacks.FillStyle.ForwardDiagonal
            Else
                w_Obj.BorderColor = Color.Green : w_Obj.FillColor = Color.Green '前上+後上
                w_Obj.FillStyle = PowerPacks.FillStyle.DiagonalCross
            End If
        Else
            ' Unchecking from navy-only returns the shape to clear. From green, it drops back to
            ' the orange mark of the second set.
            If w_Obj.FillStyle = PowerPacks.FillStyle.ForwardDiagonal Then
                w_Obj.BorderColor = Color.Navy
                w_Obj.FillStyle = PowerPacks.FillStyle.Transparent
            Else
                w_Obj.BorderColor = Color.Orange : w_Obj.FillColor = Color.Orange
                w_Obj.FillStyle = PowerPacks.FillStyle.BackwardDiagonal
            End If
        End If
        ' Redraws the panel so the new shape style shows at once.
        Panel右.Refresh()
    End Sub
    ''' <summary>
    ''' Mirrors the handler above for the "2" checkboxes, which own the orange mark. For example,
    ''' checking Chk_後腰2 while Shape_後腰 is navy turns it into the green cross.
    ''' </summary>
    Private Sub Chk_人体図2_CheckedChanged(ByVal Sender As Object, ByVal e As System.EventArgs)
        If GroupBox_人体図.Enabled = False Then Exit Sub
        Dim w_Obj As PowerPacks.OvalShape
        Select Case Sender.Name.ToString
            Case "Chk_後体幹2" : w_Obj = Shape_後体幹
            Case "Chk_後腰2" : w_Obj = Shape_後腰
            Case "Chk_後首2" : w_Obj = Shape_後首
            Case "Chk_後右肩2" : w_Obj = Shape_後右肩
            Case "Chk_後右腕2" : w_Obj = Shape_後右腕
            Case "Chk_後右足2" : w_Obj = Shape_後右足
            Case "Chk_後左肩2" : w_Obj = Shape_後左肩
            Case "Chk_後左腕2" : w_Obj = Shape_後左腕
            Case "Chk_後左足2" : w_Obj = Shape_後左足
            Case "Chk_前体幹2" : w_Obj = Shape_前体幹
            Case "Chk_前右腕2" : w_Obj = Shape_前右腕
            Case "Chk_前右足2" : w_Obj = Shape_前右足
            Case "Chk_前左腕2" : w_Obj = Shape_前左腕
            Case "Chk_前左足2" : w_Obj = Shape_前左足
        End Select
        If Sender.Checked = True Then
            If w_Obj.FillStyle = PowerPacks.FillStyle.Transparent Then
                w_Obj.BorderColor = Color.Orange : w_Obj.FillColor = Color.Orange  '後上
                w_Obj.FillStyle = PowerPacks.FillStyle.BackwardDiagonal
            Else
                w_Obj.BorderColor = Color.Green : w_Obj.FillColor = Color.Green '前上+後上
                w_Obj.FillStyle = PowerPacks.FillStyle.DiagonalCross
            End If
        Else
            ' Unchecking from orange-only clears the shape. From green, it leaves the navy mark of
            ' the first set.
            If w_Obj.FillStyle = PowerPacks.FillStyle.BackwardDiagonal Then
                w_Obj.BorderColor = Color.Navy : w_Obj.FillStyle = PowerPacks.FillStyle.Transparent
            Else
                w_Obj.BorderColor = Color.Navy : w_Obj.FillColor = Color.Navy '前上
                w_Obj.FillStyle = PowerPacks.FillStyle.ForwardDiagonal
            End If
        End If
        Panel右.Refresh()
    End Sub
    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)
        ' Remembers the last entered control. Only an exact TextBox gets selection handling: an
        ' IME-disabled box selects all so typing replaces it, and any other box puts the caret at
        ' the end.
        w_ActiveCtl = Sender
        If Sender.GetType Is GetType(TextBox) Then
            If Sender.IMEMode = ImeMode.Disable Then
                Sender.SelectAll()
            Else
                Sender.SelectionStart = Sender.Text.Length
            End If
        End If
    End Sub
    Private Sub TextBox数値_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Rejects a period in an empty box and a second period. Other keys that are neither digits
        ' nor control characters are dropped, so Backspace still works.
        If CType(sender, TextBox).Text = String.Empty AndAlso e.KeyChar = "."c Then
            e.Handled = True
        ElseIf CType(sender, TextBox).Text.Contains(".") AndAlso e.KeyChar = "."c Then
            e.Handled = True
        ElseIf Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox数値_Validated(ByVal Sender As Object, ByVal e As System.EventArgs)
        Dim w_Val As Decimal
        ' Text that does not parse stays as typed. Zero empties the box. Any other value gets one
        ' decimal place without grouping, so 5 becomes "5.0".
        If Decimal.TryParse(CStr(Sender.Text).Trim, w_Val) Then
            If w_Val = 0 Then
                Sender.text = ""
            Else
                Sender.Text = FormatNumber(w_Val, 1, TriState.True, TriState.False, TriState.False)
            End If
        End If
    End Sub
    Private Sub TextBox_TextChanged(ByVal Sender As Object, ByVal e As System.EventArgs)
        Dim w_Max As Integer, w_Len As Integer
        Select Case Sender.Name
            Case "患者名" : w_Max = 20
            Case "カナ" : w_Max = 20
            Case "続柄" : w_Max = 6
            Case "往療理由" : w_Max = 60
            Case "往療明細_前患家名0", "往療明細_前患家名1", "往療明細_前患家名2", "往療明細_前患家名3", "往療明細_前患家名4" : w_Max = 20
            Case "往療明細_住所0", "往療明細_住所1", "往療明細_住所2", "往療明細_住所3", "往療明細_住所4" : w_Max = 40
        End Select
        ' Length is counted in Shift-JIS bytes, so full-width characters count as two. For
        ' example, the 20-byte name limit holds 10 kanji.
        w_Len = System.Text.Encoding.GetEncoding(932).GetByteCount(Sender.Text)
        If w_Max < w_Len Then
            Dim w_Byte As Byte() = System.Text.Encoding.GetEncoding(932).GetBytes(Sender.Text)
            If System.Text.Encoding.GetEncoding(932).GetByteCount(System.Text.Encoding.GetEncoding(932).GetChars(w_Byte, 0, w_Max)) > w_Max Then w_Max -= 1 ' a cut inside a double-byte character: cut before it
            ' Setting Text raises this handler again, but the shortened text is within the limit,
            ' so the second pass changes nothing.
            Sender.Text = System.Text.Encoding.GetEncoding(932).GetChars(w_Byte, 0, w_Max)
            Sender.SelectionStart = w_Max
        End If
    End Sub
    Private Sub Check_CheckedChanged(ByVal Sender As Object, ByVal e As System.EventArgs)
        ' A checked box shows medium-blue text, and an unchecked one returns to the system
        ' control-text colour.
        If Sender.Checked = True Then
            Sender.ForeColor = Color.MediumBlue
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub
End Class
