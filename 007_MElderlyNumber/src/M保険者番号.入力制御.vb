' Controls keyboard movement and input length for text boxes shown as 20 rows, numbered 00 to 19
' at the end of each control's name. Up and Down move focus within one column. At the top or
' bottom row they store the rows with 明細格納 and shift VScrollBar by one. TextChanged trims text to
' each column's Shift JIS byte limit.
Partial Public Class M保険者番号
    Inherits System.Windows.Forms.Form

    'キーを押したときの動きを制御
    Private Sub TextBox_KeyDown(ByVal Sender As Object, ByVal e As KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down
                ' A name such as txt_名称05 gives row n = 5 and prefix txt_名称, which selects the
                ' column array.
                Dim n As Integer = Integer.Parse(Strings.Right(Sender.Name, 2))
                Dim ctrlName As String = Mid(Sender.Name, 1, Len(Sender.Name) - 2)
                Dim Ctrl As Object = Nothing
                Select Case ctrlName
                    Case "txt_CD" : Ctrl = Ctrl_CD
                    Case "txt_名称" : Ctrl = Ctrl_名称
                    Case "txt_市町村名" : Ctrl = Ctrl_市町村名
                    Case "txt_所在地" : Ctrl = Ctrl_所在地
                End Select
                Select Case e.KeyCode
                    Case Keys.Up
                        If n = 0 Then
                            Ctrl(0).Focus()
                            ' 明細格納 runs before the scroll value changes, so the rows are stored
                            ' while they still show the old position.
                            If VScrollBar.Value > 0 Then
                                明細格納()
                                VScrollBar.Value -= 1
                            End If
                        Else
                            Ctrl(n - 1).Focus()
                        End If
                    Case Keys.Down
                        If n = 19 Then
                            Ctrl(19).Focus()
                            ' With Maximum 49 the value stops at 30, keeping rows 30 to 49 filled.
                            If VScrollBar.Value < VScrollBar.Maximum - 19 Then
                                明細格納()
                                VScrollBar.Value += 1
                            End If
                        Else
                            Ctrl(n + 1).Focus()
                        End If
                End Select
        End Select
    End Sub

#Region "文字列のバイト数をカウント"
    Private Structure MyResult
        Public CD As String
        Public 名称 As String
        Public 市町村名 As String
        Public 所在地 As String
    End Structure

    Private Sub TextBox_TextChanged(ByVal Sender As Object, ByVal e As System.EventArgs)

        Dim LimitLen As Integer
        Dim byteLen As Integer
        Dim ctrlName As String
        Dim byteOriginal As Byte()

        ctrlName = Mid(Sender.Name, 1, Len(Sender.Name) - 2)
        Select Case ctrlName
            Case "txt_名称"
                LimitLen = 30
            Case "txt_市町村名"
                LimitLen = 20
            Case "txt_所在地"
                LimitLen = 80
        End Select
        'バイト数を取得
        byteLen = System.Text.Encoding.GetEncoding(EncodeType).GetByteCount(Sender.Text)
        If LimitLen < byteLen Then
            '入力されている部分をバイト型配列に変換
            byteOriginal = System.Text.Encoding.GetEncoding(EncodeType).GetBytes(Sender.Text)
            'バイト数で切り出し（2バイト文字の途中で切れるときはその手前まで）
            Sender.Text = System.Text.Encoding.GetEncoding(EncodeType).GetChars(byteOriginal, 0, LimitLen - If(System.Text.Encoding.GetEncoding(EncodeType).GetByteCount(System.Text.Encoding.GetEncoding(EncodeType).GetChars(byteOriginal, 0, LimitLen)) > LimitLen, 1, 0))
            Sender.SelectionStart = LimitLen
        End If
    End Sub
#End Region

End Class
