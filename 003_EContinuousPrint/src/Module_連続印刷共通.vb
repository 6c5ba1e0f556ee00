''' <summary>
''' Fills repDataSet tables for batch printing of レセプト, 施術報告書, 状態記入書 and 領収書 forms, reading through
''' the shared Cmd and Rdr and many module-level M_, F_ and Z_ fields. レセプト印刷データ作成 handles one
''' patient per call: it resets the F_ and Z_ fields, loads the 連続印刷 query and the 往療 and 施術 sheets
''' into them, calls 施術明細集計 and Module_Calculate.レセプト内訳データ作成, then writes the 患者, 傷病, 施術 and 人体図
''' rows. 施術報告書データ作成 and 状態記入書データ作成 take either one patient ID or, with an empty ID, every row whose
''' 連続発行FLG is 1. 領収書_連続印刷 reads back rows already in repDataSet, so it has to run after the receipt
''' rows are built. Every method reuses the one Rdr, so each reader is closed before the next query
''' opens, and 状態記入書 depends on being called while the reader sits on a row.
''' </summary>
Module Module_連続印刷共通

#Region "【印刷設定】連続印刷"
    ''' <summary>
    ''' Six defaults, one per print-name column set, are copied into locals for each patient when
    ''' that patient's row is built. Only the two 委任欄 flags are adjusted per patient, and only when
    ''' they start at 0, so changing these values changes every later patient in the batch.
    ''' </summary>
    Public Mh申請欄氏名FLG As Integer = 1   '0=申請者名あり（申請）、1=申請者名あり（委任）、2=申請者名なし（申請）、3=申請者名なし（委任）
    Public Mh委任欄氏名FLG As Integer = 1
    Public Mh施術欄氏名FLG As Integer = 1
    Public Mf申請欄氏名FLG As Integer = 1   '0=申請者名あり（申請）、1=申請者名あり（委任）、2=申請者名なし（申請）、3=申請者名なし（委任）
    Public Mf委任欄氏名FLG As Integer = 1
    Public Mf施術欄氏名FLG As Integer = 1
#End Region

    ''' <summary>
    ''' Builds one patient's rows in tblレセプト患者, tblレセプト傷病, tblレセプト施術 and tblレセプト人体図. The F_ and Z_
    ''' fields are reset first and then filled from the queries, so the two calls made after the 施術
    ''' loop run with this patient's values in place. Apart from the 往療 list, each query reads only
    ''' its first row.
    ''' </summary>
    Public Sub レセプト印刷データ作成(z患者ID As String)
        ' F is the index shared by the two clear loops, the 31-day loop and the 従事施術者 loop.
        Dim F As Integer

        'フラグ、金額などをクリア
        F_マッサージFLG = 0
        ' F_鍼FLG, F_灸FLG and F_電療FLG are later counted with +=, and the body-part flags are only
        ' ever set to 1, so this reset keeps one patient's values from carrying into the next
        ' patient of a batch.
        F_変形徒手FLG = 0
        F_温罨法FLG = 0
        F_鍼FLG = 0
        F_灸FLG = 0
        F_電療FLG = 0
        F_電気鍼FLG = 0
        F_電気温灸器FLG = 0
        F_電気光線器具FLG = 0
        F_往療FLG = 0

        Z_料金FLG = 0
        Z_初療日 = 0
        Z_初検料FLG = 0

        Z_まる福種別 = 0
        Z_まる福自己負担割合 = 0
        Z_まる福自己負担額 = 0
        Z_まる福償還払FLG = 0
        Z_負担割合 = 0

        Z_施術別 = 0
        Z_部位数 = 0
        Z_部位数2 = 0
        Z_肢数 = 0
        Z_鍼灸 = 0
        Z_術数 = 0

        Z_施術報告書交付料 = 0
        Z_施術報告書交付日 = 0

        Z_マ躰幹 = 0
        Z_マ右上肢 = 0
        Z_マ左上肢 = 0
        Z_マ右下肢 = 0
        Z_マ左下肢 = 0
        Z_マ躰幹2 = 0
        Z_マ右上肢2 = 0
        Z_マ左上肢2 = 0
        Z_マ右下肢2 = 0
        Z_マ左下肢2 = 0
        Z_変右上肢 = 0
        Z_変左上肢 = 0
        Z_変右下肢 = 0
        Z_変左下肢 = 0

        '往療明細クリア
        For F = 0 To Z_往療明細.Length - 1
            ' Slot 0 is rewritten below with the clinic, and slots from 1 upward with this
            ' patient's 往療 rows. Every slot is cleared because the per-day lookup compares 前患家名
            ' against all slots, so a leftover name from the previous patient could otherwise
            ' match.
            With Z_往療明細(F)
                .前患家名 = ""
                .住所 = ""
                .距離 = 0
                .特別地域 = 0
            End With
        Next

        'レセプト明細クリア
        For F = 0 To Z_施術明細.Length - 1
            ' Days with no treatment, or whose 前患家名 is the dash value, never get their visit
            ' fields set below, so they must start from these blanks.
            With Z_施術明細(F)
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

        'レセプト文書
        Cmd.CommandText = "SELECT * FROM [Q_連続印刷] WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows Then
            Rdr.Read()

            '施術種別　０：マッサージ、それ以外：はり・きゅう
            If Rdr("施術種別") = 0 Then 'マ
                ' Z_施術別 0 means massage and 1 means はり・きゅう. It later decides the 摘要 prefix lines,
                ' the 機関CD choice and whether per-day counts are made.
                Z_施術別 = 0

                '部位数
                If Rdr("ﾏｯｻｰｼﾞ部位数") >= 1 Then
                    ' F_マッサージFLG and Z_部位数 are set only when at least one part is recorded. A
                    ' count of 0 leaves the reset values in place.
                    F_マッサージFLG = 1
                    Z_部位数 = Rdr("ﾏｯｻｰｼﾞ部位数")

                    ' Each part flag is set to 1 only when its column is exactly 1. Any other
                    ' value leaves the 0 from the reset.
                    If Rdr("@躰幹") = 1 Then Z_マ躰幹 = 1
                    If Rdr("@右上肢") = 1 Then Z_マ右上肢 = 1
                    If Rdr("@左上肢") = 1 Then Z_マ左上肢 = 1
                    If Rdr("@右下肢") = 1 Then Z_マ右下肢 = 1
                    If Rdr("@左下肢") = 1 Then Z_マ左下肢 = 1

                    ' The second part set is read only when the first count is at least 1, so a
                    ' second-set count on its own is ignored.
                    If Rdr("ﾏｯｻｰｼﾞ部位数2") >= 1 Then
                        Z_部位数2 = Rdr("ﾏｯｻｰｼﾞ部位数2")

                        If Rdr("@躰幹2") = 1 Then Z_マ躰幹2 = 1
                        If Rdr("@右上肢2") = 1 Then Z_マ右上肢2 = 1
                        If Rdr("@左上肢2") = 1 Then Z_マ左上肢2 = 1
                        If Rdr("@右下肢2") = 1 Then Z_マ右下肢2 = 1
                        If Rdr("@左下肢2") = 1 Then Z_マ左下肢2 = 1
                    End If
                End If

                '変形徒手肢数
                If Rdr("変形徒手肢数") >= 1 Then
                    F_変形徒手FLG = 1
                    ' Z_肢数 takes the raw column value, while the four limb flags follow the same
                    ' set-only-on-1 rule as the massage parts.
                    Z_肢数 = Rdr("変形徒手肢数")

                    If Rdr("変形徒手（右上肢）") = 1 Then Z_変右上肢 = 1
                    If Rdr("変形徒手（左上肢）") = 1 Then Z_変左上肢 = 1
                    If Rdr("変形徒手（右下肢）") = 1 Then Z_変右下肢 = 1
                    If Rdr("変形徒手（左下肢）") = 1 Then Z_変左下肢 = 1
                End If

                '温罨法等
                F_温罨法FLG = Rdr("温罨法等")

            Else 'はり
                Z_施術別 = 1
                Z_鍼灸 = Rdr("鍼灸施術内容ｺｰﾄﾞ")

                ' Codes 1 and 2 each give one 術. Every other code gives 2, including code 3, which
                ' the 登録番号 logic below treats as both licences.
                Select Case Z_鍼灸
                    Case 1 'はり
                        Z_術数 = 1
                    Case 2 'きゅう
                        Z_術数 = 1
                    Case Else
                        Z_術数 = 2
                End Select

                '電療処理
                Dim z電療 As String = String.Format("{0:D3}", Integer.Parse(Rdr("鍼灸電療")))
                ' The 鍼灸電療 number is zero-padded to three digits, and each digit becomes one flag.
                ' For example, 101 gives "101", so 電気鍼=1, 電気温灸器=0 and 電気光線器具=1, while 11 gives
                ' "011". A non-integer value makes Integer.Parse throw. A value above 999 gives
                ' more than three digits, and only the first three are read.
                F_電気鍼FLG = Mid$(z電療, 1, 1)
                F_電気温灸器FLG = Mid$(z電療, 2, 1)
                F_電気光線器具FLG = Mid$(z電療, 3, 1)
            End If

            ' 往療種別 is copied as is. The 患者 row later treats 1 as the case in which 往療理由 and its
            ' three codes are printed.
            F_往療FLG = Rdr("往療種別")

            'まる福保険種別
            Z_まる福種別 = Rdr("まる福種別")

            ' Only codes 0 to 3 are copied; any other code leaves the 0 set at the start.
            If Rdr("（まる福）自己負担") = 0 Then Z_まる福自己負担割合 = 0
            If Rdr("（まる福）自己負担") = 1 Then Z_まる福自己負担割合 = 1
            If Rdr("（まる福）自己負担") = 2 Then Z_まる福自己負担割合 = 2
            If Rdr("（まる福）自己負担") = 3 Then Z_まる福自己負担割合 = 3

            ' The amount and the reimbursement flag are copied without range checks. A Z_まる福償還払FLG
            ' of 0 later causes the まる福 申請者, 委任者 and bank columns to be filled.
            Z_まる福自己負担額 = Rdr("（まる福）自己負担額")
            Z_まる福償還払FLG = Rdr("（まる福）償還払FLG")

            '施術報告書交付料
            If Rdr("@施術報告書交付FLG") = 1 Then
                ' The fee comes from the fixed T_施術報告書交付料, not from a column. When the flag is not
                ' 1, both the fee and the day stay 0.
                Z_施術報告書交付料 = T_施術報告書交付料
                Z_施術報告書交付日 = Rdr("交付日（日）")
            End If

            Z_料金FLG = Rdr("保険種別_料金FLG")

            '負担割合
            Select Case Rdr("負担割合")
                ' Codes are paired by ratio here, since the pair only matters for the
                ' public-expense split further down. A code not listed leaves Z_負担割合 at the 0
                ' set at the start.
                Case 0 '１割
                    Z_負担割合 = 1
                Case 1 '３割
                    Z_負担割合 = 3
                Case 2 '３割
                    Z_負担割合 = 3
                Case 3 '２割
                    Z_負担割合 = 2
                Case 4 '２割
                    Z_負担割合 = 2
                Case 9 '報告書のみ
                    Z_負担割合 = 0
            End Select

            '初療年月日（日付）
            If IsDate(Rdr("初療年月日")) Then
                ' Z_初療日 is set only when the first-treatment date falls in the same year and month
                ' as M月度, which must parse as a date. For example, a 初療年月日 on the 15th of the
                ' processed month gives 15, while one in an earlier month leaves 0. That 0 later
                ' sets item 6 of tblレセプト施術 to 0 and makes start-day mode 2 fall back to day 1.
                If Date.Parse(Rdr("初療年月日")).ToString("yyyy/MM") = Date.Parse(M月度).ToString("yyyy/MM") Then
                    Z_初療日 = Rdr("初療年月日").Day
                End If
            End If

            Z_初検料FLG = Rdr("初検料FLG")

            '施術所距離
            Z_往療明細(0).前患家名 = "施術所"
            ' The clinic address is cut after the first 県 and capped at 80 characters, so "A県B市"
            ' becomes "B市". With no 県, InStr returns 0 and the whole address from character 1 is
            ' kept.
            Z_往療明細(0).住所 = Mid$(M施術所住所, InStr(M施術所住所, "県") + 1, 80)
            ' Slot 0 always describes the clinic under the name 施術所, so a day whose 前患家名 is 施術所
            ' picks up this distance and special-area flag.
            Z_往療明細(0).距離 = Rdr("施術所距離")
            Z_往療明細(0).特別地域 = Rdr("施術所特別地域FLG")

            Call Rdr("保険種別ｺｰﾄﾞ").ToString
            Call Rdr("保険者番号").ToString

        End If
        Rdr.Close()

        '往療明細
        Dim F往療回数 As Integer = 1
        Cmd.CommandText = "SELECT * FROM [E_患者シート（往療）] WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        Rdr = Cmd.ExecuteReader
        While Rdr.Read
            Z_往療明細(F往療回数).前患家名 = Rdr("前患家名").ToString
            Z_往療明細(F往療回数).住所 = Rdr("住所").ToString
            Z_往療明細(F往療回数).距離 = Rdr("距離")
            Z_往療明細(F往療回数).特別地域 = Rdr("特別地域FLG")

            F往療回数 += 1
        End While
        Rdr.Close()

        'レセプト明細
        Cmd.CommandText = "SELECT * FROM [E_患者シート（施術）] WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows Then
            Rdr.Read()

            ' Only the first 施術 sheet row is used. Its day columns 1 to 31 go to Z_施術明細 slots 0 to
            ' 30, with 日 set to the day number.
            For F = 1 To 31
                With Z_施術明細(F - 1)
                    .日 = F
                    .施術A = Rdr("施術A" & F)
                    .施術B = Rdr("施術B" & F)
                    .施術C = Rdr("施術C" & F)

                    ' Visit details are attached only on days where 施術A or 施術B is above 0 and 前患家名
                    ' is not the dash. The name is then looked up among the 往療 slots, and the
                    ' first slot with the same name supplies distance, address and special area.
                    ' If no slot matches, those three keep their cleared values.
                    If Rdr("施術A" & F) > 0 OrElse Rdr("施術B" & F) > 0 Then
                        '施術行に前患家名、往療距離と訪問施術を設定
                        If Rdr("前患家名" & F).ToString <> "－" Then
                            .前患家名 = Rdr("前患家名" & F).ToString
                            .訪問FLG = Rdr("訪問施術" & F).ToString

                            For F住所 As Integer = 0 To Z_往療明細.Length - 1
                                If .前患家名 = Z_往療明細(F住所).前患家名 Then
                                    .往療距離 = Z_往療明細(F住所).距離
                                    .往療住所 = Z_往療明細(F住所).住所
                                    .特別地域 = Z_往療明細(F住所).特別地域
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                    ' 施術者番号 is copied for all 31 days, whether or not treatment took place that
                    ' day.
                    .施術者番号 = Rdr("施術者番号" & F).ToString

                    'SEXT:施術別＝はり且つ
                    'SEXT:施術Aが０以外且つ施術Bが０の場合-F_鍼FLG(+1)
                    'SEXT:施術Aが０且つ施術Bが０以外の場合-F_灸FLG(+1)
                    'SEXT:施術Cが０以外の場合-F_電療FLG(+1)
                End With

                ' For はり・きゅう, a day with only 施術A counts as a はり day, a day with only 施術B as a きゅう
                ' day, and a day with both counts as neither; 施術C counts separately as an 電療 day.
                ' For example, days A=1/B=0, A=1/B=1 and A=0/B=2 give F_鍼FLG=1 and F_灸FLG=1.
                If Z_施術別 = 1 Then 'はり
                    If Rdr("施術A" & F) > 0 AndAlso Rdr("施術B" & F) = 0 Then F_鍼FLG += 1
                    If Rdr("施術A" & F) = 0 AndAlso Rdr("施術B" & F) > 0 Then F_灸FLG += 1
                    If Rdr("施術C" & F) > 0 Then F_電療FLG += 1
                End If
            Next
        End If
        Rdr.Close()

        '施術集計処理
        Call 施術明細集計(z患者ID, M月度)

        'レセプト内訳データ作成
        Call Module_Calculate.レセプト内訳データ作成(z患者ID)

        ' These locals default to blank or 0, so any output column whose source row or Select case
        ' is missing is written blank rather than with another patient's value.
        Dim treate As String = ""           '患者名
        Dim futug_addr As String = ""       '委任者名
        Dim futug_zipcode As String = ""    '委任者郵便番号
        Dim futug_addr_ins As String = ""   '委任者住所
        Dim addr As String = ""             '委任者名（まる福）
        Dim addr_inin As String = ""        '委任者住所（まる福）
        Dim insname As String = ""          '被保険者名
        Dim zipcode As String = ""          '被保険者郵便番号
        Dim addr_ins As String = ""         '被保険者住所
        Dim phone As String = ""            '被保険者電話番号
        Dim insname_wa As String = ""       '被保険者名（委任欄）
        Dim addraddr As String = ""         '被保険者住所（委任欄）
        Dim kyufu_fam As Integer = 0        'まる福申請者FLG
        Dim treate_kana As String = ""      'まる福申請者名
        Dim bagoinfo As String = ""         '申請者名（まる福）
        Dim zipcode_sin As String = ""      '申請者郵便番号
        Dim tekiyo As String = ""           '申請者住所
        Dim tel_sin As String = ""          '申請者電話番号
        Dim mark As String = ""             '登録番号（資格系）
        Dim syubetsu_y As Integer = 0       '預金種別
        Dim bank As String = ""             '金融機関名
        Dim syubetsu_k As Integer = 0       '金融機関種別
        Dim shiten As String = ""           '支店名
        Dim syubetsu_s As Integer = 0       '支店種別
        Dim kouza_no As String = ""         '口座番号
        Dim kouza_meiginin As String = ""   '口座名義人
        Dim kouza_kana As String = ""       '口座名義人カナ
        Dim syurui As Integer = 0           '預金種別（まる福）
        Dim bank2 As String = ""            '金融機関名（まる福）
        Dim syubetsu_k2 As Integer = 0      '金融機関種別（まる福）
        Dim shiten2 As String = ""          '支店名（まる福）
        Dim syubetsu_s2 As Integer = 0      '支店種別（まる福）
        Dim kouza_no2 As String = ""        '口座番号（まる福）
        Dim kouza_meiginin2 As String = ""  '口座名義人（まる福）
        Dim kouza_kana2 As String = ""      '口座名義人カナ（まる福）

        Dim hou_f As Integer = 0     '法定のフラグ
        ' This starts from @ﾚｾﾌﾟﾄ施術者番号 and may be overridden by @施術者番号 below. Its value chooses
        ' how the 登録番号 text is built.
        Dim Zレセプト施術者番号 As Integer = 0     '「共通」レセプト上の施術者番号
        Dim Z行_支払機関 As Integer = 0
        Dim Z行_委任代理人 As Integer = 0
        Dim Z括弧_符号 As String = ""

        ' The print-name flags are copied to locals so that the per-patient raises below change
        ' only this patient's row, not the module defaults used for the next patient.
        Dim Zh申請欄氏名FLG As Integer = Mh申請欄氏名FLG
        Dim Zh委任欄氏名FLG As Integer = Mh委任欄氏名FLG
        Dim Zh施術欄氏名FLG As Integer = Mh施術欄氏名FLG
        Dim Zf申請欄氏名FLG As Integer = Mf申請欄氏名FLG
        Dim Zf委任欄氏名FLG As Integer = Mf委任欄氏名FLG
        Dim Zf施術欄氏名FLG As Integer = Mf施術欄氏名FLG

        Dim tenki As Integer = 0     '転帰区分
        Dim Z自宅往療FLG As Integer = 0     '往療の有無
        Dim z往療距離 As Double = 0
        Dim Z往療回数 As Integer = 0

        Dim r As String = ""
        Dim y As String = ""
        Dim m As String = ""
        Dim d As String = ""

        ' The 患者 row is created before its query and added after the 保険証 and date blocks even when
        ' no row is found. In that case the patient ID and the first block of columns keep their
        ' defaults.
        Dim Zrow As DataRow = repDataSet.tblレセプト患者.NewRow()

        Cmd.CommandText = "SELECT * FROM [Q_連続印刷（tblレセプト患者）] WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        Rdr = Cmd.ExecuteReader

        If Rdr.HasRows Then
            Rdr.Read()
            treate = Rdr("患者名").ToString

            Dim Zw生年月日 As String = ""
            ' A birth year of "0" means no date. Otherwise each part is right-aligned in two
            ' characters, so year 5, month 3, day 9 gives " 5年  3月  9日生". Because the argument is
            ' a string, the # in {0,2:#} has no effect beyond the width.
            If Rdr("生年月日（年）").ToString <> "0" Then
                Zw生年月日 = Zw生年月日 & String.Format("{0,2:#}", Rdr("生年月日（年）").ToString) & "年 "
                Zw生年月日 = Zw生年月日 & String.Format("{0,2:#}", Rdr("生年月日（月）").ToString) & "月 "
                Zw生年月日 = Zw生年月日 & String.Format("{0,2:#}", Rdr("生年月日（日）").ToString) & "日生"
            Else
                Zw生年月日 = "  年   月   日生"
            End If

            ' The 負担割合 code is split into the ratio ZF公費併用 (1, 2 or 3, or 0 for code 9) and Z公費最初,
            ' which tells apart the two codes that share a ratio. Unlisted codes leave both at 0.
            Dim ZF公費併用 As Integer = 0
            Dim Z公費最初 As Integer = 0
            '負担割合と公費
            Select Case Rdr("負担割合")
                Case 0   ' １割
                    ZF公費併用 = 1
                    Z公費最初 = 1
                Case 1 ' 3割
                    ZF公費併用 = 3
                    Z公費最初 = 1
                Case 2 ' 3割
                    ZF公費併用 = 3
                    Z公費最初 = 0
                Case 3 ' 2割
                    ZF公費併用 = 2
                    Z公費最初 = 0
                Case 4 ' 2割
                    ZF公費併用 = 2
                    Z公費最初 = 1
                Case 9
                    ZF公費併用 = 0
                    Z公費最初 = 0
            End Select

            Dim Z世帯主でない本人 As Integer = 0
            ' Z世帯主でない本人 becomes 1 only for a relationship other than 本人 whose 世帯主でない本人 column is
            ' 0. The column itself is still written unchanged to item 12.
            If Rdr("続柄").ToString <> "本人" Then
                If Rdr("世帯主でない本人") = 0 Then
                    Z世帯主でない本人 = 1
                End If
            End If

            Dim Z給付区分_種類 As Integer = 0
            If Rdr("続柄").ToString = "本人" Then
                Z給付区分_種類 = 2 '本人
            Else
                Z給付区分_種類 = 6 '家族
            End If
            ' The 給付区分 starts as 2 for 本人 or 6 for family and is then overridden by the ratio
            ' pair. Code 0 (1, 1) and code 4 (2, 1) give 8, code 3 (2, 0) gives 4, and code 1 (3,
            ' 1) gives 0. Code 2 (3, 0) and code 9 keep 2 or 6.
            If ZF公費併用 = 1 And Z公費最初 = 1 Then
                Z給付区分_種類 = 8 '２併
            End If
            If ZF公費併用 = 2 Then
                If Z公費最初 = 1 Then
                    Z給付区分_種類 = 8 '２併
                Else
                    Z給付区分_種類 = 4
                End If
            End If
            If ZF公費併用 = 3 And Z公費最初 = 1 Then
                Z給付区分_種類 = 0
            End If

            ' hou_f drives the 機関CD rules below: above 3, the code can be blanked by the print
            ' flag, and only values of 3 or below get the out-of-area substitution.
            hou_f = Rdr("@法定FLG")
            tenki = Rdr("転帰")
            Z自宅往療FLG = Rdr("往療種別")
            z往療距離 = Rdr("施術所距離")
            Z往療回数 = Rdr("レセプト回数")
            Zレセプト施術者番号 = Rdr("@ﾚｾﾌﾟﾄ施術者番号")
            Z行_支払機関 = Rdr("@ﾚｾﾌﾟﾄ支払機関")
            Z行_委任代理人 = Rdr("@ﾚｾﾌﾟﾄ委任代理人")
            Z括弧_符号 = Rdr("ﾚｾﾌﾟﾄ保種略称").ToString

            ' A negative @施術者番号 or @委任代理人 keeps the ﾚｾﾌﾟﾄ value read just above; 0 or more
            ' replaces it.
            If Rdr("@施術者番号") >= 0 Then Zレセプト施術者番号 = Rdr("@施術者番号")
            If Rdr("@委任代理人") >= 0 Then Z行_委任代理人 = Rdr("@委任代理人")

            ' A 委任欄 flag is raised from 0 to 1 for this patient only. The Zh flag is raised when
            ' 申請者名印字FLG is positive and not 2, and the Zf flag when it is positive and not 1. For
            ' example, a value of 1 raises only Zh, 2 raises only Zf, and 3 raises both.
            If Zh委任欄氏名FLG = 0 Then
                If Rdr("申請者名印字FLG") > 0 Then
                    If Rdr("申請者名印字FLG") <> 2 Then Zh委任欄氏名FLG = 1
                End If
            End If
            If Zf委任欄氏名FLG = 0 Then
                If Rdr("申請者名印字FLG") > 0 Then
                    If Rdr("申請者名印字FLG") <> 1 Then Zf委任欄氏名FLG = 1
                End If
            End If

            kyufu_fam = Rdr("まる福申請者FLG")
            Dim Z償還払FLG As Integer = Rdr("（まる福）償還払FLG")

            '-----------------------
            '【領収書の日付】
            '-----------------------
            r = Rdr("領収書（年号）").ToString
            ' r holds the receipt era, and y, m and d hold the receipt year, month and day as
            ' text. They are written to items 27 to 30 of tblレセプト施術.
            y = Rdr("領収書（年）").ToString
            m = Rdr("領収書（月）").ToString
            d = Rdr("領収書（日）").ToString

            ' Columns are set by position, so the column order of tblレセプト患者 must match these
            ' indexes. Index 127 is never set in this method and keeps its default.
            With Zrow
                .Item(0) = z患者ID

                .Item(1) = treate  '患者名
                .Item(2) = Rdr("ﾌﾘｶﾞﾅ").ToString
                .Item(3) = Rdr("施術種別")
                .Item(4) = Rdr("性別")
                .Item(5) = Rdr("生年月日（年号）")
                .Item(6) = Rdr("生年月日（年号名）")
                .Item(7) = Rdr("生年月日（年）").ToString
                .Item(8) = Rdr("生年月日（月）").ToString
                .Item(9) = Rdr("生年月日（日）").ToString
                .Item(10) = Zw生年月日    '年月日まとめ
                .Item(11) = Rdr("続柄").ToString
                .Item(12) = Rdr("世帯主でない本人")
                .Item(13) = Rdr("保険種別ｺｰﾄﾞ")
                .Item(14) = Rdr("保険種別名").ToString
                .Item(15) = Z括弧_符号
                .Item(16) = hou_f
                .Item(17) = ZF公費併用
                .Item(18) = Z世帯主でない本人
                .Item(19) = Z給付区分_種類
                ' 往療理由 text is printed only when 往療種別 reads exactly "1". The reason codes in items
                ' 119 to 121 follow the same test and are 0 otherwise.
                .Item(20) = IIf(Rdr("往療種別").ToString = "1", Rdr("往療理由").ToString, "")

                'まる福
                .Item(40) = Z_まる福種別
                .Item(41) = Rdr("まる福略称名").ToString
                .Item(42) = Rdr("（まる福）自己負担")
                .Item(43) = Rdr("（まる福）自己負担額")
                .Item(44) = Z_まる福償還払FLG
                ' A まる福種別 of 0 or less blanks the welfare number, the municipality and the
                ' recipient number.
                .Item(45) = IIf(Rdr("まる福種別") <= 0, "", Rdr("（まる福）福祉番号").ToString)
                .Item(46) = IIf(Rdr("まる福種別") <= 0, "", Rdr("（まる福）市町村名").ToString)
                .Item(47) = IIf(Rdr("まる福種別") <= 0, "", Rdr("（まる福）受給者番号").ToString)

                If Rdr("往療種別") = 1 Then
                    .Item(118) = 1
                    .Item(119) = Rdr("往療理由ｺｰﾄﾞ1")
                    .Item(120) = Rdr("往療理由ｺｰﾄﾞ2")
                    .Item(121) = Rdr("往療理由ｺｰﾄﾞ3")
                Else
                    .Item(118) = 0
                    .Item(119) = 0
                    .Item(120) = 0
                    .Item(121) = 0
                End If

                .Item(122) = Rdr("要介護度").ToString
                .Item(123) = Rdr("施術終了FLG")
                .Item(124) = M会社名1
                .Item(125) = M会社名2
                .Item(126) = 0
                .Item(129) = Rdr("連合会福祉番号FLG")
            End With

        End If
        Rdr.Close()

        '-------------------
        '　保険証情報
        '-------------------
        Cmd.CommandText = "SELECT * FROM [E_患者シート（保険証）] WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        Rdr = Cmd.ExecuteReader

        ' If the patient has no 保険証 row, items 21 to 39 and 66 to 68 keep their defaults, and the
        ' insurer number parsed below becomes 0.
        If Rdr.HasRows Then
            Rdr.Read()

            'レセプト用被保険者生年月日
            Dim Zr被保険者生年月日 As String = ""
            If Rdr("生年月日（年）").ToString <> "0" Then
                Zr被保険者生年月日 = Zr被保険者生年月日 & String.Format("{0,2:#}", Rdr("生年月日（年）").ToString) & "年 "
                Zr被保険者生年月日 = Zr被保険者生年月日 & String.Format("{0,2:#}", Rdr("生年月日（月）").ToString) & "月 "
                Zr被保険者生年月日 = Zr被保険者生年月日 & String.Format("{0,2:#}", Rdr("生年月日（日）").ToString) & "日生"
            Else
                Zr被保険者生年月日 = "  年   月   日生"
            End If

            '資格取得
            Dim Zr資格取得 As String = ""
            If Rdr("資格取得（年）").ToString <> "0" Then
                Zr資格取得 = Rdr("資格取得（年号）").ToString & " " & String.Format("{0,2:#}", Rdr("資格取得（年）").ToString) & "年 "
                Zr資格取得 = Zr資格取得 & String.Format("{0,2:#}", Rdr("資格取得（月）").ToString) & "月 "
                Zr資格取得 = Zr資格取得 & String.Format("{0,2:#}", Rdr("資格取得（日）").ToString) & "日"
            Else
                Zr資格取得 = "   年   月   日"
            End If

            '保険者カッコ
            Dim Zr保険者名カッコ As String = ""
            ' The insurer name is trimmed and widened. Names of up to 16 characters get a space
            ' between letters, so a three-letter name ABC becomes "( A B C )", while longer names
            ' are bracketed without spacing. The second StrConv widens the added spaces and
            ' brackets too. An empty name leaves item 23 empty.
            Dim Zr保険者名 As String = StrConv(Rdr("保険者名").ToString.Trim, VbStrConv.Wide)
            If Not String.IsNullOrEmpty(Zr保険者名) Then
                If Zr保険者名.Length > 16 Then
                    Zr保険者名カッコ = "( " & Zr保険者名
                Else
                    Zr保険者名カッコ = "( " & Mid$(Zr保険者名, 1, 1)
                    For Zk As Integer = 2 To Zr保険者名.Length
                        Zr保険者名カッコ = Zr保険者名カッコ & Space(1) & Mid$(Zr保険者名, Zk, 1)
                    Next
                End If
                Zr保険者名カッコ = StrConv((Zr保険者名カッコ) & " )", VbStrConv.Wide)
            End If

            '土台項目
            insname = Rdr("被保険者名").ToString
            zipcode = Rdr("郵便番号").ToString
            addr_ins = Rdr("住所").ToString
            phone = Rdr("電話番号").ToString
            ' insname_wa and addraddr start as copies of the insured's name and address. They are
            ' the copies cleared for 委任代理人 2 or 3, while insname and addr_ins stay filled for the
            ' 申請 columns.
            insname_wa = Rdr("被保険者名").ToString
            addraddr = Rdr("住所").ToString

            With Zrow
                .Item(21) = Rdr("保険者番号").ToString
                .Item(22) = Rdr("保険者名").ToString
                .Item(23) = Zr保険者名カッコ
                .Item(24) = Rdr("保険者所在地").ToString
                .Item(25) = Rdr("被保険者証記号").ToString
                .Item(26) = Rdr("被保険者証番号").ToString
                .Item(27) = Rdr("被保険者名").ToString
                .Item(28) = Rdr("被保険者ｶﾅ").ToString
                .Item(29) = Rdr("生年月日（年号ｺｰﾄﾞ）")
                .Item(30) = Rdr("生年月日（年号）")
                .Item(31) = Zr被保険者生年月日
                .Item(32) = Rdr("性別")
                .Item(33) = Rdr("郵便番号").ToString
                .Item(34) = Rdr("住所").ToString
                .Item(35) = Rdr("住所ｶﾅ").ToString
                .Item(36) = Rdr("電話番号").ToString
                .Item(37) = Rdr("事業所の名称").ToString
                .Item(38) = Rdr("事業所の所在地").ToString
                .Item(39) = Zr資格取得
                .Item(66) = Rdr("患者郵便番号").ToString
                .Item(67) = Rdr("患者住所").ToString
                .Item(68) = Rdr("患者電話番号").ToString
            End With

        End If
        Rdr.Close()

        '各種土台計算
        Dim pf_n = 0
        ' pf_n2 is characters 3 and 4 of the insurer number zero-padded to eight digits. For
        ' example, 31130012 gives "13", 1234 becomes "00001234" and gives "00", and a non-numeric
        ' value parses to 0 and also gives "00". Later tests compare it with M県番号.
        Integer.TryParse(Zrow("保険者番号").ToString, pf_n)
        Dim pf_n2 As String = Mid$(String.Format("{0:D8}", pf_n), 3, 2)

        '-------------------
        '　委任等
        '-------------------
        Select Case Z行_委任代理人
            ' Code 0 prints the 委任人 details and 1 the 代理人 details. Codes 2 and 3 leave them blank
            ' and also blank the 委任欄 copies of the insured's name and address. Any other code
            ' changes nothing.
            Case 0
                futug_addr = M委任人名
                futug_zipcode = M委任人郵便番号
                futug_addr_ins = M委任人住所
            Case 1
                futug_addr = M代理人名
                futug_zipcode = M代理人郵便番号
                futug_addr_ins = M代理人住所
            Case 2
                insname_wa = ""
                addraddr = ""
            Case 3
                insname_wa = ""
                addraddr = ""
        End Select

        '-------------------
        '　口座情報
        '-------------------
        Dim bankcode As String = ""
        Dim shitencode As String = ""
        ' Bank details are filled unless 支払機関 is 1 and pf_n2 equals M県番号, in which case all bank
        ' columns stay blank. Inside the block, 委任代理人 0 uses the 委任人 account and 1 the 代理人
        ' account. Codes 2 and 3 leave the account empty, so no suffix is added either.
        If Z行_支払機関 <> 1 OrElse pf_n2 <> M県番号 Then
            Select Case Z行_委任代理人
                Case 0
                    syubetsu_y = M預金種別
                    bank = M金融機関名
                    syubetsu_k = M金融機関種別
                    bankcode = M金融機関CD
                    shiten = M支店名
                    syubetsu_s = M支店種別
                    shitencode = M支店CD
                    kouza_no = M口座番号
                    kouza_meiginin = M口座名義人
                    kouza_kana = M口座名義金額ｶﾅ

                Case 1
                    syubetsu_y = M代理人預金種別
                    bank = M代理人金融機関名
                    syubetsu_k = M代理人金融機関種別
                    bankcode = M代理人金融機関CD
                    shiten = M代理人支店名
                    syubetsu_s = M代理人支店種別
                    shitencode = M代理人支店CD
                    kouza_no = M代理人口座番号
                    kouza_meiginin = M代理人口座名義人
                    kouza_kana = M代理人口座名義金額ｶﾅ

                Case 2
                Case 3
            End Select

            ' The type code appends the institution kind to the name; for example, code 1 turns a
            ' bank name into name & 銀行. Codes outside 1 to 4, or 1 to 6 for branches, add nothing.
            Select Case syubetsu_k
                Case 1 : bank = bank & "銀行"
                Case 2 : bank = bank & "金庫"
                Case 3 : bank = bank & "農協"
                Case 4 : bank = bank & "組合"
            End Select

            Select Case syubetsu_s
                Case 1 : shiten = shiten & "本店"
                Case 2 : shiten = shiten & "支店"
                Case 3 : shiten = shiten & "出張所"
                Case 4 : shiten = shiten & "支所"
                Case 5 : shiten = shiten & "営業部"
                Case 6 : shiten = shiten & "代理店"
            End Select
        End If

        'まる福のときは申請者を設定
        If Z_まる福種別 > 0 Then
            ' For まる福 patients, the applicant is the patient when まる福申請者FLG is 0 and the insured
            ' otherwise. The applicant, 委任者 and second bank columns are filled only when 償還払FLG is
            ' 0, and they always use the 委任人 account, whatever 委任代理人 holds.
            If kyufu_fam = 0 Then
                treate_kana = treate
            Else
                treate_kana = insname
            End If

            If Z_まる福償還払FLG = 0 Then
                bagoinfo = treate_kana   '氏名
                tekiyo = addr_ins   '住所
                zipcode_sin = zipcode '郵便番号
                tel_sin = phone '電話番号
                addr = M委任人名  '委任者名
                addr_inin = M委任人住所  '委任者住所
                syurui = M預金種別
                bank2 = M金融機関名
                syubetsu_k2 = M金融機関種別

                shiten2 = M支店名
                syubetsu_s2 = M支店種別

                kouza_no2 = M口座番号
                kouza_meiginin2 = M口座名義人
                kouza_kana2 = M口座名義金額ｶﾅ

                Select Case syubetsu_k2
                    Case 1 : bank2 = bank2 & "銀行"
                    Case 2 : bank2 = bank2 & "金庫"
                    Case 3 : bank2 = bank2 & "農協"
                    Case 4 : bank2 = bank2 & "組合"
                End Select

                Select Case syubetsu_s2
                    Case 1 : shiten2 = shiten2 & "本店"
                    Case 2 : shiten2 = shiten2 & "支店"
                    Case 3 : shiten2 = shiten2 & "出張所"
                    Case 4 : shiten2 = shiten2 & "支所"
                    Case 5 : shiten2 = shiten2 & "営業部"
                    Case 6 : shiten2 = shiten2 & "代理店"
                End Select
            End If
        End If

        '登録番号
        If Zレセプト施術者番号 = 1 Then
            ' Mode 1 prints the licence for the treatment type: the マ licence for massage, and for
            ' はり・きゅう codes 1, 2 and 3 the 鍼 licence, the 灸 licence, or both joined by 、. Any other
            ' code leaves mark empty. Mode 2 prints M施術者登録番号, mode 3 prints M登録記号番号 and M施術者登録番号
            ' three spaces apart, and any other value prints M登録記号番号.
            If Zrow("施術種別") = 0 Then 'マッサージ
                mark = M免許番号_マ
            Else '鍼灸
                Select Case Z_鍼灸
                    Case 1 'はり
                        mark = M免許番号_鍼
                    Case 2 'きゅう
                        mark = mark & M免許番号_灸
                    Case 3
                        mark = mark & M免許番号_鍼 & "、" & M免許番号_灸
                End Select
            End If
        ElseIf Zレセプト施術者番号 = 2 Then
            mark = M施術者登録番号
        ElseIf Zレセプト施術者番号 = 3 Then
            mark = M登録記号番号 & "   " & M施術者登録番号
        Else
            mark = M登録記号番号
        End If

        '【申請書】施術証明日欄
        '--------------------------------------------------------------------------------
        Dim nengo As String = Date.Parse(M月度).ToString("gg", CI_jaJP)
        ' The year is the two-digit text of CI_jaJP's yy format with leading zeros removed, so
        ' "06" becomes "6". The month is stored as text.
        Dim shinsei As String = Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0"c)
        Dim fuctug As String = Date.Parse(M月度).Month

        Dim Z申請書_実施終了日 As String = ""
        ' This sets the 施術証明 day. Mode 0 takes the month's last day (29 for a February in a leap
        ' year), and mode 1 takes Z_施術終了日. Mode 2 takes the last day only when 転帰 is 1 and Z_施術終了日
        ' otherwise. Mode 3 moves era, year and month to the next month and prints day 1. Any
        ' other mode leaves the day empty, and a day of "0" is blanked when written to the row.
        Select Case F施術証明日
            Case 0  '施術月末日とする
                Z申請書_実施終了日 = DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month)
            Case 1  '施術終了日とする
                Z申請書_実施終了日 = Z_施術終了日.ToString
            Case 2
                If tenki = 1 Then
                    Z申請書_実施終了日 = DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month)
                Else
                    Z申請書_実施終了日 = Z_施術終了日.ToString
                End If
            Case 3
                nengo = DateAdd(DateInterval.Month, 1, Date.Parse(M月度)).ToString("gg", CI_jaJP)   '翌月
                shinsei = DateAdd(DateInterval.Month, 1, Date.Parse(M月度)).ToString("yy", CI_jaJP).TrimStart("0"c)
                fuctug = DateAdd(DateInterval.Month, 1, Date.Parse(M月度)).Month
                Z申請書_実施終了日 = "1"
        End Select

        '【申請書】申請日欄
        '▼▼▼▼▼▼▼▼▼▼▼▼▼▼▼▼▼▼▼
        Dim nengo2 As String = Date.Parse(M月度).ToString("gg", CI_jaJP)
        Dim shinsei2 As String = Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0"c)
        Dim fuctug2 As String = Date.Parse(M月度).Month

        Dim Z申請日_実施終了日 As String = ""
        ' The 申請日 follows the same four modes as the 施術証明 day, chosen here by F申請日.
        Select Case F申請日
            Case 0  '施術月末日とする
                Z申請日_実施終了日 = CStr(DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month))
            Case 1  '施術終了日とする
                Z申請日_実施終了日 = Z_施術終了日.ToString
            Case 2
                If tenki = 1 Then
                    Z申請日_実施終了日 = CStr(DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month))
                Else
                    Z申請日_実施終了日 = Z_施術終了日.ToString
                End If
            Case 3
                nengo2 = DateAdd(DateInterval.Month, 1, Date.Parse(M月度)).ToString("gg", CI_jaJP)   '翌月
                shinsei2 = DateAdd(DateInterval.Month, 1, Date.Parse(M月度)).ToString("yy", CI_jaJP).TrimStart("0"c)
                fuctug2 = DateAdd(DateInterval.Month, 1, Date.Parse(M月度)).Month
                Z申請日_実施終了日 = "1"
        End Select

        '委任状 　【委任日】
        '▼▼▼▼▼▼▼▼▼▼▼▼▼▼▼▼▼▼▼
        Dim nengo2sin As String = ""
        Dim shinsei2sin As String = ""
        Dim fuctug2sin As String = ""
        Dim Z委任状_実施終了日 As String = ""
        ' The 委任日 is built only when 委任代理人 is not 2, using F委任日 with the same four modes. For 2,
        ' all four 委任日 columns are written blank.
        If Z行_委任代理人 <> 2 Then
            nengo2sin = Date.Parse(M月度).ToString("gg", CI_jaJP)
            shinsei2sin = Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0"c)
            fuctug2sin = Date.Parse(M月度).Month

            Select Case F委任日
                Case 0 '施術月末日とする
                    Z委任状_実施終了日 = CStr(DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month))
                Case 1 '施術終了日とする
                    Z委任状_実施終了日 = Z_施術終了日.ToString
                Case 2
                    If tenki = 1 Then
                        Z委任状_実施終了日 = CStr(DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month))
                    Else
                        Z委任状_実施終了日 = Z_施術終了日.ToString
                    End If
                Case 3
                    nengo2sin = DateAdd(DateInterval.Month, 1, Date.Parse(M月度)).ToString("gg", CI_jaJP)   '翌月
                    shinsei2sin = DateAdd(DateInterval.Month, 1, Date.Parse(M月度)).ToString("yy", CI_jaJP).TrimStart("0"c)
                    fuctug2sin = DateAdd(DateInterval.Month, 1, Date.Parse(M月度)).Month
                    Z委任状_実施終了日 = "1"
            End Select
        End If

        Dim 機関CD As String = ""
        ' Z_施術別 0 selects the massage 機関CD and 1 the はり・きゅう one.
        If Z_施術別 = 0 Then '施術別　０：マ、１：はり・きゅう
            機関CD = M機関CD_マ
        Else
            機関CD = M機関CD_鍼
        End If

        ' With the print flag set to 1, the code is blanked when hou_f is above 3 or pf_n2 differs
        ' from M県番号. With any other flag value, nothing is blanked here.
        If M機関コード印字FLG = 1 Then
            If hou_f > 3 Then
                機関CD = ""
            Else
                If pf_n2 <> M県番号 Then
                    機関CD = ""
                End If
            End If
        End If

        '県外処分については、県外処分の機関CDで一時的に振替
        If hou_f <= 3 Then
            ' When hou_f is 3 or less and pf_n2 differs from M県番号, the code is replaced by the
            ' first or second alternative whose 県番号 matches, even if the step above blanked it. An
            ' insurer matching neither alternative keeps the current value, which is blank when
            ' the print flag is 1.
            If pf_n2 <> M県番号 Then
                If pf_n2 = M機関県外_県番号1 Then
                    機関CD = M機関県外_機関CD1
                Else
                    If pf_n2 = M機関県外_県番号2 Then 機関CD = M機関県外_機関CD2
                End If
            End If
        End If

        With Zrow
            .Item(48) = nengo             '施術証明　年号
            .Item(49) = shinsei           '施術証明　年
            .Item(50) = fuctug            '施術証明　月
            .Item(51) = IIf(Z申請書_実施終了日 = "0", "", Z申請書_実施終了日)        '施術証明　日
            .Item(52) = nengo2            '申請日　年号
            .Item(53) = shinsei2          '申請日　年
            .Item(54) = fuctug2           '申請日　月
            .Item(55) = IIf(Z申請日_実施終了日 = "0", "", Z申請日_実施終了日)        '申請日　日
            .Item(56) = IIf(Z行_委任代理人 = 2, "", nengo2sin)            '委任日　年号
            .Item(57) = IIf(Z行_委任代理人 = 2, "", shinsei2sin)          '委任日　年
            .Item(58) = IIf(Z行_委任代理人 = 2, "", fuctug2sin)           '委任日　月
            .Item(59) = IIf(Z行_委任代理人 = 2, "", IIf(Z委任状_実施終了日 = "0", "", Z委任状_実施終了日))       '委任日　日
            .Item(60) = zipcode           '被保険者　郵便番号
            .Item(61) = addr_ins          '被保険者　住所
            .Item(62) = insname           '被保険者　氏名
            .Item(63) = phone             '被保険者　電話番号
            .Item(64) = addraddr          '被保険者　住所（委任欄）
            .Item(65) = insname_wa        '被保険者　氏名（委任欄）
            .Item(69) = futug_addr        '委任者　氏名
            .Item(70) = futug_zipcode     '委任者　郵便番号
            .Item(71) = futug_addr_ins    '委任者　住所
            .Item(72) = 機関CD             '機関コード
            .Item(73) = M施術所名         '施術所名
            .Item(74) = M施術者名         '施術者
            .Item(75) = M登録記号番号  '登録記号番号
            .Item(76) = mark               '登録番号（資格系）
            .Item(77) = M施術所郵便番号    '施術所　郵便番号
            .Item(78) = M施術所住所        '施術所　住所
            .Item(79) = M施術所電話番号    '施術所　電話番号
            .Item(80) = M施術所FAX番号     '施術所　ファックス番号

            .Item(81) = M保健所登録区分   '保健所登録区分

            .Item(82) = syubetsu_y        '預金種別
            .Item(83) = bank              '金融機関名
            .Item(84) = syubetsu_k        '金融機関種別（金庫、農協など）
            .Item(85) = shiten            '支店名
            .Item(86) = syubetsu_s        '支店種別（本店、代理店など）
            .Item(87) = kouza_no          '口座番号
            .Item(88) = kouza_meiginin    '口座名義人
            .Item(89) = kouza_kana        '口座名義人カナ

            .Item(90) = syurui            '預金種別（まる福）
            .Item(91) = bank2             '金融機関名（まる福）
            .Item(92) = syubetsu_k2       '金融機関種別（まる福）
            .Item(93) = shiten2           '支店名（まる福）
            .Item(94) = syubetsu_s2       '支店種別（まる福）
            .Item(95) = kouza_no2         '口座番号（まる福）
            .Item(96) = kouza_meiginin2   '口座名義人（まる福）
            .Item(97) = kouza_kana2       '口座名義人カナ（まる福）

            .Item(98) = treate_kana       'まる福申請者名
            ' The まる福 委任 date repeats the 委任日 only when 償還払FLG is 0; otherwise items 99 to 102 are
            ' blank.
            .Item(99) = IIf(Z_まる福償還払FLG = 0, nengo2sin, "")
            .Item(100) = IIf(Z_まる福償還払FLG = 0, shinsei2sin, "")
            .Item(101) = IIf(Z_まる福償還払FLG = 0, fuctug2sin, "")
            .Item(102) = IIf(Z_まる福償還払FLG = 0, IIf(Z委任状_実施終了日 = "0", "", Z委任状_実施終了日), "")
            .Item(103) = zipcode_sin      '申請者　郵便番号
            .Item(104) = tekiyo           '申請者　住所
            .Item(105) = bagoinfo         '申請者　氏名
            .Item(106) = tel_sin          '申請者　電話番号
            .Item(107) = addr             '委任者名（まる福）
            .Item(108) = addr_inin        '委任者住所（まる福）
            .Item(109) = pf_n2
            .Item(110) = 1
            .Item(111) = Z行_委任代理人
            .Item(112) = Zh申請欄氏名FLG
            .Item(113) = Zh委任欄氏名FLG
            .Item(114) = Zh施術欄氏名FLG
            .Item(115) = Zf申請欄氏名FLG
            .Item(116) = Zf委任欄氏名FLG
            .Item(117) = Zf施術欄氏名FLG
            ' Item 128 is computed from values already placed in this row: the insurer number
            ' (21), the municipality (46) passed through 福祉市町コード変換, and the reimbursement flag
            ' (44). Those items must therefore be set before this line.
            .Item(128) = 連合会対象判定(.Item(21), 福祉市町コード変換(.Item(46)), .Item(44))
        End With
        repDataSet.tblレセプト患者.Rows.Add(Zrow)

        'レセプト 傷病
        'DEF:従事施術者
        Dim Z従事施術者名 As String = ""
        Dim Z従事施術日ZZZ As String
        ' The loop starts at 1, so entry 0 of M従事施術者名 is never printed. For each non-empty day
        ' list, the last character is dropped before 日 is appended, and each entry ends with a
        ' line break.
        For F = 1 To M従事施術者名.Length - 1
            If Not String.IsNullOrEmpty(Z_従事施術日(F)) Then
                Z従事施術日ZZZ = VBStrings.改行調整(M従事施術者名(F) & "：" & Z_従事施術日(F).Substring(0, Z_従事施術日(F).Length - 1) & "日")
                Z従事施術者名 = Z従事施術者名 & Z従事施術日ZZZ & vbCrLf
            End If
        Next

        Dim Z同意期間_転帰 As String = ""
        Dim Z同意期間_内容 As String = ""
        Dim z同意区分 As String = ""

        Zrow = repDataSet.tblレセプト傷病.NewRow()

        Cmd.CommandText = "SELECT * FROM [Q_連続印刷（tblレセプト傷病）] WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        Rdr = Cmd.ExecuteReader
        ' The 傷病 row is added only when the query returns a row, unlike the 患者 and 人体図 rows.
        If Rdr.HasRows Then
            Rdr.Read()

            Dim Z傷病名 As String = ""

            Z傷病名 = Rdr("傷病名").ToString

            '傷病名（その他）
            If Not String.IsNullOrEmpty(Rdr("傷病名（その他）").ToString) Then
                ' The other-disease text is joined with 、 only when a main name exists, so the
                ' combined name never starts with 、.
                If Not String.IsNullOrEmpty(Z傷病名) Then Z傷病名 = Z傷病名 & "、"
                Z傷病名 = Z傷病名 & Rdr("傷病名（その他）").ToString
            End If

            Dim Z同意傷病名 As String
            ' When 同意傷病名FLG is 1, the fixed phrase replaces the combined name in item 44.
            If Rdr("同意傷病名FLG") = 1 Then
                Z同意傷病名 = "上記傷病名に同じ"
            Else
                Z同意傷病名 = Z傷病名
            End If

            Dim Z初療年月日 As String = ""
            ' Unlike the other dates, 初療年月日 is always built, with no check for a year of 0. Its
            ' parts are passed as read rather than as text, so a numeric 0 part formats as two
            ' spaces under the # pattern.
            Z初療年月日 = Rdr("初療年月日（年号）").ToString & String.Format("{0,2:#}", Rdr("初療年月日（年）")) & "年"
            Z初療年月日 = Z初療年月日 & String.Format("{0,2:#}", Rdr("初療年月日（月）")) & "月"
            Z初療年月日 = Z初療年月日 & String.Format("{0,2:#}", Rdr("初療年月日（日）")) & "日"

            Dim Z同意年号 As String = ""
            Dim Z同意年月日 As String = ""
            If Rdr("同意年月日（年）").ToString <> "0" Then
                Z同意年号 = Rdr("同意年月日（年号）").ToString
                Z同意年月日 = String.Format("{0,2:#}", Rdr("同意年月日（年）").ToString) & "年"
                Z同意年月日 = Z同意年月日 & String.Format("{0,2:#}", Rdr("同意年月日（月）").ToString) & "月"
                Z同意年月日 = Z同意年月日 & String.Format("{0,2:#}", Rdr("同意年月日（日）").ToString) & "日"
            End If

            Dim Z同意要加療期間_自 As String = ""
            ' Z同意期間_転帰 and Z同意期間_内容 capture the 自 and 至 text before the day is appended. As a
            ' result, item 42 shows only era, year and month on each side of ～, while items 40 and
            ' 41 include the day. A year of "0" leaves that side empty.
            If Rdr("同意要加療期間_自（年）").ToString <> "0" Then
                Z同意要加療期間_自 = Rdr("同意要加療期間_自（年号）").ToString & " " & String.Format("{0,2:#}", Rdr("同意要加療期間_自（年）").ToString) & "年"
                Z同意要加療期間_自 = Z同意要加療期間_自 & String.Format("{0,2:#}", Rdr("同意要加療期間_自（月）").ToString) & "月"
                Z同意期間_転帰 = Z同意要加療期間_自
                Z同意要加療期間_自 = Z同意要加療期間_自 & String.Format("{0,2:#}", Rdr("同意要加療期間_自（日）").ToString) & "日"
            End If

            Dim Z同意要加療期間_至 As String = ""
            If Rdr("同意要加療期間_至（年）").ToString <> "0" Then
                Z同意要加療期間_至 = Rdr("同意要加療期間_至（年号）").ToString & " " & String.Format("{0,2:#}", Rdr("同意要加療期間_至（年）").ToString) & "年"
                Z同意要加療期間_至 = Z同意要加療期間_至 & String.Format("{0,2:#}", Rdr("同意要加療期間_至（月）").ToString) & "月"
                Z同意期間_内容 = Z同意要加療期間_至
                Z同意要加療期間_至 = Z同意要加療期間_至 & String.Format("{0,2:#}", Rdr("同意要加療期間_至（日）").ToString) & "日"
            End If

            ' When a period is specified, the range is written as the start date, then ～ and a
            ' line break, then the end date. The ～ and the line break appear even when both years
            ' are 0.
            If Rdr("同意期間の指定FLG") = 1 Then
                If Rdr("同意要加療期間_自（年）").ToString <> "0" Then
                    z同意区分 = String.Format("{0,2:#}", Rdr("同意要加療期間_自（年）").ToString) & "年"
                    z同意区分 = z同意区分 & String.Format("{0,2:#}", Rdr("同意要加療期間_自（月）").ToString) & "月"
                    z同意区分 = z同意区分 & String.Format("{0,2:#}", Rdr("同意要加療期間_自（日）").ToString) & "日"
                End If
                z同意区分 = z同意区分 & "～" & vbCrLf
                If Rdr("同意要加療期間_至（年）").ToString <> "0" Then
                    z同意区分 = z同意区分 & String.Format("{0,2:#}", Rdr("同意要加療期間_至（年）").ToString) & "年"
                    z同意区分 = z同意区分 & String.Format("{0,2:#}", Rdr("同意要加療期間_至（月）").ToString) & "月"
                    z同意区分 = z同意区分 & String.Format("{0,2:#}", Rdr("同意要加療期間_至（日）").ToString) & "日"
                End If
            End If

            '摘要欄
            Dim Z摘要 As String = ""
            Dim Z摘要_その他 As String = ""

            ' The はり and きゅう lines are put in front of the 摘要 only for はり・きゅう patients, and only
            ' when M月度 compares greater than the fixed cutoff. This is a string comparison, so it
            ' follows date order only while M月度 uses the same zero-padded year/month/day form.
            If M月度 > "2024/09/01" Then
                If Z_施術別 = 1 Then
                    If F_鍼FLG > 0 Then Z摘要 = "１術：はり" & vbCrLf
                    If F_灸FLG > 0 Then Z摘要 = Z摘要 & "１術：きゅう" & vbCrLf
                End If
            End If

            Z摘要 = Z摘要 & Trim(Rdr("ﾚｾﾌﾟﾄ摘要").ToString)

            ' The first ★★ and ■■ markers split the 摘要. Text before the first marker goes to both
            ' outputs, text after ★★ goes to the main 摘要, and text after ■■ goes to その他, each up
            ' to the other marker. For example, "AB★★CD■■EF" gives 摘要 "ABCD" and その他 "ABEF", and
            ' "AB★★CD" gives "ABCD" and "AB". Without markers, both outputs keep the full text.
            Dim F1 As Integer = InStr(Z摘要, "★★")
            Dim F2 As Integer = InStr(Z摘要, "■■")

            Dim ZZZ1 As String
            Dim ZZZ2 As String
            Dim ZZZ3 As String

            If F1 = 0 And F2 = 0 Then
                Z摘要_その他 = Z摘要
            Else
                If F1 = 0 Then
                    ZZZ1 = Z摘要.Substring(0, F2 - 1)
                    ZZZ2 = ""
                    ZZZ3 = Z摘要.Substring(F2 + 1)
                ElseIf F2 = 0 Then
                    ZZZ1 = Z摘要.Substring(0, F1 - 1)
                    ZZZ2 = Z摘要.Substring(F1 + 1)
                    ZZZ3 = ""
                Else
                    If F1 < F2 Then
                        ZZZ1 = Z摘要.Substring(0, F1 - 1)
                        ZZZ2 = Z摘要.Substring(F1 + 1, F2 - 2 - F1)
                        ZZZ3 = Z摘要.Substring(F2 + 1)
                    Else
                        ZZZ1 = Z摘要.Substring(0, F2 - 1)
                        ZZZ2 = Z摘要.Substring(F1 + 1)
                        ZZZ3 = Z摘要.Substring(F2 + 1, F1 - 2 - F2)
                    End If
                End If

                Z摘要 = ZZZ1 & ZZZ2
                Z摘要_その他 = ZZZ1 & ZZZ3

            End If

            With Zrow
                .Item(0) = z患者ID

                .Item(1) = Z傷病名
                ' Each standard disease flag is 1 when the main 傷病名 contains its name, and both
                ' the 頸 and 頚 spellings count for the two 頸 names. Text in 傷病名（その他） is not checked
                ' here.
                .Item(2) = IIf(Rdr("傷病名").ToString.Contains("神経痛"), 1, 0)
                .Item(3) = IIf(Rdr("傷病名").ToString.Contains("リウマチ"), 1, 0)
                .Item(4) = IIf(Rdr("傷病名").ToString.Contains("頸腕症候群") OrElse Rdr("傷病名").ToString.Contains("頚腕症候群"), 1, 0)
                .Item(5) = IIf(Rdr("傷病名").ToString.Contains("五十肩"), 1, 0)
                .Item(6) = IIf(Rdr("傷病名").ToString.Contains("腰痛症"), 1, 0)
                .Item(7) = IIf(Rdr("傷病名").ToString.Contains("頸椎捻挫後遺症") OrElse Rdr("傷病名").ToString.Contains("頚椎捻挫後遺症"), 1, 0)
                ' Items 8 and 9 are set only when other-disease text exists; otherwise they keep
                ' their defaults.
                If Not String.IsNullOrEmpty(Rdr("傷病名（その他）").ToString) Then
                    .Item(8) = 1
                    .Item(9) = Rdr("傷病名（その他）").ToString
                End If

                .Item(10) = Rdr("主要症状").ToString
                .Item(11) = Rdr("業務上外第三者")
                .Item(12) = Rdr("業務上その他").ToString
                .Item(13) = Rdr("発病原因及びその経過").ToString
                .Item(14) = Z摘要
                .Item(15) = Z摘要_その他
                .Item(16) = Z従事施術者名

                .Item(17) = Rdr("既往症").ToString
                .Item(18) = Rdr("症状").ToString
                .Item(19) = Rdr("経過等1").ToString
                .Item(20) = Rdr("経過等2").ToString
                .Item(21) = Rdr("施術録備考").ToString
                .Item(22) = Rdr("施術経過所見").ToString

                .Item(23) = Rdr("発病年月日（年号）").ToString
                .Item(24) = Rdr("発病年月日（年）").ToString
                .Item(25) = Rdr("発病年月日（月）").ToString
                .Item(26) = Rdr("発病年月日（日）").ToString
                .Item(27) = Z初療年月日

                .Item(28) = Rdr("初療年月日（年号）")
                .Item(29) = Rdr("初療年月日（年）")
                .Item(30) = Rdr("初療年月日（月）")
                .Item(31) = Rdr("初療年月日（日）")

                .Item(32) = tenki
                .Item(33) = Rdr("同意区別")
                .Item(34) = Rdr("同意医師名").ToString
                .Item(35) = Rdr("同意医師ｶﾅ").ToString
                .Item(36) = Rdr("同意病院名").ToString
                .Item(37) = Rdr("同意所在地").ToString
                .Item(38) = Z同意年号
                .Item(39) = Z同意年月日
                .Item(40) = Z同意要加療期間_自
                .Item(41) = Z同意要加療期間_至
                .Item(42) = Z同意期間_転帰 & " ～ " & Z同意期間_内容

                .Item(43) = z同意区分
                .Item(44) = Z同意傷病名

                .Item(45) = Rdr("@施術報告書交付FLG")
                ' The 前回交付日 era and year are blanked when the year is "0", while the month is
                ' blanked only by its own value.
                .Item(46) = IIf(Rdr("前回交付日（年）").ToString = "0", "", Rdr("前回交付日（年号）").ToString)
                .Item(47) = IIf(Rdr("前回交付日（年）").ToString = "0", "", Rdr("前回交付日（年）").ToString)
                .Item(48) = IIf(Rdr("前回交付日（月）").ToString = "0", "", Rdr("前回交付日（月）").ToString)
            End With
            repDataSet.tblレセプト傷病.Rows.Add(Zrow)

        End If
        Rdr.Close()

        'レセプト施術
        Zrow = repDataSet.tblレセプト施術.NewRow()

        ' Mode 0 prints a start day of 1, and mode 1 prints Z_施術開始日. Mode 2 prints the in-month
        ' first-treatment day when one exists and 1 otherwise. Any other mode leaves the start day
        ' empty.
        Dim Z施術開始日 As String = ""
        Select Case F施術開始日
            Case 0  '１日とする
                Z施術開始日 = "1"
            Case 1  '施術開始日とする
                Z施術開始日 = Z_施術開始日.ToString
            Case 2  '初療日を優先する
                If Z_初療日 = 0 Then
                    Z施術開始日 = "1"
                Else
                    Z施術開始日 = CStr(Z_初療日)
                End If
        End Select

        ' The end day follows the same rules as 施術証明 modes 0 to 2, chosen here by F施術終了日. There is
        ' no next-month mode.
        Dim Z施術終了日 As String = ""
        Select Case F施術終了日
            Case 0  '月末とする
                Z施術終了日 = CStr(DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month))
            Case 1  '終了日とする
                Z施術終了日 = Z_施術終了日.ToString
            Case 2  '転帰により判定
                If tenki = 1 Then
                    Z施術終了日 = CStr(DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month))
                Else
                    Z施術終了日 = Z_施術終了日.ToString
                End If
        End Select

        With Zrow
            .Item(0) = z患者ID

            ' When Z_施術日数 is 0, the whole period, from era through end day, is written blank.
            .Item(1) = IIf(Z_施術日数 = 0, "", Date.Parse(M月度).ToString("gg", CI_jaJP))       '施術期間 年号
            .Item(2) = IIf(Z_施術日数 = 0, "", Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0"c))            '施術期間 年
            .Item(3) = IIf(Z_施術日数 = 0, "", Date.Parse(M月度).Month)                                              '施術期間 月

            .Item(4) = IIf(Z_施術日数 = 0, "", Z施術開始日)                         '施術期間 開始日

            .Item(5) = IIf(Z_施術日数 = 0, "", Z施術終了日)                       '施術期間 終了日

            ' 1 marks a first treatment within the processed month, as found from 初療年月日 above.
            .Item(6) = IIf(Z_初療日 = 0, 0, 1)
            .Item(7) = Z往療回数                                                 'レセプト回数
            .Item(8) = Z_施術日数                                                '施術日数
            .Item(9) = Z_施術報告書交付料                                        '施術報告書交付料
            .Item(10) = Z_施術総金額                                             '施術総金額
            .Item(11) = Z_一部負担金                                             '一部負担金
            .Item(12) = Z_まる福負担金                                           'まる福負担金
            .Item(13) = Z_自己負担金                                             '自己負担金
            .Item(14) = IIf(Z行_委任代理人 = 2, 1, 0)

            .Item(15) = F_マッサージFLG
            .Item(16) = F_変形徒手FLG
            .Item(17) = F_温罨法FLG
            .Item(18) = Z_鍼灸
            .Item(19) = F_鍼FLG
            .Item(20) = F_灸FLG
            .Item(21) = F_電療FLG
            .Item(22) = F_電気鍼FLG
            .Item(23) = F_電気温灸器FLG
            .Item(24) = F_電気光線器具FLG
            .Item(25) = Z自宅往療FLG
            .Item(26) = z往療距離
            .Item(27) = r
            .Item(28) = y
            .Item(29) = m
            .Item(30) = d
        End With
        repDataSet.tblレセプト施術.Rows.Add(Zrow)

        'レセプト人体図
        Zrow = repDataSet.tblレセプト人体図.NewRow()

        Cmd.CommandText = "SELECT * FROM [E_患者シート（人体図）] WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows Then
            Rdr.Read()

            Dim Z人体図_治療部位1 As String = ""
            ' Areas are grouped per limb and joined with 、, and the final 、 is removed. For
            ' example, 前体幹 and 後右足 together give "施術部位：躰幹、右下肢". With no area set, the text stays
            ' empty.
            If Rdr("前体幹") = 1 _
            OrElse Rdr("後首") = 1 _
            OrElse Rdr("後体幹") = 1 _
            OrElse Rdr("後腰") = 1 _
            Then
                Z人体図_治療部位1 = "躰幹、"
            End If
            If Rdr("前右腕") = 1 _
            OrElse Rdr("後右肩") = 1 _
            OrElse Rdr("後右腕") = 1 _
            Then
                Z人体図_治療部位1 = Z人体図_治療部位1 & "右上肢、"
            End If
            If Rdr("前左腕") = 1 _
            OrElse Rdr("後左肩") = 1 _
            OrElse Rdr("後左腕") = 1 _
            Then
                Z人体図_治療部位1 = Z人体図_治療部位1 & "左上肢、"
            End If
            If Rdr("前右足") = 1 _
            Or Rdr("後右足") = 1 _
            Then
                Z人体図_治療部位1 = Z人体図_治療部位1 & "右下肢、"
            End If
            If Rdr("前左足") = 1 _
            Or Rdr("後左足") = 1 _
            Then
                Z人体図_治療部位1 = Z人体図_治療部位1 & "左下肢、"
            End If

            If Not String.IsNullOrEmpty(Z人体図_治療部位1) Then Z人体図_治療部位1 = "施術部位：" & Mid$(Z人体図_治療部位1, 1, Z人体図_治療部位1.Length - 1)

            Dim Z人体図_部位2 As String = ""
            ' The second set lists each marked area on its own line under a (部位2) header line, and
            ' every entry, including the last, ends with a line break.
            If Rdr("前体幹2") = 1 Then Z人体図_部位2 = "前体幹" & vbCrLf
            If Rdr("後首2") = 1 Then Z人体図_部位2 = Z人体図_部位2 & "後首" & vbCrLf
            If Rdr("後体幹2") = 1 Then Z人体図_部位2 = Z人体図_部位2 & "後体幹" & vbCrLf
            If Rdr("後腰2") = 1 Then Z人体図_部位2 = Z人体図_部位2 & "後腰" & vbCrLf
            If Rdr("前右腕2") = 1 Then Z人体図_部位2 = Z人体図_部位2 & "前右腕" & vbCrLf
            If Rdr("後右肩2") = 1 Then Z人体図_部位2 = Z人体図_部位2 & "後右肩" & vbCrLf
            If Rdr("後右腕2") = 1 Then Z人体図_部位2 = Z人体図_部位2 & "後右腕" & vbCrLf
            If Rdr("前左腕2") = 1 Then Z人体図_部位2 = Z人体図_部位2 & "前左腕" & vbCrLf
            If Rdr("後左肩2") = 1 Then Z人体図_部位2 = Z人体図_部位2 & "後左肩" & vbCrLf
            If Rdr("後左腕2") = 1 Then Z人体図_部位2 = Z人体図_部位2 & "後左腕" & vbCrLf
            If Rdr("前右足2") = 1 Then Z人体図_部位2 = Z人体図_部位2 & "前右足" & vbCrLf
            If Rdr("後右足2") = 1 Then Z人体図_部位2 = Z人体図_部位2 & "後右足" & vbCrLf
            If Rdr("前左足2") = 1 Then Z人体図_部位2 = Z人体図_部位2 & "前左足" & vbCrLf
            If Rdr("後左足2") = 1 Then Z人体図_部位2 = Z人体図_部位2 & "後左足" & vbCrLf
            If Not String.IsNullOrEmpty(Z人体図_部位2) Then Z人体図_部位2 = "(部位2)" & vbCrLf & Z人体図_部位2

            With Zrow
                .Item(0) = z患者ID
                .Item(1) = Rdr("前右腕")
                .Item(2) = Rdr("前右足")
                .Item(3) = Rdr("前体幹")
                .Item(4) = Rdr("前左腕")
                .Item(5) = Rdr("前左足")
                .Item(6) = Rdr("後右肩")
                .Item(7) = Rdr("後右腕")
                .Item(8) = Rdr("後右足")
                .Item(9) = Rdr("後首")
                .Item(10) = Rdr("後体幹")
                .Item(11) = Rdr("後腰")
                .Item(12) = Rdr("後左肩")
                .Item(13) = Rdr("後左腕")
                .Item(14) = Rdr("後左足")
                .Item(15) = Z人体図_治療部位1

                .Item(16) = Rdr("前右腕2")
                .Item(17) = Rdr("前右足2")
                .Item(18) = Rdr("前体幹2")
                .Item(19) = Rdr("前左腕2")
                .Item(20) = Rdr("前左足2")
                .Item(21) = Rdr("後右肩2")
                .Item(22) = Rdr("後右腕2")
                .Item(23) = Rdr("後右足2")
                .Item(24) = Rdr("後首2")
                .Item(25) = Rdr("後体幹2")
                .Item(26) = Rdr("後腰2")
                .Item(27) = Rdr("後左肩2")
                .Item(28) = Rdr("後左腕2")
                .Item(29) = Rdr("後左足2")
                .Item(30) = Z人体図_部位2

                .Item(31) = Rdr("変形徒手（右上肢）")
                .Item(32) = Rdr("変形徒手（左上肢）")
                .Item(33) = Rdr("変形徒手（右下肢）")
                .Item(34) = Rdr("変形徒手（左下肢）")
            End With

        End If
        Rdr.Close()
        ' The 人体図 row is added even when no sheet row exists. In that case its patient ID and all
        ' other columns keep their defaults.
        repDataSet.tblレセプト人体図.Rows.Add(Zrow)

    End Sub

    ''' <summary>
    ''' Builds 施術報告書 rows for one patient, or for every patient with 連続発行FLG=1 when the ID is empty.
    ''' When Sort順 is 0, key columns 6 to 8 get the constants 0, "00" and "00"; any other value
    ''' fills them with 法定FLG, the two insurer digits and the insurer number.
    ''' </summary>
    Public Sub 施術報告書データ作成(z患者ID As String, Sort順 As Integer)

        Dim wzxx As String = ""
        If Not String.IsNullOrEmpty(z患者ID) Then
            wzxx = " WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        Else
            wzxx = "WHERE (連続発行FLG=1) "
        End If

        Cmd.CommandText = "SELECT * FROM [Q_連続印刷（tbl施術報告書）]" & wzxx
        Rdr = Cmd.ExecuteReader()
        While Rdr.Read
            Dim Zrow As DataRow = repDataSet.tbl施術報告書.NewRow()

            Dim Z生年月日 As String = ""
            If Rdr("生年月日（年）").ToString <> "0" Then
                Z生年月日 = Z生年月日 & String.Format("{0,2:#}", Rdr("生年月日（年）").ToString) & "年 "
                Z生年月日 = Z生年月日 & String.Format("{0,2:#}", Rdr("生年月日（月）").ToString) & "月 "
                Z生年月日 = Z生年月日 & String.Format("{0,2:#}", Rdr("生年月日（日）").ToString) & "日生"
            Else
                Z生年月日 = "  年   月   日生"
            End If

            Dim ZB機関CD As String
            If Rdr("施術種別") = 0 Then
                ZB機関CD = M機関CD_マ
            Else
                ZB機関CD = M機関CD_鍼
            End If

            ' This is the same two-digit extraction as in レセプト印刷データ作成: characters 3 and 4 of the
            ' insurer number padded to eight digits.
            Dim pf_n = 0
            Integer.TryParse(Rdr("保険者番号").ToString, pf_n)
            Dim pf_n2 As String = Mid$(String.Format("{0:D8}", pf_n), 3, 2)

            With Zrow
                .Item(0) = Rdr("患者ID").ToString
                .Item(1) = Rdr("患者名").ToString
                .Item(2) = Rdr("ﾌﾘｶﾞﾅ").ToString
                .Item(3) = Rdr("生年月日（年号）")
                .Item(4) = Z生年月日        '年月日まとめ
                .Item(5) = Rdr("住所").ToString
                .Item(6) = IIf(Sort順 = 0, 0, Rdr("法定FLG"))
                .Item(7) = IIf(Sort順 = 0, "00", pf_n2)
                .Item(8) = IIf(Sort順 = 0, "00", Rdr("保険者番号").ToString)

                .Item(9) = Rdr("同意医師名").ToString
                .Item(10) = Rdr("同意病院名").ToString
                .Item(11) = Rdr("施術報告書（内容）").ToString
                .Item(12) = Rdr("施術報告書（平均）").ToString
                .Item(13) = Rdr("施術報告書（経過）").ToString
                .Item(14) = Rdr("施術報告書（特記）").ToString

                .Item(15) = Rdr("交付日（年号）").ToString
                .Item(16) = Rdr("交付日（年）").ToString
                .Item(17) = Rdr("交付日（月）").ToString
                .Item(18) = Rdr("交付日（日）").ToString

                .Item(19) = ZB機関CD
                .Item(20) = M施術所名         '施術所名
                .Item(21) = M施術者名         '施術者
                .Item(22) = M施術所郵便番号    '施術所　郵便番号
                .Item(23) = M施術所住所        '施術所　住所
                .Item(24) = M施術所電話番号    '施術所　電話番号
                .Item(25) = M施術所FAX番号     '施術所　ファックス番号
            End With
            repDataSet.tbl施術報告書.Rows.Add(Zrow)
        End While
        Rdr.Close()
    End Sub

    ''' <summary>
    ''' Adds 状態記入書 rows in two passes over one query, for a single patient or for all rows with
    ''' 連続発行FLG=1. With M月度 on the first of a month, z対象月_0 is the first day and z対象月_n the last day
    ''' of the month twelve months earlier.
    ''' </summary>
    Public Sub 状態記入書データ作成(z患者ID As String)

        Dim zxx As String = ""
        If Not String.IsNullOrEmpty(z患者ID) Then
            zxx = "AND (患者ID='" & Replace(z患者ID, "'", "''") & "') "
        Else
            zxx = "AND (連続発行FLG=1) "
        End If

        Dim z対象月_0 As Date = Date.Parse(M月度).AddYears(-1)
        Dim z対象月_n As Date = Date.Parse(M月度).AddMonths(-11)
        z対象月_n = z対象月_n.AddDays(-1)

        ' First pass: patients first treated before that month qualify when A1 to A31 add up to at
        ' least 16. The SQL sums the column values, so a day value above 1 counts more than once.
        Cmd.CommandText = "SELECT * FROM [Q_連続印刷（状態記入書）] WHERE (初療年月日<#" & z対象月_0 & "#)" & zxx & "AND (A1+A2+A3+A4+A5+A6+A7+A8+A9+A10+A11+A12+A13+A14+A15+A16+A17+A18+A19+A20+A21+A22+A23+A24+A25+A26+A27+A28+A29+A30+A31)>=16"
        Rdr = Cmd.ExecuteReader()
        While Rdr.Read
            Call 状態記入書()
        End While
        Rdr.Close()

        ' Second pass: patients first treated within that month qualify when at least 16 days from
        ' their 初療日 through day 31 have an A value above 0. For example, an 初療日 of 10 leaves days
        ' 10 to 31, which is 22 days, of which 16 must be positive.
        Cmd.CommandText = "SELECT * FROM [Q_連続印刷（状態記入書）] WHERE (初療年月日 BETWEEN #" & z対象月_0 & "# AND #" & z対象月_n & "#)" & zxx
        Rdr = Cmd.ExecuteReader()

        While Rdr.Read
            Dim Zコーマ数 As Integer = 0
            For Za As Integer = Rdr("初療日") To 31
                If Rdr("A" & Za.ToString) > 0 Then Zコーマ数 += 1
            Next
            If Zコーマ数 >= 16 Then
                Call 状態記入書()
            End If
        End While
        Rdr.Close()

    End Sub
    ''' <summary>
    ''' Reads the current row of the shared Rdr, so it may be called only while a 状態記入書 query is
    ''' positioned on a row. Each call adds one tbl状態記入書 row.
    ''' </summary>
    Private Sub 状態記入書()

        Dim Zrow As DataRow = repDataSet.tbl状態記入書.NewRow()
        With Zrow
            .Item(0) = Rdr("患者ID").ToString
            .Item(1) = Rdr("評価日（年号）").ToString

            ' A 0 in any evaluation date part prints as blank.
            .Item(2) = IIf(Rdr("評価日（年）") = 0, "", Rdr("評価日（年）"))
            .Item(3) = IIf(Rdr("評価日（月）") = 0, "", Rdr("評価日（月）"))
            .Item(4) = IIf(Rdr("評価日（日）") = 0, "", Rdr("評価日（日）"))

            .Item(5) = Rdr("症状（筋麻痺）")
            .Item(6) = Rdr("症状（関節拘縮）")
            ' Item 7 is 1 when other-symptom text exists.
            .Item(7) = IIf(Not String.IsNullOrEmpty(Rdr("症状（その他）").ToString), 1, 0)
            .Item(8) = Rdr("症状（その他）").ToString

            .Item(9) = Rdr("基本動作（寝返り）")
            .Item(10) = Rdr("基本動作（起き上がり）")
            .Item(11) = Rdr("基本動作（座位）")
            .Item(12) = Rdr("基本動作（立ち上がり）")
            .Item(13) = Rdr("基本動作（立位）")

            .Item(14) = Rdr("痛みの強さ")
            .Item(15) = Rdr("前月の評価")
            .Item(16) = Rdr("改善の変化")

            .Item(17) = Rdr("必要な理由").ToString

            'DEF:頻回理由区分
            Dim z誕生日 As Date
            ' The 頻回 columns are filled only when @生年月日 parses as a date. After 状態記入書_頻回確認 is
            ' called, five era/year/month sets are copied if the first Z状態記入書頻回 entry has an era.
            ' Otherwise only the five era columns get M月度's era, and the year and month columns
            ' keep their defaults.
            If Date.TryParse(Rdr("@生年月日").ToString, z誕生日) Then

                Call 状態記入書_頻回確認(Rdr("患者名").ToString, z誕生日.ToString("yyyy/M/d"), Rdr("初療年月日").ToString)

                If Not String.IsNullOrEmpty(Z状態記入書頻回(0).年号) Then
                    .Item("頻回年号1") = Z状態記入書頻回(0).年号
                    .Item("頻回年1") = Z状態記入書頻回(0).年
                    .Item("頻回月1") = Z状態記入書頻回(0).月

                    .Item("頻回年号2") = Z状態記入書頻回(1).年号
                    .Item("頻回年2") = Z状態記入書頻回(1).年
                    .Item("頻回月2") = Z状態記入書頻回(1).月

                    .Item("頻回年号3") = Z状態記入書頻回(2).年号
                    .Item("頻回年3") = Z状態記入書頻回(2).年
                    .Item("頻回月3") = Z状態記入書頻回(2).月

                    .Item("頻回年号4") = Z状態記入書頻回(3).年号
                    .Item("頻回年4") = Z状態記入書頻回(3).年
                    .Item("頻回月4") = Z状態記入書頻回(3).月

                    .Item("頻回年号5") = Z状態記入書頻回(4).年号
                    .Item("頻回年5") = Z状態記入書頻回(4).年
                    .Item("頻回月5") = Z状態記入書頻回(4).月
                Else
                    .Item("頻回年号1") = Date.Parse(M月度).ToString("gg", CI_jaJP)
                    .Item("頻回年号2") = Date.Parse(M月度).ToString("gg", CI_jaJP)
                    .Item("頻回年号3") = Date.Parse(M月度).ToString("gg", CI_jaJP)
                    .Item("頻回年号4") = Date.Parse(M月度).ToString("gg", CI_jaJP)
                    .Item("頻回年号5") = Date.Parse(M月度).ToString("gg", CI_jaJP)

                End If

            End If

        End With
        repDataSet.tbl状態記入書.Rows.Add(Zrow)

    End Sub

    ''' <summary>
    ''' Builds tbl領収書 from rows already in repDataSet, so it must run after the receipt rows exist.
    ''' Each 患者 row is matched by 患者ID against the 往療, 施術 and 施術内容 tables, and when several rows
    ''' match, the last one read sets the values. The two flags drop the receipt day parts and skip
    ''' patients with nothing to charge.
    ''' </summary>
    Public Sub 領収書_連続印刷(Z領収日なしFLG As Boolean, Z金額なしFLG As Boolean)
        Dim Z施術期間_年号 As String
        Dim Z施術期間_年 As String
        Dim Z施術期間_月 As String
        Dim Z施術期間_日自 As String
        Dim Z施術期間_日至 As String
        Dim Z往療料 As Decimal
        Dim Z特別地域 As Decimal
        Dim Zマッサージ料 As Decimal
        Dim Z初検料 As Decimal
        Dim Z鍼灸料 As Decimal
        Dim Z施術日数 As Integer
        Dim Z施術報告書交付 As Decimal
        Dim Z施術総金額 As Decimal
        Dim Z請求額 As Decimal
        Dim Zレセ代理人FLG As Integer
        Dim Z一部負担金 As Decimal
        Dim Z保険外名 As String
        Dim Z保険外料金 As Decimal
        Dim Z保険外備考 As String

        Dim r As String
        Dim y As String
        Dim m As String
        Dim d As String

        Using tables As New DataView(repDataSet.tblレセプト患者)
            For Each row As DataRowView In tables
                Z施術期間_年号 = ""
                Z施術期間_年 = ""
                Z施術期間_月 = ""
                Z施術期間_日自 = ""
                Z施術期間_日至 = ""

                Z往療料 = 0
                Z特別地域 = 0
                Zマッサージ料 = 0
                Z初検料 = 0
                Z鍼灸料 = 0

                Z施術日数 = 0
                Z施術報告書交付 = 0
                Z施術総金額 = 0
                Z請求額 = 0
                Zレセ代理人FLG = 0

                r = ""
                y = ""
                m = ""
                d = ""

                Z保険外名 = ""
                Z保険外料金 = 0
                Z保険外備考 = ""

                Using table As New DataView(repDataSet.tblレセプト往療)
                    table.RowFilter = "(患者ID='" & row("患者ID").ToString & "')"

                    For Each roww As DataRowView In table
                        ' 特別地域 takes the special-area amount, and 往療料 the base amount plus its 加算.
                        Z特別地域 = roww("特別地域金額")
                        Z往療料 = roww("往療金額") + roww("往療金額_加算")
                    Next
                End Using

                ' Only a ﾚｾ代理人FLG of 2 switches the claim to the total-based calculation below.
                If row("ﾚｾ代理人FLG") = 2 Then
                    Zレセ代理人FLG = 1
                End If

                Dim Zまる福負担金 As Decimal = 0
                Dim Z自己負担金 As Decimal = 0

                Using table As New DataView(repDataSet.tblレセプト施術)
                    table.RowFilter = "(患者ID='" & row("患者ID").ToString & "')"
                    For Each roww As DataRowView In table
                        Z施術期間_年号 = roww("施術期間_年号")
                        Z施術期間_年 = roww("施術期間_年")
                        Z施術期間_月 = roww("施術期間_月")
                        Z施術期間_日自 = roww("施術期間_日自")
                        Z施術期間_日至 = roww("施術期間_日至")

                        Z施術日数 = roww("施術日数")
                        Z施術報告書交付 = roww("施術報告書交付料")
                        Z施術総金額 = roww("施術合計額")
                        Z一部負担金 = roww("一部負担金")
                        Zまる福負担金 = roww("まる福負担金")
                        Z自己負担金 = roww("自己負担金")
                    Next
                End Using

                Using table As New DataView(repDataSet.tblレセプト施術内容)
                    table.RowFilter = "(患者ID='" & row("患者ID").ToString & "')"

                    For Each roww As DataRowView In table
                        Dim Z施術料計 As Decimal = 0
                        ' The ten 施術料 amounts, two sets of five, are summed. A row with massage
                        ' parts adds the 温罨, 温電 and 変形徒手 amounts to the massage fee; any other row
                        ' adds the 電療 amount to the はり・きゅう fee.
                        Z施術料計 = roww("施術料0金額") + roww("施術料1金額") + roww("施術料2金額") + roww("施術料3金額") + roww("施術料4金額") + roww("施術料0金額2") + roww("施術料1金額2") + roww("施術料2金額2") + roww("施術料3金額2") + roww("施術料4金額2")

                        If roww("マ部位数") > 0 Then
                            Zマッサージ料 = Z施術料計 + roww("温罨金額") + roww("温電金額") + roww("変形徒手金額")
                        Else
                            Z鍼灸料 = Z施術料計 + roww("電療金額")
                        End If

                        Z初検料 = roww("初検料")

                        Dim zzZZ As Decimal = 0

                        ' Normally the claim is the patient's 自己負担金. With ﾚｾ代理人FLG 2 it is the
                        ' full total, less the まる福負担金 when the patient has まる福 and 償還払FLG is 0;
                        ' for example, a total of 5000 with a まる福負担金 of 500 gives 4500. If no 施術内容
                        ' row exists, the claim stays 0.
                        If Zレセ代理人FLG = 0 Then
                            zzZZ = Z自己負担金
                        Else
                            zzZZ = Z施術総金額
                            If row("まる福種別") > 0 Then
                                If row("まる福償還払FLG") = 0 Then
                                    zzZZ = zzZZ - Zまる福負担金
                                End If
                            End If
                        End If

                        Z請求額 = zzZZ

                    Next
                End Using

                ' The receipt era is always read, while year, month and day are read only when
                ' Z領収日なしFLG is False and stay blank otherwise. The non-insurance name, fee and
                ' note come from the same row.
                Cmd.CommandText = "SELECT [領収書（年号）],[領収書（年）],[領収書（月）],[領収書（日）],[領収書（保険外名）],[領収書（保険外料金）],[領収書（備考）]  FROM [E_患者シート] WHERE (患者ID='" & Replace(row("患者ID").ToString, "'", "''") & "')"
                Rdr = Cmd.ExecuteReader
                If Rdr.HasRows Then
                    Rdr.Read()
                    r = Rdr("領収書（年号）").ToString
                    If Z領収日なしFLG = False Then
                        y = Rdr("領収書（年）").ToString
                        m = Rdr("領収書（月）").ToString
                        d = Rdr("領収書（日）").ToString
                    End If

                    Z保険外名 = Rdr("領収書（保険外名）").ToString
                    Z保険外料金 = Rdr("領収書（保険外料金）")
                    Z保険外備考 = Rdr("領収書（備考）").ToString

                End If
                Rdr.Close()

                ' A receipt row is added for every patient unless Z金額なしFLG is set. With the flag
                ' set, only patients whose claim plus 保険外料金 is above 0 get a row.
                If Z金額なしFLG = False OrElse Z請求額 + Z保険外料金 > 0 Then
                    ' Values are passed by position, so their order must match the columns of
                    ' tbl領収書.
                    repDataSet.tbl領収書.Rows.Add(row("患者ID").ToString, r, y, m, d, Z施術期間_年号, Z施術期間_年, Z施術期間_月, Z施術期間_日自, Z施術期間_日至, Z施術日数, Z施術総金額, Z請求額, Zマッサージ料, Z初検料, Z鍼灸料, Z特別地域, Z往療料, Z施術報告書交付, Zレセ代理人FLG, Z保険外名, Z保険外料金, Z保険外備考)
                End If

            Next
        End Using

    End Sub
End Module
