Imports System.Data
Imports System.Text
Partial Public Class M福祉番号
    Inherits System.Windows.Forms.Form

    Private Structure MyResult
        Dim CD As String
        Dim 名称 As String
    End Structure

    Private Sub Btn_行挿入_Click(sender As Object, e As EventArgs) Handles Btn_行挿入.Click
        Dim I As Integer
        Dim P番号 As Integer

        明細格納()
        ' The row comes from the last two characters of the focused box's name, so "txt_CD07"
        ' gives 7. Adding the scroll offset turns it into an index into Mデータ.
        P番号 = Integer.Parse(Strings.Right(ActiveControl.Name, 2))
        ' ActiveControl must be a grid box whose name ends in two digits, or Integer.Parse throws.
        ' Slot 5 with Value 80 gives buffer row 85.
        I = VScrollBar.Value + P番号

        Array.Copy(Mデータ, I, Mデータ, I + 1, Mデータ.Length - I - 1)
        Mデータ(I).CD = ""
        Mデータ(I).名称 = ""
        ' The boxes are refilled from Mデータ directly, because Value has not changed and
        ' ValueChanged would not fire.
        VScrollBar_ValueChanged(VScrollBar, e)
        ActiveControl.Focus()
    End Sub

    Private Sub Btn_行削除_Click(sender As Object, e As EventArgs) Handles Btn_行削除.Click
        Dim I As Integer
        Dim P番号 As Integer

        ' The default button is No, so pressing Enter by mistake does not delete.
        If MessageBox.Show("行削除しますが、よろしいですか？",
                           "行削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question,
                           MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
            ActiveControl.Focus()
            Exit Sub
        End If

        明細格納()
        P番号 = Integer.Parse(Strings.Right(ActiveControl.Name, 2))
        I = VScrollBar.Value + P番号

        Array.Copy(Mデータ, I + 1, Mデータ, I, Mデータ.Length - I - 1)
        Mデータ(Mデータ.Length - 1).CD = ""
        Mデータ(Mデータ.Length - 1).名称 = ""
        VScrollBar_ValueChanged(VScrollBar, e)
        ActiveControl.Focus()
    End Sub

    ''' <summary>
    ''' The 40 visible boxes are written back, trimmed, into the buffer rows starting at Value. This
    ''' must run before Value changes. Otherwise the edits land in the wrong rows or are overwritten
    ''' by the refill.
    ''' </summary>
    Private Sub 明細格納()
        Dim I, J As Integer

        For I = 0 To 39
            J = VScrollBar.Value + I

            Mデータ(J).CD = Ctrl_CD(I).Text.Trim
            Mデータ(J).名称 = Ctrl_名称(I).Text.Trim
        Next
    End Sub

    ''' <summary>
    ''' Row labels are 1-based. With Value 80, the labels read 81–120 and the boxes show buffer rows
    ''' 80–119.
    ''' </summary>
    Private Sub VScrollBar_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar.ValueChanged
        Dim I, J As Integer

        For I = 0 To 39
            Ctrl_CD(I).Text = ""
            Ctrl_名称(I).Text = ""
        Next

        For I = 0 To 39
            Ctrl_行(I).Text = I + VScrollBar.Value + 1
            J = I + VScrollBar.Value
            Ctrl_CD(I).Text = Mデータ(J).CD
            Ctrl_名称(I).Text = Mデータ(J).名称
        Next
    End Sub

    ''' <summary>
    ''' Scroll is raised before Value changes, so the boxes are saved into the rows that are still
    ''' on screen.
    ''' </summary>
    Private Sub VScrollBar_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar.Scroll
        明細格納()
    End Sub

    ''' <summary>
    ''' SelectAll runs only when the sender's type is exactly TextBox.
    ''' </summary>
    Private Sub TextBox_Enter(Sender As Object, e As EventArgs)
        Sender.BackColor = Module_ALL.選択BackColor
        If Sender.GetType Is GetType(TextBox) Then
            Sender.SelectAll()
        End If
    End Sub

    Private Sub TextBox_Leave(Sender As Object, e As EventArgs)
        Sender.BackColor = SystemColors.Window
    End Sub

    Private Sub TextBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Control characters such as Backspace are let through with digits.
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_KeyDown(Sender As Object, e As KeyEventArgs)
        Dim I As Integer
        Dim Ctrl As Object
        Dim Keyname As String

        If e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
            I = Integer.Parse(Strings.Right(Sender.Name, 2))
            Ctrl = Nothing

            Keyname = Mid(Sender.Name, 1, Len(Sender.Name) - 2)
            Select Case Keyname
                Case "txt_CD" : Ctrl = Ctrl_CD
                Case "txt_名称" : Ctrl = Ctrl_名称
            End Select

            Select Case e.KeyCode
                Case Keys.Up
                    If I = 0 Then
                        ' On the top slot the focus stays put, and the grid shifts instead, if it
                        ' is not already at row 0.
                        Ctrl(0).Focus()
                        If VScrollBar.Value > 0 Then
                            明細格納()
                            ' Setting Value in code does not raise Scroll, so the boxes are saved
                            ' first. ValueChanged then refills them from Mデータ.
                            VScrollBar.Value -= 1
                        End If
                    Else
                        Ctrl(I - 1).Focus()
                    End If

                Case Keys.Down
                    ' The bottom slot works like the top slot in the other direction: the focus
                    ' stays and the grid scrolls down one row.
                    If I = 39 Then
                        Ctrl(39).Focus()
                        ' The top row may be at most Maximum - 39, which keeps all 40 rows within
                        ' Mデータ.
                        If VScrollBar.Value < VScrollBar.Maximum - 39 Then
                            明細格納()
                            VScrollBar.Value += 1
                        End If
                    Else
                        Ctrl(I + 1).Focus()
                    End If
            End Select
        End If
    End Sub

    Private Sub TextBox_TextChanged(Sender As Object, e As EventArgs)
        Dim Length As Integer
        Dim byteCheck() As Byte
        Dim MaxLength As Integer
        Dim KeyName As String

        KeyName = Mid(Sender.Name, 1, Len(Sender.Name) - 2)
        Select Case KeyName
            ' This handler is attached only to the name boxes, so the 20-byte limit applies to
            ' every box that raises it.
            Case "txt_名称" : MaxLength = 20
        End Select

        ' In code page 932, double-byte characters count as 2 bytes. Eleven double-byte characters
        ' make 22 bytes, which goes over 20, so the text is cut to 10 of them.
        Length = Encoding.GetEncoding(932).GetByteCount(Sender.Text)

        If MaxLength < Length Then
            byteCheck = Encoding.GetEncoding(932).GetBytes(Sender.Text)
            If Encoding.GetEncoding(932).GetByteCount(Encoding.GetEncoding(932).GetChars(byteCheck, 0, MaxLength)) > MaxLength Then MaxLength -= 1 ' a cut inside a double-byte character: cut before it
            ' Setting Text raises TextChanged again. The text is now within the limit, so the
            ' second pass changes nothing.
            Sender.Text = Encoding.GetEncoding(932).GetChars(byteCheck, 0, MaxLength)
            Sender.SelectionStart = MaxLength
        End If
    End Sub

End Class
