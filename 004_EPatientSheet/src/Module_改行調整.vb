''' <summary>
''' Wraps free text into at most four lines for printing, measuring width in Shift_JIS bytes against
''' 行文字数. LenB gives the byte count, and 改行調整 uses it to place each segment that ends in a comma or
''' 日, then joins the lines with CRLF.
''' </summary>
Module Module_改行調整
    ''' <summary>
    ''' Width limit in Shift_JIS bytes; a full-width character counts 2, so 32 bytes hold the 16
    ''' characters the comments below mention.
    ''' </summary>
    Dim 行文字数 As Integer = 32

    Public Class VBStrings
        Public Shared Function LenB(ByVal stTarget As String) As Integer
            Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(stTarget)
        End Function

        Public Shared Function 改行調整(ByVal 内容 As String) As String
            Dim 内容１ As String = ""
            Dim 内容２ As String = ""
            Dim 内容３ As String = ""
            Dim 内容４ As String = ""
            Dim 整理 As Integer = 0     '内容記入フラグ
            Dim 整理２ As Integer = 0   '内容記入フラグ
            Dim 整理３ As Integer = 0   '内容記入フラグ
            Dim 内容Work As String = "" '内容作業文字列

            '一文字取り出し
            For i As Integer = 0 To 内容.Length - 1
                '内容作業文字列に１文字づつ加算
                内容Work = 内容Work & 内容.Substring(i, 1)

                If 内容.Substring(i, 1) = "," OrElse 内容.Substring(i, 1) = "日" Then
                    '句切り文字（，）又は日の判定
                    If 整理 = 0 Then
                        If VBStrings.LenB(内容１ & 内容Work) <= 行文字数 Then
                            '１行の文字数１６文字以内の場合
                            内容１ = 内容１ & 内容Work
                        Else
                            '１行の文字数が１６文字をオーバーの場合(折り返し事態を設定する)
                            内容２ = 内容Work
                            整理 = 1
                        End If
                    Else '折り返し事態が設定されている場合
                        If 整理２ = 0 Then
                            If VBStrings.LenB(内容２ & 内容Work) <= 行文字数 Then
                                '２行目の文字数が１６文字以内の場合
                                内容２ = 内容２ & 内容Work
                            Else
                                '２行目の文字列が１６文字をオーバーの場合
                                内容３ = 内容Work
                                整理２ = 1
                            End If
                        Else
                            If 整理３ = 0 Then
                                If VBStrings.LenB(内容３ & 内容Work) <= 行文字数 Then
                                    '３行目の文字数が１６文字以内の場合
                                    内容３ = 内容３ & 内容Work
                                Else
                                    '３行目の文字列が１６文字をオーバーの場合
                                    内容４ = 内容Work
                                    整理３ = 1
                                End If
                            Else
                                内容４ = 内容４ & 内容Work
                            End If
                        End If
                    End If
                    内容Work = ""
                End If
            Next

            内容Work = 内容１
            ' Empty later lines are skipped, so no trailing line breaks are added.
            If Not String.IsNullOrEmpty(内容２) Then
                内容Work = 内容Work & vbCrLf & 内容２
            End If
            If Not String.IsNullOrEmpty(内容３) Then
                内容Work = 内容Work & vbCrLf & 内容３
            End If
            If Not String.IsNullOrEmpty(内容４) Then
                内容Work = 内容Work & vbCrLf & 内容４
            End If
            Return 内容Work
        End Function

    End Class
End Module
