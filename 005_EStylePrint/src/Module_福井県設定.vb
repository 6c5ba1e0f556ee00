''' <summary>
''' Builds report tables in syuDataSet from the detail rows of tbl集計表. Each summary function filters
''' those rows through a DataView, groups them into distinct key combinations with ToTable(True,
''' ...), fills totals per key with tbl集計表.Compute, and appends the results to a destination table;
''' the list functions copy matching rows one by one instead. The first three functions delete every
''' row whose 県番号 differs from M県番号 from the shared table, so any later call in this module sees
''' only the rows that remain. The municipal summaries rely on 福祉医療コード追加 seeding municipality rows
''' whose codes match what 福祉市町コード変換 returns. Each function shows a message box and returns False
''' when its filter matches nothing, otherwise True.
''' </summary>
Module Module_福井県設定
    Function 後期高齢者総括表() As Boolean

        ' Rows are deleted from syuDataSet.tbl集計表 itself, not from a copy, so the removal stays in
        ' effect after this function returns, even when it returns False below.
        Using newView As New DataView(syuDataSet.tbl集計表)
            '県番号を福井のみとする
            newView.RowFilter = "(県番号<>'" & M県番号 & "')"
            For Each dv As DataRowView In newView
                dv.Delete()
            Next
        End Using

        ' The Compute calls below run on the whole table rather than on this view, so they are
        ' confined to M県番号 rows only because the block above already deleted the others.
        Using newView As New DataView(syuDataSet.tbl集計表)
            newView.RowFilter = "(保険種別ｺｰﾄﾞ=1)"
            If newView.Count = 0 Then
                MessageBox.Show("該当するデータはありません。", "データなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
                後期高齢者総括表 = False
                Exit Function
            End If
            Dim st As String() = {"保険者番号", "負担割合"}
            ' With distinct set to True, ToTable yields one row per different pair of 保険者番号 and
            ' 負担割合; for example, source pairs (A,1), (A,1) and (A,3) give two rows, (A,1) and
            ' (A,3).
            Dim tbl As DataTable = newView.ToTable(True, st)

            tbl.Columns.Add("保険者名", GetType(String))
            tbl.Columns.Add("市町村名", GetType(String))

            tbl.Columns.Add("件数", GetType(Decimal))
            tbl.Columns.Add("施術日数", GetType(Decimal))
            tbl.Columns.Add("施術金額", GetType(Decimal))
            tbl.Columns.Add("一部負担金", GetType(Decimal))

            For Each Row As DataRow In tbl.Rows
                '検索条件設定
                Dim where As String = String.Format("保険者番号='" & Row.Item("保険者番号") & "' AND 負担割合=" & Row.Item("負担割合"))
                ' MAX keeps one name per key, so if rows sharing a key carried different names,
                ' only the one that sorts highest would be kept.
                Row.Item("保険者名") = syuDataSet.tbl集計表.Compute("MAX(保険者名)", where)
                Row.Item("市町村名") = syuDataSet.tbl集計表.Compute("MAX(市町村名)", where)
                Row.Item("件数") = syuDataSet.tbl集計表.Compute("COUNT(患者ID)", where)
                Row.Item("施術日数") = syuDataSet.tbl集計表.Compute("SUM(施術日数)", where)
                Row.Item("施術金額") = syuDataSet.tbl集計表.Compute("SUM(施術合計額)", where)
                Row.Item("一部負担金") = syuDataSet.tbl集計表.Compute("SUM(一部負担金)", where)
            Next

            '後期作成

            For Each listRow As DataRow In tbl.Rows
                ' Values go in the column order of tbl集計表_後期総括表; keys and names pass through
                ' ToString, so a DBNull becomes an empty string, while the totals are passed as
                ' Compute returned them.
                syuDataSet.tbl集計表_後期総括表.Rows.Add(listRow.Item("保険者番号").ToString, listRow.Item("保険者名").ToString, listRow.Item("市町村名").ToString,
                                      listRow.Item("負担割合"), listRow.Item("件数"), listRow.Item("施術日数"), listRow.Item("施術金額"), listRow.Item("一部負担金"))
            Next

        End Using

        後期高齢者総括表 = True
    End Function

    ''' <summary>
    ''' Works like 後期高齢者総括表, but on rows with 保険種別ｺｰﾄﾞ=2; it adds 年齢FLG to the grouping key and has
    ''' no 市町村名 column.
    ''' </summary>
    Function 国保総括表() As Boolean


        ' This repeats the 県番号 deletion; if 後期高齢者総括表 already ran, those rows are gone and the loop
        ' finds nothing to delete.
        Using newView As New DataView(syuDataSet.tbl集計表)
            '県番号を福井のみとする
            newView.RowFilter = "(県番号<>'" & M県番号 & "')"
            For Each dv As DataRowView In newView
                dv.Delete()
            Next
        End Using

        Using newView As New DataView(syuDataSet.tbl集計表)
            newView.RowFilter = "(保険種別ｺｰﾄﾞ=2)"
            If newView.Count = 0 Then
                MessageBox.Show("該当するデータはありません。", "データなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
                国保総括表 = False
                Exit Function
            End If
            ' Because the grouping uses three columns, one insurer and share split into separate
            ' output rows for each 年齢FLG value.
            Dim st As String() = {"保険者番号", "負担割合", "年齢FLG"}
            Dim tbl As DataTable = newView.ToTable(True, st)

            tbl.Columns.Add("保険者名", GetType(String))

            tbl.Columns.Add("件数", GetType(Decimal))
            tbl.Columns.Add("施術日数", GetType(Decimal))
            tbl.Columns.Add("施術金額", GetType(Decimal))
            tbl.Columns.Add("一部負担金", GetType(Decimal))

            For Each Row As DataRow In tbl.Rows
                '検索条件設定
                Dim where As String = String.Format("保険者番号='" & Row.Item("保険者番号") & "' AND 負担割合=" & Row.Item("負担割合") & " AND 年齢FLG=" & Row.Item("年齢FLG"))
                Row.Item("保険者名") = syuDataSet.tbl集計表.Compute("MAX(保険者名)", where)
                Row.Item("件数") = syuDataSet.tbl集計表.Compute("COUNT(患者ID)", where)
                Row.Item("施術日数") = syuDataSet.tbl集計表.Compute("SUM(施術日数)", where)
                Row.Item("施術金額") = syuDataSet.tbl集計表.Compute("SUM(施術合計額)", where)
                Row.Item("一部負担金") = syuDataSet.tbl集計表.Compute("SUM(一部負担金)", where)
            Next

            '国保作成

            For Each listRow As DataRow In tbl.Rows
                ' 年齢FLG sits between 負担割合 and 件数 in the argument order, which has to match the
                ' columns of tbl集計表_国保総括表.
                syuDataSet.tbl集計表_国保総括表.Rows.Add(listRow.Item("保険者番号").ToString, listRow.Item("保険者名").ToString,
                                      listRow.Item("負担割合"), listRow.Item("年齢FLG"), listRow.Item("件数"), listRow.Item("施術日数"), listRow.Item("施術金額"), listRow.Item("一部負担金"))
            Next

        End Using

        国保総括表 = True
    End Function
    ''' <summary>
    ''' Produces one row for each 保険種別ｺｰﾄﾞ value present among codes 1 and 2, holding count and
    ''' sums, and every row also carries the number of distinct insurers across both codes.
    ''' </summary>
    Function 国保連総括集計票() As Boolean

        Using newView As New DataView(syuDataSet.tbl集計表)
            '県番号を福井のみとする
            newView.RowFilter = "(県番号<>'" & M県番号 & "')"
            For Each dv As DataRowView In newView
                dv.Delete()
            Next
        End Using

        Using newView As New DataView(syuDataSet.tbl集計表)
            newView.RowFilter = "(保険種別ｺｰﾄﾞ=1) OR (保険種別ｺｰﾄﾞ=2)"
            If newView.Count = 0 Then
                MessageBox.Show("該当するデータはありません。", "データなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
                国保連総括集計票 = False
                Exit Function
            End If
            Dim st As String() = {"保険者番号"}
            Dim tbl As DataTable = newView.ToTable(True, st)

            ' Hoken counts distinct 保険者番号 over both codes together; for example, insurers A and B
            ' under code 1 and A under code 2 give 2, and that same 2 is written into every output
            ' row.
            Dim Hoken As Integer = tbl.Rows.Count

            st = {"保険種別ｺｰﾄﾞ"}
            Dim tbl2 As DataTable = newView.ToTable(True, st)
            tbl2.Columns.Add("件数", GetType(Decimal))
            tbl2.Columns.Add("施術日数", GetType(Decimal))
            tbl2.Columns.Add("施術金額", GetType(Decimal))

            For Each Row As DataRow In tbl2.Rows
                '検索条件設定
                Dim where As String = String.Format("保険種別ｺｰﾄﾞ='" & Row.Item("保険種別ｺｰﾄﾞ") & "'")
                Row.Item("件数") = syuDataSet.tbl集計表.Compute("COUNT(患者ID)", where)
                Row.Item("施術日数") = syuDataSet.tbl集計表.Compute("SUM(施術日数)", where)
                Row.Item("施術金額") = syuDataSet.tbl集計表.Compute("SUM(施術合計額)", where)
            Next


            '作成
            For Each r As DataRow In tbl2.Rows
                ' Hoken is the last argument, matching the final column of tbl集計表_国保連総括集計表.
                syuDataSet.tbl集計表_国保連総括集計表.Rows.Add(r.Item("保険種別ｺｰﾄﾞ").ToString, r.Item("件数"), r.Item("施術日数"), r.Item("施術金額"), Hoken)
            Next

        End Using

        国保連総括集計票 = True

    End Function
    ''' <summary>
    ''' Counts welfare rows (まる福種別 not 0) per type and burden-holder number and adds them into the
    ''' municipality rows of tbl集計表_福祉総括表; unlike the functions above, it deletes no rows by 県番号.
    ''' </summary>
    Function 福祉医療総括表() As Boolean
        ' The municipality rows must exist before the loop below adds into them; each call appends
        ' another full set, so after repeated calls Select finds several rows per code and only
        ' the first one found is updated.
        Call 福祉医療コード追加()
        Using newView As New DataView(syuDataSet.tbl集計表)
            newView.RowFilter = "(まる福種別<>0)"
            If newView.Count = 0 Then
                MessageBox.Show("該当するデータはありません。", "データなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
                福祉医療総括表 = False
                Exit Function
            End If
            Dim st As String() = {"まる福種別", "まる福公費負担者番号", "まる福市町村名"}
            ' まる福市町村名 is part of the distinct key but not of the Compute condition, so if one
            ' burden-holder number appears with two names, both grouped rows receive the count for
            ' the whole number.
            Dim tbl As DataTable = newView.ToTable(True, st)

            tbl.Columns.Add("件数", GetType(Decimal))

            For Each Row As DataRow In tbl.Rows
                '検索条件設定
                Dim where As String = String.Format("まる福種別='" & Row.Item("まる福種別") & "' AND まる福公費負担者番号='" & Row.Item("まる福公費負担者番号") & "'")
                Row.Item("件数") = syuDataSet.tbl集計表.Compute("COUNT(患者ID)", where)
            Next


            '作成
            For Each Row As DataRow In tbl.Rows
                Dim 地域市町村名 As String
                Dim 市町村名 As String = Row.Item("まる福市町村名").ToString
                地域市町村名 = 福祉市町コード変換(市町村名)
                If Not String.IsNullOrEmpty(地域市町村名) Then
                    Dim more As DataRow() = syuDataSet.tbl集計表_福祉総括表.Select("市町村ｺｰﾄﾞ='" & 地域市町村名 & "'")
                    If more.Length > 0 Then
                        ' Types 1 to 5 go into 件数1 to 件数5, and any other value is not added.
                        ' Because these are additions, several burden-holder numbers of one
                        ' municipality accumulate; counts of 3 and 4 for 福井市 type 1 leave 件数1 at
                        ' 7.
                        Select Case Row.Item("まる福種別")
                            Case 1
                                more(0).Item("件数1") += Row.Item("件数")
                            Case 2
                                more(0).Item("件数2") += Row.Item("件数")
                            Case 3
                                more(0).Item("件数3") += Row.Item("件数")
                            Case 4
                                more(0).Item("件数4") += Row.Item("件数")
                            Case 5
                                more(0).Item("件数5") += Row.Item("件数")
                        End Select
                    End If

                End If
            Next

        End Using
        福祉医療総括表 = True
    End Function

    ''' <summary>
    ''' Copies each welfare detail row whose type is neither 0 nor 2 into tbl集計表_福祉一覧表, with the
    ''' municipality code in front; type 2 rows are listed by 子ども一覧表.
    ''' </summary>
    Function 福祉医療一覧表() As Boolean

        Using newView As New DataView(syuDataSet.tbl集計表)
            newView.RowFilter = "(まる福種別<>0) AND (まる福種別<>2)"
            If newView.Count = 0 Then
                MessageBox.Show("該当するデータはありません。", "データなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
                福祉医療一覧表 = False
                Exit Function
            End If

            For Each dv As DataRowView In newView
                '市町村コードの変換
                Dim 市町村コード As String
                Dim 市町村名 As String = dv("まる福市町村名").ToString
                市町村コード = 福祉市町コード変換(市町村名)
                ' Rows whose municipality name has no code are left out of the list entirely.
                If Not String.IsNullOrEmpty(市町村コード) Then
                    ' The argument order has to match the columns of tbl集計表_福祉一覧表; text fields
                    ' pass through ToString, while the numeric fields and 生年月日_年号 are passed
                    ' unchanged.
                    syuDataSet.tbl集計表_福祉一覧表.Rows.Add(市町村コード, dv.Item("まる福市町村名").ToString, dv.Item("患者ID"),
                                          dv.Item("患者名").ToString, dv.Item("月度").ToString, dv.Item("まる福公費負担者番号").ToString, dv.Item("まる福受給者番号").ToString,
                                          dv.Item("保険者番号").ToString, dv.Item("被保険者証記号").ToString, dv.Item("被保険者証番号").ToString, dv.Item("生年月日_年号"), dv.Item("生年月日").ToString,
                                         dv.Item("負担割合"), dv.Item("本家区分"), dv.Item("施術日数"), dv.Item("施術合計額"), dv.Item("一部負担金"), dv.Item("まる福負担額"))
                End If

            Next

        End Using
        福祉医療一覧表 = True
    End Function
    ''' <summary>
    ''' Sums type 2 welfare rows per burden-holder number and adds the results into the 件数, 費用額,
    ''' 一部負担金 and まる福負担額 columns of the municipality rows.
    ''' </summary>
    Function 子ども総括表() As Boolean
        ' Seeds the municipality rows again; if 福祉医療総括表 already ran, the table holds two sets, and
        ' the sums go only into the first row that Select returns for each code.
        Call 福祉医療コード追加()

        Using newView As New DataView(syuDataSet.tbl集計表)
            newView.RowFilter = "(まる福種別=2)"
            If newView.Count = 0 Then
                MessageBox.Show("該当するデータはありません。", "データなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
                子ども総括表 = False
                Exit Function
            End If
            Dim st As String() = {"まる福公費負担者番号", "まる福市町村名"}
            Dim tbl As DataTable = newView.ToTable(True, st)

            tbl.Columns.Add("件数", GetType(Decimal))
            tbl.Columns.Add("施術合計額", GetType(Decimal))
            tbl.Columns.Add("一部負担金", GetType(Decimal))
            tbl.Columns.Add("まる福負担額", GetType(Decimal))

            For Each Row As DataRow In tbl.Rows
                '検索条件設定
                Dim where As String = String.Format("まる福公費負担者番号='" & Row.Item("まる福公費負担者番号") & "'")
                Row.Item("件数") = syuDataSet.tbl集計表.Compute("COUNT(患者ID)", where)
                Row.Item("施術合計額") = syuDataSet.tbl集計表.Compute("SUM(施術合計額)", where)
                Row.Item("一部負担金") = syuDataSet.tbl集計表.Compute("SUM(一部負担金)", where)
                Row.Item("まる福負担額") = syuDataSet.tbl集計表.Compute("SUM(まる福負担額)", where)
            Next

            '作成
            For Each Row As DataRow In tbl.Rows
                Dim 地域市町村名 As String
                Dim 市町村名 As String = Row.Item("まる福市町村名").ToString
                地域市町村名 = 福祉市町コード変換(市町村名)
                If Not String.IsNullOrEmpty(地域市町村名) Then
                    Dim more As DataRow() = syuDataSet.tbl集計表_福祉総括表.Select("市町村ｺｰﾄﾞ='" & 地域市町村名 & "'")
                    If more.Length > 0 Then
                        ' These are additions rather than assignments because several
                        ' burden-holder numbers can map to the same municipality.
                        more(0).Item("件数") += Row.Item("件数")
                        ' The grouped 施術合計額 total is added into the column named 費用額.
                        more(0).Item("費用額") += Row.Item("施術合計額")
                        more(0).Item("一部負担金") += Row.Item("一部負担金")
                        more(0).Item("まる福負担額") += Row.Item("まる福負担額")
                    End If

                End If
            Next

        End Using
        子ども総括表 = True
    End Function

    ''' <summary>
    ''' Copies each type 2 welfare row into tbl集計表_子ども一覧表, replacing the birth date with an era
    ''' digit followed by six digits and adding 性別.
    ''' </summary>
    Function 子ども一覧表() As Boolean

        Using newView As New DataView(syuDataSet.tbl集計表)
            newView.RowFilter = "(まる福種別=2)"
            If newView.Count = 0 Then
                MessageBox.Show("該当するデータはありません。", "データなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
                子ども一覧表 = False
                Exit Function
            End If


            For Each dv As DataRowView In newView
                '市町村コードの変換
                Dim 市町村コード As String
                ' 市町村名 is read here for the code lookup, then reused below to hold the era digit.
                Dim 市町村名 As String = dv("まる福市町村名").ToString
                市町村コード = 福祉市町コード変換(市町村名)
                '年号の漢字化
                Dim 年号漢字 As String = ""
                市町村名 = dv("生年月日_年号").ToString
                ' The era text from the row is compared against the numbers 1 to 5; any other
                ' value leaves 年号漢字 empty.
                Select Case 市町村名
                    Case 1
                        年号漢字 = "明治"
                    Case 2
                        年号漢字 = "大正"
                    Case 3
                        年号漢字 = "昭和"
                    Case 4
                        年号漢字 = "平成"
                    Case 5
                        年号漢字 = "令和"
                End Select
                '年号部分のない生年月日
                Dim 月日数字 As String = ""
                ' The era kanji is placed before 生年月日 with 生 removed, parsed by DateTime.Parse
                ' under the current culture, formatted with the yyMMdd pattern of CI_jaJP, and
                ' then prefixed with the era digit; for example, digit 4 with a formatted value of
                ' 120305 gives 4120305. When no era matched, no parse is attempted and 月日数字 stays
                ' empty.
                If Not String.IsNullOrEmpty(年号漢字) Then
                    月日数字 = dv("生年月日_年号").ToString & DateTime.Parse(年号漢字 & dv("生年月日").ToString.Replace("生", "")).ToString("yyMMdd", CI_jaJP)
                End If

                ' The birth date is built before this check, so a row with an unknown municipality
                ' still goes through the parse before it is skipped.
                If Not String.IsNullOrEmpty(市町村コード) Then
                    ' Here 性別 follows the built birth-date string, where the welfare list passes
                    ' 生年月日_年号 and 生年月日 instead.
                    syuDataSet.tbl集計表_子ども一覧表.Rows.Add(市町村コード, dv.Item("まる福市町村名").ToString, dv.Item("患者ID"),
                                          dv.Item("患者名").ToString, dv.Item("月度").ToString, dv.Item("まる福公費負担者番号").ToString, dv.Item("まる福受給者番号").ToString,
                                          dv.Item("保険者番号").ToString, dv.Item("被保険者証記号").ToString, dv.Item("被保険者証番号").ToString, 月日数字, dv.Item("性別"),
                                         dv.Item("負担割合"), dv.Item("本家区分"), dv.Item("施術日数"), dv.Item("施術合計額"), dv.Item("一部負担金"), dv.Item("まる福負担額"))
                End If

            Next

        End Using

        子ども一覧表 = True
    End Function

    ''' <summary>福祉医療用　福井県市町分のコード</summary>
    Sub 福祉医療コード追加()
        ' Appends 17 rows of code and name, whose codes match those returned by 福祉市町コード変換, which
        ' is what lets Select find them. Nothing checks for existing rows, so every call adds a
        ' duplicate set.
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("01", "福井市")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("02", "敦賀市")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("04", "小浜市")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("05", "大野市")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("06", "勝山市")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("07", "鯖江市")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("08", "あわら市")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("09", "越前市")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("10", "坂井市")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("63", "池田市")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("74", "美浜市")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("77", "高浜町")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("79", "南越前町")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("80", "越前町")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("81", "若狭町")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("82", "永平寺町")
        syuDataSet.tbl集計表_福祉総括表.Rows.Add("83", "おおい町")
    End Sub

    ''' <summary>
    ''' Maps a municipality name to the two-digit code used in tbl集計表_福祉総括表. 池田市 and 池田町 share a
    ''' code, as do 美浜市 and 美浜町, and any other name returns an empty string, which callers take as a
    ''' reason to skip the row. The parameter is ByRef but is never changed here.
    ''' </summary>
    Function 福祉市町コード変換(ByRef wまる福市町村名 As String) As String

        Dim Retstring As String = ""
        Select Case wまる福市町村名
            Case "福井市"
                Retstring = "01"
            Case "敦賀市"
                Retstring = "02"
            Case "小浜市"
                Retstring = "04"
            Case "大野市"
                Retstring = "05"
            Case "勝山市"
                Retstring = "06"
            Case "鯖江市"
                Retstring = "07"
            Case "あわら市"
                Retstring = "08"
            Case "越前市"
                Retstring = "09"
            Case "坂井市"
                Retstring = "10"
            Case "池田市", "池田町"
                Retstring = "63"
            Case "美浜市", "美浜町" '福井には存在しないが一応
                Retstring = "74"
            Case "高浜町"
                Retstring = "77"
            Case "南越前町"
                Retstring = "79"
            Case "越前町"
                Retstring = "80"
            Case "若狭町"
                Retstring = "81"
            Case "永平寺町"
                Retstring = "82"
            Case "おおい町"
                Retstring = "83"
        End Select

        福祉市町コード変換 = Retstring

    End Function

End Module
