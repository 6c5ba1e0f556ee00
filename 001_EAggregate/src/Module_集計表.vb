''' <summary>
''' Picks out the tbl集計表 rows whose まる福種別 is not 0 and whose まる福公費負担者番号 text equals one of the codes
''' in F市町コード, and copies them into two other tables of syuDataSet. 福祉医療市町コード must run first,
''' because both other routines compare against the array it fills. 福祉医療送付書 copies each matching row
''' once into tbl集計表_福祉医療. 福祉医療証明書 gathers a patient's matching months into rows of tbl集計表_福祉医療証明書,
''' with up to four months in each row.
''' </summary>
Module Module_集計表
    ''' <summary>
    ''' Upper bound 28 gives 29 entries, and index i here pairs with index i in F市長名.
    ''' </summary>
    Public F市町コード(28) As String
    Public F市長名(28) As String

    ''' <summary>
    ''' The codes are matched as exact text against the column's ToString, so "001" matches but "1"
    ''' does not.
    ''' </summary>
    Public Sub 福祉医療市町コード()
        F市町コード(0) = "001"
        F市町コード(1) = "002"
        F市町コード(2) = "003"
        F市町コード(3) = "004"
        F市町コード(4) = "005"
        F市町コード(5) = "007"
        F市町コード(6) = "008"
        F市町コード(7) = "009"
        F市町コード(8) = "010"
        F市町コード(9) = "011"
        F市町コード(10) = "012"
        F市町コード(11) = "014"
        F市町コード(12) = "015"
        F市町コード(13) = "016"
        F市町コード(14) = "053"
        F市町コード(15) = "056"
        F市町コード(16) = "059"
        F市町コード(17) = "061"
        F市町コード(18) = "062"
        F市町コード(19) = "076"
        F市町コード(20) = "077"
        F市町コード(21) = "078"
        F市町コード(22) = "081"
        F市町コード(23) = "090"
        F市町コード(24) = "103"
        F市町コード(25) = "104"
        F市町コード(26) = "107"
        F市町コード(27) = "108"
        F市町コード(28) = "109"

        F市長名(0) = "津市"
        F市長名(1) = "四日市市"
        F市長名(2) = "伊勢市"
        F市長名(3) = "松坂市"
        F市長名(4) = "桑名市"
        F市長名(5) = "鈴鹿市"
        F市長名(6) = "名張市"
        F市長名(7) = "尾鷲市"
        F市長名(8) = "亀山市"
        F市長名(9) = "鳥羽市"
        F市長名(10) = "熊野市"
        F市長名(11) = "いなべ市"
        F市長名(12) = "志摩市"
        F市長名(13) = "伊賀市"
        F市長名(14) = "木曽岬町"
        F市長名(15) = "東員町"
        F市長名(16) = "菰野町"
        F市長名(17) = "朝日町"
        F市長名(18) = "川越町"
        F市長名(19) = "多気町"
        F市長名(20) = "明和町"
        F市長名(21) = "大台町"
        F市長名(22) = "玉城町"
        F市長名(23) = "度会町"
        F市長名(24) = "御浜町"
        F市長名(25) = "紀宝町"
        F市長名(26) = "大紀町"
        F市長名(27) = "南伊勢町"
        F市長名(28) = "紀北町"
    End Sub

    Public Sub 福祉医療送付書()
        Dim i As Integer
        Using view As New System.Data.DataView(syuDataSet.tbl集計表)
            ' This filter drops rows whose まる福種別 is 0 before any code lookup.
            view.RowFilter = "(まる福種別<>0)"
            For Each rows As DataRowView In view
                For i = 0 To F市町コード.Length - 1
                    If F市町コード(i) = rows("まる福公費負担者番号").ToString Then
                        syuDataSet.tbl集計表_福祉医療.Rows.Add(
                            rows("月度"),
                            rows("集計月度"),
                            rows("患者ID").ToString,
                            rows("患者名").ToString,
                            rows("施術種別"),
                            rows("まる福種別").ToString,
                            rows("まる福公費負担者番号").ToString,
                            rows("まる福市町村名").ToString,
                            rows("まる福受給者番号").ToString
                            )
                        ' Stops at the first matching code, so each source row is added at most
                        ' once, and rows with no matching code are skipped.
                        Exit For
                    End If
                Next i
            Next rows
        End Using
    End Sub

    Public Sub 福祉医療証明書()
        Dim i As Integer
        Using view As New System.Data.DataView(syuDataSet.tbl集計表)
            view.RowFilter = "(まる福種別<>0)"
            ' Sorting by 月度 makes a patient's months fill slots 1 to 4 in 月度 order.
            view.Sort = "月度"
            For Each rows As DataRowView In view
                For i = 0 To F市町コード.Length - 1
                    If F市町コード(i) = rows("まる福公費負担者番号").ToString Then
                        ' Finds this patient's row that still has 月度4 = 0, meaning slot 4 is free.
                        ' Doubling any apostrophe keeps the ID valid inside the filter expression.
                        ' For example, a patient with five matching months fills slots 1 to 4 of
                        ' one row, and the fifth month then finds no open row and starts a new
                        ' one.
                        Dim rowSelect As Data.DataRow() = syuDataSet.tbl集計表_福祉医療証明書.Select("(患者ID='" & rows("患者ID").ToString.Replace("'", "''") & "') AND (月度4=0)")

                        If rowSelect.Length = 0 Then
                            ' The first month goes into the unsuffixed columns. A later month
                            ' finds this row only if its 月度4 column reads 0.
                            syuDataSet.tbl集計表_福祉医療証明書.Rows.Add(
                            1,
                            rows("患者ID").ToString,
                            rows("患者名").ToString,
                            rows("施術種別"),
                            rows("性別"),
                            rows("生年月日_年号"),
                            rows("生年月日").ToString,
                            rows("まる福種別").ToString,
                            rows("まる福公費負担者番号").ToString,
                            rows("まる福市町村名").ToString,
                            rows("まる福受給者番号").ToString,
                            DateTime.Parse(rows("月度")).ToString("gg", CI_jaJP),
                            DateTime.Parse(rows("月度")).ToString("yy", CI_jaJP),
                            rows("月度").Month,
                            rows("負担割合"),
                            rows("施術合計額")
                            )
                        ElseIf rowSelect.Length = 1 Then
                            ' Takes the lowest free slot among 2, 3 and 4. For example, if 月度2 is
                            ' set and 月度3 is 0, then j = 3 and the writes go to 年号3, 年度3, 月度3,
                            ' 負担割合3 and 保険請求額3.
                            Dim j As Integer = 0
                            If rowSelect(0).Item("月度2") = 0 Then
                                j = 2
                            ElseIf rowSelect(0).Item("月度3") = 0 Then
                                j = 3
                            ElseIf rowSelect(0).Item("月度4") = 0 Then
                                j = 4
                            End If
                            rowSelect(0).Item("年号" & j.ToString) = DateTime.Parse(rows("月度")).ToString("gg", CI_jaJP)
                            rowSelect(0).Item("年度" & j.ToString) = DateTime.Parse(rows("月度")).ToString("yy", CI_jaJP)
                            rowSelect(0).Item("月度" & j.ToString) = rows("月度").Month
                            rowSelect(0).Item("負担割合" & j.ToString) = rows("負担割合")
                            ' The slot's 保険請求額 column receives the row's 施術合計額.
                            rowSelect(0).Item("保険請求額" & j.ToString) = rows("施術合計額")
                        End If
                        Exit For
                    End If
                Next i
            Next rows
        End Using
    End Sub

End Module
