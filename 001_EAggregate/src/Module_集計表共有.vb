' Builds the tables behind the tally report and the two benefit-claim summary sheets, all held in
' the module-level dataset syuDataSet. データ集計 reads the month and fee settings from M_管理 and pulls
' patient rows from Q_集計表, filtered by facility, month and return flag. It derives coded fields
' and adds one row per record to tbl集計表, then for each row of the month loads that patient's visit
' and treatment sheets into the shared Z_ arrays, calls 施術明細集計, and writes the resulting amounts
' back or deletes the row. 支給申請総括票1 and 支給申請総括票2 are meant to run after データ集計: each deletes rows
' not wanted on the summary sheet, groups the rest by billing target and appends the totals to its
' own sheet table.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

Module Module_集計表共有

    '帳票データセット
    Public syuDataSet As New DataSet_集計表
    '集計用処理＆変数

    Public 請求先保険者番号 As String   '上部：請求先の番号
    ''' <summary>
    ''' With 請求先保険者番号 this holds the billing target of the row being read; it is reassigned per row,
    ''' copied into columns 49 and 50, and may be overwritten by 後高県コード変換, so after データ集計 it holds
    ''' the last row's values.
    ''' </summary>
    Public 請求先保険者名 As String   '上部：請求先の名称
    ''' <summary>
    ''' Month string read from M_管理 and parsed with DateTime.Parse wherever it is used: for the
    ''' month comparison, the status text, column 0 of each row and the later row filter.
    ''' </summary>
    Public z月度 As String = ""
    ''' <summary>
    ''' Declared with upper bound 499, so the array has 500 slots, indices 0 to 499.
    ''' </summary>
    Public Kp_保険者番号(499) As String   'KP表検索用の保険者を格納

    ''' <summary>
    ''' 返戻Chk chooses which Q_集計表 rows are read: 1 takes the rows whose 集計月度 equals M月度, 2 takes
    ''' every row of the facility, and any other value takes the month's non-returned rows, plus all
    ''' returned rows when the M_管理 month equals M月度.
    ''' </summary>
    Public Sub データ集計(返戻Chk As Integer)

        ' Only the first row of M_管理 is read; the three values stay in module-level fields and are
        ' reused for every patient below.
        Cmd.CommandText = "SELECT 月度,往療基準距離,施術報告書交付料 FROM [M_管理]"
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows = True Then
            Rdr.Read()
            z月度 = Rdr.Item("月度").ToString
            Z_往療基準距離 = CInt(Rdr.Item("往療基準距離"))
            T_施術報告書交付料 = CDec(Rdr.Item("施術報告書交付料"))
        End If
        Rdr.Close()

        'レセプト区分選択によりデータ取得元作業用テーブルを変更
        'データを請求月度でQuery（返戻該当者も）
        Dim q1 As String = ""

        If 返戻Chk = 1 Then
            q1 = "WHERE (機関ID=" & M機関ID & ") AND (集計月度=#" & M月度 & "#) "
        ElseIf 返戻Chk = 2 Then
            q1 = "WHERE (機関ID=" & M機関ID & ") "
        Else
            ' The two months are compared as yyyyMMdd strings, so they must be the same day, not
            ' just the same month, for returned rows (返戻FLG<>0) from any 集計月度 to be included.
            If DateTime.Parse(z月度).ToString("yyyyMMdd") = DateTime.Parse(M月度).ToString("yyyyMMdd") Then
                q1 = "WHERE ((機関ID=" & M機関ID & ") AND (返戻FLG=0) AND (集計月度=#" & M月度 & "#)) OR ((機関ID=" & M機関ID & ") AND (返戻FLG<>0)) "
            Else
                q1 = "WHERE (機関ID=" & M機関ID & ") AND (返戻FLG=0 AND 集計月度=#" & M月度 & "#) "
            End If
        End If

        '検索ステータス表示
        集計表.ToolStripStatusLabel.Text = DateTime.Parse(z月度).ToString("yy", CI_jaJP) & "年" & DateTime.Parse(z月度).Month & "月度 集計中..."
        ' Lets the form repaint the status label before the long read loop blocks the UI thread.
        Application.DoEvents()

        'データを取得
        Cmd.CommandText = "SELECT * FROM [Q_集計表]" & q1
        Rdr = Cmd.ExecuteReader
        Dim r As DataRow

        ' Each record becomes one new tbl集計表 row; syuDataSet is not cleared here, so rows from
        ' earlier calls stay in the table.
        While Rdr.Read()

            Dim w1 As Integer = 0
            Dim w9 As Integer = 0
            ' Maps 負担割合 to the pair (w1, w9): 0→(1,1), 1→(3,1), 2→(3,0), 3→(2,0), 4→(2,1),
            ' 9→(0,0); any other value leaves both at 0, the same as 9.
            Select Case Rdr.Item("負担割合")
                Case 0
                    w1 = 1
                    w9 = 1
                Case 1
                    w1 = 3
                    w9 = 1
                Case 2
                    w1 = 3
                    w9 = 0
                Case 3
                    w1 = 2
                    w9 = 0
                Case 4
                    w1 = 2
                    w9 = 1
                Case 9
                    w1 = 0
                    w9 = 0
            End Select

            '本人家族（続柄）FLG
            Dim w4 As String = ""
            ' w4 starts from 続柄 and the (w1,w9) pair can override it. Traced: 負担割合 0 or 4 give
            ' "8", 1 gives "0", 3 gives "4"; 2 and 9 keep "2" for 本人 and "6" otherwise.
            If Rdr.Item("続柄").ToString = "本人" Then
                w4 = "2"
            Else
                w4 = "6"
            End If
            If w1 = 1 And w9 = 1 Then
                w4 = "8"
            End If
            If w1 = 2 Then
                If w9 = 1 Then
                    w4 = "8"
                Else
                    w4 = "4"
                End If
            End If
            If w1 = 3 And w9 = 1 Then
                w4 = "0"
            End If

            Dim w2 As Integer = 0
            ' Checks run in order, so 負担割合 3 yields 3 even when 法定FLG is 3. Example: 負担割合 2 with
            ' 法定FLG 1 matches no branch and w2 stays 0.
            If Rdr.Item("負担割合") = 3 Then
                w2 = 3
            ElseIf Rdr.Item("法定FLG") = 3 Then
                w2 = 2
            ElseIf Rdr.Item("負担割合") = 0 Or Rdr.Item("負担割合") = 1 Or Rdr.Item("負担割合") = 4 Then
                w2 = 1
            End If

            '地域修飾語の抽出
            Dim w5 As String = ""
            If Rdr.Item("続柄").ToString <> "本人" Then
                Dim chiki As Integer = InStr(1, Rdr.Item("患者名").ToString, "　")    '全角を認識
                If chiki <> 0 Then
                    w5 = Mid(Rdr.Item("患者名").ToString, chiki + 1, 20)    '地域修飾語の抽出（２バイト空けて）
                End If
            End If

            '請求先番号，請求先名
            If Rdr.Item("請求先番号").ToString <> "" Then
                請求先保険者番号 = Rdr.Item("請求先番号").ToString
                請求先保険者名 = Rdr.Item("請求先名").ToString
            Else
                請求先保険者番号 = Rdr.Item("保険者番号").ToString
                請求先保険者名 = Rdr.Item("保険者名").ToString
            End If

            '施術内容［コード値の格納］
            Dim w18 As String = ""
            ' A null or empty field becomes "000"; otherwise the value is zero-padded to three
            ' digits.
            If String.IsNullOrEmpty(Rdr.Item("鍼灸電療").ToString) Then
                w18 = "000"
            Else
                ' Integer.Parse requires a numeric value. Padding never truncates, so a four-digit
                ' value such as 1234 leaves "1234" and only its first three digits are read below.
                w18 = String.Format("{0:D3}", Integer.Parse(Rdr.Item("鍼灸電療").ToString))
            End If
            ' Each digit of w18 becomes one value; for a stored 12, w18 is "012", giving kiei 0,
            ' kyuei 1 and denryo 2.
            Dim kiei As Integer = CInt(Mid(w18, 1, 1))
            Dim kyuei As Integer = CInt(Mid(w18, 2, 1))
            Dim denryo As Integer = CInt(Mid(w18, 3, 1))

            Dim w25 As String = ""

            'データを読み込み
            Dim Hoken_No As Integer
            ' A number that fails to parse, including one too large for Integer, leaves Hoken_No
            ' at 0, so w25 becomes "00".
            Integer.TryParse(Rdr.Item("保険者番号").ToString, Hoken_No)
            ' Re-padding to eight digits restores leading zeros lost by the integer parse;
            ' "06130012" yields digits 3–4, "13".
            w25 = Mid(String.Format("{0:D8}", Hoken_No), 3, 2)

            Dim w26 As Integer = 0
            ' w26 is 1 only when 法定FLG is 1 and the fifth digit of the padded number is "3", as in
            ' "06133012".
            If Rdr.Item("法定FLG") = 1 Then
                If Mid(String.Format("{0:D8}", Hoken_No), 5, 1) = "3" Then w26 = 1
            End If
            ' This runs after the 請求先番号/保険者番号 assignment above, so 後高県コード変換 replaces that billing
            ' target for 法定FLG 3; moving it earlier would let the assignment undo it.
            If Rdr.Item("法定FLG") = 3 Then
                ' The prefix is taken from the raw text, not the padded form, so a number stored
                ' without leading zeros yields a different prefix.
                Dim t3 As String = Mid(Rdr.Item("保険者番号").ToString, 1, 4)
                後高県コード変換(t3)
            End If

            ' w30 is always 1. w31 starts from the receipt flag and takes 委任代理人FLG instead
            ' whenever that value is zero or more, so only a negative 委任代理人FLG keeps the receipt
            ' flag.
            Dim w30 As Integer = 1
            Dim w31 As Integer = Rdr.Item("ﾚｾﾌﾟﾄ委任代理人FLG")
            If Rdr.Item("委任代理人FLG") >= 0 Then
                w31 = Rdr.Item("委任代理人FLG")
            End If

            '生年月日を文字列に
            Dim xBirthday As String = ""
            ' The "#" format part has no effect on a string argument; only the width 2 applies, so
            ' "5" becomes " 5" and each part is right-aligned before its unit.
            xBirthday += String.Format("{0,2:#}", Rdr.Item("生年月日（年）").ToString) & "年"
            xBirthday += String.Format("{0,2:#}", Rdr.Item("生年月日（月）").ToString) & "月"
            xBirthday += String.Format("{0,2:#}", Rdr.Item("生年月日（日）").ToString) & "日生"

            ' The separator is added only when both names are non-empty: "腰痛" plus "肩こり" gives
            ' "腰痛、肩こり", and a lone second name is copied as is.
            Dim w38 As String = Rdr.Item("傷病名").ToString
            If Not String.IsNullOrEmpty(Rdr.Item("傷病名（その他）").ToString) Then
                If Not String.IsNullOrEmpty(w38) Then
                    w38 += "、"
                End If
                w38 += Rdr.Item("傷病名（その他）").ToString
            End If

            ' Columns are set by index, so this code depends on the column order of tbl集計表;
            ' indices 19, 57–62 and 65–68 are not assigned here.
            r = syuDataSet.tbl集計表.NewRow                         '帳票データセットに新規レコード保存

            ' Every row gets the M_管理 month, so the 月度 filter below selects exactly the rows added
            ' for that month, including rows added by earlier calls for the same month.
            r.Item(0) = DateTime.Parse(z月度)
            r.Item(1) = Rdr.Item("集計月度").ToString
            r.Item(2) = Rdr.Item("患者ID").ToString                 '患者ID
            r.Item(3) = Rdr.Item("患者名").ToString                 '患者名
            r.Item(4) = Rdr.Item("ﾌﾘｶﾞﾅ").ToString                  'フリガナ
            r.Item(5) = Rdr.Item("施術種別").ToString                '施術種別
            r.Item(6) = Rdr.Item("性別").ToString                    '性別
            r.Item(7) = Rdr.Item("生年月日（年号）").ToString          '生年月日（年号）
            r.Item(8) = xBirthday                                   '生年月日文字列
            r.Item(9) = Rdr.Item("保険種別ｺｰﾄﾞ")                      '保険種別コード
            r.Item(10) = Rdr.Item("保険種別名").ToString                '保険種別名
            r.Item(11) = Rdr.Item("ﾚｾﾌﾟﾄ保種略称").ToString
            r.Item(12) = Rdr.Item("法定FLG")
            r.Item(13) = Rdr.Item("総括表FLG")

            '世帯主対応
            r.Item(14) = IIf(Rdr.Item("続柄").ToString = "本人", 0, IIf(Rdr.Item("世帯主でない本人") = 1, 0, 1))
            r.Item(15) = w1          '本人家族FLG（本人含む全てのレコード）
            r.Item(16) = w4
            r.Item(17) = w26
            r.Item(18) = w2          '本人家族等
            r.Item(20) = Rdr.Item("まる福種別")                     'まる福種別ID
            r.Item(21) = Rdr.Item("まる福略称")                     'まる福種別名
            r.Item(22) = Rdr.Item("（まる福）福祉番号").ToString      'まる福：福祉番号
            r.Item(23) = Rdr.Item("（まる福）市町村名").ToString      'まる福：市町村名
            r.Item(24) = Rdr.Item("（まる福）受給者番号").ToString    'まる福：受給者番号
            '福祉負担額計は別処理
            r.Item(25) = Rdr.Item("（まる福）自己負担")               'まる福：自己負担割合
            r.Item(26) = Rdr.Item("（まる福）自己負担額")             '福祉：自己負担額（上限）計
            r.Item(27) = Rdr.Item("（まる福）償還払FLG")              '福祉：償還払いFLG

            '発行日（和暦）は別処理
            r.Item(28) = Rdr.Item("保険者番号").ToString              '保険者番号
            r.Item(29) = Rdr.Item("保険者名").ToString                '保険者名
            r.Item(30) = Rdr.Item("市町村名").ToString                '保険者名2（市町村名）
            r.Item(31) = Rdr.Item("被保険者証記号").ToString          '被保険者証記号
            r.Item(32) = Rdr.Item("被保険者証番号").ToString          '被保険者証番号
            r.Item(33) = Rdr.Item("被保険者名").ToString          '被保険者名
            r.Item(34) = w5 '地域修飾語
            r.Item(35) = Rdr.Item("転帰")

            ' The first-treatment date is stored as a yyyy/MM/dd string; the field must convert
            ' with CStr and parse as a date.
            r.Item(36) = DateTime.Parse(CStr(Rdr.Item("初療年月日"))).ToString("yyyy/MM/dd")   '傷病に対する施術初日
            r.Item(37) = Rdr.Item("ﾏｯｻｰｼﾞ部位数")
            r.Item(38) = Rdr.Item("ﾏｯｻｰｼﾞ部位数2")
            r.Item(39) = Rdr.Item("変形徒手肢数")
            r.Item(40) = Rdr.Item("鍼灸施術内容ｺｰﾄﾞ")                '施術内容ｺｰﾄﾞ
            r.Item(41) = Rdr.Item("温罨法等")
            r.Item(42) = kiei
            r.Item(43) = kyuei
            r.Item(44) = denryo

            r.Item(45) = Rdr.Item("往療種別")                         '往療種別ID
            r.Item(46) = Rdr.Item("保険種別_料金FLG")                '料金区分（初検料、往療料他への使用）
            r.Item(47) = Rdr.Item("保険種別_料金端数処理")
            r.Item(48) = w38         '傷病名（その他の傷病含む）
            r.Item(49) = 請求先保険者番号                            '上部：請求先の番号
            r.Item(50) = 請求先保険者名                              '上部：請求先の名称

            ' Visit distance and special-area flag are kept only when 往療種別 is non-zero; otherwise
            ' both are stored as 0.
            r.Item(51) = IIf(Rdr.Item("往療種別") = 0, 0, Rdr.Item("施術所距離"))
            r.Item(52) = IIf(Rdr.Item("往療種別") = 0, 0, Rdr.Item("施術所特別地域FLG"))

            r.Item(53) = w25
            r.Item(54) = Rdr.Item("返戻FLG")

            r.Item(55) = 0       '特別地域回数（後で集計）
            r.Item(56) = Rdr.Item("レセプト回数")                    'レセプト回数
            ' The report day and the fee from M_管理 are stored only when the report flag is set;
            ' otherwise both are 0.
            r.Item(63) = IIf(Rdr.Item("施術報告書交付FLG") = 0, 0, Rdr.Item("交付日（日）")) '当該月以外も再計算
            r.Item(64) = IIf(Rdr.Item("施術報告書交付FLG") = 0, 0, T_施術報告書交付料)

            r.Item(69) = Rdr.Item("初検料FLG")                       '初検料算定ID
            r.Item(70) = w30                                        'AタイプBタイプ用（患者シート番号）
            r.Item(71) = w31                                        'AタイプBタイプ用（患者シート委任／代理人）

            syuDataSet.tbl集計表.Rows.Add(r)                        '帳票データセットに新規レコード追加
        End While
        Rdr.Close()

        ' repDataSet is cleared once before the patient loop, so tbl施術明細 collects detail rows for
        ' every patient of this run, and the count below filters them by 患者ID.
        repDataSet.Clear()

        Using dv As New DataView(syuDataSet.tbl集計表)
            ' The filter uses the same date conversion of z月度 that column 0 was given, so the rows
            ' of the M_管理 month are the ones processed.
            dv.RowFilter = "月度=#" & DateTime.Parse(z月度).ToString("yyyy/MM/dd") & "#"
            For Each drv As DataRowView In dv

                ' These shared values are reset for each patient so that nothing from the previous
                ' patient reaches 施術明細集計; Z_まる福自己負担割合 is not among them.
                Z_施術別 = 0
                F_マッサージFLG = 0
                F_変形徒手FLG = 0
                F_温罨法FLG = 0
                F_鍼FLG = 0
                F_灸FLG = 0
                F_電療FLG = 0
                F_電気鍼FLG = 0
                F_電気温灸器FLG = 0
                F_電気光線器具FLG = 0
                F_往療FLG = 0
                Z_まる福種別 = 0
                Z_まる福自己負担額 = 0
                Z_まる福償還払FLG = 0
                Z_料金FLG = 0
                Z_負担割合 = 0
                Z_初療日 = 0
                Z_初検料FLG = 0
                Z_施術報告書交付料 = 0
                Z_施術報告書交付日 = 0
                Z_部位数 = 0
                Z_部位数2 = 0
                Z_肢数 = 0
                Z_鍼灸 = 0
                Z_術数 = 0

                ' Both arrays are cleared in full, so days or visit slots the current patient does
                ' not fill read as empty and zero.
                For i01 As Integer = 0 To Z_往療明細.Length - 1
                    With Z_往療明細(i01)
                        .前患家名 = ""
                        .住所 = ""
                        .距離 = 0
                        .特別地域 = 0
                    End With
                Next

                For j01 As Integer = 0 To Z_施術明細.Length - 1
                    With Z_施術明細(j01)
                        .日 = 0
                        .施術A = 0
                        .施術B = 0
                        .施術C = 0
                        .前患家名 = ""
                        .往療距離 = 0
                        .往療住所 = ""
                        .特別地域 = 0
                        .施術者番号 = 0
                        .訪問FLG = 0
                    End With
                Next

                '施術内容による帳票用各種料金変数へ読み込み
                If drv("施術種別") = 0 Then
                    ' 施術種別 0 reads the massage and manipulation fields, 1 reads the 鍼灸 fields, and
                    ' every other value sets Z_施術別 to 3 and leaves all treatment flags at 0.
                    Z_施術別 = 0
                    If drv("ﾏｯｻｰｼﾞ部位数") >= 1 Then
                        F_マッサージFLG = 1
                        Z_部位数 = drv("ﾏｯｻｰｼﾞ部位数")
                        ' The second site count is read only when the first count is at least 1.
                        If drv("ﾏｯｻｰｼﾞ部位数2") >= 1 Then
                            Z_部位数2 = drv("ﾏｯｻｰｼﾞ部位数2")
                        End If
                    End If
                    If drv("変形徒手肢数") >= 1 Then
                        F_変形徒手FLG = 1
                        Z_肢数 = drv("変形徒手肢数")
                    End If
                    F_温罨法FLG = drv("温罨法等")
                ElseIf drv("施術種別") = 1 Then
                    Z_施術別 = 1
                    Z_鍼灸 = drv("鍼灸施術内容")
                    ' 1 sets only 鍼 and 2 sets only 灸, each with 術数 1; any other value, including
                    ' 0, sets both with 術数 2.
                    Select Case Z_鍼灸
                        Case 1
                            F_鍼FLG = 1
                            Z_術数 = 1
                        Case 2
                            F_灸FLG = 1
                            Z_術数 = 1
                        Case Else
                            F_鍼FLG = 1
                            F_灸FLG = 1
                            Z_術数 = 2
                    End Select
                    F_電気鍼FLG = drv("鍼灸（電気針）")
                    F_電気温灸器FLG = drv("鍼灸（電気温灸器）")
                    F_電気光線器具FLG = drv("鍼灸（電気光線器具）")
                Else
                    Z_施術別 = 3
                End If

                F_往療FLG = drv("往療種別")

                Z_まる福種別 = drv("まる福種別")
                ' The まる福 values are loaded only when 種別 is above 0. A 自己負担 outside 0–3, or 種別 0,
                ' leaves Z_まる福自己負担割合 with the previous patient's value, because the reset above
                ' does not clear it.
                If Z_まる福種別 > 0 Then
                    If drv("まる福自己負担") = 0 Then
                        Z_まる福自己負担割合 = 0
                    ElseIf drv("まる福自己負担") = 1 Then
                        Z_まる福自己負担割合 = 1
                    ElseIf drv("まる福自己負担") = 2 Then
                        Z_まる福自己負担割合 = 2
                    ElseIf drv("まる福自己負担") = 3 Then
                        Z_まる福自己負担割合 = 3
                    End If
                    Z_まる福自己負担額 = drv("まる福自己負担額")
                    Z_まる福償還払FLG = drv("まる福償還払FLG")
                End If

                ' These read the columns filled in the first pass (indices 63, 64, 46 and so on)
                ' through their names in the typed table.
                Z_施術報告書交付料 = drv("施術報告書交付料")
                Z_施術報告書交付日 = drv("施術報告書交付日")
                Z_料金FLG = drv("保険種別_料金FLG")
                Z_負担割合 = drv("負担割合")

                ' Z_初療日 becomes the day of the month only when the first treatment falls in the
                ' same year and month as z月度; a first treatment on the 17th gives 17, and any
                ' other month leaves 0.
                If IsDate(drv("初療年月日")) Then
                    If DateTime.Parse(CStr(drv("初療年月日"))).ToString("yyyy/MM") = DateTime.Parse(z月度).ToString("yyyy/MM") Then
                        Z_初療日 = DateTime.Parse(CStr(drv("初療年月日"))).Day
                    End If
                End If

                Z_初検料FLG = drv("初検料FLG")

                ' Slot 0 of the visit table is always the clinic itself, so a daily entry of "施術所"
                ' finds the clinic distance in the match below.
                Z_往療明細(0).前患家名 = "施術所"
                ' The text after the first "県" is kept, up to 80 characters; when there is no "県",
                ' InStr returns 0 and Mid starts at 1, keeping the whole address.
                Z_往療明細(0).住所 = Mid(M施術所住所, InStr(M施術所住所, "県") + 1, 80)
                Z_往療明細(0).距離 = drv("施術所距離")
                Z_往療明細(0).特別地域 = drv("施術所特別地域FLG")

                ' Visit rows fill slots from 1 upward in reader order, after the clinic entry.
                Dim i As Integer = 1
                Cmd.CommandText = "SELECT * FROM [E_患者シート（往療）] WHERE (患者ID='" & Replace(drv("患者ID").ToString, "'", "''") & "')"
                Rdr = Cmd.ExecuteReader
                While Rdr.Read()
                    Z_往療明細(i).前患家名 = Rdr.Item("前患家名").ToString
                    Z_往療明細(i).住所 = Rdr.Item("住所").ToString
                    Z_往療明細(i).距離 = Rdr.Item("距離")
                    Z_往療明細(i).特別地域 = Rdr.Item("特別地域FLG")
                    i += 1
                End While
                Rdr.Close()

                '施術明細用データを先に読み込む（施術者の特定）
                Cmd.CommandText = "SELECT * FROM [E_患者シート（施術）] WHERE (患者ID='" & Replace(drv("患者ID").ToString, "'", "''") & "')"
                Rdr = Cmd.ExecuteReader
                ' Only the first sheet row is read, and columns 施術A1..31 and so on map day jj to
                ' slot jj-1; a patient without a sheet keeps the cleared slots with 日 = 0.
                If Rdr.HasRows = True Then
                    Rdr.Read()
                    For jj As Integer = 1 To 31
                        With Z_施術明細(jj - 1)
                            .日 = jj
                            .施術A = Rdr.Item("施術A" & jj)
                            .施術B = Rdr.Item("施術B" & jj)
                            .施術C = Rdr.Item("施術C" & jj)
                            ' "－" marks a day without a visit; those days keep the cleared
                            ' distance and special-area values.
                            If Rdr.Item("前患家名" & jj).ToString <> "－" Then   '患家の記載がある場合のみ処理（ダッシュは記載なし）
                                .前患家名 = Rdr.Item("前患家名" & jj).ToString
                                .訪問FLG = Rdr.Item("訪問施術" & jj).ToString
                                '前患・訪問者配列から距離配列にデータ移動
                                For ff As Integer = 0 To Z_往療明細.Length - 1
                                    ' The first slot with the same name supplies the distance; a
                                    ' name with no match leaves 往療距離 at 0.
                                    If .前患家名 = Z_往療明細(ff).前患家名 Then
                                        .往療距離 = Z_往療明細(ff).距離
                                        .特別地域 = Z_往療明細(ff).特別地域
                                        Exit For
                                    End If
                                Next
                            End If
                        End With
                    Next
                End If
                ' The reader is closed before 施術明細集計, which runs between the two reader uses.
                Rdr.Close()

                '日毎お金の明細計算
                施術明細集計(drv("患者ID").ToString, z月度)

                '特別地域の回数をカウントし、「特別地域回数」の項目に登録（特別地域：1月度、法定外福祉以外はカウント）
                Dim w As String = Convert.ToString(repDataSet.tbl施術明細.Compute("COUNT(日)", "(患者ID='" & drv("患者ID").ToString & "') AND (特別地域料金>0)"))
                ' Convert.ToString turns a DBNull result into an empty string, and that case is
                ' skipped.
                If Not String.IsNullOrEmpty(w) Then
                    drv("特別地域回数") = Decimal.Parse(w)
                End If

                '金額が0円の患者を除去する
                If Z_施術総金額 = 0 Then
                    ' Patients whose total is zero are dropped from tbl集計表 and never reach the
                    ' summary sheets.
                    drv.Delete()
                Else
                    drv("料金FLG") = Z_料金FLG
                    drv("初療FLG") = Z_初療日    '数字が入っている，空（初療は前月）
                    drv("施術日数") = Z_施術日数
                    drv("往療日数") = Z_往療日数
                    drv("施術金額") = Z_施術金額
                    drv("往療金額") = Z_往療金額
                    drv("特別地域金額") = Z_特別地域金額
                    drv("施術合計額") = Z_施術総金額
                    drv("一部負担金") = Z_一部負担金
                    drv("まる福負担額") = Z_まる福負担金
                    ' When 委任代理人FLG is 2, a total of 5000 with a まる福 share of 1000 gives 4000
                    ' without reimbursement (償還払FLG 0) and 5000 with it; any other flag takes
                    ' Z_自己負担金 as it stands.
                    If drv("委任代理人FLG") = 2 Then
                        If Z_まる福償還払FLG = 0 Then
                            drv("自己負担額") = Z_施術総金額 - Z_まる福負担金
                        Else
                            drv("自己負担額") = Z_施術総金額
                        End If
                    Else
                        drv("自己負担額") = Z_自己負担金
                    End If
                End If
            Next
        End Using

    End Sub

    ''' <summary>
    ''' Returns False after a message when no row matches; the deletions at the start stay in tbl集計表
    ''' even then, and the sheet table is appended to, not cleared.
    ''' </summary>
    Public Function 支給申請総括票1(w保険種別 As Integer, w保険者番号 As String) As Boolean

        ' Rows not meant for the summary sheet and rows with 法定FLG 9 are deleted from the shared
        ' table before grouping.
        Using dv As New DataView(syuDataSet.tbl集計表)
            dv.RowFilter = "(支給申請総括票FLG=0) OR (法定FLG=9)"
            For Each drv As DataRowView In dv
                drv.Delete()
            Next
        End Using

        ' Each filter is added only when given; with neither, the joined filter is empty and the
        ' view shows every remaining row.
        Dim condList = New List(Of String)

        If w保険種別 > 0 Then
            condList.Add("(保険種別ｺｰﾄﾞ=" & w保険種別 & ")")
        End If
        If Not String.IsNullOrEmpty(w保険者番号) Then
            condList.Add("(請求先番号='" & w保険者番号 & "')")
        End If

        Using dv As New DataView(syuDataSet.tbl集計表)
            dv.RowFilter = String.Join(" AND ", condList)
            If dv.Count = 0 Then
                MessageBox.Show("該当するデータはありません。", "データなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            ' One row per distinct combination of billing target, insurer, treatment type, family
            ' flag, prefecture number and 法定FLG.
            Dim table = dv.ToTable(True, "請求先番号", "保険者番号", "施術種別", "本人家族FLG", "県番号", "法定FLG")
            table.Columns.Add("請求先名", GetType(String))
            table.Columns.Add("保険者名", GetType(String))
            table.Columns.Add("件数", GetType(Decimal))
            table.Columns.Add("施術金額", GetType(Decimal))

            For Each row As DataRow In table.Rows
                ' The aggregate filter uses only insurer, treatment type and family flag, so the
                ' counts and sums cover every remaining row with those values, whether or not it
                ' passed the filter above.
                Dim w = String.Format("(保険者番号='" & row("保険者番号") & "') AND (施術種別=" & row("施術種別") & ") AND (本人家族FLG=" & row("本人家族FLG") & ")")
                row("請求先名") = syuDataSet.tbl集計表.Compute("MAX(請求先名)", w)
                row("保険者名") = syuDataSet.tbl集計表.Compute("MAX(保険者名)", w)
                row("件数") = syuDataSet.tbl集計表.Compute("COUNT(患者ID)", w)
                row("施術金額") = syuDataSet.tbl集計表.Compute("SUM(施術合計額)", w)
            Next

            For Each row As DataRow In table.Rows

                ' For 法定FLG 1–3, the second sheet value is the prefecture number and the stored
                ' flag is 1; for any other flag, it is the billing number and the flag is kept as
                ' is. Example: 法定FLG 2 is stored as 1.
                Dim wしし As String = ""
                Dim w法定FLG As Integer = 1
                Select Case row("法定FLG")
                    Case 1, 2, 3
                        wしし = row("県番号").ToString
                    Case Else
                        wしし = row("請求先番号").ToString
                        w法定FLG = row("法定FLG")
                End Select
                ' Merges into an existing sheet row with the same 請求先番号 and 施術種別. On a merge and
                ' on first insert any non-zero 本人家族FLG counts as 家族.
                Dim rows = syuDataSet.tbl集計表_支給申請総括票1.Select("保険者番号='" & row("請求先番号") & "' AND (施術種別=" & row("施術種別") & ")")
                ' The lookup compares the sheet's 保険者番号 column with this row's 請求先番号, and only the
                ' first match is updated.
                If rows.Length > 0 Then
                    If row("本人家族FLG") = 0 Then
                        Dim r = rows(0)
                        r.Item("本人件数") += row("件数")
                        r.Item("本人費用額") += row("施術金額")
                    Else
                        Dim r = rows(0)
                        r.Item("家族件数") += row("件数")
                        r.Item("家族費用額") += row("施術金額")
                    End If
                Else
                    ' Values are added by position, so their order must follow the column order of
                    ' tbl集計表_支給申請総括票1; a new row puts the count and amount into either the 本人 pair
                    ' or the 家族 pair and 0 into the other.
                    syuDataSet.tbl集計表_支給申請総括票1.Rows.Add(row("県番号").ToString, wしし, row("請求先番号").ToString, row("保険者名").ToString, row("施術種別"), IIf(row("本人家族FLG") = 0, row("件数"), 0), IIf(row("本人家族FLG") = 0, row("施術金額"), 0), IIf(row("本人家族FLG") <> 0, row("件数"), 0), IIf(row("本人家族FLG") <> 0, row("施術金額"), 0), w法定FLG)
                End If
            Next
        End Using

        ' Each group of prefecture, billing number and flag is padded with filler rows up to a
        ' multiple of ten.
        Using dv As New DataView(syuDataSet.tbl集計表_支給申請総括票1)
            Dim table = dv.ToTable(True, "請求先県番号", "請求先番号", "法定FLG")
            table.Columns.Add("件数", GetType(Decimal))
            For Each row As DataRow In table.Rows
                Dim w = String.Format("請求先県番号='" & row("請求先県番号").ToString & "' AND 請求先番号='" & row("請求先番号").ToString & "' AND 法定FLG=" & row("法定FLG"))
                row("件数") = syuDataSet.tbl集計表_支給申請総括票1.Compute("COUNT(保険者番号)", w)
            Next
            For Each row As DataRow In table.Rows
                Dim wKensuu = CInt(row("件数"))
                Dim wAmari As Integer = 0
                ' 23 rows give 23 Mod 10 = 3, so 7 filler rows are added, making 30; 20 rows add
                ' none.
                If wKensuu Mod 10 <> 0 Then
                    wAmari = 10 - wKensuu Mod 10
                End If
                For n As Integer = 1 To wAmari
                    Dim rowE1 = syuDataSet.tbl集計表_支給申請総括票1.NewRow
                    rowE1.Item("請求先県番号") = row("請求先県番号")
                    rowE1.Item("請求先番号") = row("請求先番号")
                    rowE1.Item("保険者番号") = "99999"
                    rowE1.Item("法定FLG") = row("法定FLG")
                    syuDataSet.tbl集計表_支給申請総括票1.Rows.Add(rowE1)
                Next
            Next
        End Using

        Return True

    End Function

    ''' <summary>
    ''' Same deletion and filtering as 支給申請総括票1, but with no merging and no padding: one sheet row
    ''' is appended per group.
    ''' </summary>
    Public Function 支給申請総括票2(w保険種別 As Integer, w保険者番号 As String) As Boolean

        ' As in 支給申請総括票1, these deletions stay in tbl集計表 for any later caller.
        Using dv As New DataView(syuDataSet.tbl集計表)
            dv.RowFilter = "(支給申請総括票FLG=0) OR (法定FLG=9)"
            For Each drv As DataRowView In dv
                drv.Delete()
            Next
        End Using

        Dim condList = New List(Of String)

        If w保険種別 > 0 Then
            condList.Add("(保険種別ｺｰﾄﾞ=" & w保険種別 & ")")
        End If
        If Not String.IsNullOrEmpty(w保険者番号) Then
            condList.Add("(請求先番号='" & w保険者番号 & "')")
        End If

        Using dv As New DataView(syuDataSet.tbl集計表)
            dv.RowFilter = String.Join(" AND ", condList)
            If dv.Count = 0 Then
                MessageBox.Show("該当するデータはありません。", "データなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            ' Grouping keeps 法定FLG and 県番号, but the aggregate filter below does not use them, so
            ' groups that differ only in those two columns receive the same totals.
            Dim table = dv.ToTable(True, "請求先番号", "施術種別", "本人家族FLG", "法定FLG", "県番号")
            table.Columns.Add("請求先名", GetType(String))
            table.Columns.Add("件数", GetType(Decimal))
            table.Columns.Add("施術金額", GetType(Decimal))
            table.Columns.Add("一部負担金", GetType(Decimal))

            For Each row As DataRow In table.Rows
                ' Counts, fee totals and partial-payment totals are taken per billing number,
                ' treatment type and 本人家族FLG value, over all remaining rows.
                Dim w = String.Format("請求先番号='" & row("請求先番号") & "' AND 施術種別=" & row("施術種別") & " AND 本人家族FLG=" & row("本人家族FLG"))
                row("請求先名") = syuDataSet.tbl集計表.Compute("MAX(請求先名)", w)
                row("件数") = syuDataSet.tbl集計表.Compute("COUNT(患者ID)", w)
                row("施術金額") = syuDataSet.tbl集計表.Compute("SUM(施術合計額)", w)
                row("一部負担金") = syuDataSet.tbl集計表.Compute("SUM(一部負担金)", w)
            Next

            ' 法定FLG values 1–3 are stored as 1, and any other value is stored unchanged.
            For Each row As DataRow In table.Rows
                Dim w法定FLG As Integer = 1
                Select Case row("法定FLG")
                    Case 1, 2, 3

                    Case Else
                        w法定FLG = row("法定FLG")
                End Select
                ' Added by position, so the order must follow the column order of tbl集計表_支給申請総括票2;
                ' 本人家族FLG is stored raw, not folded into 本人 and 家族.
                syuDataSet.tbl集計表_支給申請総括票2.Rows.Add(row("県番号").ToString, row("請求先番号").ToString, row("請求先名").ToString, row("施術種別").ToString, row("本人家族FLG"), row("件数"), row("施術金額"), row("一部負担金"), w法定FLG)
            Next
        End Using

        Return True

    End Function

    ''' <summary>
    ''' Sets the module's billing number and name from a four-character prefix; the ByRef argument
    ''' is read but never changed.
    ''' </summary>
    Public Sub 後高県コード変換(ByRef w後高番号 As String)
        Select Case w後高番号
            ' Prefixes "3901" through "3947" each map to a fixed eight-digit number beginning with
            ' the same four digits and to a prefecture name.
            Case "3901"
                請求先保険者番号 = "39010004"
                請求先保険者名 = "北海道"
            Case "3902"
                請求先保険者番号 = "39020003"
                請求先保険者名 = "青森県"
            Case "3903"
                請求先保険者番号 = "39030002"
                請求先保険者名 = "岩手県"
            Case "3904"
                請求先保険者番号 = "39040001"
                請求先保険者名 = "宮城県"
            Case "3905"
                請求先保険者番号 = "39050000"
                請求先保険者名 = "秋田県"
            Case "3906"
                請求先保険者番号 = "39060009"
                請求先保険者名 = "山形県"
            Case "3907"
                請求先保険者番号 = "39070008"
                請求先保険者名 = "福島県"
            Case "3908"
                請求先保険者番号 = "39080007"
                請求先保険者名 = "茨城県"
            Case "3909"
                請求先保険者番号 = "39090006"
                請求先保険者名 = "栃木県"
            Case "3910"
                請求先保険者番号 = "39100003"
                請求先保険者名 = "群馬県"
            Case "3911"
                請求先保険者番号 = "39110002"
                請求先保険者名 = "埼玉県"
            Case "3912"
                請求先保険者番号 = "39120001"
                請求先保険者名 = "千葉県"
            Case "3913"
                請求先保険者番号 = "39130000"
                請求先保険者名 = "東京都"
            Case "3914"
                請求先保険者番号 = "39140009"
                請求先保険者名 = "神奈川県"
            Case "3915"
                請求先保険者番号 = "39150008"
                請求先保険者名 = "新潟県"
            Case "3916"
                請求先保険者番号 = "39160007"
                請求先保険者名 = "富山県"
            Case "3917"
                請求先保険者番号 = "39170006"
                請求先保険者名 = "石川県"
            Case "3918"
                請求先保険者番号 = "39180005"
                請求先保険者名 = "福井県"
            Case "3919"
                請求先保険者番号 = "39190004"
                請求先保険者名 = "山梨県"
            Case "3920"
                請求先保険者番号 = "39200001"
                請求先保険者名 = "長野県"
            Case "3921"
                請求先保険者番号 = "39210000"
                請求先保険者名 = "岐阜県"
            Case "3922"
                請求先保険者番号 = "39220009"
                請求先保険者名 = "静岡県"
            Case "3923"
                請求先保険者番号 = "39230008"
                請求先保険者名 = "愛知県"
            Case "3924"
                請求先保険者番号 = "39240007"
                請求先保険者名 = "三重県"
            Case "3925"
                請求先保険者番号 = "39250006"
                請求先保険者名 = "滋賀県"
            Case "3926"
                請求先保険者番号 = "39260005"
                請求先保険者名 = "京都府"
            Case "3927"
                請求先保険者番号 = "39270004"
                請求先保険者名 = "大阪府"
            Case "3928"
                請求先保険者番号 = "39280003"
                請求先保険者名 = "兵庫県"
            Case "3929"
                請求先保険者番号 = "39290002"
                請求先保険者名 = "奈良県"
            Case "3930"
                請求先保険者番号 = "39300009"
                請求先保険者名 = "和歌山県"
            Case "3931"
                請求先保険者番号 = "39310008"
                請求先保険者名 = "鳥取県"
            Case "3932"
                請求先保険者番号 = "39320007"
                請求先保険者名 = "島根県"
            Case "3933"
                請求先保険者番号 = "39330006"
                請求先保険者名 = "岡山県"
            Case "3934"
                請求先保険者番号 = "39340005"
                請求先保険者名 = "広島県"
            Case "3935"
                請求先保険者番号 = "39350004"
                請求先保険者名 = "山口県"
            Case "3936"
                請求先保険者番号 = "39360003"
                請求先保険者名 = "徳島県"
            Case "3937"
                請求先保険者番号 = "39370002"
                請求先保険者名 = "香川県"
            Case "3938"
                請求先保険者番号 = "39380001"
                請求先保険者名 = "愛媛県"
            Case "3939"
                請求先保険者番号 = "39390000"
                請求先保険者名 = "高知県"
            Case "3940"
                請求先保険者番号 = "39400007"
                請求先保険者名 = "福岡県"
            Case "3941"
                請求先保険者番号 = "39410006"
                請求先保険者名 = "佐賀県"
            Case "3942"
                請求先保険者番号 = "39420005"
                請求先保険者名 = "長崎県"
            Case "3943"
                請求先保険者番号 = "39430004"
                請求先保険者名 = "熊本県"
            Case "3944"
                請求先保険者番号 = "39440003"
                請求先保険者名 = "大分県"
            Case "3945"
                請求先保険者番号 = "39450002"
                請求先保険者名 = "宮崎県"
            Case "3946"
                請求先保険者番号 = "39460001"
                請求先保険者名 = "鹿児島県"
            Case "3947"
                請求先保険者番号 = "39470000"
                請求先保険者名 = "沖縄県"
            ' For any other prefix, the number is the prefix followed by three half-width spaces
            ' and one full-width space, and the name is empty, so after the suffix below the name
            ' is the suffix alone.
            Case Else
                請求先保険者番号 = w後高番号 & "   　"
                請求先保険者名 = ""
        End Select
        請求先保険者名 = 請求先保険者名 & "後期高齢者医療広域連合"
    End Sub

End Module
