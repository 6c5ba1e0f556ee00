''' <summary>
''' Computes a month's massage or acupuncture fees and patient co-payments, and fills the shared
''' report DataSet that the print step reads. Module-level fields hold the inputs: 31 daily records
''' in Z_施術明細, travel entries, flags and counts, plus the prices loaded from the rate tables. 施術単価取得
''' loads the prices and is called by 施術明細集計, which writes one tbl施術明細 row per charged day and sets
''' the monthly totals. レセプト内訳データ作成 then aggregates those rows into the receipt tables. The receipt,
''' travel-breakdown and statement builders read those tables, so they rely on the earlier steps
''' having run for the same patient. 状態記入書_頻回確認 separately walks back through earlier months'
''' database files.
''' </summary>
Module Module_Calculate
    ''' <summary>
    ''' Distance threshold for travel. In レセプト内訳データ作成, groups at or below it are summed into the
    ''' first slot and longer ones into the second, and it is also written as the distance of both
    ''' slots.
    ''' </summary>
    Public Z_往療基準距離 As Integer = 4
    ''' <summary>
    ''' Rounding mode codes: 0 truncates, 1 rounds up, and 2 rounds half away from zero. The _日
    ''' value applies to each day's co-payment and the _月 value to the monthly total; any other code
    ''' leaves the result at 0.
    ''' </summary>
    Public Z_保険端数処理_日 As Integer = 2
    Public Z_保険端数処理_月 As Integer = 1
    '計算用
    Public Z_料金FLG As Integer = 0
    ''' <summary>
    ''' Day of month whose record receives the first-visit fee, and only while Z_初検料FLG is 0.
    ''' </summary>
    Public Z_初療日 As Short
    Public Z_初検料FLG As Short
    ''' <summary>
    ''' Set on each run of 施術明細集計 to the first and last day that has A or B treatment; both stay 0
    ''' when no day is treated.
    ''' </summary>
    Public Z_施術開始日 As Integer
    Public Z_施術終了日 As Integer
    ''' <summary>
    ''' Day whose row carries Z_施術報告書交付料. The same fee is also added once to the monthly total,
    ''' whatever the day.
    ''' </summary>
    Public Z_施術報告書交付日 As Integer
    ''' <summary>
    ''' Co-payment in tenths: 3 means 30%, because the code divides by 10. At 0 the co-payment is
    ''' skipped and stays 0.
    ''' </summary>
    Public Z_負担割合 As Integer = 0
    Public Z_施術日数 As Integer = 0
    Public Z_往療日数 As Integer = 0
    ''' <summary>
    ''' Z_施術金額 holds treatment and first-visit fees only. Z_施術総金額 also holds travel and special-area
    ''' fees, and the report fee is added to it at the end.
    ''' </summary>
    Public Z_施術金額 As Decimal = 0
    Public Z_往療金額 As Decimal = 0
    Public Z_施術総金額 As Decimal = 0
    Public Z_一部負担金 As Decimal = 0
    Public Z_まる福負担金 As Decimal = 0
    Public Z_自己負担金 As Decimal = 0
    Public Z_施術報告書交付料 As Decimal = 0
    Public Z_特別地域金額 As Decimal = 0
    Public Z_償還払FLG As Integer = 0
    ''' <summary>
    ''' Has one more entry than M従事施術者名, indexed by 施術者番号. Each entry collects that practitioner's
    ''' treated days as text such as "3,10,".
    ''' </summary>
    Public Z_従事施術日(M従事施術者名.Length) As String
    Public Z_施術別 As Integer = 0   '0=あんま・ﾏｯｻｰｼﾞ・指圧 1=鍼灸
    ''' <summary>
    ''' Z_部位数 picks the row of the first massage rate set and is the divisor for the per-part unit
    ''' price. A nonzero Z_部位数2 loads a second rate set.
    ''' </summary>
    Public Z_部位数 As Integer = 0
    Public Z_部位数2 As Integer = 0
    ''' <summary>
    ''' Multiplier for the 変形徒手 fee on each day that has B treatment.
    ''' </summary>
    Public Z_肢数 As Integer = 0
    Public Z_鍼灸 As Integer = 0    '0=鍼・灸 1=鍼 2=灸 3=両方
    ''' <summary>
    ''' Only the 鍼灸 rate row whose 術数 equals this value supplies the first-visit price.
    ''' </summary>
    Public Z_術数 As Integer = 0
    Public F_マッサージFLG As Short  '施術レコードに実施・未施術があるか
    Public F_変形徒手FLG As Short  '施術レコードに実施・未施術があるか
    ''' <summary>
    ''' For massage, 1 loads the 温罨料金 price and 2 loads the 温電料金 price into the single T_温罨単価. Any
    ''' other value leaves that price at 0.
    ''' </summary>
    Public F_温罨法FLG As Short  '施術レコードに実施・未施術があるか
    Public F_鍼FLG As Short  '施術レコードに実施・未施術があるか
    Public F_灸FLG As Short  '施術レコードに実施・未施術があるか
    Public F_電療FLG As Short  '施術レコードに実施・未施術があるか
    Public F_電気鍼FLG As Short  '施術レコードに実施・未施術があるか
    Public F_電気温灸器FLG As Short  '施術レコードに実施・未施術があるか
    Public F_電気光線器具FLG As Short  '施術レコードに実施・未施術があるか
    ''' <summary>
    ''' When 1, the travel distance bands are loaded and the per-visit travel detail rows are built.
    ''' </summary>
    Public F_往療FLG As Short  '施術レコードに実施・未施術があるか
    Public Z_まる福種別 As Integer = 0 '0=あんま・はり 1=アレルギー
    Public Z_まる福自己負担割合 As Integer = 0 '0=なし 1＝10% 2=定額
    Public Z_まる福自己負担額 As Decimal = 0
    ''' <summary>
    ''' When 1 and まる福 applies, the monthly self-payment is the whole 一部負担金 and nothing is
    ''' subtracted.
    ''' </summary>
    Public Z_まる福償還払FLG As Integer = 0

    ''' <summary>
    ''' A value of 1 marks a body part that is credited with every day billed at the first massage
    ''' rate; the fields ending in 2 do the same for the second rate.
    ''' </summary>
    Public Z_マ躰幹 As Integer = 0
    Public Z_マ右上肢 As Integer = 0
    Public Z_マ左上肢 As Integer = 0
    Public Z_マ右下肢 As Integer = 0
    Public Z_マ左下肢 As Integer = 0
    Public Z_マ躰幹2 As Integer = 0
    Public Z_マ右上肢2 As Integer = 0
    Public Z_マ左上肢2 As Integer = 0
    Public Z_マ右下肢2 As Integer = 0
    Public Z_マ左下肢2 As Integer = 0
    ''' <summary>
    ''' A value of 1 marks a limb that is credited with every day that has 変形徒手 treatment.
    ''' </summary>
    Public Z_変右上肢 As Integer = 0
    Public Z_変左上肢 As Integer = 0
    Public Z_変右下肢 As Integer = 0
    Public Z_変左下肢 As Integer = 0

    ''' <summary>
    ''' Shared output for all the builders below. Most of them only append rows; tbl往療内訳表 and
    ''' tbl一部負担金明細書 are cleared by their builders first.
    ''' </summary>
    Public repDataSet As New DataSet_Print 'ﾚﾎﾟｰﾄ印字用データセット
    ''' <summary>
    ''' Used only by 状態記入書_頻回確認, which opens them again for each month it checks and closes them
    ''' afterwards.
    ''' </summary>
    Public zCnn As OleDb.OleDbConnection
    Public zCmd As OleDb.OleDbCommand

    '単価取得
    Public T_マ初回単価 As Decimal
    Public T_マ単価0 As Decimal
    Public T_マ単価1 As Decimal
    Public T_マ単価2 As Decimal
    Public T_マ単価3 As Decimal
    Public T_マ単価4 As Decimal
    Public T_マ2初回単価 As Decimal
    Public T_マ2単価0 As Decimal
    Public T_マ2単価1 As Decimal
    Public T_マ2単価2 As Decimal
    Public T_マ2単価3 As Decimal
    Public T_マ2単価4 As Decimal
    Public T_温罨単価 As Decimal
    Public T_変形単価 As Decimal
    Public T_初回単価 As Decimal
    Public T_1術単価0 As Decimal
    Public T_1術単価1 As Decimal
    Public T_1術単価2 As Decimal
    Public T_1術単価3 As Decimal
    Public T_1術単価4 As Decimal
    Public T_2術単価0 As Decimal
    Public T_2術単価1 As Decimal
    Public T_2術単価2 As Decimal
    Public T_2術単価3 As Decimal
    Public T_2術単価4 As Decimal
    Public T_電療単価 As Decimal
    ''' <summary>
    ''' Eleven distance bands, filled in ascending start order. Entries past the rows read keep the
    ''' 0/0 reset values, so no positive distance matches them; a rate table with more than eleven
    ''' rows overruns the arrays.
    ''' </summary>
    Public T_開始距離(10) As Double
    Public T_終了距離(10) As Double
    Public T_往療単価(10) As Decimal
    Public T_特別地域単価 As Decimal
    Public T_往療基準単価 As Decimal
    Public T_施術報告書交付料 As Decimal

    ''' <summary>
    ''' Era, year and month text for one earlier month in which the patient was found.
    ''' </summary>
    Public Structure Z状態記入書
        Dim 年号 As String
        Dim 年 As String
        Dim 月 As String
    End Structure
    ''' <summary>
    ''' Five slots, filled from index 4 downward, so index 0 is the last one filled.
    ''' </summary>
    Public Z状態記入書頻回(4) As Z状態記入書

    ''' <summary>
    ''' One day's input. The meaning of 施術A/B/C depends on Z_施術別, and 訪問FLG 0 to 4 picks which price
    ''' column is charged.
    ''' </summary>
    Public Structure rep施術明細
        Public 日 As Integer
        Public 施術A As Integer
        Public 施術B As Integer
        Public 施術C As Integer
        Public 前患家名 As String
        Public 往療距離 As Decimal
        Public 往療住所 As String
        Public 特別地域 As Integer
        Public 施術者番号 As Integer
        Public 訪問FLG As Integer
    End Structure
    ''' <summary>
    ''' 31 entries, indexes 0 to 30; every loop in this module walks all of them.
    ''' </summary>
    Public Z_施術明細(30) As rep施術明細
    Public Structure rep往療明細
        Public 前患家名 As String
        Public 住所 As String
        Public 距離 As Double
        Public 特別地域 As Integer
    End Structure
    ''' <summary>
    ''' 16 entries; each one becomes one row of tbl施術往療明細.
    ''' </summary>
    Public Z_往療明細(15) As rep往療明細

    ''' <summary>
    ''' Resets every price so that a missing rate row leaves 0, then loads prices for the current
    ''' Z_料金FLG. Z_施術別, the part counts, Z_術数 and the F_ flags must be set first. The queries run
    ''' through Cmd and Rdr, which must already be usable.
    ''' </summary>
    Public Sub 施術単価取得()
        T_マ初回単価 = 0
        T_マ単価0 = 0
        T_マ単価1 = 0
        T_マ単価2 = 0
        T_マ単価3 = 0
        T_マ単価4 = 0
        T_マ2単価0 = 0
        T_マ2単価1 = 0
        T_マ2単価2 = 0
        T_マ2単価3 = 0
        T_マ2単価4 = 0
        T_温罨単価 = 0
        T_変形単価 = 0
        T_初回単価 = 0
        T_1術単価0 = 0
        T_1術単価1 = 0
        T_1術単価2 = 0
        T_1術単価3 = 0
        T_1術単価4 = 0
        T_2術単価0 = 0
        T_2術単価1 = 0
        T_2術単価2 = 0
        T_2術単価3 = 0
        T_2術単価4 = 0
        T_電療単価 = 0
        ' Clears the distance bands before the travel rates are read again.
        For i = 0 To T_開始距離.Length - 1
            T_開始距離(i) = 0
            T_終了距離(i) = 0
            T_開始距離(i) = 0
        Next
        T_特別地域単価 = 0
        ' For massage only the first matching row is read: HasRows is checked, then Read is called
        ' once.
        If Z_施術別 = 0 Then  'あんま・ﾏｯｻｰｼﾞ・指圧
            Cmd.CommandText = "SELECT * FROM [M_マッサージ料金] WHERE 料金FLG=" & Z_料金FLG & " AND 部位数=" & Z_部位数
            Rdr = Cmd.ExecuteReader
            If Rdr.HasRows Then
                Rdr.Read()
                T_マ初回単価 = Rdr.Item("初回料金")
                T_マ単価0 = Rdr.Item("通所")
                T_マ単価1 = Rdr.Item("訪問1")
                T_マ単価2 = Rdr.Item("訪問2")
                T_マ単価3 = Rdr.Item("訪問3")
                T_マ単価4 = Rdr.Item("訪問4")
                T_変形単価 = Rdr.Item("変形徒手料金")
                If F_温罨法FLG = 1 Then T_温罨単価 = Rdr.Item("温罨料金")
                If F_温罨法FLG = 2 Then T_温罨単価 = Rdr.Item("温電料金")
            End If
            Rdr.Close()
            ' The second rate set is queried only when a second part count is set; the first-visit
            ' price comes from the first set only.
            If Z_部位数2 <> 0 Then
                Cmd.CommandText = "SELECT * FROM [M_マッサージ料金] WHERE 料金FLG=" & Z_料金FLG & " AND 部位数=" & Z_部位数2
                Rdr = Cmd.ExecuteReader
                If Rdr.HasRows Then
                    Rdr.Read()
                    T_マ2単価0 = Rdr.Item("通所")
                    T_マ2単価1 = Rdr.Item("訪問1")
                    T_マ2単価2 = Rdr.Item("訪問2")
                    T_マ2単価3 = Rdr.Item("訪問3")
                    T_マ2単価4 = Rdr.Item("訪問4")
                End If
                Rdr.Close()
            End If
        ElseIf Z_施術別 = 1 Then
            ' Every 鍼灸 row for the fee flag is read. Rows with 術数 1 fill the single-treatment
            ' prices and rows with any other 術数 fill the combined prices, with later rows
            ' overwriting earlier ones; 電療料金 is taken from the last row read.
            Cmd.CommandText = "SELECT * FROM [M_鍼灸料金] WHERE 料金FLG=" & Z_料金FLG
            Rdr = Cmd.ExecuteReader
            Do While Rdr.Read
                If Z_術数 = Rdr.Item("術数") Then
                    T_初回単価 = Rdr.Item("初回料金")
                End If
                If Rdr.Item("術数") = 1 Then
                    T_1術単価0 = Rdr.Item("通所")
                    T_1術単価1 = Rdr.Item("訪問1")
                    T_1術単価2 = Rdr.Item("訪問2")
                    T_1術単価3 = Rdr.Item("訪問3")
                    T_1術単価4 = Rdr.Item("訪問4")
                Else
                    T_2術単価0 = Rdr.Item("通所")
                    T_2術単価1 = Rdr.Item("訪問1")
                    T_2術単価2 = Rdr.Item("訪問2")
                    T_2術単価3 = Rdr.Item("訪問3")
                    T_2術単価4 = Rdr.Item("訪問4")
                End If
                T_電療単価 = Rdr.Item("電療料金")
            Loop
            Rdr.Close()
        End If
        If F_往療FLG = 1 Then
            Dim destI As Integer = 0
            ' Sorting by start distance keeps the band index rising with distance, which the
            ' first-match band lookup in 施術明細集計 relies on.
            Cmd.CommandText = "SELECT * FROM [M_往療料金] WHERE 料金FLG=" & Z_料金FLG & " ORDER BY 開始距離"
            Rdr = Cmd.ExecuteReader
            Do While Rdr.Read
                ' The special-area surcharge is taken only from the row whose 料金ID is 1, but that
                ' row also becomes a distance band.
                If Rdr.Item("料金ID") = 1 Then
                    T_特別地域単価 = Rdr.Item("特別地域加算")
                End If
                T_開始距離(destI) = Rdr.Item("開始距離")
                T_終了距離(destI) = Rdr.Item("終了距離")
                T_往療単価(destI) = Rdr.Item("往療料金")
                destI += 1
            Loop
            Rdr.Close()
        End If
    End Sub

    ''' <summary>
    ''' Walks all 31 day records and writes a tbl施術明細 row for each day with a charge. When travel is
    ''' on it also writes 16 travel detail rows, then sets the monthly totals and co-payments. The
    ''' Z_ totals are reset here, but repDataSet rows are only appended. Z月度 is compared as text
    ''' against a fixed cutoff month.
    ''' </summary>
    Public Sub 施術明細集計(ByVal w患者ID As String, ByVal Z月度 As String)
        Z_施術開始日 = 0
        Z_施術終了日 = 0
        Z_施術日数 = 0
        Z_往療日数 = 0
        Z_施術金額 = 0
        Z_往療金額 = 0
        Z_施術総金額 = 0
        Z_一部負担金 = 0
        Z_まる福負担金 = 0
        Z_自己負担金 = 0
        Z_償還払FLG = 0
        Z_特別地域金額 = 0
        ' Clears each practitioner's day list so days from a previous patient are not carried
        ' over.
        For i = 0 To Z_従事施術日.Length - 1
            Z_従事施術日(i) = ""
        Next
        '変数定義
        Dim tbl日数 As Integer = 0
        ' t1 and t2 live outside the day loop, so a 訪問FLG outside 0 to 4 reuses the previous day's
        ' prices.
        Dim t1 As Decimal = 0
        Dim t2 As Decimal = 0
        '施術単価取得
        施術単価取得()

        For i = 0 To 30
            ' rep施術明細 is a Structure, so rTbl is a copy; changes to it would not reach Z_施術明細.
            Dim rTbl = Z_施術明細(i)
            Dim tbl初検FLG As Short = 0
            Dim tbl初検料 As Decimal = 0
            Dim tbl施術料 As Decimal = 0
            Dim tbl施術料2 As Decimal = 0
            Dim tbl施術料3 As Decimal = 0
            Dim tbl施術料4 As Decimal = 0
            Dim tbl前患家名 As String = ""
            Dim tbl往療住所 As String = ""
            Dim tbl往療距離 As Double = 0
            Dim tbl往療料金 As Decimal = 0
            Dim tbl特別地域料金 As Decimal = 0
            Dim tbl施術者番号 As Integer = 0
            Dim tbl訪問FLG As Integer = 0
            Dim tbl合計金額 As Decimal = 0
            Dim tbl施術報告書交付料 As Decimal = 0
            ' A day counts as treated only when A or B is positive; C on its own adds no fee and
            ' no day count.
            If rTbl.施術A > 0 OrElse rTbl.施術B > 0 Then

                If Z_施術開始日 = 0 Then
                    Z_施術開始日 = rTbl.日
                End If
                Z_施術終了日 = rTbl.日
                Z_施術日数 = Z_施術日数 + 1     '施術日数

                ' The first-visit fee applies only on the first-visit day, and only while the
                ' first-visit flag is 0.
                If Z_初療日 = rTbl.日 AndAlso Z_初検料FLG = 0 Then
                    tbl初検FLG = 1
                End If

                ' Each 訪問FLG value picks the matching column from both massage rate sets.
                If Z_施術別 = 0 Then  'あんま・ﾏｯｻｰｼﾞ・指圧
                    Select Case rTbl.訪問FLG
                        Case 0
                            t1 = T_マ単価0
                            t2 = T_マ2単価0
                        Case 1
                            t1 = T_マ単価1
                            t2 = T_マ2単価1
                        Case 2
                            t1 = T_マ単価2
                            t2 = T_マ2単価2
                        Case 3
                            t1 = T_マ単価3
                            t2 = T_マ2単価3
                        Case 4
                            t1 = T_マ単価4
                            t2 = T_マ2単価4
                    End Select
                    ' A equal to 1 charges the first rate set into tbl施術料. Any other positive A,
                    ' such as 2, charges the second set into tbl施術料2. The first-visit fee is added
                    ' only on days with A.
                    If rTbl.施術A > 0 Then
                        If rTbl.施術A = 1 Then
                            tbl施術料 = t1
                        Else
                            tbl施術料2 = t2
                        End If
                        If tbl初検FLG = 1 Then
                            tbl初検料 = T_マ初回単価
                        End If
                    End If

                    ' For example, a 変形徒手 price of 500 with Z_肢数 2 puts 1,000 in tbl施術料3.
                    If rTbl.施術B > 0 Then
                        tbl施術料3 = T_変形単価 * Z_肢数
                    End If
                    ' Only a C value of exactly 1 adds the hot-pack fee.
                    If rTbl.施術C = 1 Then
                        tbl施術料4 = T_温罨単価
                    End If
                ElseIf Z_施術別 = 1 Then
                    ' For 鍼灸, t1 is the single-treatment price and t2 the combined price for the
                    ' day's visit column.
                    Select Case rTbl.訪問FLG
                        Case 0
                            t1 = T_1術単価0
                            t2 = T_2術単価0
                        Case 1
                            t1 = T_1術単価1
                            t2 = T_2術単価1
                        Case 2
                            t1 = T_1術単価2
                            t2 = T_2術単価2
                        Case 3
                            t1 = T_1術単価3
                            t2 = T_2術単価3
                        Case 4
                            t1 = T_1術単価4
                            t2 = T_2術単価4
                    End Select
                    ' Both A and B charge the combined price into tbl施術料3. A alone charges the
                    ' single price into tbl施術料 and B alone charges it into tbl施術料2, so the three
                    ' fields separate 鍼-only, 灸-only and combined days.
                    If rTbl.施術A > 0 AndAlso rTbl.施術B > 0 Then
                        tbl施術料3 = t2
                    ElseIf rTbl.施術A > 0 Then
                        tbl施術料 = t1
                    ElseIf rTbl.施術B > 0 Then
                        tbl施術料2 = t1
                    End If
                    If rTbl.施術C = 1 Then
                        tbl施術料4 = T_電療単価
                    End If
                    ' Unlike massage, the 鍼灸 first-visit fee does not require A; being inside the
                    ' treated-day block is enough.
                    If tbl初検FLG = 1 Then
                        tbl初検料 = T_初回単価
                    End If
                End If

                ' Travel is considered only when a previous-house name is present; otherwise the
                ' row's travel fields stay empty or 0.
                If String.IsNullOrEmpty(rTbl.前患家名) = False Then
                    tbl前患家名 = rTbl.前患家名
                    tbl施術者番号 = rTbl.施術者番号
                    tbl訪問FLG = rTbl.訪問FLG
                    tbl往療住所 = rTbl.往療住所
                    tbl往療距離 = rTbl.往療距離
                    If rTbl.特別地域 = 1 Then
                        tbl特別地域料金 = T_特別地域単価
                    End If
                    ' Before the cutoff month any positive distance is charged as travel. From the
                    ' cutoff on, only days with 訪問FLG 0 and a positive distance are charged.
                    If (Z月度 <= "2024/09/30" AndAlso tbl往療距離 > 0) OrElse (tbl訪問FLG = 0 AndAlso tbl往療距離 > 0) Then
                        Z_往療日数 = Z_往療日数 + 1     '往療日数

                        ' Picks the first band with start ≤ distance ≤ end, both ends included.
                        ' With bands 0–4 and 4–8, a distance of 4 takes the first band's fee. If
                        ' no band matches, the fee stays 0 but the day is still counted in Z_往療日数.
                        For DestJ As Integer = 0 To T_開始距離.Length - 1
                            If T_開始距離(DestJ) <= tbl往療距離 And T_終了距離(DestJ) >= tbl往療距離 Then
                                tbl往療料金 = T_往療単価(DestJ)
                                Exit For
                            End If
                        Next
                    End If
                End If

                ' Practitioner numbers 0 and 9 are not recorded. Any other number must be at most
                ' M従事施術者名.Length to index the array.
                If rTbl.施術者番号 <> 0 AndAlso rTbl.施術者番号 <> 9 Then
                    Z_従事施術日(rTbl.施術者番号) = Z_従事施術日(rTbl.施術者番号) & rTbl.日 & ","
                End If
                ' The day total leaves out the report fee, which is added to the monthly total
                ' only once, after the loop.
                tbl合計金額 = tbl初検料 + tbl施術料 + tbl施術料2 + tbl施術料3 + tbl施術料4 + tbl往療料金 + tbl特別地域料金
                Z_施術総金額 = Z_施術総金額 + tbl合計金額

                Z_施術金額 = Z_施術金額 + tbl初検料 + tbl施術料 + tbl施術料2 + tbl施術料3 + tbl施術料4
                Z_往療金額 = Z_往療金額 + tbl往療料金
                Z_特別地域金額 = Z_特別地域金額 + tbl特別地域料金
            End If
            ' Checked for every day, including untreated ones, so the report day still gets a row
            ' even when it has no treatment.
            If Z_施術報告書交付日 = rTbl.日 Then
                tbl施術報告書交付料 = Z_施術報告書交付料
            End If

            '施術内訳データ作成
            Dim w合計額 As Decimal = tbl合計金額 + tbl施術報告書交付料
            ' Only days with a positive amount get a row. tbl日数 numbers the rows 1, 2, 3 and so
            ' on, and later code sorts by that value.
            If w合計額 > 0 Then
                tbl日数 += 1

                Dim tbl一部負担金 As Decimal = 0
                Dim tbl自己負担金 As Decimal = 0
                '一部負担金取得
                If w合計額 > 0 AndAlso Z_負担割合 > 0 Then
                    'まる福種別処理
                    Dim w負担金 As Decimal = 0
                    ' Z_負担割合 / 10 is a floating division. For example, 4,350 at 1 gives 435, and
                    ' 1,355 at 1 gives 135.5, which becomes 135 with truncation, 136 with ceiling
                    ' and 136 with rounding.
                    w負担金 = w合計額 * (Z_負担割合 / 10)
                    Select Case Z_保険端数処理_日
                        Case 0
                            tbl一部負担金 = Math.Truncate(w負担金)
                        Case 1
                            tbl一部負担金 = Math.Ceiling(w負担金)
                        Case 2
                            tbl一部負担金 = Math.Round(w負担金, MidpointRounding.AwayFromZero)
                    End Select

                    '自己負担金
                    If Z_まる福種別 <> 0 Then
                        Select Case Z_まる福自己負担割合
                            Case 0, 2
                                tbl自己負担金 = tbl一部負担金
                            Case 1
                                w負担金 = w合計額 * 0.1
                                Select Case Z_保険端数処理_日
                                    Case 0
                                        tbl自己負担金 = tbl一部負担金 - Math.Truncate(w負担金)
                                    Case 1
                                        tbl自己負担金 = tbl一部負担金 - Math.Ceiling(w負担金)
                                    Case 2
                                        tbl自己負担金 = tbl一部負担金 - Math.Round(w負担金, MidpointRounding.AwayFromZero)
                                End Select

                        End Select
                    End If

                End If
                With repDataSet.tbl施術明細.Rows
                    ' The month key comes from M月度 formatted as yyyyMM. The day's self-payment
                    ' stays 0 when まる福 does not apply.
                    .Add(w患者ID, tbl日数, Date.Parse(M月度).ToString("yyyyMM"),
                    rTbl.日, tbl初検料, tbl施術料, tbl施術料2, tbl施術料3, tbl施術料4,
                    tbl初検料 + tbl施術料 + tbl施術料2 + tbl施術料3 + tbl施術料4, tbl前患家名, tbl往療住所, tbl往療距離, tbl往療料金, tbl特別地域料金, tbl訪問FLG, tbl施術者番号, tbl施術報告書交付料, tbl合計金額, tbl一部負担金, tbl自己負担金)
                End With
            End If
        Next

        If F_往療FLG = 1 Then
            ' Always writes 16 rows, one per Z_往療明細 entry, numbered 0 to 15 and including empty
            ' ones. Only columns 5, 15 and 25 are preset to empty text.
            For i = 0 To 15
                Dim row As DataSet_Print.tbl施術往療明細Row
                row = repDataSet.tbl施術往療明細.NewRow
                row(0) = w患者ID
                row(1) = i
                row(2) = Z_往療明細(i).前患家名
                row(3) = Z_往療明細(i).住所
                row(4) = Z_往療明細(i).距離
                row(5) = ""
                row(15) = ""
                row(25) = ""
                repDataSet.tbl施術往療明細.Rows.Add(row)
            Next


            ' For each day with a previous-house name, writes that day's index plus 1 into the
            ' first empty column from 5 to 35 of the matching travel row. DBNull prints as empty
            ' text, so unset columns count as free, and only the first matching row is used.
            For i = 0 To 30
                If String.IsNullOrEmpty(Z_施術明細(i).前患家名) = False Then
                    Dim w往療行 = repDataSet.tbl施術往療明細.Select("(患者ID='" & w患者ID & "') AND (前患家名='" & Z_施術明細(i).前患家名 & "')")
                    If w往療行.Length > 0 Then
                        For destI As Integer = 5 To 35
                            If String.IsNullOrEmpty(w往療行(0)(destI).ToString) = True Then
                                w往療行(0)(destI) = i + 1
                                Exit For
                            End If
                        Next
                    End If
                End If
            Next
        End If
        ' The report fee is added once to the monthly total, whatever its day.
        Z_施術総金額 = Z_施術総金額 + Z_施術報告書交付料
        If Z_施術総金額 > 0 Then
            Dim w負担金 As Decimal = 0
            If Z_施術総金額 > 0 AndAlso Z_負担割合 > 0 Then
                ' Same rounding rule as each day's co-payment, but applied to the monthly total
                ' with Z_保険端数処理_月, so the sum of the day values can differ from this amount by a
                ' few yen.
                w負担金 = Z_施術総金額 * (Z_負担割合 / 10)
                Select Case Z_保険端数処理_月
                    Case 0
                        Z_一部負担金 = Math.Truncate(w負担金)
                    Case 1
                        Z_一部負担金 = Math.Ceiling(w負担金)
                    Case 2
                        Z_一部負担金 = Math.Round(w負担金, MidpointRounding.AwayFromZero)
                End Select
            End If

            ' Mode 0 makes the whole co-payment the まる福 share. Mode 1 leaves the rounded 10% of
            ' the total as the patient's part.
            If Z_まる福種別 > 0 Then
                If Z_まる福自己負担割合 = 0 Then
                    Z_まる福負担金 = Z_一部負担金
                ElseIf Z_まる福自己負担割合 = 1 Then
                    w負担金 = Z_施術総金額 * 0.1
                    Select Case Z_保険端数処理_月
                        Case 0
                            Z_まる福負担金 = Z_一部負担金 - Math.Truncate(w負担金)
                        Case 1
                            Z_まる福負担金 = Z_一部負担金 - Math.Ceiling(w負担金)
                        Case 2
                            Z_まる福負担金 = Z_一部負担金 - Math.Round(w負担金, MidpointRounding.AwayFromZero)
                    End Select
                ElseIf Z_まる福自己負担割合 = 2 Then
                    ' Fixed-amount mode. With a co-payment of 1,305 and a fixed amount of 500, まる福
                    ' covers 805 and the patient pays 500; with a co-payment of 300, まる福 covers
                    ' 300 and the patient pays 0.
                    If Z_一部負担金 > Z_まる福自己負担額 Then
                        Z_まる福負担金 = Z_一部負担金 - Z_まる福自己負担額
                    Else
                        Z_まる福負担金 = Z_一部負担金
                    End If
                End If
            End If

            ' When まる福 is paid back later, the patient pays the full co-payment at the counter.
            If Z_まる福種別 > 0 AndAlso Z_まる福償還払FLG = 1 Then
                Z_自己負担金 = Z_一部負担金
            Else
                Z_自己負担金 = Z_一部負担金 - Z_まる福負担金
            End If
        End If
    End Sub


    ''' <summary>
    ''' Must run after 施術明細集計 for the same patient, because it reads Z_施術明細 and that patient's
    ''' tbl施術明細 rows. It adds one row each to tblレセプト施術日, tblレセプト施術内容 and tblレセプト往療, plus one to
    ''' tblレセプト旧往療 when the old travel layout applies.
    ''' </summary>
    Public Sub レセプト内訳データ作成(ByVal w患者ID As String)
        ' One visit mark per day, indexes 0 to 30; untreated days stay Nothing.
        Dim w日数(30) As String
        Dim i As Integer = 0
        Do
            With Z_施術明細(i)
                If .施術A > 0 OrElse .施術B > 0 Then

                    ' Before the cutoff, ◎ marks a day with travel distance and ○ marks a day
                    ' without. After it, a day with distance is marked by 訪問FLG (4 shares the ③
                    ' mark, other values give ◎), and a day with no distance but a previous-house
                    ' name is still ◎.
                    If M月度 <= "2024/09/01" Then
                        If .往療距離 > 0 Then
                            w日数(i) = "◎"
                        Else
                            w日数(i) = "○"
                        End If
                    Else
                        If .往療距離 > 0 Then
                            Select Case .訪問FLG
                                Case 1
                                    w日数(i) = "①"
                                Case 2
                                    w日数(i) = "②"
                                Case 3
                                    w日数(i) = "③"
                                Case 4
                                    w日数(i) = "③"
                                Case Else
                                    w日数(i) = "◎"
                            End Select
                        Else
                            If Trim(.前患家名) <> "" Then
                                w日数(i) = "◎"
                            Else
                                w日数(i) = "○"
                            End If
                        End If
                    End If
                End If
            End With
            i += 1
        Loop Until i = 31

        With repDataSet.tblレセプト施術日.Rows
            .Add(w患者ID, w日数(0), w日数(1), w日数(2), w日数(3), w日数(4), w日数(5), w日数(6), w日数(7), w日数(8), w日数(9),
                w日数(10), w日数(11), w日数(12), w日数(13), w日数(14), w日数(15), w日数(16), w日数(17), w日数(18), w日数(19),
                w日数(20), w日数(21), w日数(22), w日数(23), w日数(24), w日数(25), w日数(26), w日数(27), w日数(28), w日数(29),
                w日数(30))
        End With

        Dim r1_1 As Object
        Dim r2_1, r2_2, r2_3, r2_4, r2_5 As Object
        Dim r3_1, r3_2, r3_3, r3_4, r3_5 As Object
        Dim r4_1, r4_2, r4_3, r4_4, r4_5 As Object
        Dim r5_1, r5_2, r5_3, r5_4, r5_5 As Object
        Dim r6_1, r6_2, r6_3, r6_4, r6_5 As Object
        Dim r7_1, r7_2, r7_3, r7_4, r7_5 As Object
        Dim s3_1, s4_1, s3_2, s4_2 As Object
        Dim s6_1, s7_1 As Object
        Dim s料金数 As Decimal = 0
        Dim s面数 As Decimal = 0
        Dim w料金数 As Decimal = 0
        Dim w面数 As Decimal = 0

        Dim w施術区分 As Integer = 0
        Dim w初検料 As Integer = 0
        Dim w単価0 As Integer = 0
        Dim w単価1 As Integer = 0
        Dim w単価2 As Integer = 0
        Dim w単価3 As Integer = 0
        Dim w単価4 As Integer = 0
        Dim w単価2_0 As Integer = 0
        Dim w単価2_1 As Integer = 0
        Dim w単価2_2 As Integer = 0
        Dim w単価2_3 As Integer = 0
        Dim w単価2_4 As Integer = 0
        Dim w変形徒手単価 As Integer = 0
        Dim wマ躰幹回数 As Integer = 0
        Dim wマ右上肢回数 As Integer = 0
        Dim wマ左上肢回数 As Integer = 0
        Dim wマ右下肢回数 As Integer = 0
        Dim wマ左下肢回数 As Integer = 0
        Dim wマ躰幹金額 As Integer = 0
        Dim wマ右上肢金額 As Integer = 0
        Dim wマ左上肢金額 As Integer = 0
        Dim wマ右下肢金額 As Integer = 0
        Dim wマ左下肢金額 As Integer = 0
        Dim w変形単価 As Integer = 0
        Dim w変形回数 As Integer = 0
        Dim w変形金額 As Integer = 0
        Dim w変右上肢回数 As Integer = 0
        Dim w変左上肢回数 As Integer = 0
        Dim w変右下肢回数 As Integer = 0
        Dim w変左下肢回数 As Integer = 0
        Dim w変右上肢金額 As Integer = 0
        Dim w変左上肢金額 As Integer = 0
        Dim w変右下肢金額 As Integer = 0
        Dim w変左下肢金額 As Integer = 0
        Dim w温罨単価 As Integer = 0
        Dim w温罨回数 As Integer = 0
        Dim w温罨金額 As Integer = 0
        Dim w温電単価 As Integer = 0
        Dim w温電回数 As Integer = 0
        Dim w温電金額 As Integer = 0
        Dim w鍼単価 As Integer = 0
        Dim w鍼回数 As Integer = 0
        Dim w鍼金額 As Integer = 0
        Dim w灸単価 As Integer = 0
        Dim w灸回数 As Integer = 0
        Dim w灸金額 As Integer = 0
        Dim w鍼灸単価 As Integer = 0
        Dim w鍼灸回数 As Integer = 0
        Dim w鍼灸金額 As Integer = 0
        Dim w電療単価 As Integer = 0
        Dim w電療回数 As Integer = 0
        Dim w電療金額 As Integer = 0

        '該当ID
        r1_1 = repDataSet.tbl施術明細.Compute("SUM(初検料)", "初検料>0 AND 患者ID='" & w患者ID & "'")
        '訪問FLG COUNT
        r2_1 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金1>0) AND (訪問FLG=0) AND (患者ID='" & w患者ID & "')")
        ' Suffixes _1 to _5 stand for 訪問FLG 0 to 4. r2/r3 count and sum 料金1, r4/r5 do so for 料金2
        ' and r6/r7 for 料金3, always only over rows where that fee is positive.
        r3_1 = repDataSet.tbl施術明細.Compute("SUM(料金1)", "(料金1>0) AND (訪問FLG=0) AND (患者ID='" & w患者ID & "')")
        r2_2 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金1>0) AND (訪問FLG=1) AND (患者ID='" & w患者ID & "')")
        r3_2 = repDataSet.tbl施術明細.Compute("SUM(料金1)", "(料金1>0) AND (訪問FLG=1) AND (患者ID='" & w患者ID & "')")
        r2_3 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金1>0) AND (訪問FLG=2) AND (患者ID='" & w患者ID & "')")
        r3_3 = repDataSet.tbl施術明細.Compute("SUM(料金1)", "(料金1>0) AND (訪問FLG=2) AND (患者ID='" & w患者ID & "')")
        r2_4 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金1>0) AND (訪問FLG=3) AND (患者ID='" & w患者ID & "')")
        r3_4 = repDataSet.tbl施術明細.Compute("SUM(料金1)", "(料金1>0) AND (訪問FLG=3) AND (患者ID='" & w患者ID & "')")
        r2_5 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金1>0) AND (訪問FLG=4) AND (患者ID='" & w患者ID & "')")
        r3_5 = repDataSet.tbl施術明細.Compute("SUM(料金1)", "(料金1>0) AND (訪問FLG=4) AND (患者ID='" & w患者ID & "')")

        r4_1 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金2>0) AND (訪問FLG=0) AND (患者ID='" & w患者ID & "')")
        r5_1 = repDataSet.tbl施術明細.Compute("SUM(料金2)", "(料金2>0) AND (訪問FLG=0) AND (患者ID='" & w患者ID & "')")
        r4_2 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金2>0) AND (訪問FLG=1) AND (患者ID='" & w患者ID & "')")
        r5_2 = repDataSet.tbl施術明細.Compute("SUM(料金2)", "(料金2>0) AND (訪問FLG=1) AND (患者ID='" & w患者ID & "')")
        r4_3 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金2>0) AND (訪問FLG=2) AND (患者ID='" & w患者ID & "')")
        r5_3 = repDataSet.tbl施術明細.Compute("SUM(料金2)", "(料金2>0) AND (訪問FLG=2) AND (患者ID='" & w患者ID & "')")
        r4_4 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金2>0) AND (訪問FLG=3) AND (患者ID='" & w患者ID & "')")
        r5_4 = repDataSet.tbl施術明細.Compute("SUM(料金2)", "(料金2>0) AND (訪問FLG=3) AND (患者ID='" & w患者ID & "')")
        r4_5 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金2>0) AND (訪問FLG=4) AND (患者ID='" & w患者ID & "')")
        r5_5 = repDataSet.tbl施術明細.Compute("SUM(料金2)", "(料金2>0) AND (訪問FLG=4) AND (患者ID='" & w患者ID & "')")

        r6_1 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金3>0) AND (訪問FLG=0) AND (患者ID='" & w患者ID & "')")
        r7_1 = repDataSet.tbl施術明細.Compute("SUM(料金3)", "(料金3>0) AND (訪問FLG=0) AND (患者ID='" & w患者ID & "')")
        r6_2 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金3>0) AND (訪問FLG=1) AND (患者ID='" & w患者ID & "')")
        r7_2 = repDataSet.tbl施術明細.Compute("SUM(料金3)", "(料金3>0) AND (訪問FLG=1) AND (患者ID='" & w患者ID & "')")
        r6_3 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金3>0) AND (訪問FLG=2) AND (患者ID='" & w患者ID & "')")
        r7_3 = repDataSet.tbl施術明細.Compute("SUM(料金3)", "(料金3>0) AND (訪問FLG=2) AND (患者ID='" & w患者ID & "')")
        r6_4 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金3>0) AND (訪問FLG=3) AND (患者ID='" & w患者ID & "')")
        r7_4 = repDataSet.tbl施術明細.Compute("SUM(料金3)", "(料金3>0) AND (訪問FLG=3) AND (患者ID='" & w患者ID & "')")
        r6_5 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(料金3>0) AND (訪問FLG=4) AND (患者ID='" & w患者ID & "')")
        r7_5 = repDataSet.tbl施術明細.Compute("SUM(料金3)", "(料金3>0) AND (訪問FLG=4) AND (患者ID='" & w患者ID & "')")

        ' SUM over no rows returns DBNull, whose text is empty, so those sums become 0. COUNT over
        ' no rows is already 0, so the counts are not checked.
        If String.IsNullOrEmpty(r1_1.ToString) Then
            r1_1 = Decimal.Parse(0)
        End If
        If String.IsNullOrEmpty(r3_1.ToString) Then
            r3_1 = Decimal.Parse(0)
        End If
        If String.IsNullOrEmpty(r3_2.ToString) Then
            r3_2 = Decimal.Parse(0)
        End If
        If String.IsNullOrEmpty(r3_3.ToString) Then
            r3_3 = Decimal.Parse(0)
        End If
        If String.IsNullOrEmpty(r3_4.ToString) Then
            r3_4 = Decimal.Parse(0)
        End If
        If String.IsNullOrEmpty(r3_5.ToString) Then
            r3_5 = Decimal.Parse(0)
        End If

        If String.IsNullOrEmpty(r5_1.ToString) Then
            r5_1 = Decimal.Parse(0)
        End If
        If String.IsNullOrEmpty(r5_2.ToString) Then
            r5_2 = Decimal.Parse(0)
        End If
        If String.IsNullOrEmpty(r5_3.ToString) Then
            r5_3 = Decimal.Parse(0)
        End If
        If String.IsNullOrEmpty(r5_4.ToString) Then
            r5_4 = Decimal.Parse(0)
        End If
        If String.IsNullOrEmpty(r5_5.ToString) Then
            r5_5 = Decimal.Parse(0)
        End If

        If String.IsNullOrEmpty(r7_1.ToString) Then
            r7_1 = Decimal.Parse(0)
        End If
        If String.IsNullOrEmpty(r7_2.ToString) Then
            r7_2 = Decimal.Parse(0)
        End If
        If String.IsNullOrEmpty(r7_3.ToString) Then
            r7_3 = Decimal.Parse(0)
        End If
        If String.IsNullOrEmpty(r7_4.ToString) Then
            r7_4 = Decimal.Parse(0)
        End If
        If String.IsNullOrEmpty(r7_5.ToString) Then
            r7_5 = Decimal.Parse(0)
        End If

        If Z_施術別 = 0 Then
            ' Whole-month count and sum of 料金3 (変形徒手) and 料金4 (hot pack), across all visit types.
            s3_1 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "料金3>0 AND 患者ID='" & w患者ID & "'")
            s4_1 = repDataSet.tbl施術明細.Compute("SUM(料金3)", "料金3>0 AND 患者ID='" & w患者ID & "'")

            s3_2 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "料金4>0 AND 患者ID='" & w患者ID & "'")
            s4_2 = repDataSet.tbl施術明細.Compute("SUM(料金4)", "料金4>0 AND 患者ID='" & w患者ID & "'")
            ' Convert.ToInt32 on a Decimal rounds half to even, so a price of 2,500.5 becomes
            ' 2,500.
            w単価0 = Convert.ToInt32(T_マ単価0)
            w単価2_0 = Convert.ToInt32(T_マ2単価0)
            w単価1 = Convert.ToInt32(T_マ単価1)
            w単価2_1 = Convert.ToInt32(T_マ2単価1)
            w単価2 = Convert.ToInt32(T_マ単価2)
            w単価2_2 = Convert.ToInt32(T_マ2単価2)
            w単価3 = Convert.ToInt32(T_マ単価3)
            w単価2_3 = Convert.ToInt32(T_マ2単価3)
            w単価4 = Convert.ToInt32(T_マ単価4)
            w単価2_4 = Convert.ToInt32(T_マ2単価4)

            ' The treatment category becomes 1 whenever any first-visit fee was charged.
            If r1_1 > 0 Then
                w初検料 = CInt(r1_1)
                w施術区分 = 1
            End If

            If Z_部位数 > 0 Then
                ' Per-part unit price from the first rate set's clinic price divided by the part
                ' count. For example, 1,500 / 4 = 375, while 1,330 / 4 = 332.5 becomes 332 because
                ' of half-to-even rounding.
                w変形徒手単価 = Convert.ToInt32(T_マ単価0 / Z_部位数)
                s料金数 = r2_1 + r2_2 + r2_3 + r2_4 + r2_5
                s面数 = r3_1 + r3_2 + r3_3 + r3_4 + r3_5
                ' Each flagged part is credited with every first-rate day, and its amount is the
                ' per-part unit times that count; with 8 days at 375 that is 3,000.
                If Z_マ躰幹 = 1 Then
                    wマ躰幹回数 = Convert.ToInt32(s料金数)
                    wマ躰幹金額 = Convert.ToInt32(w変形徒手単価 * s料金数)
                End If
                If Z_マ右上肢 = 1 Then
                    wマ右上肢回数 = Convert.ToInt32(s料金数)
                    wマ右上肢金額 = Convert.ToInt32(w変形徒手単価 * s料金数)
                End If
                If Z_マ左上肢 = 1 Then
                    wマ左上肢回数 = Convert.ToInt32(s料金数)
                    wマ左上肢金額 = Convert.ToInt32(w変形徒手単価 * s料金数)
                End If
                If Z_マ右下肢 = 1 Then
                    wマ右下肢回数 = Convert.ToInt32(s料金数)
                    wマ右下肢金額 = Convert.ToInt32(w変形徒手単価 * s料金数)
                End If
                If Z_マ左下肢 = 1 Then
                    wマ左下肢回数 = Convert.ToInt32(s料金数)
                    wマ左下肢金額 = Convert.ToInt32(w変形徒手単価 * s料金数)
                End If
            End If

            If Z_部位数 > 0 Then
                ' Second-rate days are added to the parts flagged for the second set, but still at
                ' the unit derived from the first set's clinic price.
                w料金数 = r4_1 + r4_2 + r4_3 + r4_4 + r4_5
                w面数 = r5_1 + r5_2 + r5_3 + r5_4 + r5_5
                If Z_マ躰幹2 = 1 Then
                    wマ躰幹回数 = Convert.ToInt32(wマ躰幹回数 + w料金数)
                    wマ躰幹金額 = Convert.ToInt32(wマ躰幹金額 + w変形徒手単価 * w料金数)
                End If
                If Z_マ右上肢2 = 1 Then
                    wマ右上肢回数 = Convert.ToInt32(wマ右上肢回数 + w料金数)
                    wマ右上肢金額 = Convert.ToInt32(wマ右上肢金額 + w変形徒手単価 * w料金数)
                End If
                If Z_マ左上肢2 = 1 Then
                    wマ左上肢回数 = Convert.ToInt32(wマ左上肢回数 + w料金数)
                    wマ左上肢金額 = Convert.ToInt32(wマ左上肢金額 + w変形徒手単価 * w料金数)
                End If
                If Z_マ右下肢2 = 1 Then
                    wマ右下肢回数 = Convert.ToInt32(wマ右下肢回数 + w料金数)
                    wマ右下肢金額 = Convert.ToInt32(wマ右下肢金額 + w変形徒手単価 * w料金数)
                End If
                If Z_マ左下肢2 = 1 Then
                    wマ左下肢回数 = Convert.ToInt32(wマ左下肢回数 + w料金数)
                    wマ左下肢金額 = Convert.ToInt32(wマ左下肢金額 + w変形徒手単価 * w料金数)
                End If

            End If

            ' The count is days times limbs: 5 days with 2 limbs gives 10. The amount is the 料金3
            ' sum, which already includes the limb multiplier. Each flagged limb is credited with
            ' the day count at the plain unit price.
            If s3_1 > 0 Then
                w変形単価 = Convert.ToInt32(T_変形単価)
                w変形回数 = CInt(s3_1 * Z_肢数)
                w変形金額 = CInt(IIf(String.IsNullOrEmpty(s4_1.ToString), 0, s4_1))

                If Z_変右上肢 = 1 Then w変右上肢回数 = CInt(s3_1)
                If Z_変左上肢 = 1 Then w変左上肢回数 = CInt(s3_1)
                If Z_変右下肢 = 1 Then w変右下肢回数 = CInt(s3_1)
                If Z_変左下肢 = 1 Then w変左下肢回数 = CInt(s3_1)
                w変右上肢金額 = w変右上肢回数 * w変形単価
                w変左上肢金額 = w変左上肢回数 * w変形単価
                w変右下肢金額 = w変右下肢回数 * w変形単価
                w変左下肢金額 = w変左下肢回数 * w変形単価
            End If

            ' The hot-pack days go to either the 温罨 or the 温電 columns, depending on which price
            ' 施術単価取得 loaded.
            If s3_2 > 0 Then
                If F_温罨法FLG = 1 Then
                    w温罨単価 = Convert.ToInt32(T_温罨単価)
                    w温罨回数 = CInt(s3_2)
                    w温罨金額 = CInt(s4_2)
                ElseIf F_温罨法FLG = 2 Then
                    w温電単価 = Convert.ToInt32(T_温罨単価)
                    w温電回数 = CInt(s3_2)
                    w温電金額 = CInt(s4_2)
                End If
            End If

        ElseIf Z_施術別 = 1 Then
            ' For 鍼灸, 料金4 holds the 電療 fee, so these give its day count and total.
            s6_1 = repDataSet.tbl施術明細.Compute("COUNT(日) ", "料金4>0 AND 患者ID='" & w患者ID & "'")
            s7_1 = repDataSet.tbl施術明細.Compute("SUM(料金4)", "料金4>0 AND 患者ID='" & w患者ID & "'")

            w単価0 = Convert.ToInt32(T_1術単価0)
            w単価2_0 = Convert.ToInt32(T_2術単価0)
            w単価1 = Convert.ToInt32(T_1術単価1)
            w単価2_1 = Convert.ToInt32(T_2術単価1)
            w単価2 = Convert.ToInt32(T_1術単価2)
            w単価2_2 = Convert.ToInt32(T_2術単価2)
            w単価3 = Convert.ToInt32(T_1術単価3)
            w単価2_3 = Convert.ToInt32(T_2術単価3)
            w単価4 = Convert.ToInt32(T_1術単価4)
            w単価2_4 = Convert.ToInt32(T_2術単価4)

            ' 鍼灸 category: Z_鍼灸 1 gives 1, 2 leaves the category at 0, and any other value gives
            ' 3.
            If r1_1 > 0 Then
                w初検料 = CInt(r1_1)
                Select Case Z_鍼灸
                    Case 1
                        w施術区分 = 1
                    Case 2
                    Case Else
                        w施術区分 = 3
                End Select
            End If

            ' Totals across visit types: A counts 鍼-only days, B counts 灸-only days and C counts
            ' combined days.
            Dim r1_A As Decimal = r2_1 + r2_2 + r2_3 + r2_4 + r2_5
            Dim r1_B As Decimal = r4_1 + r4_2 + r4_3 + r4_4 + r4_5
            Dim r1_C As Decimal = r6_1 + r6_2 + r6_3 + r6_4 + r6_5

            If r1_A > 0 Then
                ' The unit shown for 鍼 and 灸 is always the clinic single price, while the amounts
                ' are the actual sums over all visit types.
                w鍼単価 = Convert.ToInt32(T_1術単価0)
                w鍼回数 = Convert.ToInt32(r1_A)
                w鍼金額 = r3_1 + r3_2 + r3_3 + r3_4 + r3_5
            End If
            If r1_B > 0 Then
                w灸単価 = Convert.ToInt32(T_1術単価0)
                w灸回数 = Convert.ToInt32(r1_B)
                w灸金額 = r5_1 + r5_2 + r5_3 + r5_4 + r5_5
            End If
            If r1_C > 0 Then
                w鍼灸単価 = Convert.ToInt32(T_2術単価0)
                w鍼灸回数 = Convert.ToInt32(r1_C)
                w鍼灸金額 = r7_1 + r7_2 + r7_3 + r7_4 + r7_5
            End If

            If s6_1 > 0 Then
                w電療単価 = Convert.ToInt32(T_電療単価)
                w電療回数 = CInt(s6_1)
                w電療金額 = CInt(s7_1)
            End If


            '2行目集約
            r2_1 = r2_1 + r4_1
            ' Folds the 灸-only counts and sums into the first line, so line one covers
            ' single-treatment days and line two covers combined days. This must come after the 鍼
            ' and 灸 amounts above, which need the separate values.
            r3_1 = r3_1 + r5_1
            r2_2 = r2_2 + r4_2
            r3_2 = r3_2 + r5_2
            r2_3 = r2_3 + r4_3
            r3_3 = r3_3 + r5_3
            r2_4 = r2_4 + r4_4
            r3_4 = r3_4 + r5_4
            r2_5 = r2_5 + r4_5
            r3_5 = r3_5 + r5_5
            r4_1 = r6_1
            r5_1 = r7_1
            r4_2 = r6_2
            r5_2 = r7_2
            r4_3 = r6_3
            r5_3 = r7_3
            r4_4 = r6_4
            r5_4 = r7_4
            r4_5 = r6_5
            r5_5 = r7_5

        End If


        '２行目挿入

        With repDataSet.tblレセプト施術内容.Rows
            ' Arguments follow the table's column order. Fields that belong to the other treatment
            ' kind keep their initial 0.
            .Add(w患者ID, w施術区分, w初検料,
                     w単価0, r2_1, r3_1,
                     w単価1, r2_2, r3_2,
                     w単価2, r2_3, r3_3,
                     w単価3, r2_4, r3_4,
                     w単価4, r2_5, r3_5,
                     w単価2_0, r4_1, r5_1,
                     w単価2_1, r4_2, r5_2,
                     w単価2_2, r4_3, r5_3,
                     w単価2_3, r4_4, r5_4,
                     w単価2_4, r4_5, r5_5,
                     Z_部位数, Z_部位数2,
                     w変形徒手単価,
                     wマ躰幹回数, wマ右上肢回数, wマ左上肢回数, wマ右下肢回数, wマ左下肢回数,
                     wマ躰幹金額, wマ右上肢金額, wマ左上肢金額, wマ右下肢金額, wマ左下肢金額,
                     Z_肢数,
                     w変形単価, w変形回数, w変形金額, T_変形単価,
                     w変右上肢回数, w変左上肢回数, w変右下肢回数, w変左下肢回数,
                     w変右上肢金額, w変左上肢金額, w変右下肢金額, w変左下肢金額,
                     w温罨単価, w温罨回数, w温罨金額, w温電単価, w温電回数, w温電金額,
                     w鍼単価, w鍼回数, w鍼金額,
                     w灸単価, w灸回数, w灸金額,
                     w鍼灸単価, w鍼灸回数, w鍼灸金額,
                     F_電気鍼FLG, F_電気温灸器FLG, F_電気光線器具FLG,
                     w電療単価, w電療回数, w電療金額)
        End With

        '往療 tblレセプト往療
        Dim w往療距離(2) As Decimal
        ' Slot 0 collects groups at or below the base distance and slot 1 collects the longer
        ' ones; both print the base distance.
        Dim w往療回数(2) As Decimal
        Dim w往療料金(2) As Decimal
        Dim w往療金額(2) As Decimal
        w往療距離(0) = Z_往療基準距離
        w往療距離(1) = Z_往療基準距離
        Using dv1 As New DataView(repDataSet.tbl施術明細)
            dv1.RowFilter = "(往療料金>0) AND (患者ID='" & w患者ID & "')"
            dv1.Sort = "往療距離 DESC"
            Dim Header() As String = New String() {"往療名", "往療距離", "往療住所", "往療料金"}
            ' Distinct combinations of name, distance, address and fee among the patient's charged
            ' travel rows, longest distance first.
            Dim dtGroup = dv1.ToTable(True, Header)
            dtGroup.Columns.Add("回数", GetType(Integer))

            '往療名ごとに往療日数
            For Each row1 As DataRow In dtGroup.Rows
                ' Counts the patient's charged travel days for each name.
                row1("回数") = repDataSet.tbl施術明細.Compute("COUNT(日)", "(患者ID='" & w患者ID & "') AND (往療名='" & row1("往療名").ToString & "') AND (往療料金>0)")
            Next

            For Each row1 As DataRow In dtGroup.Rows
                ' For example, a group at 3 km with a 2,300 fee over 5 days goes to slot 0 as
                ' 11,500, and one at 6 km with 2,700 over 2 days goes to slot 1 as 5,400. When
                ' several groups share a slot, the fee shown is the last one read.
                If row1("往療距離") <= Z_往療基準距離 Then
                    w往療回数(0) += row1("回数")
                    w往療料金(0) = row1("往療料金")
                    w往療金額(0) += row1("往療料金") * row1("回数")
                Else
                    w往療回数(1) += row1("回数")
                    w往療料金(1) = row1("往療料金")
                    w往療金額(1) += row1("往療料金") * row1("回数")
                End If
            Next

        End Using

        ' Special-area day count and sum. The unit price is printed only when the count is
        ' nonzero.
        Dim r19_1 As Object = repDataSet.tbl施術明細.Compute("COUNT(日) ", "(特別地域料金>0) AND (患者ID='" & w患者ID & "')")
        Dim r20_1 As Object = repDataSet.tbl施術明細.Compute("SUM(特別地域料金)", "(特別地域料金>0) AND (患者ID='" & w患者ID & "')")
        If String.IsNullOrEmpty(r20_1.ToString) Then
            r20_1 = Decimal.Parse(0)
        End If

        With repDataSet.tblレセプト往療.Rows
            .Add(w患者ID,
                 w往療距離(0), w往療料金(0), w往療回数(0), w往療金額(0),
                 w往療距離(1), w往療料金(1), w往療回数(1), w往療金額(1),
                 IIf(r19_1 = 0, 0, T_特別地域単価),
                 r19_1,
                 r20_1)
        End With

        '旧往療
        If Mレセ往療内訳印字FLG = 1 AndAlso M月度 <= "2024/09/01" Then  'レセ往療内訳印字区分
            ' Slots 1 to 7 receive the groups; slot 0 only holds the base distance and is not
            ' written to the table.
            Dim n往療名(7) As String
            Dim n往療距離(7) As Decimal
            Dim n往療日数(7) As Decimal
            Dim i往療日(7) As String
            n往療距離(0) = Z_往療基準距離

            Using dv1 As New DataView(repDataSet.tbl施術明細)
                dv1.RowFilter = "(往療料金>0) AND (患者ID='" & w患者ID & "')"
                dv1.Sort = "往療距離 DESC"
                Dim Header() As String = New String() {"往療名", "往療距離"}
                Dim dtGroup = dv1.ToTable(True, Header)
                dtGroup.Columns.Add("回数", GetType(Integer))

                '往療名ごとに往療日数
                For Each row1 As DataRow In dtGroup.Rows
                    row1("回数") = repDataSet.tbl施術明細.Compute("COUNT(日)", "(患者ID='" & w患者ID & "') AND (往療名='" & row1("往療名").ToString & "')")
                Next

                For Each row1 As DataRow In dtGroup.Rows
                    ' Each group goes into the first slot whose distance is still 0; an eighth
                    ' group finds no slot and is dropped.
                    For ii = 1 To 7
                        If n往療距離(ii) = 0 Then
                            n往療名(ii) = row1("往療名").ToString
                            n往療日数(ii) += row1("回数")
                            n往療距離(ii) = row1("往療距離")
                            Exit For
                        End If
                    Next
                Next

                dtGroup.Columns.Add("往療日", GetType(String))
                '往療日　往療名ごとに
                For Each row1 As DataRow In dtGroup.Rows
                    Dim boryou As String = ""
                    ' The day list is built from every row with this name, sorted by day, without
                    ' the fee filter used above.
                    Dim watmp() = repDataSet.tbl施術明細.Select("(患者ID='" & w患者ID & "') AND (往療名='" & row1("往療名").ToString & "')", "日")

                    For ix As Integer = 0 To watmp.GetUpperBound(0)
                        ' Inserts a space once the text after the last space reaches 20
                        ' characters, so a long list such as "1,2,3,…" breaks into printable
                        ' chunks.
                        Dim Len3 As Integer = InStrRev(boryou, " ")
                        If Len(Mid(boryou, Len3 + 1, 25)) >= 20 Then
                            boryou = boryou & " "
                        End If
                        boryou = boryou & watmp(ix)("日").ToString & ","
                    Next
                    If String.IsNullOrEmpty(boryou) = False Then
                        ' Removes the trailing comma left by the loop.
                        row1("往療日") = Mid(boryou, 1, boryou.Length - 1)
                    End If
                Next

                ' After copying the day list, the slot's name is replaced by a label: "施術所より" for
                ' the practice, "前患家より" for anything else.
                For Each row1 As DataRow In dtGroup.Rows
                    For i = 1 To n往療距離.Length - 1
                        If n往療名(i) = row1("往療名").ToString Then
                            i往療日(i) = row1("往療日").ToString
                            If row1("往療名").ToString = "施術所" Then
                                n往療名(i) = "施術所より"
                                Exit For
                            Else
                                n往療名(i) = "前患家より"
                                Exit For
                            End If
                        End If
                    Next
                Next

            End Using
            With repDataSet.tblレセプト旧往療.Rows
                .Add(w患者ID, n往療名(1), i往療日(1), n往療距離(1),
                n往療名(2), i往療日(2), n往療距離(2),
                n往療名(3), i往療日(3), n往療距離(3),
                n往療名(4), i往療日(4), n往療距離(4),
                n往療名(5), i往療日(5), n往療距離(5),
                n往療名(6), i往療日(6), n往療距離(6),
                n往療名(7), i往療日(7), n往療距離(7))
            End With
        End If

    End Sub

    Public Sub 往療内訳表データ作成(ByVal 連続印刷FLG As Integer)
        '家族ごとの往療内訳表データ
        repDataSet.tbl往療内訳表.Clear()
        ' Only patients whose 往療種別 is 1 get a travel breakdown; the table is cleared first, so
        ' every run rebuilds it for all of them.
        Using dv1 As New DataView(repDataSet.tblレセプト患者)
            dv1.RowFilter = "往療種別=1"
            For Each row As DataRowView In dv1   '患者ID、名前 往療複数件
                Dim z被保険者住所 As String = ""
                Dim z印刷順 As Integer
                Dim w往療住所 As String = ""
                Dim w往療理由ｺｰﾄﾞ1 As Integer
                Dim w往療理由ｺｰﾄﾞ2 As Integer
                Dim w往療理由ｺｰﾄﾞ3 As Integer
                Dim z往療理由 As String = ""
                z被保険者住所 = row("被保険者住所").ToString
                ' The patient's own address takes priority, and the insured person's address is
                ' used when it is empty.
                If String.IsNullOrEmpty(row("患者住所").ToString) = False Then
                    w往療住所 = row("患者住所").ToString
                Else
                    w往療住所 = row("被保険者住所").ToString
                End If
                w往療理由ｺｰﾄﾞ1 = row("往療理由ｺｰﾄﾞ1")
                w往療理由ｺｰﾄﾞ2 = row("往療理由ｺｰﾄﾞ2")
                w往療理由ｺｰﾄﾞ3 = row("往療理由ｺｰﾄﾞ3")
                z往療理由 = ""
                ' The free-text reason is printed only when reason code 3 is 1.
                If w往療理由ｺｰﾄﾞ3 = 1 Then z往療理由 = row("往療理由").ToString
                z印刷順 = row("印刷順")
                Dim w行 As Integer = 0
                Using dv2 As New DataView(repDataSet.tbl施術明細)
                    ' Charged rows sorted by 行 and then day, where 行 is the row number written by
                    ' 施術明細集計.
                    dv2.RowFilter = "(患者ID='" & row("患者ID").ToString & "') AND (合計金額>0)"
                    dv2.Sort = "行,日"
                    ' In continuous printing, a patient with no charged rows gets no rows at all,
                    ' not even blank padding.
                    If 連続印刷FLG = 1 AndAlso dv2.Count = 0 Then Continue For
                    For Each row2 As DataRowView In dv2
                        If String.IsNullOrEmpty(row2("往療名").ToString) = False Then
                            Dim w施術先 As String = ""
                            ' A practice visit is shown as the practitioner's home when M保健所登録区分
                            ' is 1.
                            If row2("往療名").ToString = "施術所" Then
                                If M保健所登録区分 = 1 Then
                                    w施術先 = "施術者宅"
                                Else
                                    w施術先 = "施術所"
                                End If
                            Else
                                w施術先 = row2("往療住所").ToString
                            End If
                            Dim w実施者 As String = ""
                            ' The practitioner name is used only when the number lies inside
                            ' M従事施術者名; otherwise it stays blank.
                            If row2("施術者番号") >= 0 AndAlso row2("施術者番号") <= M従事施術者名.Length - 1 Then
                                w実施者 = M従事施術者名(row2("施術者番号"))
                            End If
                            Dim w往療区分 As String = ""
                            ' ◎ marks 訪問FLG 2 or higher, but a distance of 0 overrides that with
                            ' ○.
                            If row2("訪問FLG") >= 2 Then
                                w往療区分 = "◎"
                            End If
                            If row2("往療距離") = 0 Then
                                w往療区分 = "○"
                            End If

                            With repDataSet.tbl往療内訳表.Rows
                                .Add(row("患者ID").ToString, row2("行"), row("患者名").ToString,
                                     row("ﾌﾘｶﾞﾅ").ToString, row("法定FLG").ToString, row("県番号").ToString, row("保険者番号").ToString,
                                     z被保険者住所, Date.Parse(M月度).ToString("gg", CI_jaJP),
                                     Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0"),
                                     Date.Parse(M月度).Month, w往療理由ｺｰﾄﾞ1, w往療理由ｺｰﾄﾞ2, w往療理由ｺｰﾄﾞ3,
                                     z往療理由, row("要介護度").ToString,
                                     M保健所登録区分, row2("日"), w往療区分, w実施者, w施術先, w往療住所, z印刷順)
                            End With
                            ' w行 counts only the rows that have a travel name, and it decides the
                            ' padding below.
                            w行 += 1
                        End If
                    Next
                End Using
                Dim i行数 As Integer
                Dim r24 As Integer
                i行数 = 20

                ' Pads to a 20-line page, or to 40 lines once the real rows exceed 20. With more
                ' than 40 real rows the padding loop does not run.
                If w行 > 20 Then
                    i行数 = 40
                End If

                For r24 = w行 + 1 To i行数
                    Dim row24 As DataRow
                    row24 = repDataSet.tbl往療内訳表.NewRow
                    row24(0) = row("患者ID").ToString
                    ' Padding rows get 行 = line × 100, so they sort after the real rows: with 7
                    ' real rows, the blanks take 800 to 2000.
                    row24(1) = r24 * 100
                    row24(2) = row("患者名").ToString
                    row24(3) = row("ﾌﾘｶﾞﾅ").ToString
                    row24(4) = row("法定FLG").ToString
                    row24(5) = row("県番号").ToString
                    row24(6) = row("保険者番号").ToString
                    row24(7) = z被保険者住所
                    row24(8) = Date.Parse(M月度).ToString("gg", CI_jaJP)
                    row24(9) = Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0")
                    row24(10) = Date.Parse(M月度).Month
                    row24(11) = w往療理由ｺｰﾄﾞ1
                    row24(12) = w往療理由ｺｰﾄﾞ2
                    row24(13) = w往療理由ｺｰﾄﾞ3
                    row24(14) = z往療理由
                    row24(15) = row("要介護度").ToString
                    row24(16) = M保健所登録区分
                    row24(22) = z印刷順
                    repDataSet.tbl往療内訳表.Rows.Add(row24)
                Next
            Next
        End Using

    End Sub


    ''' <summary>
    ''' Fills row 0 of tbl領収書, which must already exist, from the receipt tables built for the
    ''' current patient. The later loops overwrite, so the last matching row wins.
    ''' </summary>
    Public Sub 領収書_月間データ作成()
        Dim r1_5U As Decimal
        Dim r2_8U As Decimal
        ' The travel amount on the receipt is the base travel amount plus its surcharge column.
        For Each r In repDataSet.tblレセプト往療
            repDataSet.tbl領収書(0)("特別地域金額") = r("特別地域金額")
            repDataSet.tbl領収書(0)("往療金額") = r("往療金額") + r("往療金額_加算")
        Next
        ' Read before the loops because it decides how the paid amount is computed below.
        Dim w償還払FLG As Integer = repDataSet.tbl領収書(0)("償還払FLG")
        Dim r1_4U As Decimal = 0
        Dim r1_13U As Decimal = 0
        Dim r2_9U As Decimal = 0
        ' Keeps the last row's co-payment, まる福 share and self-payment for the calculation below.
        For Each r In repDataSet.tblレセプト施術
            repDataSet.tbl領収書(0)("施術期間_年号") = r("施術期間_年号")
            repDataSet.tbl領収書(0)("施術期間_年") = r("施術期間_年")
            repDataSet.tbl領収書(0)("施術期間_月") = r("施術期間_月")
            repDataSet.tbl領収書(0)("施術期間_日自") = r("施術期間_日自")
            repDataSet.tbl領収書(0)("施術期間_日至") = r("施術期間_日至")
            repDataSet.tbl領収書(0)("施術日数") = r("施術日数")
            repDataSet.tbl領収書(0)("施術報告書交付料") = r("施術報告書交付料")
            repDataSet.tbl領収書(0)("施術合計額") = r("施術合計額")
            r1_4U = r("一部負担金")
            r1_13U = r("まる福負担金")
            r2_9U = r("自己負担金")
        Next
        Using dv1 As New DataView(repDataSet.tblレセプト施術内容)
            For Each dvrow1 As DataRowView In dv1
                r1_5U = 0
                ' Sums the ten visit-type amounts from both lines of the treatment row.
                r1_5U = dvrow1("施術料0金額") + dvrow1("施術料1金額") + dvrow1("施術料2金額") + dvrow1("施術料3金額") + dvrow1("施術料4金額") +
                    dvrow1("施術料0金額2") + dvrow1("施術料1金額2") + dvrow1("施術料2金額2") + dvrow1("施術料3金額2") + dvrow1("施術料4金額2")
                ' A positive massage part count marks a massage receipt, which adds the hot-pack
                ' and 変形徒手 amounts. Otherwise it is 鍼灸, which adds 電療.
                If dvrow1("マ部位数") > 0 Then
                    'm
                    repDataSet.tbl領収書(0)("ﾏｯｻｰｼﾞ金額") = r1_5U + dvrow1("温罨金額") + dvrow1("温電金額") + dvrow1("変形徒手金額")
                Else
                    'h
                    repDataSet.tbl領収書(0)("鍼灸金額") = r1_5U + dvrow1("電療金額")
                End If
                repDataSet.tbl領収書(0)("初検料") = dvrow1("初検料")
                r2_8U = 0
                ' Without reimbursement the receipt shows the self-payment. With reimbursement it
                ' shows the full treatment total, minus the まる福 share only when まる福 applies and is
                ' not itself reimbursed.
                If w償還払FLG = 0 Then
                    r2_8U = r2_9U
                Else
                    ' Relies on 施術合計額 having been copied into row 0 by the earlier loop.
                    r2_8U = repDataSet.tbl領収書(0)("施術合計額") 'データセット
                    If Z_まる福種別 > 0 AndAlso Z_まる福償還払FLG = 0 Then
                        r2_8U = r2_8U - r1_13U
                    End If
                End If
                repDataSet.tbl領収書(0)("一部負担金") = r2_8U
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Builds a one-day receipt in row 0 of tbl領収書 for the given day of M月度, with the period
    ''' starting and ending on that day.
    ''' </summary>
    Public Sub 領収書_１日データ作成(ByVal 施術日 As Integer)
        repDataSet.tbl領収書(0)("施術期間_年号") = Date.Parse(M月度).ToString("gg", CI_jaJP)
        repDataSet.tbl領収書(0)("施術期間_年") = Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0")
        repDataSet.tbl領収書(0)("施術期間_月") = Date.Parse(M月度).Month
        repDataSet.tbl領収書(0)("施術期間_日自") = 施術日
        repDataSet.tbl領収書(0)("施術期間_日至") = 施術日
        repDataSet.tbl領収書(0)("施術日数") = 1
        Using Q_月間施術 As New DataView(repDataSet.tbl施術明細)
            ' Filters by day only, so each matching row overwrites the same fields and the last
            ' row read remains.
            Q_月間施術.RowFilter = "日=" & 施術日

            For Each rowView As DataRowView In Q_月間施術
                ' Sum of the four fee columns for that day; it goes to the massage amount or the
                ' 鍼灸 amount depending on Z_施術別.
                Dim r1_5U As Integer = rowView("料金1") + rowView("料金2") + rowView("料金3") + rowView("料金4")
                If Z_施術別 = 0 Then
                    repDataSet.tbl領収書(0)("ﾏｯｻｰｼﾞ金額") = r1_5U
                Else
                    repDataSet.tbl領収書(0)("鍼灸金額") = r1_5U
                End If
                repDataSet.tbl領収書(0)("初検料") = rowView("初検料")
                repDataSet.tbl領収書(0)("特別地域金額") = rowView("特別地域料金")
                repDataSet.tbl領収書(0)("往療金額") = rowView("往療料金")
                repDataSet.tbl領収書(0)("施術報告書交付料") = rowView("施術報告書交付料")
                ' The day total plus that day's report fee, which is 0 except on the report day.
                repDataSet.tbl領収書(0)("施術合計額") = rowView("合計金額") + rowView("施術報告書交付料")

                Dim r2_8U As Decimal = 0
                Dim 一部負担額 As Decimal = rowView("領収金額")
                Dim まる福負担額 As Decimal = rowView("まる福負担額")
                ' Without reimbursement the receipt shows the row's 領収金額, reduced by its まる福 share
                ' when まる福 applies and is not reimbursed. With reimbursement it starts from the
                ' day total instead.
                If Z_償還払FLG = 0 Then
                    r2_8U = 一部負担額
                    If Z_まる福種別 > 0 AndAlso Z_まる福償還払FLG = 0 Then
                        r2_8U = 一部負担額 - まる福負担額
                    End If
                Else
                    r2_8U = repDataSet.tbl領収書(0)("施術合計額")
                    If Z_まる福種別 > 0 AndAlso Z_まる福償還払FLG = 0 Then
                        r2_8U = repDataSet.tbl領収書(0)("施術合計額") - まる福負担額
                    End If
                End If
                repDataSet.tbl領収書(0)("一部負担金") = r2_8U
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Rebuilds the co-payment statement with one row per treatment-content row of each patient.
    ''' Sort順 0 writes fixed values into the insurer fields, so they do not split the sort order.
    ''' </summary>
    Public Sub 一部負担金明細書データ作成(ByVal Sort順 As Integer)
        repDataSet.tbl一部負担金明細書.Clear()
        Dim w往療日数 As Integer = 0
        Dim w特別地域回数 As Integer = 0
        Dim w特別地域金額 As Decimal = 0
        Dim z施術日数 As Integer = 0
        Dim w施術報告書交付料 As Decimal = 0
        Dim z施術総額 As Decimal = 0
        Dim z一部負担金 As Decimal = 0
        Dim z往療金額 As Decimal = 0
        ' Each patient's values come from the last matching row of each receipt table.
        Using dv1 As New DataView(repDataSet.tblレセプト患者)
            For Each row As DataRowView In dv1
                Using dv2 As New DataView(repDataSet.tblレセプト施術)
                    dv2.RowFilter = "(患者ID='" & row("患者ID").ToString & "')"
                    For Each row2 As DataRowView In dv2
                        z施術日数 = row2("施術日数")
                        w施術報告書交付料 = row2("施術報告書交付料")
                        z施術総額 = row2("施術合計額")
                        z一部負担金 = row2("一部負担金")
                    Next
                End Using
                Using dv2 As New DataView(repDataSet.tblレセプト往療)
                    dv2.RowFilter = "(患者ID='" & row("患者ID").ToString & "')"
                    For Each row2 As DataRowView In dv2
                        w特別地域回数 = row2("特別地域回数")
                        w特別地域金額 = row2("特別地域金額")
                        ' Travel days and amounts include the surcharge columns.
                        w往療日数 = row2("往療回数") + row2("往療回数_加算")
                        z往療金額 = row2("往療金額") + row2("往療金額_加算")
                    Next
                End Using
                Using dv2 As New DataView(repDataSet.tblレセプト施術内容)
                    dv2.RowFilter = "(患者ID='" & row("患者ID").ToString & "')"
                    For Each row2 As DataRowView In dv2

                        Dim r1_回数 As Integer = 0
                        Dim r1_料金 As Integer = 0
                        ' Total count and amount over all visit types are filled only for massage
                        ' patients (施術種別 0) and stay 0 otherwise.
                        If row("施術種別") = 0 Then
                            r1_回数 = row2("施術料0回数") + row2("施術料1回数") + row2("施術料2回数") + row2("施術料3回数") + row2("施術料4回数") +
                                            row2("施術料0回数2") + row2("施術料1回数2") + row2("施術料2回数2") + row2("施術料3回数2") + row2("施術料4回数2")
                            r1_料金 = row2("施術料0金額") + row2("施術料1金額") + row2("施術料2金額") + row2("施術料3金額") + row2("施術料4金額") +
                                            row2("施術料0金額2") + row2("施術料1金額2") + row2("施術料2金額2") + row2("施術料3金額2") + row2("施術料4金額2")
                        End If
                        Dim w変形徒手回数 As Integer = 0
                        If row2("変形徒手回数") > 0 Then
                            ' Undoes the limb multiplier of レセプト内訳データ作成: 12 counts over 2 limbs
                            ' gives 6 days.
                            w変形徒手回数 = row2("変形徒手回数") / row2("変形徒手肢数")
                        End If

                        With repDataSet.tbl一部負担金明細書.Rows
                            ' The report-fee flag is 1 whenever a report fee exists, and each
                            ' visit-type column adds the counts and amounts of both lines.
                            .Add(row("患者ID").ToString, row("患者名").ToString, row("ﾌﾘｶﾞﾅ").ToString, row("施術種別").ToString,
                                 IIf(Sort順 = 0, 0, row("法定FLG")),
                                 IIf(Sort順 = 0, "00", row("県番号").ToString),
                                 IIf(Sort順 = 0, "00", row("保険者番号").ToString),
                                 row("申請年号").ToString, row("申請年").ToString, row("申請月").ToString, row("申請日").ToString,
                                 Date.Parse(M月度).ToString("gg", CI_jaJP),
                                 Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0"),
                                 Date.Parse(M月度).Month,
                                 z施術日数,
                                 row("施術所名"), row("施術者名"),
                                 row("施術所郵便番号"), row("施術所住所"), row("施術所電話番号"), row("施術所FAX番号"),
                                 row2("施術料0回数") + row2("施術料0回数2"), row2("施術料0金額") + row2("施術料0金額2"),
                                 row2("施術料1回数") + row2("施術料1回数2"), row2("施術料1金額") + row2("施術料1金額2"),
                                 row2("施術料2回数") + row2("施術料2回数2"), row2("施術料2金額") + row2("施術料2金額2"),
                                 row2("施術料3回数") + row2("施術料3回数2"), row2("施術料3金額") + row2("施術料3金額2"),
                                 row2("施術料4回数") + row2("施術料4回数2"), row2("施術料4金額") + row2("施術料4金額2"),
                                 w特別地域回数, w特別地域金額, w往療日数, z往療金額, IIf(w施術報告書交付料 = 0, 0, 1),
                                 w施術報告書交付料, z施術総額, z一部負担金,
                                 row2("初検料"),
                                 row2("鍼回数"), row2("鍼金額"), row2("灸回数"), row2("灸金額"), row2("鍼灸回数"), row2("鍼灸金額"), row2("電療回数"), row2("電療金額"),
                                 r1_回数, r1_料金, row2("温罨回数"), row2("温罨金額"), row2("温電回数"), row2("温電金額"),
                                 w変形徒手回数, row2("変形徒手金額"), row("印刷順"))
                        End With
                    Next
                End Using
            Next
        End Using
    End Sub
    ''' <summary>
    ''' 状態記入書_頻回確認
    ''' </summary>
    Public Sub 状態記入書_頻回確認(ByVal z患者名 As String, ByVal z生年月日 As String, ByVal z初療日 As String)

        ' Clears all five slots so the result reflects only this search.
        For i = 0 To 4
            Z状態記入書頻回(i).年号 = ""
            Z状態記入書頻回(i).年 = ""
            Z状態記入書頻回(i).月 = ""
        Next

        Dim zゲツ As Integer = 0
        ' Months between the first-visit date and M月度, capped at 24, so at most two years back are
        ' searched.
        zゲツ = DateDiff(DateInterval.Month, Date.Parse(z初療日), Date.Parse(M月度))
        If zゲツ > 24 Then zゲツ = 24
        Dim z As Integer
        For z = 1 To zゲツ
            Dim zDay3 As Date = DateAdd(DateInterval.Month, -z, Date.Parse(M月度))
            ' Each month's data lives in a folder named DATA_Path plus yyyyMM; months without the
            ' data file are skipped.
            Dim zPath As String = DATA_Path & zDay3.ToString("yyyyMM")
            If Dir(zPath & "\Data.dat") <> "" Then
                Try
                    zCnn = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & zPath & "\Data.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
                    zCnn.Open()
                    zCmd = zCnn.CreateCommand()
                Catch ex As Exception
                    ' If a month's file cannot be opened, the whole search stops there, not just
                    ' that month.
                    Exit For
                End Try
                Try
                    ' Single quotes in the name are doubled so they stay inside the SQL literal.
                    zCmd.CommandText = "SELECT @生年月日 FROM [Q_状態記入書・頻回確認（16回以上）] WHERE (患者名='" & Replace(z患者名, "'", "''") & "') AND (機関ID=" & M機関ID & ")"
                    Dim zStr As String = Convert.ToString(zCmd.ExecuteScalar)
                    If String.IsNullOrEmpty(zStr) = False Then
                        ' A month counts only if the returned value equals the given birth date
                        ' exactly as text.
                        If z生年月日 = zStr Then
                            '生年月日同一の患者名データ　確認
                            For i As Integer = 4 To 0 Step -1
                                ' Slots fill from index 4 down, so the most recent month found
                                ' sits at index 4 and older ones at lower indexes.
                                If String.IsNullOrEmpty(Z状態記入書頻回(i).年号) Then
                                    Z状態記入書頻回(i).年号 = zDay3.ToString("gg", CI_jaJP)
                                    Z状態記入書頻回(i).年 = zDay3.ToString("yy", CI_jaJP).TrimStart("0")
                                    Z状態記入書頻回(i).月 = zDay3.Month
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                Finally
                    ' Closed and disposed for each month, because the next month opens its own
                    ' file.
                    zCmd.Dispose()
                    zCnn.Close()
                    zCnn.Dispose()
                End Try

                ' Stops once slot 0 is filled, meaning five months have been found.
                If String.IsNullOrEmpty(Z状態記入書頻回(0).年号) = False Then Exit Sub
            End If
        Next

    End Sub

End Module
