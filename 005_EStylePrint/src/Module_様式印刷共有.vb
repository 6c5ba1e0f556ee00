''' <summary>
''' Fills the shared repDataSet with placeholder rows for one dummy patient "0000", so that forms
''' can be printed with their fixed text but without patient data. 印刷データ作成 empties repDataSet, then
''' fills either the receipt tables or the larger set of other form tables, depending on its first
''' argument. The values come from module-level settings such as M会社名1, M施術所名 and M月度, which must be
''' set before the call. syuDataSet holds a separate dataset for layout settings.
''' </summary>
Module Module_様式印刷共有

    '様式設定用
    Public syuDataSet As New DataSet_集計表

    ''' <summary>
    ''' 印刷物 is compared only with "レセプト"; any other text, including an empty string, takes the
    ''' second branch, which fills many more tables.
    ''' </summary>
    Public Sub 印刷データ作成(ByVal 印刷物 As String, ByVal 施術別 As Integer)
        '印刷用データセット作成
        Dim Ri As DataRow

        ' Clearing first means repeated calls do not pile up rows, and every table ends up with
        ' only the "0000" rows added below.
        repDataSet.Clear()
        ' Rows.Add with values fills columns in order, so this sets only the first column, and the
        ' rest keep their defaults; this row is added in both branches.
        repDataSet.tblレセプト施術内容.Rows.Add("0000")

        If 印刷物 = "レセプト" Then
            Ri = repDataSet.tblレセプト患者.NewRow
            Ri.Item("患者ID") = "0000"
            Ri.Item("施術種別") = 施術別
            Ri.Item("まる福種別名") = ""
            Ri.Item("代理人名") = ""
            Ri.Item("福_代理人名") = ""
            Ri.Item("印刷FLG") = 1
            Ri.Item("会社名1") = M会社名1
            Ri.Item("会社名2") = M会社名2
            repDataSet.tblレセプト患者.Rows.Add(Ri)
            repDataSet.tblレセプト傷病.Rows.Add("0000")
            ' The ID is followed by 31 empty strings, one for each column after it, so no column
            ' of this row is left as DBNull.
            repDataSet.tblレセプト施術日.Rows.Add("0000",
                                                   "", "", "", "", "", "", "", "", "", "",
                                                   "", "", "", "", "", "", "", "", "", "",
                                                   "", "", "", "", "", "", "", "", "", "",
                                                   "")
            repDataSet.tblレセプト往療.Rows.Add("0000")
        Else
            Ri = repDataSet.tblレセプト患者.NewRow
            Ri.Item("患者ID") = "0000"
            Ri.Item("施術種別") = 施術別
            Ri.Item("生年月日") = "年    月    日生"
            Ri.Item("被保険者生年月日") = "年    月    日生"
            Ri.Item("資格取得年月日") = "年    月    日"
            Ri.Item("施術所名") = M施術所名
            Ri.Item("施術者名") = M施術者名
            Ri.Item("施術所郵便番号") = M施術所郵便番号
            Ri.Item("施術所住所") = M施術所住所
            Ri.Item("施術所電話番号") = M施術所電話番号
            ' The era text is M月度 formatted with "gg" under CI_jaJP; if M月度 cannot be parsed,
            ' Parse throws here, leaving only the 施術内容 row in the dataset.
            Ri.Item("委任年号") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            Ri.Item("印刷FLG") = 1
            Ri.Item("会社名1") = M会社名1
            Ri.Item("会社名2") = M会社名2
            repDataSet.tblレセプト患者.Rows.Add(Ri)
            Ri = repDataSet.tblレセプト傷病.NewRow
            Ri.Item("患者ID") = "0000"
            ' Some of these spacing strings contain a full-width space, so the blank date keeps
            ' the width of the printed layout.
            Ri.Item("初療年月日") = "   　年  月  日"
            Ri.Item("同意年月日_年号") = ""
            Ri.Item("同意年月日") = "    　  年    月    日"
            Ri.Item("同意要加療期間_自") = "    　   年    月    日"
            Ri.Item("同意要加療期間_至") = "     　  年    月    日"
            repDataSet.tblレセプト傷病.Rows.Add(Ri)
            repDataSet.tblレセプト人体図.Rows.Add("0000")
            Ri = repDataSet.tblレセプト施術.NewRow
            Ri.Item("患者ID") = "0000"
            Ri.Item("施術期間_年号") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            repDataSet.tblレセプト施術.Rows.Add(Ri)
            Ri = repDataSet.tbl領収書.NewRow
            Ri.Item("患者ID") = "0000"
            Ri.Item("領収年号") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            Ri.Item("施術期間_年号") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            repDataSet.tbl領収書.Rows.Add(Ri)
            Ri = repDataSet.tbl状態記入書.NewRow
            Ri.Item("患者ID") = "0000"
            Ri.Item("頻回年号1") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            Ri.Item("頻回年号2") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            Ri.Item("頻回年号3") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            Ri.Item("頻回年号4") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            Ri.Item("頻回年号5") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            Ri.Item("評価年号") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            repDataSet.tbl状態記入書.Rows.Add(Ri)
            ' Twenty rows numbered 1 to 20 in 行 give the breakdown table its full set of empty
            ' lines, each with a two-space year and month.
            For i As Integer = 1 To 20
                Ri = repDataSet.tbl往療内訳表.NewRow
                Ri.Item("患者ID") = "0000"
                Ri.Item("行") = i
                Ri.Item("施術期間_年号") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
                Ri.Item("施術期間_年") = "  "
                Ri.Item("施術期間_月") = "  "
                repDataSet.tbl往療内訳表.Rows.Add(Ri)
            Next
            Ri = repDataSet.tbl施術報告書.NewRow
            Ri.Item("患者ID") = "0000"
            Ri.Item("交付年号") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            repDataSet.tbl施術報告書.Rows.Add(Ri)
            Ri = repDataSet.tbl同意依頼書.NewRow()
            Ri.Item("患者ID") = "0000"
            Ri.Item("生年月日") = "年   月   日生"
            Ri.Item("施術種別") = 施術別
            Ri.Item("施術所名") = M施術所名
            Ri.Item("施術者名") = M施術者名
            Ri.Item("施術所住所") = M施術所住所
            Ri.Item("施術所電話番号") = M施術所電話番号
            Ri.Item("紹介年号") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            repDataSet.tbl同意依頼書.Rows.Add(Ri)
            Ri = repDataSet.tbl一部負担金明細書.NewRow()
            Ri.Item("患者ID") = "0000"
            Ri.Item("申請年号") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            Ri.Item("施術期間_年号") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            Ri.Item("施術種別") = 施術別
            Ri.Item("施術所名") = M施術所名
            Ri.Item("施術者名") = M施術者名
            Ri.Item("施術所郵便番号") = M施術所郵便番号
            Ri.Item("施術所住所") = M施術所住所
            Ri.Item("施術所電話番号") = M施術所電話番号
            ' Of the rows added here, only this one is given the FAX number.
            Ri.Item("施術所FAX番号") = M施術所FAX番号
            repDataSet.tbl一部負担金明細書.Rows.Add(Ri)
        End If

    End Sub

End Module
