Option Strict Off

Imports System.Globalization
Imports E_PatientSheet.Module_ALL
Imports E_PatientSheet.Module_Calculate
Imports E_PatientSheet.Module_改行調整
Imports E_PatientSheet.Module_兵庫県設定

Module Module_患者シート共有
    ''' <summary>
    ''' Onset-date fields (era, year, month, day) as last written by データ保存. They are refreshed only
    ''' after the save transaction commits, copied as trimmed text from the 傷病シート controls, so a
    ''' failed save leaves the previous values in place.
    ''' </summary>
    Public K発病年号 As String
    Public K発病年 As String
    Public K発病月 As String
    Public K発病日 As String

    ''' <summary>
    ''' Single form instances created when the module is first used. 印刷シート設定, データ保存 and レセプト印刷データ作成
    ''' all read these controls directly, so each of them works from whatever is currently entered
    ''' on the sheets rather than from a saved copy.
    ''' </summary>
    Public F施術シート As New 施術シート
    Public F傷病シート As New 傷病シート
    Public F保険証シート As New 保険証シート
    Public F報告書シート As New 報告書シート

    Public F印刷シート As New 印刷シート

    Public cmbDataSet As New DataSet_Combo

    ''' <summary>
    ''' Home-visit destinations edited elsewhere; an upper bound of 15 gives 16 entries. An entry
    ''' whose 前患家名 is null or empty counts as an unused row: 印刷シート設定 leaves the matching Z_往療明細 slot
    ''' blank and データ保存 writes no 往療 row for it.
    ''' </summary>
    Public M往療明細データ(15) As 往療明細

    ''' <summary>
    ''' One home-visit destination. 距離 is kept as text and turned into a number with Double.Parse
    ''' where it is used, with an empty string read as 0; text that is not a number makes that parse
    ''' throw. 特別地域 is a 0/1 flag passed through unchanged.
    ''' </summary>
    Public Structure 往療明細
        Public 往療ID As String
        Public 前患家名 As String
        Public 住所 As String
        Public 距離 As String
        Public 特別地域 As Integer
    End Structure

    Public 往療Gd内容(16) As 往療内容
    ''' <summary>
    ''' Grid line for a home-visit destination with a numeric distance and a visit count; the array
    ''' above has upper bound 16, so it holds 17 entries.
    ''' </summary>
    Public Structure 往療内容
        Public 行 As Integer
        Public 前患家名 As String
        Public 住所 As String
        Public 距離 As Decimal
        Public 回数 As Integer
    End Structure

    ''' <summary>
    ''' Receipt settings that データ保存 writes into the E_患者シート row. The era, year, month and day
    ''' strings are concatenated into the SQL text, while 保険名 and 備考 go in as parameters. 保険外 has
    ''' its commas stripped before being parsed as an integer, so "1,200" is stored as 1200 and an
    ''' empty string as 0.
    ''' </summary>
    Public K領収書年号 As String = ""
    Public K領収書年 As String = ""
    Public K領収書月 As String = ""
    Public K領収書日 As String = ""
    Public K領収書保険名 As String = ""
    Public K領収書保険外 As String = ""
    Public K領収書備考 As String = ""
    Public K領収書形式 As Integer = 0

    ''' <summary>
    ''' Print flags copied into E_患者シート on save. K連合会福祉番号FLG also becomes column 129 of the
    ''' tblレセプト患者 row; it starts at 1, while the applicant-name flag starts at 0.
    ''' </summary>
    Public K申請者名印字FLG As Integer = 0
    Public K連合会福祉番号FLG As Integer = 1

    ''' <summary>
    ''' Rebuilds the module-wide Z_ and F_ working values for the current patient and month from the
    ''' sheet forms, then runs 施術明細集計 and レセプト内訳データ作成 on them. It clears repDataSet, so it must run
    ''' before レセプト印刷データ作成 adds its rows. That method also reads the Z_施術別, Z_鍼灸, F_ counters and
    ''' Z_初療日 set here. Database reads go through the shared Cmd and Rdr.
    ''' </summary>
    Public Sub 印刷シート設定()
        Dim I As Integer

        ' Every flag and counter is zeroed first so nothing carries over from the patient handled
        ' before. Z_施術別 and Z_負担割合 are not in this list; they change below only when one of their
        ' options is checked.
        F_マッサージFLG = 0 : F_変形徒手FLG = 0 : F_温罨法FLG = 0 : F_鍼FLG = 0 : F_灸FLG = 0 : F_電療FLG = 0 : F_電気鍼FLG = 0
        F_電気温灸器FLG = 0 : F_電気光線器具FLG = 0 : F_往療FLG = 0 : Z_まる福自己負担割合 = 0
        Z_まる福自己負担額 = 0 : Z_まる福償還払FLG = 0 : Z_料金FLG = 0 : Z_初療日 = 0 : Z_初検料FLG = 0
        Z_部位数 = 0 : Z_部位数2 = 0 : Z_肢数 = 0 : Z_鍼灸 = 0 : Z_術数 = 0
        Z_施術報告書交付料 = 0 : Z_施術報告書交付日 = 0 : Z_特別地域金額 = 0
        Z_マ躰幹 = 0 : Z_マ右上肢 = 0 : Z_マ左上肢 = 0 : Z_マ右下肢 = 0 : Z_マ左下肢 = 0
        Z_マ躰幹2 = 0 : Z_マ右上肢2 = 0 : Z_マ左上肢2 = 0 : Z_マ右下肢2 = 0 : Z_マ左下肢2 = 0
        Z_変右上肢 = 0 : Z_変左上肢 = 0 : Z_変右下肢 = 0 : Z_変左下肢 = 0

        'Tベース用データセットをクリア
        repDataSet.Clear()

        With 患者シート
            ' Massage branch. A 部位数 selection at index 0, or no selection, means no massage part
            ' data. Otherwise the combo text is parsed as the part count, which throws if that
            ' text is not an integer.
            If .Opt_マッサージ.Checked Then
                Z_施術別 = 0

                If .マッサージ部位数.SelectedIndex >= 1 Then
                    F_マッサージFLG = 1
                    Z_部位数 = Integer.Parse(.マッサージ部位数.Text)
                    ' Body-map boxes are folded into five regions, and a region flag is 1 when any
                    ' of its boxes is ticked. Trunk takes front trunk, back neck, back trunk and
                    ' back waist; each arm takes front arm, back shoulder and back arm; each leg
                    ' takes front and back leg. Ticking only 後首 and 後腰 sets just Z_マ躰幹.
                    If (.Chk_前体幹.Checked Or .Chk_後首.Checked Or .Chk_後体幹.Checked Or .Chk_後腰.Checked) Then
                        Z_マ躰幹 = 1
                    End If
                    If (.Chk_前右腕.Checked Or .Chk_後右肩.Checked Or .Chk_後右腕.Checked) Then
                        Z_マ右上肢 = 1
                    End If
                    If (.Chk_前左腕.Checked Or .Chk_後左肩.Checked Or .Chk_後左腕.Checked) Then
                        Z_マ左上肢 = 1
                    End If
                    If (.Chk_前右足.Checked Or .Chk_後右足.Checked) Then
                        Z_マ右下肢 = 1
                    End If
                    If (.Chk_前左足.Checked Or .Chk_後左足.Checked) Then
                        Z_マ左下肢 = 1
                    End If
                    ' The second part-set is read only inside the first, so a second count with no
                    ' first count is ignored. The same five-region grouping applies to the boxes
                    ' suffixed 2.
                    If .マッサージ部位数2.SelectedIndex >= 1 Then
                        Z_部位数2 = Integer.Parse(.マッサージ部位数2.Text)
                        If (.Chk_前体幹2.Checked Or .Chk_後首2.Checked Or .Chk_後体幹2.Checked Or .Chk_後腰2.Checked) Then
                            Z_マ躰幹2 = 1
                        End If
                        If (.Chk_前右腕2.Checked Or .Chk_後右肩2.Checked Or .Chk_後右腕2.Checked) Then
                            Z_マ右上肢2 = 1
                        End If
                        If (.Chk_前左腕2.Checked Or .Chk_後左肩2.Checked Or .Chk_後左腕2.Checked) Then
                            Z_マ左上肢2 = 1
                        End If
                        If (.Chk_前右足2.Checked Or .Chk_後右足2.Checked) Then
                            Z_マ右下肢2 = 1
                        End If
                        If (.Chk_前左足2.Checked Or .Chk_後左足2.Checked) Then
                            Z_マ左下肢2 = 1
                        End If
                    End If
                End If
                ' The limb count for 変形徒手 is the number of ticked limb boxes, 0 to 4. Right upper
                ' plus left lower gives Z_肢数 = 2 and sets the two matching per-limb flags.
                If (.Chk_右上肢.Checked Or .Chk_左上肢.Checked Or .Chk_右下肢.Checked Or .Chk_左下肢.Checked) Then
                    F_変形徒手FLG = 1
                    If .Chk_右上肢.Checked Then
                        Z_変右上肢 = 1
                        Z_肢数 = Z_肢数 + 1
                    End If
                    If .Chk_左上肢.Checked Then
                        Z_変左上肢 = 1
                        Z_肢数 = Z_肢数 + 1
                    End If
                    If .Chk_右下肢.Checked Then
                        Z_変右下肢 = 1
                        Z_肢数 = Z_肢数 + 1
                    End If
                    If .Chk_左下肢.Checked Then
                        Z_変左下肢 = 1
                        Z_肢数 = Z_肢数 + 1
                    End If
                End If
                ' Index 1 and index 2 map to flag values 1 and 2; any other index leaves F_温罨法FLG
                ' at 0.
                If .温罨法等.SelectedIndex = 1 Then
                    F_温罨法FLG = 1
                ElseIf .温罨法等.SelectedIndex = 2 Then
                    F_温罨法FLG = 2
                End If
            ' Acupuncture branch. Z_鍼灸 takes the combo index when it is 1 or more, and otherwise
            ' stays at its reset value 0.
            ElseIf .Opt_鍼灸.Checked Then
                Z_施術別 = 1
                If .鍼灸施術内容.SelectedIndex >= 1 Then
                    Z_鍼灸 = .鍼灸施術内容.SelectedIndex
                End If
                ' Indexes 1 and 2 count as one technique; every other value, including 0 for no
                ' selection, counts as two. Index 3 gives Z_術数 = 2.
                Select Case Z_鍼灸
                    Case 1
                        Z_術数 = 1
                    Case 2
                        Z_術数 = 1
                    Case Else
                        Z_術数 = 2
                End Select
                ' The electric add-ons are single 0/1 flags here, unlike the per-day counters
                ' F_鍼FLG, F_灸FLG and F_電療FLG filled in the day loop below.
                If .Chk_電気針.Checked Then
                    F_電気鍼FLG = 1
                End If
                If .Chk_電気温灸器.Checked Then
                    F_電気温灸器FLG = 1
                End If
                If .Chk_電気光線器具.Checked Then
                    F_電気光線器具FLG = 1
                End If
            End If

            If .Opt_往療あり.Checked Then
                F_往療FLG = 1
            End If

            ' The welfare selection's SelectedValue is converted late under Option Strict Off.
            ' Only when it is above 0 are the self-pay mode (0 none, 1 for the 1割 option, 2 fixed
            ' amount), the amount and the reimbursement flag read. An empty amount box gives 0;
            ' non-numeric text makes Integer.Parse throw.
            Z_まる福種別 = .まる福.SelectedValue
            If Z_まる福種別 > 0 Then
                If .Opt_自己負担なし.Checked Then
                    Z_まる福自己負担割合 = 0
                ElseIf .Opt_自己負担1割.Checked Then
                    Z_まる福自己負担割合 = 1
                ElseIf .Opt_自己負担額.Checked Then
                    Z_まる福自己負担割合 = 2
                End If
                Z_まる福自己負担額 = Integer.Parse(IIf(String.IsNullOrEmpty(.自己負担額.Text.Trim), 0, .自己負担額.Text.Trim))
                Z_まる福償還払FLG = IIf(.Chk_自己負担償還払FLG.Checked, 1, 0)

            End If

            ' When the report is marked as issued, the fee comes from T_施術報告書交付料 and the issue day
            ' from the 交付日 box. TryParse leaves Z_施術報告書交付日 at 0 when that text is empty or not a
            ' number.
            If F報告書シート.chk_交付.Checked Then
                Z_施術報告書交付料 = T_施術報告書交付料

                Integer.TryParse(F報告書シート.交付日.Text, Z_施術報告書交付日)

            End If

            ' Only the first row for the selected insurance type is read; with no row, Z_料金FLG
            ' keeps its reset 0. The selected value is parsed as an integer before it is placed in
            ' the SQL, so a non-numeric value throws here.
            Cmd.CommandText = "SELECT 料金FLG,料金端数処理 FROM [M_保険種別] WHERE 保険種別ｺｰﾄﾞ=" & Integer.Parse(.保険種別.SelectedValue)
            Rdr = Cmd.ExecuteReader()
            If Rdr.HasRows Then
                Rdr.Read()
                Z_料金FLG = CInt(Rdr.Item("料金FLG"))
            End If
            Rdr.Close()

            ' Each test overwrites Z_負担割合, so if more than one of these options is checked, the
            ' last one tested wins. The mapping is 高齢1割→1, 高齢2割→2, 高齢3割→3, 負担3割→3, 負担2割→2, 負担なし→0.
            ' With none checked, the earlier value stays.
            If .Opt_高齢負担1割.Checked Then
                Z_負担割合 = 1
            End If
            If .Opt_高齢負担2割.Checked Then
                Z_負担割合 = 2
            End If
            If .Opt_高齢負担3割.Checked Then
                Z_負担割合 = 3
            End If
            If .Opt_負担3割.Checked Then 'レセ用
                Z_負担割合 = 3
            End If
            If .Opt_負担2割.Checked Then
                Z_負担割合 = 2
            End If
            If .Opt_負担なし.Checked Then
                Z_負担割合 = 0
            End If
        End With

        ' The first-treatment date is assembled as era, year, 年, month, 月, day, 日 and parsed with
        ' CI_jaJP. Z_初療日 takes its day only when it parses and falls in the same year and month as
        ' M月度. A first visit on day 15 of the billing month gives 15; one in an earlier month
        ' leaves 0. Date.Parse(M月度) throws if M月度 is not a date.
        Dim dTest As DateTime
        If Date.TryParse(F傷病シート.初療年号.Text & F傷病シート.初療年.Text.Trim & "年" & F傷病シート.初療月.Text.Trim & "月" & F傷病シート.初療日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, dTest) Then
            Dim StrWrk As String = dTest.ToString("yyyy/MM")
            If StrWrk = Date.Parse(M月度).ToString("yyyy/MM") Then
                Z_初療日 = CShort(dTest.Day)
            End If
        End If

        'Zベース用データ作成
        For I = 0 To 15
            ' All sixteen slots, 0 to 15, are blanked before refilling, so a slot left untouched
            ' below reads as empty rather than holding the previous patient's destination.
            Z_往療明細(I).前患家名 = ""
            Z_往療明細(I).住所 = ""
            Z_往療明細(I).距離 = 0
            Z_往療明細(I).特別地域 = 0
        Next

        With 患者シート
            ' Slot 0 always holds the clinic's own entry from the patient sheet; an empty distance
            ' box is read as 0.
            Z_往療明細(0).前患家名 = .施術所_前患家名.Text
            Z_往療明細(0).住所 = .施術所_住所.Text
            Z_往療明細(0).距離 = Double.Parse(IIf(String.IsNullOrEmpty(.施術所_距離.Text.Trim), 0, .施術所_距離.Text))
            Z_往療明細(0).特別地域 = IIf(.施術所_特別地域.Checked, 1, 0)
        End With

        For I = 1 To 15
            If Not String.IsNullOrEmpty(M往療明細データ(I - 1).前患家名) Then
                Z_往療明細(I).前患家名 = M往療明細データ(I - 1).前患家名
                Z_往療明細(I).住所 = M往療明細データ(I - 1).住所
                Z_往療明細(I).距離 = Double.Parse(IIf(String.IsNullOrEmpty(M往療明細データ(I - 1).距離), 0, M往療明細データ(I - 1).距離))
                Z_往療明細(I).特別地域 = M往療明細データ(I - 1).特別地域
            End If
        Next

        'Zベース用データ作成
        For I = 0 To Z_施術明細.Length - 1
            ' Every day entry is reset, including any beyond the number of day controls, so only
            ' days that have a control get data below.
            With Z_施術明細(I)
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

        ' One pass per day control. The day number is the index plus 1. 施術A takes the integer in
        ' that day's 施術FLG text, and CInt throws on non-numeric text. 施術B and 施術C become 1 when
        ' ticked.
        With F施術シート
            For I = 0 To .Ctrl_日.Length - 1
                Z_施術明細(I).日 = I + 1

                If .Ctrl_施術A(I).Checked Then
                    Z_施術明細(I).施術A = CInt(.Ctrl_施術FLG(I).Text)
                End If
                If .Ctrl_施術B(I).Checked Then
                    Z_施術明細(I).施術B = 1
                End If
                If .Ctrl_施術C(I).Checked Then
                    Z_施術明細(I).施術C = 1
                End If

                ' Visit details are filled only when a previous-house name is picked (index above
                ' 0). A ticked visit box whose text is 訪１ to 訪４ gives 訪問FLG 1 to 4; an unticked
                ' box or any other text gives 0.
                If .Ctrl_前患家名(I).SelectedIndex > 0 Then
                    Z_施術明細(I).前患家名 = .Ctrl_前患家名(I).Text
                    Select Case IIf(.Ctrl_訪問(I).Checked, .Ctrl_訪問(I).Text, "")
                        Case "訪１"
                            Z_施術明細(I).訪問FLG = 1
                        Case "訪２"
                            Z_施術明細(I).訪問FLG = 2
                        Case "訪３"
                            Z_施術明細(I).訪問FLG = 3
                        Case "訪４"
                            Z_施術明細(I).訪問FLG = 4
                        Case Else
                            Z_施術明細(I).訪問FLG = 0
                    End Select
                    ' A linear search finds the first slot whose name equals the day's name and
                    ' copies its distance, address and special-area flag. Slot 0, the clinic, is
                    ' compared first, and with duplicate names the earliest slot wins. With no
                    ' match, the day keeps distance 0, an empty address and flag 0.
                    For I2 As Integer = 0 To Z_往療明細.Length - 1
                        If Z_施術明細(I).前患家名 = Z_往療明細(I2).前患家名 Then
                            Z_施術明細(I).往療距離 = Z_往療明細(I2).距離
                            Z_施術明細(I).往療住所 = Z_往療明細(I2).住所

                            Z_施術明細(I).特別地域 = Z_往療明細(I2).特別地域

                            Exit For
                        End If
                    Next

                End If
                ' An empty practitioner box counts as practitioner 0; any other text must convert
                ' with CInt or the method throws.
                Z_施術明細(I).施術者番号 = CInt(IIf(String.IsNullOrEmpty(.Ctrl_施術者番号(I).Text), 0, .Ctrl_施術者番号(I).Text))
                ' For acupuncture, days are counted rather than flagged. A without B adds to
                ' F_鍼FLG, B without A adds to F_灸FLG, a day with both adds to neither, and C is
                ' counted on its own. Ten A-only days, three A+B days and two B-only days give 10
                ' and 2.
                If Z_施術別 = 1 Then
                    If .Ctrl_施術A(I).Checked = True And .Ctrl_施術B(I).Checked = False Then
                        F_鍼FLG += 1
                    End If
                    If .Ctrl_施術A(I).Checked = False And .Ctrl_施術B(I).Checked = True Then
                        F_灸FLG += 1
                    End If

                    If .Ctrl_施術C(I).Checked = True Then
                        F_電療FLG += 1
                    End If
                End If
            Next

            ' The two calls that follow consume the Z_施術明細 and Z_往療明細 arrays and the flags
            ' prepared above, so all of them must be complete by this point.
            If .Chk_初検料.Checked Then
                Z_初検料FLG = 1
            End If
        End With

        施術明細集計(患者シート.患者ID.Text, M月度)

        レセプト内訳データ作成(患者シート.患者ID.Text)

    End Sub

    ''' <summary>
    ''' Replaces everything stored for the patient. Inside one transaction it deletes the patient's
    ''' rows from seven E_患者シート tables and inserts fresh rows built from the four sheet forms and
    ''' M往療明細データ. It also adds any missing doctor, insurer-number and welfare-number master rows.
    ''' Any exception rolls the whole set back, shows an error box and returns False; after a commit
    ''' it refreshes the K発病 fields and returns True.
    ''' </summary>
    Public Function データ保存() As Boolean
        ' Single quotes are doubled because the ID is spliced into SQL string literals throughout
        ' this method.
        Dim ID As String = 患者シート.患者ID.Text.Replace("'", "''")
        ' Insurance type code 1 decides below whether the 後期高齢者 insurer table and the 市町村名 field
        ' are used.
        Dim 保険種別コード As Integer = 患者シート.保険種別.SelectedValue
        Dim intRow As Integer
        Dim 負担割合 As Integer
        Dim 変形徒手二部 As Integer
        Dim 自己負担額 As Integer
        Dim 自己負担割合 As Integer
        Dim 電気併用 As String
        Dim 転帰 As Integer
        Dim 提出回数 As Integer
        Dim 変形徒手肢数 As Integer

        Try
            ' The shared command is bound to the new transaction, so every statement in this
            ' method runs inside it. That includes M医師マスタ登録, which reuses Cmd.
            OLETxn = Cnn.BeginTransaction
            Cmd.Transaction = OLETxn

            ' Delete-then-insert makes the save a full replacement. If an insert below fails, the
            ' rollback also restores these deleted rows.
            Cmd.CommandText = "DELETE FROM [E_患者シート] WHERE (患者ID='" & ID & "')"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "DELETE FROM [E_患者シート（人体図）] WHERE (患者ID='" & ID & "')"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "DELETE FROM [E_患者シート（往療）] WHERE (患者ID='" & ID & "')"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "DELETE FROM [E_患者シート（傷病）] WHERE (患者ID='" & ID & "')"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "DELETE FROM [E_患者シート（保険証）] WHERE (患者ID='" & ID & "')"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "DELETE FROM [E_患者シート（報告書）] WHERE (患者ID='" & ID & "')"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "DELETE FROM [E_患者シート（施術）] WHERE (患者ID='" & ID & "')"
            Cmd.ExecuteNonQuery()

            With 患者シート
                負担割合 = 0
                ' The stored burden code differs from Z_負担割合 in 印刷シート設定: 高齢1割→0, 高齢2割→4, 高齢3割→1,
                ' 負担3割→2, 負担2割→3, 負担なし→9. With no option checked the code is 0, the same as 高齢1割,
                ' and later checks override earlier ones.
                If .Opt_高齢負担1割.Checked Then
                    負担割合 = 0
                End If
                If .Opt_高齢負担2割.Checked Then
                    負担割合 = 4
                End If
                If .Opt_高齢負担3割.Checked Then
                    負担割合 = 1
                End If
                If .Opt_負担3割.Checked Then
                    負担割合 = 2
                End If
                If .Opt_負担2割.Checked Then
                    負担割合 = 3
                End If
                If (.Opt_負担なし.Checked) Then
                    負担割合 = 9
                End If

                自己負担割合 = 0
                自己負担額 = 0
                ' The amount is read only for the fixed-amount option. An empty or non-numeric box
                ' makes Integer.Parse throw, which the Catch turns into a rollback and the error
                ' message.
                If .まる福.SelectedIndex > 0 Then
                    If .Opt_自己負担なし.Checked Then
                        自己負担割合 = 0
                    ElseIf .Opt_自己負担1割.Checked Then
                        自己負担割合 = 1
                    ElseIf .Opt_自己負担額.Checked Then
                        自己負担割合 = 2
                        自己負担額 = Integer.Parse(.自己負担額.Text)
                    End If
                End If

                ' 電気併用 is a three-character 0/1 string in the order electric needle, electric moxa
                ' device, light device; needle plus light gives "101".
                If .Chk_電気針.Checked Then
                    電気併用 = "1"
                Else
                    電気併用 = "0"
                End If
                If .Chk_電気温灸器.Checked Then
                    電気併用 += "1"
                Else
                    電気併用 += "0"
                End If
                If .Chk_電気光線器具.Checked Then
                    電気併用 += "1"
                Else
                    電気併用 += "0"
                End If

                変形徒手二部 = 0
                ' Consent document kind: 同意書 gives 0, 診断書 1, その他 2, and 0 when none is checked.
                If F傷病シート.Opt_同意書.Checked Then
                    変形徒手二部 = 0
                ElseIf F傷病シート.Opt_診断書.Checked Then
                    変形徒手二部 = 1
                ElseIf F傷病シート.Opt_その他.Checked Then
                    変形徒手二部 = 2
                End If

                転帰 = 0
                ' Outcome index 0 to 3 is stored as 1 to 4; no selection (index -1) stores 0.
                If F施術シート.転帰.SelectedIndex = 0 Then
                    転帰 = 1
                ElseIf F施術シート.転帰.SelectedIndex = 1 Then
                    転帰 = 2
                ElseIf F施術シート.転帰.SelectedIndex = 2 Then
                    転帰 = 3
                ElseIf F施術シート.転帰.SelectedIndex = 3 Then
                    転帰 = 4
                End If

                Dim 年月 As DateTime
                ' The saved billing month is M月度 moved forward by the selected index in months, so
                ' index 2 stores the month two months later. It is written as yyyy/MM/dd. The 提出回数
                ' text that follows must be an integer or the save fails.
                If F施術シート.集計月度.SelectedIndex = 0 Then
                    年月 = Date.Parse(M月度)
                Else
                    年月 = Date.Parse(M月度).AddMonths(F施術シート.集計月度.SelectedIndex)
                End If
                提出回数 = Integer.Parse(F施術シート.提出回数.Text)

                変形徒手肢数 = 0
                ' Same limb count as Z_肢数 in 印刷シート設定, recomputed here so that saving does not
                ' depend on that method having run.
                If .Chk_右上肢.Checked Then
                    変形徒手肢数 = 変形徒手肢数 + 1
                End If
                If .Chk_左上肢.Checked Then
                    変形徒手肢数 = 変形徒手肢数 + 1
                End If
                If .Chk_右下肢.Checked Then
                    変形徒手肢数 = 変形徒手肢数 + 1
                End If
                If .Chk_左下肢.Checked Then
                    変形徒手肢数 = 変形徒手肢数 + 1
                End If

                ' There is no column list, so the values must follow the table's column order
                ' exactly. Treatment kind is 0 for massage, 1 for acupuncture and 2 otherwise; sex
                ' is 0 for male and 1 otherwise. Empty date, age and distance boxes become 0, and
                ' the timestamp is Now converted to text. Free-text fields go in as parameters;
                ' the rest is concatenated into the statement.
                Cmd.CommandText = "INSERT INTO [E_患者シート] VALUES('" & ID & "',@患者名,@ﾌﾘｶﾞﾅ," & IIf(.Opt_マッサージ.Checked, 0, IIf(.Opt_鍼灸.Checked, 1, 2)) & "," & IIf(.Opt_男性.Checked, 0, 1) & "," & IIf(.年号.SelectedValue = Nothing, 0, .年号.SelectedValue) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.年.Text.Trim), 0, .年.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.月.Text.Trim), 0, .月.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.日.Text.Trim), 0, .日.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.年齢.Text.Trim), 0, .年齢.Text)) & ",@続柄," & IIf(.Chk_世帯主でない本人.Checked, 1, 0) & "," & .保険種別.SelectedValue & "," & 負担割合 & "," & .まる福.SelectedValue & ",'" & F保険証シート.福祉番号.Text.Trim.Replace("'", "''") & "',@まる福市町村名,@まる福受給者番号," & 自己負担割合 & "," & 自己負担額 & "," & IIf(.Chk_自己負担償還払FLG.Checked, 1, 0) & "," & IIf(.マッサージ部位数.SelectedIndex <= 0, 0, .マッサージ部位数.Text) & "," & IIf(.マッサージ部位数2.SelectedIndex <= 0, 0, .マッサージ部位数2.Text) & "," & 変形徒手肢数 & "," & IIf(.鍼灸施術内容.SelectedIndex < 0, 0, .鍼灸施術内容.SelectedValue) & "," & 転帰 & "," & IIf(.温罨法等.SelectedIndex <= 0, 0, .温罨法等.SelectedIndex) & ",'" & 電気併用 & "'," & 変形徒手二部 & "," & IIf(.Opt_往療あり.Checked, 1, 0) & ",@往療理由," & IIf(.Chk_往療理由1.Checked, 1, 0) & "," & IIf(.Chk_往療理由2.Checked, 1, 0) & "," & IIf(.Chk_往療理由3.Checked, 1, 0) & ",'" & .要介護度.Text.Replace("'", "''") & "'," & Double.Parse(IIf(String.IsNullOrEmpty(.施術所_距離.Text.Trim), 0, .施術所_距離.Text)) & ",0," & 提出回数 & ",'" & 年月.ToString("yyyy/MM/dd") & "'," & IIf(F施術シート.Chk_返戻会.Checked, 1, IIf(F施術シート.Chk_返戻保.Checked, 2, 0)) & "," & IIf(F施術シート.Chk_初検料.Checked, 1, 0) & "," & IIf(.連続発行FLG.Checked, 1, 0) & "," & IIf(F施術シート.Chk_施術終了.Checked, 1, 0) & ",'" & K領収書年号 & "','" & K領収書年 & "','" & K領収書月 & "','" & K領収書日 & "',@保険外名," & Integer.Parse(IIf(String.IsNullOrEmpty(K領収書保険外), 0, K領収書保険外.Replace(",", ""))) & ",@備考," & K領収書形式 & "," & M機関ID & ",'" & Now & "'," & K申請者名印字FLG & "," & IIf(.施術所_特別地域.Checked, 1, 0) & "," & K連合会福祉番号FLG & ")"
                ' OleDb binds these parameters by position, so the Add calls must follow the order
                ' in which the placeholders appear in the SQL above.
                Cmd.Parameters.Clear()
                Cmd.Parameters.Add("@患者名", OleDb.OleDbType.VarChar).Value = .患者名.Text.TrimEnd
                Cmd.Parameters.Add("@ﾌﾘｶﾞﾅ", OleDb.OleDbType.VarChar).Value = .カナ.Text.Trim
                Cmd.Parameters.Add("@続柄", OleDb.OleDbType.VarChar).Value = .続柄.Text.Trim
                Cmd.Parameters.Add("@まる福市町村名", OleDb.OleDbType.VarChar).Value = F保険証シート.市町村名.Text.Trim()
                Cmd.Parameters.Add("@まる福受給者番号", OleDb.OleDbType.VarChar).Value = F保険証シート.受給者番号.Text.Trim()
                Cmd.Parameters.Add("@往療理由", OleDb.OleDbType.VarChar).Value = .往療理由.Text.Trim()
                Cmd.Parameters.Add("@保険外名", OleDb.OleDbType.VarChar).Value = K領収書保険名
                Cmd.Parameters.Add("@備考", OleDb.OleDbType.VarChar).Value = K領収書備考
                Cmd.ExecuteNonQuery()
                ' When the second part count is blank, every second-set box on the form is
                ' unticked before the body map is saved. The stored body map therefore never keeps
                ' second-set ticks without a count, and this also changes what the user sees.
                If String.IsNullOrEmpty(.マッサージ部位数2.Text) Then
                    .Chk_前右腕2.Checked = False
                    .Chk_前右足2.Checked = False
                    .Chk_前体幹2.Checked = False
                    .Chk_前左腕2.Checked = False
                    .Chk_前左足2.Checked = False
                    .Chk_後左腕2.Checked = False
                    .Chk_後左足2.Checked = False
                    .Chk_後左肩2.Checked = False
                    .Chk_後首2.Checked = False
                    .Chk_後体幹2.Checked = False
                    .Chk_後腰2.Checked = False
                    .Chk_後右肩2.Checked = False
                    .Chk_後右腕2.Checked = False
                    .Chk_後右足2.Checked = False
                End If

                ' Body-map row in table order: 14 first-set boxes, 14 second-set boxes, then the
                ' four 変形徒手 limbs, each stored as 1 or 0.
                Cmd.CommandText = "INSERT INTO [E_患者シート（人体図）] VALUES('" & ID & "'," & IIf(.Chk_前右腕.Checked, 1, 0) & "," & IIf(.Chk_前右足.Checked, 1, 0) & "," & IIf(.Chk_前体幹.Checked, 1, 0) & "," & IIf(.Chk_前左腕.Checked, 1, 0) & "," & IIf(.Chk_前左足.Checked, 1, 0) & "," & IIf(.Chk_後右肩.Checked, 1, 0) & "," & IIf(.Chk_後右腕.Checked, 1, 0) & "," & IIf(.Chk_後右足.Checked, 1, 0) & "," & IIf(.Chk_後首.Checked, 1, 0) & "," & IIf(.Chk_後体幹.Checked, 1, 0) & "," & IIf(.Chk_後腰.Checked, 1, 0) & "," & IIf(.Chk_後左肩.Checked, 1, 0) & "," & IIf(.Chk_後左腕.Checked, 1, 0) & "," & IIf(.Chk_後左足.Checked, 1, 0) & "," & IIf(.Chk_前右腕2.Checked, 1, 0) & "," & IIf(.Chk_前右足2.Checked, 1, 0) & "," & IIf(.Chk_前体幹2.Checked, 1, 0) & "," & IIf(.Chk_前左腕2.Checked, 1, 0) & "," & IIf(.Chk_前左足2.Checked, 1, 0) & "," & IIf(.Chk_後右肩2.Checked, 1, 0) & "," & IIf(.Chk_後右腕2.Checked, 1, 0) & "," & IIf(.Chk_後右足2.Checked, 1, 0) & "," & IIf(.Chk_後首2.Checked, 1, 0) & "," & IIf(.Chk_後体幹2.Checked, 1, 0) & "," & IIf(.Chk_後腰2.Checked, 1, 0) & "," & IIf(.Chk_後左肩2.Checked, 1, 0) & "," & IIf(.Chk_後左腕2.Checked, 1, 0) & "," & IIf(.Chk_後左足2.Checked, 1, 0) & "," & IIf(.Chk_右上肢.Checked, 1, 0) & "," & IIf(.Chk_左上肢.Checked, 1, 0) & "," & IIf(.Chk_右下肢.Checked, 1, 0) & "," & IIf(.Chk_左下肢.Checked, 1, 0) & ")"
                Cmd.ExecuteNonQuery()
            End With

            ' The parameters are created once and only their values change per entry. 行 counts
            ' only the entries that have a name, so filled entries 0 and 3 are saved as 行 1 and 2.
            intRow = 1
            Cmd.CommandText = "INSERT INTO [E_患者シート（往療）](患者ID, 行, 往療ID, 前患家名, 住所, 距離,特別地域FLG) VALUES('" & ID & "',@行,@往療ID,@前患家名,@住所,@距離,@特別地域)"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@行", OleDb.OleDbType.Integer)
            Cmd.Parameters.Add("@往療ID", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@前患家名", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@住所", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@距離", OleDb.OleDbType.Double)
            Cmd.Parameters.Add("@特別地域", OleDb.OleDbType.Integer)
            For i As Integer = 0 To 15
                With M往療明細データ(i)
                    If Not String.IsNullOrEmpty(.前患家名) Then
                        Cmd.Parameters.Item("@行").Value = intRow
                        Cmd.Parameters.Item("@往療ID").Value = .往療ID
                        Cmd.Parameters.Item("@前患家名").Value = .前患家名
                        Cmd.Parameters.Item("@住所").Value = .住所
                        ' An empty distance string is stored as 0; the special-area flag is
                        ' written unchanged.
                        Cmd.Parameters.Item("@距離").Value = Double.Parse(IIf(String.IsNullOrEmpty(.距離), 0, .距離))
                        Cmd.Parameters.Item("@特別地域").Value = .特別地域
                        Cmd.ExecuteNonQuery()
                        intRow += 1
                    End If
                End With
            Next

            With F傷病シート
                Dim 業務上外 As Integer
                業務上外 = 0
                ' Work-related index 0 to 2 maps to 1 to 3, and anything else to 0. The 業務上その他
                ' text is saved only when this value is 1.
                If .業務上外.SelectedIndex = 0 Then
                    業務上外 = 1
                ElseIf .業務上外.SelectedIndex = 1 Then
                    業務上外 = 2
                ElseIf .業務上外.SelectedIndex = 2 Then
                    業務上外 = 3
                End If
                Dim dTest As DateTime
                ' The parse result is used only as the 初療年月日 value. If parsing fails, dTest holds
                ' DateTime.MinValue, and that value is what gets written as text.
                Date.TryParse(.初療年号.Text & .初療年.Text.Trim & "年" & .初療月.Text.Trim & "月" & .初療日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, dTest)
                ' This insert names its columns, so only the placeholder order has to match the
                ' list. [その経過] is always stored as an empty string, era fields are concatenated as
                ' text, and empty year, month or day boxes become 0.
                Cmd.CommandText = "INSERT INTO [E_患者シート（傷病）](患者ID, 発病年月日（年号）, 発病年月日（年）, 発病年月日（月）, 発病年月日（日）, 初療年月日（年号）, 初療年月日（年）, 初療年月日（月）, 初療年月日（日）, 初療年月日, 傷病名, 傷病名（その他）, 傷病名（付記）, 主要症状, [その経過], 業務上外第三者, 業務上その他, 発病原因及びその経過, [ﾚｾﾌﾟﾄ摘要], 既往症, 症状, 経過等1, 経過等2, 施術録備考, 施術経過所見, 同意医師名, 同意医師ｶﾅ, 同意病院名, 同意所在地, 同意年月日（年号）, 同意年月日（年）, 同意年月日（月）, 同意年月日（日）, 同意要加療期間_自（年号）, 同意要加療期間_自（年）, 同意要加療期間_自（月）, 同意要加療期間_自（日）, 同意要加療期間_至（年号）, 同意要加療期間_至（年）, 同意要加療期間_至（月）, 同意要加療期間_至（日）, 同意期間の指定FLG, 同意傷病名FLG,依頼書（症状）,依頼書（施術内容）, 紹介状, 紹介日（年号）, 紹介日（年）, 紹介日（月）, 紹介日（日）)  VALUES('" & ID & "',@発病年号,@発病年,@発病月,@発病日,'" & .初療年号.Text & "'," & Integer.Parse(IIf(String.IsNullOrEmpty(.初療年.Text.Trim), 0, .初療年.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.初療月.Text.Trim), 0, .初療月.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.初療日.Text.Trim), 0, .初療日.Text)) & ",'" & dTest & "',@傷病名,@傷病名その他,@傷病名付記,@主要症状,''," & 業務上外 & ",@業務上その他, @発病の原因,@ﾚｾﾌﾟﾄ摘要,@既往症,@症状,@経過等1,@経過等2,@施術録備考,@経過所見,@同意医師名,@同意医師ｶﾅ,@同意病院名,@同意所在地,'" & .同意年号.Text & "'," & Integer.Parse(IIf(String.IsNullOrEmpty(.同意年.Text.Trim), 0, .同意年.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.同意月.Text.Trim), 0, .同意月.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.同意日.Text.Trim), 0, .同意日.Text)) & ",'" & .同意自年号.Text & "'," & Integer.Parse(IIf(String.IsNullOrEmpty(.同意自年.Text.Trim), 0, .同意自年.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.同意自月.Text.Trim), 0, .同意自月.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.同意自日.Text.Trim), 0, .同意自日.Text)) & ",'" & .同意至年号.Text & "'," & Integer.Parse(IIf(String.IsNullOrEmpty(.同意至年.Text.Trim), 0, .同意至年.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.同意至月.Text.Trim), 0, .同意至月.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.同意至日.Text.Trim), 0, .同意至日.Text)) & "," & IIf(.Chk_同意期間指定.Checked, 1, 0) & "," & IIf(.chk_同意傷病名.Checked, 1, 0) & ",@依頼書症状,@依頼書施術内,@紹介状,'" & .紹介年号.Text & "'," & Integer.Parse(IIf(String.IsNullOrEmpty(.紹介年.Text.Trim), 0, .紹介年.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.紹介月.Text.Trim), 0, .紹介月.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.紹介日.Text.Trim), 0, .紹介日.Text)) & ")"
                Cmd.Parameters.Clear()
                ' Parameters are positional, in the same order as the placeholders. The 経過所見 value
                ' comes from 施術シート even though it is stored in the 傷病 row.
                Cmd.Parameters.Add("@発病年号", OleDb.OleDbType.VarChar).Value = .発病年号.Text
                Cmd.Parameters.Add("@発病年", OleDb.OleDbType.VarChar).Value = .発病年.Text.Trim
                Cmd.Parameters.Add("@発病月", OleDb.OleDbType.VarChar).Value = .発病月.Text.Trim
                Cmd.Parameters.Add("@発病日", OleDb.OleDbType.VarChar).Value = .発病日.Text.Trim
                Cmd.Parameters.Add("@傷病名", OleDb.OleDbType.VarChar).Value = .傷病名.Text.Trim
                Cmd.Parameters.Add("@傷病名その他", OleDb.OleDbType.VarChar).Value = .傷病名その他.Text.Trim
                Cmd.Parameters.Add("@傷病名付記", OleDb.OleDbType.VarChar).Value = .傷病名付記.Text.Trim
                Cmd.Parameters.Add("@主要症状", OleDb.OleDbType.VarChar).Value = .主要症状.Text.Trim
                Cmd.Parameters.Add("@業務上その他", OleDb.OleDbType.VarChar).Value = IIf(業務上外 = 1, .業務上その他.Text.Trim, "")
                Cmd.Parameters.Add("@発病の原因", OleDb.OleDbType.VarChar).Value = .発病の原因.Text.Trim
                Cmd.Parameters.Add("@ﾚｾﾌﾟﾄ摘要", OleDb.OleDbType.VarChar).Value = .レセプト摘要.Text.Trim
                Cmd.Parameters.Add("@既往症", OleDb.OleDbType.VarChar).Value = .既往症.Text.Trim
                Cmd.Parameters.Add("@症状", OleDb.OleDbType.VarChar).Value = .症状.Text.Trim
                Cmd.Parameters.Add("@経過等1", OleDb.OleDbType.VarChar).Value = .経過等1.Text.Trim
                Cmd.Parameters.Add("@経過等2", OleDb.OleDbType.VarChar).Value = .経過等2.Text.Trim
                Cmd.Parameters.Add("@施術録備考", OleDb.OleDbType.VarChar).Value = .施術録備考.Text.Trim
                Cmd.Parameters.Add("@経過所見", OleDb.OleDbType.VarChar).Value = F施術シート.経過所見.Text.Trim
                Cmd.Parameters.Add("@同意医師名", OleDb.OleDbType.VarChar).Value = .同意医師名.Text.Trim
                Cmd.Parameters.Add("@同意医師ｶﾅ", OleDb.OleDbType.VarChar).Value = .同意フリガナ.Text.Trim
                Cmd.Parameters.Add("@同意病院名", OleDb.OleDbType.VarChar).Value = .同意病院名.Text.Trim
                Cmd.Parameters.Add("@同意所在地", OleDb.OleDbType.VarChar).Value = .同意住所.Text.Trim
                Cmd.Parameters.Add("@依頼書症状", OleDb.OleDbType.VarChar).Value = .依頼書症状.Text.Trim
                Cmd.Parameters.Add("@依頼書施術内容", OleDb.OleDbType.VarChar).Value = .依頼書施術内容.Text.Trim
                Cmd.Parameters.Add("@紹介状", OleDb.OleDbType.VarChar).Value = .紹介状.Text.Trim
                Cmd.ExecuteNonQuery()
                '同意医師名があれば、医師マスタを検索して、なければ登録
                If Not String.IsNullOrEmpty(.同意医師名.Text.Trim) Then
                    ' Runs inside the same transaction through the shared Cmd. The controls
                    ' themselves are passed, and the callee reads their Text.
                    M医師マスタ登録(.同意医師名, .同意フリガナ, .同意病院名, .同意住所)
                End If
            End With

            With F保険証シート
                ' Positional insert into the insurance-card table. The four fixed values '',0,0,0
                ' fill columns this form does not supply, and 市町村名 is kept only for insurance type
                ' 1.
                Cmd.CommandText = "INSERT INTO [E_患者シート（保険証）] VALUES('" & ID & "',@保険者番号,@保険者名,@市町村名,@保険者所在地,@被保険者証記号,@被保険者証番号,@被保険者名,@被保険者ｶﾅ," & IIf(.Opt_男性.Checked, 0, 1) & "," & IIf(.年号.SelectedValue = Nothing, 0, .年号.SelectedValue) & ",'" & .年号.Text & "'," & Integer.Parse(IIf(String.IsNullOrEmpty(.年.Text.Trim), 0, .年.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.月.Text.Trim), 0, .月.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.日.Text.Trim), 0, .日.Text)) & ",@郵便番号,@住所,@住所ｶﾅ,@電話番号,'" & .資格年号.Text & "'," & Integer.Parse(IIf(String.IsNullOrEmpty(.資格年.Text.Trim), 0, .資格年.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.資格月.Text.Trim), 0, .資格月.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.資格日.Text.Trim), 0, .資格日.Text)) & ",'',0,0,0,@事業所名称,@事業所所在地,@患者郵便番号,@患者住所,@患者住所ｶﾅ,@患者電話番号)"
                Cmd.Parameters.Clear()
                Cmd.Parameters.Add("@保険者番号", OleDb.OleDbType.VarChar).Value = .保険者番号.Text.Trim
                Cmd.Parameters.Add("@保険者名", OleDb.OleDbType.VarChar).Value = .保険者名.Text.Trim
                Cmd.Parameters.Add("@市町村名", OleDb.OleDbType.VarChar).Value = IIf(保険種別コード = 1, .後高_市町村名.Text.Trim, "")
                Cmd.Parameters.Add("@保険者所在地", OleDb.OleDbType.VarChar).Value = .所在地.Text.Trim
                Cmd.Parameters.Add("@被保険者証記号", OleDb.OleDbType.VarChar).Value = .記号.Text.Trim
                Cmd.Parameters.Add("@被保険者証番号", OleDb.OleDbType.VarChar).Value = .番号.Text.Trim
                Cmd.Parameters.Add("@被保険者名", OleDb.OleDbType.VarChar).Value = .氏名.Text
                Cmd.Parameters.Add("@被保険者ｶﾅ", OleDb.OleDbType.VarChar).Value = .カナ.Text
                Cmd.Parameters.Add("@郵便番号", OleDb.OleDbType.VarChar).Value = .郵便番号.Text.Trim
                Cmd.Parameters.Add("@住所", OleDb.OleDbType.VarChar).Value = .住所.Text.Trim
                Cmd.Parameters.Add("@住所ｶﾅ", OleDb.OleDbType.VarChar).Value = .住所カナ.Text.Trim
                Cmd.Parameters.Add("@電話番号", OleDb.OleDbType.VarChar).Value = .電話番号.Text.Trim
                Cmd.Parameters.Add("@事業所名称", OleDb.OleDbType.VarChar).Value = .事業所名称.Text.Trim
                Cmd.Parameters.Add("@事業所所在地", OleDb.OleDbType.VarChar).Value = .事業所所在地.Text.Trim
                Cmd.Parameters.Add("@患者郵便番号", OleDb.OleDbType.VarChar).Value = .患者_郵便番号.Text.Trim
                Cmd.Parameters.Add("@患者住所", OleDb.OleDbType.VarChar).Value = .患者_住所.Text.Trim
                Cmd.Parameters.Add("@患者住所ｶﾅ", OleDb.OleDbType.VarChar).Value = .患者_住所カナ.Text.Trim
                Cmd.Parameters.Add("@患者電話番号", OleDb.OleDbType.VarChar).Value = .患者_電話番号.Text.Trim
                Cmd.ExecuteNonQuery()
                ' Insurer masters gain numbers not seen before. Type 1 checks the 後期高齢者 table,
                ' which also stores 市町村名; other types check the general table. ExecuteScalar
                ' returns nothing when there is no match, and Convert.ToString turns that into an
                ' empty string.
                If Not String.IsNullOrEmpty(.保険者番号.Text.Trim) Then
                    If 保険種別コード = 1 Then
                        Cmd.CommandText = "SELECT 保険者番号 FROM [M_保険者番号（後期高齢者）] WHERE (保険者番号='" & Replace(.保険者番号.Text.Trim, "'", "''") & "')"
                        If String.IsNullOrEmpty(Convert.ToString(Cmd.ExecuteScalar)) Then
                            Cmd.CommandText = "INSERT INTO [M_保険者番号（後期高齢者）] VALUES(@CD,@名称,@市町村名,@所在地)"
                            Cmd.Parameters.Clear()
                            Cmd.Parameters.Add("@CD", OleDb.OleDbType.VarChar).Value = .保険者番号.Text.Trim
                            Cmd.Parameters.Add("@名称", OleDb.OleDbType.VarChar).Value = .保険者名.Text.Trim
                            Cmd.Parameters.Add("@市町村名", OleDb.OleDbType.VarChar).Value = .後高_市町村名.Text.Trim
                            Cmd.Parameters.Add("@所在地", OleDb.OleDbType.VarChar).Value = .所在地.Text.Trim
                            Cmd.ExecuteNonQuery()
                        End If
                    Else
                        Cmd.CommandText = "SELECT 保険者番号 FROM [M_保険者番号] WHERE (保険者番号='" & Replace(.保険者番号.Text.Trim, "'", "''") & "')"
                        If String.IsNullOrEmpty(Convert.ToString(Cmd.ExecuteScalar)) Then
                            Cmd.CommandText = "INSERT INTO [M_保険者番号] VALUES(@CD,@名称,@所在地)"
                            Cmd.Parameters.Clear()
                            Cmd.Parameters.Add("@CD", OleDb.OleDbType.VarChar).Value = .保険者番号.Text.Trim
                            Cmd.Parameters.Add("@名称", OleDb.OleDbType.VarChar).Value = .保険者名.Text.Trim
                            Cmd.Parameters.Add("@所在地", OleDb.OleDbType.VarChar).Value = .所在地.Text.Trim
                            Cmd.ExecuteNonQuery()
                        End If
                    End If
                End If
                ' A new welfare number is added to M_福祉番号 with the card's 市町村名 as its name;
                ' numbers already present are left unchanged.
                If Not String.IsNullOrEmpty(.福祉番号.Text.Trim) Then
                    Cmd.CommandText = "SELECT 福祉番号 FROM [M_福祉番号] WHERE (福祉番号='" & Replace(.福祉番号.Text.Trim, "'", "''") & "')"
                    If String.IsNullOrEmpty(Convert.ToString(Cmd.ExecuteScalar)) Then
                        Cmd.CommandText = "INSERT INTO [M_福祉番号] VALUES(@CD,@名称)"
                        Cmd.Parameters.Clear()
                        Cmd.Parameters.Add("@CD", OleDb.OleDbType.VarChar).Value = .福祉番号.Text.Trim
                        Cmd.Parameters.Add("@名称", OleDb.OleDbType.VarChar).Value = .市町村名.Text.Trim
                        Cmd.ExecuteNonQuery()
                    End If
                End If

            End With

            With F報告書シート
                ' Positional insert of the report sheet. Evaluation is stored as 2 when 評価有り is
                ' checked and 1 otherwise, and the change index is kept only with 評価有り. Issue era,
                ' year, month and day are stored only when 交付 is ticked, otherwise empty or 0.
                ' Combos are stored as SelectedIndex, so an empty combo stores -1.
                Cmd.CommandText = "INSERT INTO [E_患者シート（報告書）] VALUES('" & ID & "','" & .評価年号.Text & "'," & Integer.Parse(IIf(String.IsNullOrEmpty(.評価年.Text.Trim), 0, .評価年.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.評価月.Text.Trim), 0, .評価月.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.評価日.Text.Trim), 0, .評価日.Text)) & "," & IIf(.chk_筋麻痺.Checked, 1, 0) & "," & IIf(.chk_関節拘縮.Checked, 1, 0) & ",@症状その他," & .寝返り.SelectedIndex & "," & .起き上がり.SelectedIndex & "," & .座位.SelectedIndex & "," & .立ち上がり.SelectedIndex & "," & .立位.SelectedIndex & "," & .痛みの強さ.SelectedIndex & "," & IIf(.Opt_評価有り.Checked, 2, 1) & "," & IIf(.Opt_評価有り.Checked, .改善変化.SelectedIndex, 0) & ",@必要な理由," & IIf(.chk_交付.Checked, 1, 0) & ",'" & IIf(.chk_交付.Checked, .交付年号.Text, "") & "'," & IIf(.chk_交付.Checked, Integer.Parse(IIf(String.IsNullOrEmpty(.交付年.Text.Trim), 0, .交付年.Text)), 0) & "," & IIf(.chk_交付.Checked, Integer.Parse(IIf(String.IsNullOrEmpty(.交付月.Text.Trim), 0, .交付月.Text)), 0) & "," & IIf(.chk_交付.Checked, Integer.Parse(IIf(String.IsNullOrEmpty(.交付日.Text.Trim), 0, .交付日.Text)), 0) & ",'" & .前回交付年号.Text & "'," & Integer.Parse(IIf(String.IsNullOrEmpty(.前回交付年.Text.Trim), 0, .前回交付年.Text)) & "," & Integer.Parse(IIf(String.IsNullOrEmpty(.前回交付月.Text.Trim), 0, .前回交付月.Text)) & ",@施術報告内容, @施術報告経過, @施術報告特記,'" & .施術報告平均.Text.Replace("'", "''") & "')"
                Cmd.Parameters.Clear()
                Cmd.Parameters.Add("@症状その他", OleDb.OleDbType.VarChar).Value = .症状その他.Text.Trim
                Cmd.Parameters.Add("@必要な理由", OleDb.OleDbType.VarChar).Value = .必要な理由.Text.Trim
                Cmd.Parameters.Add("@施術報告内容", OleDb.OleDbType.VarChar).Value = .施術報告内容.Text.Trim
                Cmd.Parameters.Add("@施術報告経過", OleDb.OleDbType.VarChar).Value = .施術報告経過.Text.Trim
                Cmd.Parameters.Add("@施術報告特記", OleDb.OleDbType.VarChar).Value = .施術報告特記.Text.Trim
                Cmd.ExecuteNonQuery()
            End With
            ' The treatment table has 31 slots for each of six per-day lists. Each list is built
            ' as a string of comma-prefixed values so it can be appended straight after the ID in
            ' the VALUES clause.
            With F施術シート
                Dim 施術者番号 As String = ""
                Dim 施術 As String = ""
                Dim 施術B As String = ""
                Dim 施術C As String = ""
                Dim 訪問 As String = ""
                Dim 前患家名 As String = ""

                Dim i As Integer
                Dim intTest As Integer
                ' Per day: practitioner number (empty becomes 0), procedure A as the day's 施術FLG
                ' integer or 0, and B and C as 0/1. The visit code is 1 to 4 from the ticked box
                ' text, or 0. A parameter placeholder is added for the previous-house name.
                For i = 0 To .Ctrl_日.Length - 1
                    施術者番号 = 施術者番号 & "," & IIf(String.IsNullOrEmpty(.Ctrl_施術者番号(i).Text), 0, .Ctrl_施術者番号(i).Text)
                    施術 = 施術 & "," & IIf(.Ctrl_施術A(i).Checked, Integer.Parse(.Ctrl_施術FLG(i).Text), 0)
                    施術B = 施術B & "," & IIf(.Ctrl_施術B(i).Checked, 1, 0)
                    施術C = 施術C & "," & IIf(.Ctrl_施術C(i).Checked, 1, 0)
                    If .Ctrl_訪問(i).Checked = False Then
                        訪問 = 訪問 & ",0"
                    Else
                        Select Case .Ctrl_訪問(i).Text
                            Case "訪１"
                                訪問 = 訪問 & ",1"
                            Case "訪２"
                                訪問 = 訪問 & ",2"
                            Case "訪３"
                                訪問 = 訪問 & ",3"
                            Case "訪４"
                                訪問 = 訪問 & ",4"
                            Case Else
                                訪問 = 訪問 & ",0"
                        End Select
                    End If
                    前患家名 = 前患家名 & ",@前患家名" & i
                Next
                ' After the For loop, i equals the number of day controls, so padding runs from
                ' i+1 to 31 and each list ends with exactly 31 values. With 28 day controls, days
                ' 29 to 31 get 0 or ''.
                For intTest = i + 1 To 31
                    施術者番号 = 施術者番号 & ",0"
                    施術 = 施術 & ",0"
                    施術B = 施術B & ",0"
                    施術C = 施術C & ",0"
                    訪問 = 訪問 & ",0"
                    前患家名 = 前患家名 & ",''"
                Next
                ' Column order is the ID, then 31 values each for A, B, C, previous-house names,
                ' practitioner numbers and visit codes: 187 values in all.
                Cmd.CommandText = "INSERT INTO [E_患者シート（施術）] VALUES('" & ID & "'" & 施術 & 施術B & 施術C & 前患家名 & 施術者番号 & 訪問 & ")"
                Cmd.Parameters.Clear()

                For i2 As Integer = 0 To .Ctrl_日.Length - 1
                    ' A day's previous-house name is stored only if A or B is ticked that day;
                    ' otherwise an empty string is bound. Values are added in day order to follow
                    ' the placeholders.
                    If .Ctrl_施術A(i2).Checked = True Or .Ctrl_施術B(i2).Checked = True Then
                        Cmd.Parameters.Add("@前患家名" & i, OleDb.OleDbType.VarChar).Value = .Ctrl_前患家名(i2).Text
                    Else

                        Cmd.Parameters.Add("@前患家名" & i, OleDb.OleDbType.VarChar).Value = ""
                    End If
                Next

                Cmd.ExecuteNonQuery()
            End With
            ' The commit makes the deletes and all inserts, including master-table additions,
            ' visible together.
            OLETxn.Commit()
        Catch ex As Exception
            ' OLETxn may still be Nothing if BeginTransaction itself failed. The K発病 fields below
            ' are not touched on this path.
            If Not OLETxn Is Nothing Then
                OLETxn.Rollback()
            End If
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
            Return False
        End Try

        With F傷病シート
            ' The cached onset date is refreshed only after a successful commit, so it reflects
            ' the last saved values.
            If K発病年号 <> .発病年号.Text.Trim OrElse K発病年 <> .発病年.Text.Trim OrElse K発病月 <> .発病月.Text.Trim OrElse K発病日 <> .発病日.Text.Trim Then
                K発病年号 = .発病年号.Text.Trim
                K発病年 = .発病年.Text.Trim
                K発病月 = .発病月.Text.Trim
                K発病日 = .発病日.Text.Trim
            End If
        End With

        Return True
    End Function

    ''' <summary>
    ''' Finds a doctor by name and hospital, and adds one when none matches. The untyped ByRef
    ''' parameters are late-bound under Option Strict Off; callers pass text controls and only their
    ''' Text is read. It uses the shared Cmd, so when called from データ保存 it runs inside that
    ''' transaction.
    ''' </summary>
    Public Sub M医師マスタ登録(ByRef 医師名, ByRef フリガナ, ByRef 病院名, ByRef 住所)
        Cmd.CommandText = "SELECT 医師ID FROM [M_医師] WHERE (医師名='" & Replace(医師名.Text.Trim, "'", "''") & "') AND (病院名='" & Replace(病院名.Text.Trim, "'", "''") & "')"
        Dim M医師ID As String = Convert.ToString(Cmd.ExecuteScalar)

        ' A new ID is the current maximum plus one, zero-padded to at least three digits: a
        ' maximum of "041" gives "042", and an empty table gives "001". A maximum that is not an
        ' integer makes Integer.Parse throw. The final column is stored as an empty string.
        If String.IsNullOrEmpty(M医師ID) Then
            Cmd.CommandText = "SELECT MAX(医師ID) AS ID FROM [M_医師]"
            M医師ID = Convert.ToString(Cmd.ExecuteScalar)
            If String.IsNullOrEmpty(M医師ID) Then
                M医師ID = "0"
            End If

            Cmd.CommandText = "INSERT INTO [M_医師] VALUES('" & String.Format("{0:D3}", Integer.Parse(M医師ID) + 1) & "',@医師名,@フリガナ,@病院名,@住所,'')"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@医師名", OleDb.OleDbType.VarChar).Value = 医師名.Text.Trim
            Cmd.Parameters.Add("@フリガナ", OleDb.OleDbType.VarChar).Value = フリガナ.Text.Trim
            Cmd.Parameters.Add("@病院名", OleDb.OleDbType.VarChar).Value = 病院名.Text.Trim
            Cmd.Parameters.Add("@住所", OleDb.OleDbType.VarChar).Value = 住所.Text.Trim
            Cmd.ExecuteNonQuery()
        End If
    End Sub

    ''' <summary>
    ''' Builds one row in each of tblレセプト患者, tblレセプト傷病, tblレセプト施術, tblレセプト人体図, tbl施術報告書 and
    ''' tbl同意依頼書. The data comes from the sheet forms, the Z_ and F_ values prepared by 印刷シート設定 and
    ''' its callees, and the M_ clinic settings. Because 印刷シート設定 clears repDataSet, it has to run
    ''' first.
    ''' </summary>
    Public Sub レセプト印刷データ作成()

        Dim 患者ID As String = 患者シート.患者ID.Text

        Dim 委任人名Wrk1 As String = ""
        Dim 委任人郵便番号Wrk As String = ""
        Dim 委任人住所Wrk1 As String = ""
        Dim 委任人名Wrk2 As String = ""
        Dim 委任人住所Wrk2 As String = ""
        Dim 機関ＣＤWrk As String
        Dim 申請者FLGwrk As Integer

        ' The agency code follows the treatment kind; it may be blanked or replaced by the
        ' prefecture checks further down.
        If Z_施術別 = 0 Then
            機関ＣＤWrk = M機関CD_マ
        Else
            機関ＣＤWrk = M機関CD_鍼
        End If

        Dim 申請者名Wrk_漢 As String = ""
        Dim 申請者住所郵便番号Wrk As String = ""
        Dim 申請者住所Wrk As String = ""
        Dim 申請者電話番号Wrk As String = ""
        Dim 請求者名Wrk_漢 As String = ""
        Dim 請求者住所Wrk As String = ""
        ' Applicant and claimant both default to the insured person's name and address; the 委任者
        ' setting below may blank the claimant.
        With F保険証シート
            申請者名Wrk_漢 = .氏名.Text.Trim
            申請者住所郵便番号Wrk = .郵便番号.Text.Trim
            申請者住所Wrk = .住所.Text.Trim
            申請者電話番号Wrk = .電話番号.Text.Trim
            請求者名Wrk_漢 = .氏名.Text.Trim
            請求者住所Wrk = .住所.Text.Trim
        End With

        Dim まる福申請者名Wrk As String = ""
        Dim まる福請求者名Wrk As String = ""
        Dim まる福請求者郵便番号Wrk As String = ""
        Dim まる福請求者住所Wrk As String = ""
        Dim 委任人電話番号Wrk As String = ""
        Dim 保険種別Wrk As String = ""
        Dim 預金種別Wrk As Integer = 0
        Dim 銀行名Wrk As String = ""
        Dim 銀行種別 As Integer = 0
        Dim 支店名Wrk As String = ""
        Dim 支店種別 As Integer = 0
        Dim 口座番号Wrk As String = ""
        Dim 口座名義人Wrk As String = ""
        Dim 口座名義金額ﾌﾘWrk As String = ""
        Dim まる福預金種別Wrk As Integer = 0
        Dim まる福銀行名Wrk As String = ""
        Dim まる福銀行種別 As Integer = 0
        Dim まる福支店名Wrk As String = ""
        Dim まる福支店種別 As Integer = 0
        Dim まる福口座番号Wrk As String = ""
        Dim まる福口座名義人Wrk As String = ""
        Dim まる福口座名義金額ﾌﾘWrk As String = ""
        Dim 保険者_機関ＣＤ_法定FLG As Integer = 0
        Dim 施術者番号_療養費 As Integer = 0
        Dim 支払機関 As Integer = 0
        Dim 委任者 As Integer = 0
        Dim 保種略称 As String = ""
        Dim 種別コードWrk As String = ""

        Dim 年号_申請 As String = ""
        Dim 年_申請 As String = ""
        Dim 月_申請 As String = ""
        Dim 施術証明終了日_申請 As String = ""
        Dim 年号_請求 As String = ""
        Dim 年_請求 As String = ""
        Dim 月_請求 As String = ""
        Dim 施術証明終了日_請求 As String = ""
        Dim 年号_委任 As String = ""
        Dim 年_委任 As String = ""
        Dim 月_委任 As String = ""
        Dim 施術証明終了日_委任 As String = ""

        Dim 申請書y As Integer = 0
        Dim 表面y As Integer = 0
        Dim 裏面y As Integer = 0

        申請書y = CInt(余白設定読込("申請欄", "NAME", 0))
        表面y = CInt(余白設定読込("委任欄", "NAME", 0))
        裏面y = CInt(余白設定読込("施術欄", "NAME", 0))

        ' A negative 施術欄 offset is replaced by 1, while negative 申請欄 and 委任欄 offsets are kept as
        ' read.
        If 裏面y < 0 Then 裏面y = 1
        Dim まる福申請書y As Integer = 0
        Dim まる福表面y As Integer = 0
        Dim まる福裏面y As Integer = 0
        まる福申請書y = CInt(余白設定読込("まる福申請欄", "NAME", 0))
        まる福表面y = CInt(余白設定読込("まる福委任欄", "NAME", 0))
        まる福裏面y = CInt(余白設定読込("まる福施術欄", "NAME", 0))
        ' Negative welfare offsets fall back to the matching regular offsets, so one setting can
        ' serve both forms.
        If まる福申請書y < 0 Then まる福申請書y = 申請書y
        If まる福表面y < 0 Then まる福表面y = 表面y
        If まる福裏面y < 0 Then まる福裏面y = 裏面y
        ' Two digits are cut from the insurer number. It is parsed as an integer (non-numeric
        ' gives 0), zero-padded to eight digits, and characters 3 and 4 are taken. "12345678"
        ' gives "34"; the six-digit "123456" becomes "00123456" and gives "12".
        Dim 都道府県コード As Integer
        Int32.TryParse(F保険証シート.保険者番号.Text.Trim, 都道府県コード)
        Dim 都道府県コード2 As String = Mid(String.Format("{0:D8}", 都道府県コード), 3, 2)

        ' Insurance-type defaults: 法定FLG, which practitioner number to print, the 委任/代理 mode, the
        ' payment agency and the short name. With no row, all of these stay 0 or empty.
        Cmd.CommandText = "SELECT 法定FLG,ﾚｾﾌﾟﾄ施術者番号,ﾚｾﾌﾟﾄ委任代理人,ﾚｾﾌﾟﾄ支払機関,ﾚｾﾌﾟﾄ保種略称 FROM [M_保険種別] WHERE 保険種別ｺｰﾄﾞ=" & 患者シート.保険種別.SelectedValue  '保険種別コードの取得
        Rdr = Cmd.ExecuteReader()
        If Rdr.HasRows Then
            Rdr.Read()
            保険者_機関ＣＤ_法定FLG = CInt(Rdr.Item("法定FLG"))
            施術者番号_療養費 = CInt(Rdr.Item("ﾚｾﾌﾟﾄ施術者番号"))
            委任者 = CInt(Rdr.Item("ﾚｾﾌﾟﾄ委任代理人"))
            支払機関 = CInt(Rdr.Item("ﾚｾﾌﾟﾄ支払機関"))
            保種略称 = Rdr.Item("ﾚｾﾌﾟﾄ保種略称").ToString

        End If
        Rdr.Close()

        ' A row in M_印刷設定 for this insurer number overrides the practitioner-number mode and the
        ' 委任者 mode taken from the insurance type.
        If String.IsNullOrEmpty(F保険証シート.保険者番号.Text.Trim) = False Then
            Cmd.CommandText = "SELECT 施術者番号,委任代理人 FROM [M_印刷設定] WHERE 保険者番号='" & Replace(F保険証シート.保険者番号.Text.Trim, "'", "''") & "'"
            Rdr = Cmd.ExecuteReader()
            If Rdr.HasRows Then
                Rdr.Read()
                施術者番号_療養費 = CInt(Rdr.Item("施術者番号"))
                委任者 = CInt(Rdr.Item("委任代理人"))
            End If
            Rdr.Close()
        End If

        ' 委任者 decides who appears as payee. 0 takes the 委任人 settings and 1 the 代理人 settings. 2
        ' sets Z_償還払FLG and blanks the claimant, and 3 only blanks the claimant. Other values
        ' leave the defaults.
        Select Case 委任者 '委任＆受領委任の印刷制御
            Case 0 '委任
                委任人名Wrk1 = M委任人名
                委任人郵便番号Wrk = M委任人郵便番号
                委任人住所Wrk1 = M委任人住所

            Case 1 '代理人
                委任人名Wrk1 = M代理人名
                委任人郵便番号Wrk = M代理人郵便番号
                委任人住所Wrk1 = M代理人住所

            Case 2 '本人
                Z_償還払FLG = 1
                請求者名Wrk_漢 = ""
                請求者住所Wrk = ""

            Case 3 '留空
                請求者名Wrk_漢 = ""
                請求者住所Wrk = ""
        End Select

        ' Bank details are filled only when the payment agency is not 1 or the insurer's
        ' prefecture digits differ from M県番号. Otherwise, and always for modes 2 and 3, all bank
        ' fields stay empty.
        If 支払機関 <> 1 OrElse 都道府県コード2 <> M県番号 Then
            Select Case 委任者 '委任＆受領委任の印刷制御
                Case 0 '委任
                    預金種別Wrk = M預金種別
                    銀行名Wrk = M金融機関名
                    銀行種別 = M金融機関種別
                    支店名Wrk = M支店名
                    支店種別 = M支店種別
                    口座番号Wrk = M口座番号
                    口座名義人Wrk = M口座名義人
                    口座名義金額ﾌﾘWrk = M口座名義金額ｶﾅ

                Case 1 '代理人
                    預金種別Wrk = M代理人預金種別
                    銀行名Wrk = M代理人金融機関名
                    銀行種別 = M代理人金融機関種別
                    支店名Wrk = M代理人支店名
                    支店種別 = M代理人支店種別
                    口座番号Wrk = M代理人口座番号
                    口座名義人Wrk = M代理人口座名義人
                    口座名義金額ﾌﾘWrk = M代理人口座名義金額ｶﾅ
                Case 2 '本人
                Case 3 '留空
            End Select

            ' Type codes add a suffix to the names: bank type 2 turns a name X into X金庫, and
            ' branch type 3 turns it into X出張所. Other codes add nothing.
            Select Case 銀行種別
                Case 1
                    銀行名Wrk = 銀行名Wrk & "銀行"
                Case 2

                    銀行名Wrk = 銀行名Wrk & "金庫"
                Case 3
                    銀行名Wrk = 銀行名Wrk & "農協"
                Case 4
                    銀行名Wrk = 銀行名Wrk & "組合"
            End Select
            Select Case 支店種別
                Case 1
                    支店名Wrk = 支店名Wrk & "本店"
                Case 2
                    支店名Wrk = 支店名Wrk & "支店"
                Case 3
                    支店名Wrk = 支店名Wrk & "出張所"
                Case 4
                    支店名Wrk = 支店名Wrk & "支所"
                Case 5
                    支店名Wrk = 支店名Wrk & "営業部"
                Case 6
                    支店名Wrk = 支店名Wrk & "代理店"
            End Select

        End If

        ' Practitioner number line. Mode 1 prints license numbers by treatment: massage, or for
        ' acupuncture Z_鍼灸 1 needle, 2 moxa, 3 both joined by 、, and other values empty. Mode 2
        ' prints the practitioner registration number, mode 3 the registration mark and that
        ' number separated by three spaces, and any other mode the registration mark alone.
        Select Case 施術者番号_療養費
            Case 1
                If Z_施術別 = 0 Then
                    保険種別Wrk = M免許番号_マ
                Else
                    Select Case Z_鍼灸
                        Case 1
                            保険種別Wrk = M免許番号_鍼
                        Case 2
                            保険種別Wrk = 保険種別Wrk & M免許番号_灸
                        Case 3
                            保険種別Wrk = 保険種別Wrk & M免許番号_鍼 & "、" & M免許番号_灸
                    End Select
                End If
            Case 2
                保険種別Wrk = M施術者登録番号
            Case 3
                保険種別Wrk = M登録記号番号 & "   " & M施術者登録番号
            Case Else
                保険種別Wrk = M登録記号番号
        End Select

        'まる福データがある場合
        If Z_まる福種別 > 0 Then
            ' The welfare type lookup gives the short name and the applicant flag. With no row,
            ' 申請者FLGwrk keeps its default 0, which makes the patient the welfare applicant.
            Cmd.CommandText = "SELECT 略称,申請者FLG FROM [M_まる福] WHERE (種別ｺｰﾄﾞ=" & 患者シート.まる福.SelectedValue & ")"
            Rdr = Cmd.ExecuteReader()
            If Rdr.HasRows Then
                Rdr.Read()
                種別コードWrk = Rdr.Item("略称").ToString
                申請者FLGwrk = CInt(Rdr.Item("申請者FLG"))

            End If
            Rdr.Close()


            '申請者がまる福の場合
            If 申請者FLGwrk = 0 Then
                まる福申請者名Wrk = 患者シート.患者名.Text.TrimEnd
            Else
                まる福申請者名Wrk = 申請者名Wrk_漢
            End If

            ' When welfare costs are not reimbursed to the patient, the welfare claimant is the
            ' welfare applicant with the insured person's address and phone. The main clinic
            ' account and 委任人 are then used, with the same suffix rules as above. With
            ' reimbursement, all of these stay blank.
            If Z_まる福償還払FLG = 0 Then
                まる福請求者名Wrk = まる福申請者名Wrk
                まる福請求者住所Wrk = 申請者住所Wrk
                まる福請求者郵便番号Wrk = 申請者住所郵便番号Wrk
                委任人電話番号Wrk = 申請者電話番号Wrk

                委任人名Wrk2 = M委任人名
                委任人住所Wrk2 = M委任人住所

                まる福預金種別Wrk = M預金種別
                まる福銀行名Wrk = M金融機関名
                まる福銀行種別 = M金融機関種別
                まる福支店名Wrk = M支店名
                まる福支店種別 = M支店種別
                まる福口座番号Wrk = M口座番号
                まる福口座名義人Wrk = M口座名義人
                まる福口座名義金額ﾌﾘWrk = M口座名義金額ｶﾅ

                Select Case まる福銀行種別 'Cdの規定により銀行名に文字列を追記
                    Case 1
                        まる福銀行名Wrk = まる福銀行名Wrk & "銀行"
                    Case 2
                        まる福銀行名Wrk = まる福銀行名Wrk & "金庫"
                    Case 3
                        まる福銀行名Wrk = まる福銀行名Wrk & "農協"
                    Case 4
                        まる福銀行名Wrk = まる福銀行名Wrk & "組合"
                End Select
                Select Case まる福支店種別 'Cdの規定により支店名に文字列を追記
                    Case 1
                        まる福支店名Wrk = まる福支店名Wrk & "本店"
                    Case 2
                        まる福支店名Wrk = まる福支店名Wrk & "支店"
                    Case 3
                        まる福支店名Wrk = まる福支店名Wrk & "出張所"
                    Case 4
                        まる福支店名Wrk = まる福支店名Wrk & "支所"
                    Case 5
                        まる福支店名Wrk = まる福支店名Wrk & "営業部"
                    Case 6
                        まる福支店名Wrk = まる福支店名Wrk & "代理店"
                End Select


            End If


        End If

        ' With code printing on, the agency code is blanked for 法定FLG above 3 or for an insurer
        ' from another prefecture.
        If M機関コード印字FLG = 1 Then
            If 保険者_機関ＣＤ_法定FLG > 3 Then             '法定系(ｸﾞﾙｰﾌﾟ会社で使用しており)
                機関ＣＤWrk = ""
            Else
                If 都道府県コード2 <> M県番号 Then           '都道府県が異なる場合機関コード表示しない
                    機関ＣＤWrk = ""
                End If
            End If
        End If
        '県外施設の場合
        If 保険者_機関ＣＤ_法定FLG <= 3 Then
            ' Runs after the blanking above. For 法定FLG 3 or less, an out-of-prefecture insurer
            ' whose digits equal one of the two configured prefecture numbers gets that
            ' prefecture's agency code back; the first matching Case wins.
            If 都道府県コード2 <> M県番号 Then
                Select Case 都道府県コード2
                    Case M機関県外_県番号1
                        機関ＣＤWrk = M機関県外_機関CD1
                    Case M機関県外_県番号2
                        機関ＣＤWrk = M機関県外_機関CD2
                End Select
            End If
        End If


        ' Outcome index 0 to 3 becomes 1 to 4, otherwise 0. The value 1 selects the month-end day
        ' in mode 2 of each date setting below.
        Dim 施術終了区分 As Integer = 0
        Select Case F施術シート.転帰.SelectedIndex
            Case 0
                施術終了区分 = 1
            Case 1
                施術終了区分 = 2
            Case 2
                施術終了区分 = 3
            Case 3
                施術終了区分 = 4
        End Select

        ' Columns are filled by position, so these indexes must match the typed table's column
        ' order.
        Dim myDataRow As DataRow = repDataSet.tblレセプト患者.NewRow

        With 患者シート

            ' The text parts are strings, so the # format has no effect and each part is only
            ' right-aligned to width 2. Year 5, month 3 and day 12 give " 5年  3月 12日生".
            Dim 生年月日Wrk As String = ""
            生年月日Wrk = 生年月日Wrk & String.Format("{0,2:#}", .年.Text) & "年 "    '"o6,2,""年 %-2#月 %-2#日生"""
            生年月日Wrk = 生年月日Wrk & String.Format("{0,2:#}", .月.Text) & "月 "
            生年月日Wrk = 生年月日Wrk & String.Format("{0,2:#}", .日.Text) & "日生"
            ' 高齢負担割合 marks that an elderly option was chosen, so the same percentage can give
            ' different relationship codes below.
            Dim 患者負担割合 As Integer = 0
            Dim 高齢負担割合 As Integer = 0
            If .Opt_高齢負担1割.Checked Then
                患者負担割合 = 1
                高齢負担割合 = 1
            End If
            If .Opt_高齢負担2割.Checked Then
                患者負担割合 = 2
                高齢負担割合 = 1
            End If
            If .Opt_高齢負担3割.Checked Then
                患者負担割合 = 3
                高齢負担割合 = 1
            End If
            If .Opt_負担3割.Checked Then
                患者負担割合 = 3
            End If
            If .Opt_負担2割.Checked Then
                患者負担割合 = 2
            End If
            If .Opt_負担なし.Checked Then
                患者負担割合 = 0
            End If

            ' The flag is 1 only when the relationship is not 本人 and the box is unticked; a 本人
            ' patient always gives 0.
            Dim 世帯主でない本人フラグ As Integer = 0
            If .続柄.Text <> "本人" Then

                If Not .Chk_世帯主でない本人.Checked Then
                    世帯主でない本人フラグ = 1
                End If

            End If

            ' The code starts at 2 for 本人 and 6 otherwise, then the burden overrides it. Elderly
            ' 1割 or 2割 give 8, non-elderly 2割 gives 4, elderly 3割 gives 0, and non-elderly 3割 or
            ' none keep the start value. A family member with 負担2割 gets 4; 本人 with 高齢3割 gets 0.
            Dim 続柄コード As Integer = 0
            If .続柄.Text = "本人" Then
                続柄コード = 2
            Else
                続柄コード = 6
            End If

            If 患者負担割合 = 1 Then
                If 高齢負担割合 = 1 Then
                    続柄コード = 8
                End If
            End If

            If 患者負担割合 = 2 Then
                If 高齢負担割合 = 1 Then
                    続柄コード = 8
                Else
                    続柄コード = 4
                End If
            End If

            If 患者負担割合 = 3 Then
                If 高齢負担割合 = 1 Then
                    続柄コード = 0
                End If
            End If

            myDataRow(0) = 患者ID
            myDataRow(1) = .患者名.Text.TrimEnd
            myDataRow(2) = .カナ.Text.Trim
            myDataRow(3) = Z_施術別
            myDataRow(4) = IIf(.Opt_男性.Checked, 0, 1)
            myDataRow(5) = IIf(.年号.SelectedValue = Nothing, 0, .年号.SelectedValue())
            ' In Visual Basic a string compared with = to Nothing is equal when it is empty, so an
            ' empty era text gives 0 here.
            myDataRow(6) = IIf(.年号.Text = Nothing, 0, .年号.Text)
            myDataRow(7) = .年.Text
            myDataRow(8) = .月.Text
            myDataRow(9) = .日.Text
            myDataRow(10) = 生年月日Wrk
            myDataRow(11) = .続柄.Text.Trim
            myDataRow(12) = IIf(.Chk_世帯主でない本人.Checked, 1, 0)
            myDataRow(13) = .保険種別.SelectedValue
            myDataRow(14) = .保険種別.Text
            myDataRow(15) = 保種略称
            myDataRow(16) = 保険者_機関ＣＤ_法定FLG    '保険者マスターの有無の確認用
            myDataRow(17) = 患者負担割合
            myDataRow(18) = 世帯主でない本人フラグ
            myDataRow(19) = 続柄コード
            myDataRow(20) = IIf(.Opt_往療あり.Checked, .往療理由.Text.Trim(), "")
            ' Home-visit columns are set by name. With no home visit, all four are 0 and the
            ' reason text in column 20 is empty.
            If .Opt_往療あり.Checked Then
                myDataRow("往療種別") = 1
                myDataRow("往療理由ｺｰﾄﾞ１") = IIf(.Chk_往療理由1.Checked, 1, 0)
                myDataRow("往療理由ｺｰﾄﾞ２") = IIf(.Chk_往療理由2.Checked, 1, 0)
                myDataRow("往療理由ｺｰﾄﾞ３") = IIf(.Chk_往療理由3.Checked, 1, 0)
            Else
                myDataRow("往療種別") = 0
                myDataRow("往療理由ｺｰﾄﾞ１") = 0
                myDataRow("往療理由ｺｰﾄﾞ２") = 0
                myDataRow("往療理由ｺｰﾄﾞ３") = 0
            End If
            ' 要介護度 is always empty on the receipt row, although データ保存 stores the sheet's value.
            myDataRow("要介護度") = ""

        End With

        With F保険証シート

            Dim 生年月日Wrk As String = ""
            生年月日Wrk = 生年月日Wrk & String.Format("{0,2:#}", .年.Text) & "年 "    '"o6,2,""年 %-2#月 %-2#日生"""
            生年月日Wrk = 生年月日Wrk & String.Format("{0,2:#}", .月.Text) & "月 "
            生年月日Wrk = 生年月日Wrk & String.Format("{0,2:#}", .日.Text) & "日生"

            '資格取得時年月日
            Dim 資格取得時年月日Wrk As String = ""
            ' The qualification date is formatted when any of its year, month or day boxes has
            ' text; otherwise a blank template made of spaces is used.
            If Not String.IsNullOrEmpty(.資格年.Text.Trim) OrElse Not String.IsNullOrEmpty(.資格月.Text.Trim) OrElse Not String.IsNullOrEmpty(.資格日.Text.Trim) Then
                資格取得時年月日Wrk = .資格年号.Text & " " & String.Format("{0,2:#}", .資格年.Text) & "年 "    '"o6,2,""年 %-2#月 %-2#日生"""
                資格取得時年月日Wrk = 資格取得時年月日Wrk & String.Format("{0,2:#}", .資格月.Text) & "月 "
                資格取得時年月日Wrk = 資格取得時年月日Wrk & String.Format("{0,2:#}", .資格日.Text) & "日"
            Else
                資格取得時年月日Wrk = "   年   月   日"
            End If
            '保険者名の分割
            Dim 保険者名 As String
            ' The insurer name is made full-width. Names of up to 16 characters are spread out
            ' with a space between characters; longer names are kept whole. Either way the result
            ' is wrapped in ( ) and converted to full-width again, so ＡＢＣ becomes ( Ａ Ｂ Ｃ ) in
            ' full-width.
            Dim 保険者名_3 As String
            保険者名 = ""   '()で括るために使用
            保険者名_3 = StrConv(.保険者名.Text.Trim, VbStrConv.Wide)
            If Not String.IsNullOrEmpty(保険者名_3) Then
                If 保険者名_3.Length > 16 Then
                    保険者名 = "( " & 保険者名_3   '全角の場合は16文字超＞折り返し
                Else
                    保険者名 = "( " & Mid(保険者名_3, 1, 1)
                    For i As Integer = 2 To 保険者名_3.Length
                        保険者名 = 保険者名 & Space(1) & Mid(保険者名_3, i, 1)
                    Next
                End If
                保険者名 = StrConv(保険者名 & " )", VbStrConv.Wide)
            End If

            '申請書（年月⇒申請日付について：開始時）Start
            Dim myDateTime As DateTime
            ' Application date parts come from M月度 formatted with CI_jaJP: era with gg, two-digit
            ' year with leading zeros trimmed, and month as a number. F施術証明日 picks the day. 0
            ' gives the month's last day and 1 gives Z_施術終了日. 2 gives the last day when 施術終了区分 is
            ' 1, otherwise Z_施術終了日. 3 gives the 1st of the next month, with era, year and month
            ' recomputed.
            myDateTime = Date.Parse(M月度)
            年号_申請 = myDateTime.ToString("gg", CI_jaJP)
            myDateTime = Date.Parse(M月度)
            年_申請 = myDateTime.ToString("yy", CI_jaJP).TrimStart("0")
            myDateTime = Date.Parse(M月度)
            月_申請 = myDateTime.Month
            ' Modes 0 and 2 use DaysInMonth on M月度's year and month, so a 30-day month gives "30"
            ' and a leap February gives "29". Mode 1 passes Z_施術終了日 through as text.
            Select Case F施術証明日
                Case 0 '年月＋末日
                    myDateTime = Date.Parse(M月度)
                    施術証明終了日_申請 = System.DateTime.DaysInMonth(myDateTime.Year, myDateTime.Month)
                Case 1
                    施術証明終了日_申請 = Z_施術終了日.ToString
                Case 2
                    If 施術終了区分 = 1 Then
                        myDateTime = Date.Parse(M月度)
                        施術証明終了日_申請 = System.DateTime.DaysInMonth(myDateTime.Year, myDateTime.Month)
                    Else
                        施術証明終了日_申請 = Z_施術終了日.ToString
                    End If
                Case 3 '翌月1日
                    myDateTime = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                    年号_申請 = myDateTime.ToString("gg", CI_jaJP)
                    myDateTime = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                    年_申請 = myDateTime.ToString("yy", CI_jaJP).TrimStart("0")
                    myDateTime = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                    月_申請 = myDateTime.Month
                    施術証明終了日_申請 = "1"
            End Select
            '申請書（年月⇒申請日付について：終了時）End

            '請求書（年月⇒請求日付について：開始時）Start
            myDateTime = Date.Parse(M月度)
            年号_請求 = myDateTime.ToString("gg", CI_jaJP)
            ' Same rules as the application date, driven by F申請日 instead.
            myDateTime = Date.Parse(M月度)
            年_請求 = myDateTime.ToString("yy", CI_jaJP).TrimStart("0")
            myDateTime = Date.Parse(M月度)
            月_請求 = myDateTime.Month
            Select Case F申請日
                Case 0 '年月＋末日
                    myDateTime = Date.Parse(M月度)
                    施術証明終了日_請求 = System.DateTime.DaysInMonth(myDateTime.Year, myDateTime.Month)
                Case 1
                    施術証明終了日_請求 = Z_施術終了日.ToString
                Case 2
                    If 施術終了区分 = 1 Then
                        myDateTime = Date.Parse(M月度)
                        施術証明終了日_請求 = System.DateTime.DaysInMonth(myDateTime.Year, myDateTime.Month)
                    Else
                        施術証明終了日_請求 = Z_施術終了日.ToString
                    End If
                Case 3 '翌月1日
                    myDateTime = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                    年号_請求 = myDateTime.ToString("gg", CI_jaJP)
                    myDateTime = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                    年_請求 = myDateTime.ToString("yy", CI_jaJP).TrimStart("0")
                    myDateTime = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                    月_請求 = myDateTime.Month
                    施術証明終了日_請求 = "1"
            End Select
            '請求書（年月⇒請求日付について：終了時）End

            '委任状（年月⇒委任日付について：開始時）Start
            '委任者が「２：本人」の場合、空欄とする
            If 委任者 <> 2 Then
                myDateTime = Date.Parse(M月度)
                年号_委任 = myDateTime.ToString("gg", CI_jaJP)
                myDateTime = Date.Parse(M月度)
                年_委任 = myDateTime.ToString("yy", CI_jaJP).TrimStart("0")

                myDateTime = Date.Parse(M月度)
                月_委任 = myDateTime.Month
                ' Same day rules, driven by F委任日. For 委任者 2 this block is skipped and all four 委任
                ' values stay empty.
                Select Case F委任日
                    Case 0 '年月＋末日
                        myDateTime = Date.Parse(M月度)
                        施術証明終了日_委任 = System.DateTime.DaysInMonth(myDateTime.Year, myDateTime.Month)
                    Case 1
                        施術証明終了日_委任 = Z_施術終了日.ToString
                    Case 2
                        If 施術終了区分 = 1 Then
                            myDateTime = Date.Parse(M月度)
                            施術証明終了日_委任 = System.DateTime.DaysInMonth(myDateTime.Year, myDateTime.Month)
                        Else
                            施術証明終了日_委任 = Z_施術終了日.ToString
                        End If
                    Case 3 '翌月1日
                        myDateTime = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                        年号_委任 = myDateTime.ToString("gg", CI_jaJP)
                        myDateTime = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                        年_委任 = myDateTime.ToString("yy", CI_jaJP).TrimStart("0")
                        myDateTime = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                        月_委任 = myDateTime.Month
                        施術証明終了日_委任 = "1"
                End Select
            End If
            '委任状（年月⇒委任日付について：終了時）End

            myDataRow(21) = .保険者番号.Text.Trim
            myDataRow(22) = .保険者名.Text.Trim
            ' Column 22 keeps the plain insurer name, and column 23 the spaced, bracketed form
            ' built above.
            myDataRow(23) = 保険者名
            myDataRow(24) = .所在地.Text.Trim
            myDataRow(25) = .記号.Text.Trim
            myDataRow(26) = .番号.Text.Trim
            myDataRow(27) = .氏名.Text.TrimEnd
            myDataRow(28) = .カナ.Text.Trim
            myDataRow(29) = IIf(.年号.SelectedValue = Nothing, 0, .年号.SelectedValue())
            myDataRow(30) = IIf(.年号.Text = Nothing, "", .年号.Text)
            myDataRow(31) = 生年月日Wrk
            myDataRow(32) = IIf(.Opt_男性.Checked, 0, 1)
            myDataRow(33) = .郵便番号.Text.Trim
            myDataRow(34) = .住所.Text.Trim
            myDataRow(35) = .住所カナ.Text.Trim
            myDataRow(36) = .電話番号.Text.Trim
            myDataRow(37) = .事業所名称.Text.Trim
            myDataRow(38) = .事業所所在地.Text.Trim
            myDataRow(39) = 資格取得時年月日Wrk
            myDataRow(40) = 患者シート.まる福.SelectedValue
            myDataRow(41) = 種別コードWrk  'Ｍまる福の略称
            ' Self-pay mode is printed as 1 for the 1割 option, 2 for the fixed amount and 0
            ' otherwise.
            myDataRow(42) = IIf(患者シート.Opt_自己負担1割.Checked, 1, IIf(患者シート.Opt_自己負担額.Checked, 2, 0))
            myDataRow(43) = 0
            myDataRow(44) = Z_まる福償還払FLG  '自己負担償還払FLG
            ' Welfare number, city name and recipient number are printed only when a welfare type
            ' is selected (value above 0).
            myDataRow(45) = IIf(患者シート.まる福.SelectedValue <= 0, "", .福祉番号.Text.Trim)
            myDataRow(46) = IIf(患者シート.まる福.SelectedValue <= 0, "", .市町村名.Text.Trim)
            myDataRow(47) = IIf(患者シート.まる福.SelectedValue <= 0, "", .受給者番号.Text.Trim)
            myDataRow(48) = 年号_申請
            myDataRow(49) = 年_申請
            myDataRow(50) = 月_申請
            ' A day of "0", as when Z_施術終了日 is 0, is printed blank; the claim and 委任 days follow
            ' the same rule.
            myDataRow(51) = IIf(施術証明終了日_申請 = "0", "", 施術証明終了日_申請)
            myDataRow(52) = 年号_請求
            myDataRow(53) = 年_請求
            myDataRow(54) = 月_請求
            myDataRow(55) = IIf(施術証明終了日_請求 = "0", "", 施術証明終了日_請求)
            myDataRow(56) = 年号_委任
            myDataRow(57) = 年_委任
            myDataRow(58) = 月_委任
            myDataRow(59) = IIf(施術証明終了日_委任 = "0", "", 施術証明終了日_委任)

            myDataRow(60) = 申請者住所郵便番号Wrk
            myDataRow(61) = 申請者住所Wrk
            myDataRow(62) = 申請者名Wrk_漢
            myDataRow(63) = 申請者電話番号Wrk
            myDataRow(64) = 請求者住所Wrk
            myDataRow(65) = 請求者名Wrk_漢
            myDataRow(66) = .患者_郵便番号.Text
            myDataRow(67) = .患者_住所.Text
            myDataRow(68) = .患者_電話番号.Text

        End With

        ' From here on, values come from the 委任/代理 choice, the agency code and the clinic-wide M_
        ' settings rather than from the forms.
        myDataRow(69) = 委任人名Wrk1
        myDataRow(70) = 委任人郵便番号Wrk
        myDataRow(71) = 委任人住所Wrk1
        myDataRow(72) = 機関ＣＤWrk
        myDataRow(73) = M施術所名
        myDataRow(74) = M施術者名
        myDataRow(75) = M登録記号番号
        myDataRow(76) = 保険種別Wrk
        myDataRow(77) = M施術所郵便番号
        myDataRow(78) = M施術所住所
        myDataRow(79) = M施術所電話番号
        myDataRow(80) = M施術所FAX番号
        myDataRow(81) = M保健所登録区分
        myDataRow(82) = 預金種別Wrk
        myDataRow(83) = 銀行名Wrk
        myDataRow(84) = 銀行種別
        myDataRow(85) = 支店名Wrk
        myDataRow(86) = 支店種別
        myDataRow(87) = 口座番号Wrk
        myDataRow(88) = 口座名義人Wrk
        myDataRow(89) = 口座名義金額ﾌﾘWrk
        myDataRow(90) = まる福預金種別Wrk
        myDataRow(91) = まる福銀行名Wrk
        myDataRow(92) = まる福銀行種別
        myDataRow(93) = まる福支店名Wrk
        myDataRow(94) = まる福支店種別
        myDataRow(95) = まる福口座番号Wrk
        myDataRow(96) = まる福口座名義人Wrk
        myDataRow(97) = まる福口座名義金額ﾌﾘWrk
        myDataRow(98) = まる福申請者名Wrk
        ' The welfare 委任 date reuses the 委任 date parts and is printed only when there is no
        ' reimbursement.
        myDataRow(99) = IIf(Z_まる福償還払FLG = 0, 年号_委任, "")
        myDataRow(100) = IIf(Z_まる福償還払FLG = 0, 年_委任, "")
        myDataRow(101) = IIf(Z_まる福償還払FLG = 0, 月_委任, "")
        myDataRow(102) = IIf(Z_まる福償還払FLG = 0, IIf(施術証明終了日_委任 = "0", "", 施術証明終了日_委任), "")
        myDataRow(103) = まる福請求者郵便番号Wrk
        myDataRow(104) = まる福請求者住所Wrk
        myDataRow(105) = まる福請求者名Wrk
        myDataRow(106) = 委任人電話番号Wrk
        myDataRow(107) = 委任人名Wrk2
        myDataRow(108) = 委任人住所Wrk2
        myDataRow(109) = "00"
        myDataRow(110) = 1
        myDataRow(111) = 委任者
        myDataRow(112) = 申請書y
        myDataRow(113) = 表面y
        myDataRow(114) = 裏面y
        myDataRow(115) = まる福申請書y
        myDataRow(116) = まる福表面y
        myDataRow(117) = まる福裏面y
        myDataRow(123) = IIf(F施術シート.Chk_施術終了.Checked, 1, 0)
        myDataRow(124) = M会社名1
        myDataRow(125) = M会社名2
        myDataRow(126) = 0
        ' Uses the insurer number from column 21, the welfare city name from column 46 converted
        ' by 福祉市町コード変換, and the reimbursement flag from column 44.
        myDataRow(128) = 連合会対象判定(myDataRow(21), 福祉市町コード変換(myDataRow(46)), myDataRow(44))
        myDataRow(129) = K連合会福祉番号FLG

        repDataSet.tblレセプト患者.Rows.Add(myDataRow)

        Dim 従事施術者名Wrk1 As String = ""
        ' Index 0 is skipped. For each practitioner with a day list, the list's last character is
        ' dropped and 日 appended after the name and ：. The line then goes through 改行調整, and the
        ' lines are joined with CRLF into column 16 of the disease row.
        For i As Integer = 1 To M従事施術者名.Length - 1
            If String.IsNullOrEmpty(Z_従事施術日(i)) = False Then
                Dim myName As String = VBStrings.改行調整(M従事施術者名(i) & "：" & Z_従事施術日(i).Substring(0, Z_従事施術日(i).Length - 1) & "日")
                従事施術者名Wrk1 = 従事施術者名Wrk1 & myName & vbCrLf
            End If
        Next

        myDataRow = repDataSet.tblレセプト傷病.NewRow

        Dim 同意開始日Wrk1 As String = ""
        Dim 同意終了日Wrk1 As String = ""
        Dim 対象期間Wrk As String = ""

        With F傷病シート
            Dim 傷病名Wrk As String = ""

            傷病名Wrk = .傷病名.Text.Trim()
            ' Main and other disease names are joined with 、 and either may be empty;
            ' other-disease text alone is used as it is.
            If Not String.IsNullOrEmpty(.傷病名その他.Text.Trim) Then
                If Not String.IsNullOrEmpty(傷病名Wrk) Then
                    傷病名Wrk &= "、"
                End If
                傷病名Wrk &= .傷病名その他.Text.Trim
            End If

            Dim 依頼書傷病名 As String = ""
            ' The request letter prints 上記傷病名に同じ instead of the names when the same-disease box is
            ' ticked.
            If .chk_同意傷病名.Checked Then
                依頼書傷病名 = "上記傷病名に同じ"
            Else
                依頼書傷病名 = 傷病名Wrk
            End If
            Dim 業務上外 As Integer = 0
            If .業務上外.SelectedIndex = 0 Then
                業務上外 = 1
            ElseIf .業務上外.SelectedIndex = 1 Then
                業務上外 = 2
            ElseIf .業務上外.SelectedIndex = 2 Then
                業務上外 = 3
            End If

            ' There are no spaces after 年 or 月 here, unlike the birth dates; each part is still
            ' right-aligned to width 2.
            Dim 初検年月日 As String = ""
            初検年月日 = .初療年号.Text & String.Format("{0,2:#}", .初療年.Text) & "年"    '"o6,2,""年 %-2#月 %-2#日生"""
            初検年月日 = 初検年月日 & String.Format("{0,2:#}", .初療月.Text) & "月"
            初検年月日 = 初検年月日 & String.Format("{0,2:#}", .初療日.Text) & "日"

            Dim 同意欄_同意書_診断書 As Integer = 0
            If .Opt_同意書.Checked Then
                同意欄_同意書_診断書 = 0
            ElseIf .Opt_診断書.Checked Then
                同意欄_同意書_診断書 = 1
            ElseIf .Opt_その他.Checked Then
                同意欄_同意書_診断書 = 2
            End If

            ' dTest1 only checks validity. A consent date is formatted when some part has text and
            ' the whole string parses with CI_jaJP; otherwise it prints blank.
            Dim dTest1 As DateTime
            Dim 同意期間_年号_自 As String = ""
            Dim 同意期間_年_自 As String = ""
            If Not String.IsNullOrEmpty(.同意年.Text.Trim) OrElse Not String.IsNullOrEmpty(.同意月.Text.Trim) OrElse Not String.IsNullOrEmpty(.同意日.Text.Trim) Then
                If DateTime.TryParse(.同意年号.Text & .同意年.Text.Trim & "年" & .同意月.Text.Trim & "月" & .同意日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, dTest1) Then
                    同意期間_年号_自 = .同意年号.Text
                    同意期間_年_自 = String.Format("{0,2:#}", .同意年.Text) & "年"    '"o6,2,""年 %-2#月 %-2#日生"""
                    同意期間_年_自 &= String.Format("{0,2:#}", .同意月.Text) & "月"
                    同意期間_年_自 &= String.Format("{0,2:#}", .同意日.Text) & "日"
                End If
            End If

            ' 同意開始日Wrk1 is captured before the day is appended. The range in column 42 therefore
            ' shows era, a space, then year and month each right-aligned to width 2, joined to the
            ' end date in the same form.
            Dim 同意期間_年号_開始 As String = ""
            If Not String.IsNullOrEmpty(.同意自年.Text.Trim) OrElse Not String.IsNullOrEmpty(.同意自月.Text.Trim) OrElse Not String.IsNullOrEmpty(.同意自日.Text.Trim) Then
                If DateTime.TryParse(.同意自年号.Text & .同意自年.Text.Trim & "年" & .同意自月.Text.Trim & "月" & .同意自日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, dTest1) Then
                    同意期間_年号_開始 = .同意自年号.Text & " "
                    同意期間_年号_開始 = 同意期間_年号_開始 & String.Format("{0,2:#}", .同意自年.Text) & "年"    '"o6,2,""年 %-2#月 %-2#日生"""
                    同意期間_年号_開始 = 同意期間_年号_開始 & String.Format("{0,2:#}", .同意自月.Text) & "月"
                    同意開始日Wrk1 = 同意期間_年号_開始
                    同意期間_年号_開始 = 同意期間_年号_開始 & String.Format("{0,2:#}", .同意自日.Text) & "日"
                End If
            End If

            Dim 同意期間_年号_終了 As String = ""
            If Not String.IsNullOrEmpty(.同意至年.Text.Trim) OrElse Not String.IsNullOrEmpty(.同意至月.Text.Trim) OrElse Not String.IsNullOrEmpty(.同意至日.Text.Trim) Then
                If DateTime.TryParse(.同意至年号.Text & .同意至年.Text.Trim & "年" & .同意至月.Text.Trim & "月" & .同意至日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, dTest1) Then
                    同意期間_年号_終了 = .同意至年号.Text & " "
                    同意期間_年号_終了 = 同意期間_年号_終了 & String.Format("{0,2:#}", .同意至年.Text) & "年"    '"o6,2,""年 %-2#月 %-2#日生"""
                    同意期間_年号_終了 = 同意期間_年号_終了 & String.Format("{0,2:#}", .同意至月.Text) & "月"
                    同意終了日Wrk1 = 同意期間_年号_終了
                    同意期間_年号_終了 = 同意期間_年号_終了 & String.Format("{0,2:#}", .同意至日.Text) & "日"
                End If
            End If

            ' With a set consent period, 対象期間 is the start, ～, a line break and the end. The ～ and
            ' the break are added even when either date is blank or does not parse.
            If .Chk_同意期間指定.Checked Then
                If Not String.IsNullOrEmpty(.同意自年.Text.Trim) OrElse Not String.IsNullOrEmpty(.同意自月.Text.Trim) OrElse Not String.IsNullOrEmpty(.同意自日.Text.Trim) Then
                    If DateTime.TryParse(.同意自年号.Text & .同意自年.Text.Trim & "年" & .同意自月.Text.Trim & "月" & .同意自日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, dTest1) Then
                        対象期間Wrk = String.Format("{0,2:#}", .同意自年.Text) & "年"    '"o6,2,""年 %-2#月 %-2#日生"""
                        対象期間Wrk = 対象期間Wrk & String.Format("{0,2:#}", .同意自月.Text) & "月"
                        対象期間Wrk = 対象期間Wrk & String.Format("{0,2:#}", .同意自日.Text) & "日"
                    End If
                End If
                対象期間Wrk = 対象期間Wrk & "～" & vbCrLf
                If Not String.IsNullOrEmpty(.同意至年.Text.Trim) OrElse Not String.IsNullOrEmpty(.同意至月.Text.Trim) OrElse Not String.IsNullOrEmpty(.同意至日.Text.Trim) Then
                    If DateTime.TryParse(.同意至年号.Text & .同意至年.Text.Trim & "年" & .同意至月.Text.Trim & "月" & .同意至日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, dTest1) Then
                        対象期間Wrk = 対象期間Wrk & String.Format("{0,2:#}", .同意至年.Text) & "年"    '"o6,2,""年 %-2#月 %-2#日生"""
                        対象期間Wrk = 対象期間Wrk & String.Format("{0,2:#}", .同意至月.Text) & "月"
                        対象期間Wrk = 対象期間Wrk & String.Format("{0,2:#}", .同意至日.Text) & "日"
                    End If
                End If
            End If

            Dim 摘要それ以外Wrk As String = ""
            Dim 装具摘要Wrk As String = ""

            ' The month key is compared as a string against a fixed cutoff, so the comparison
            ' follows character order. For acupuncture, the summary gets one line per technique
            ' whose day counter from 印刷シート設定 is above 0, placed before the typed summary text.
            If M月度 > "2024/09/01" Then
                If Z_施術別 = 1 Then
                    If F_鍼FLG > 0 Then
                        摘要それ以外Wrk = "１術：はり" & vbCrLf
                    End If
                    If F_灸FLG > 0 Then
                        摘要それ以外Wrk &= "１術：きゅう" & vbCrLf
                    End If
                End If
            End If
            摘要それ以外Wrk &= Trim(.レセプト摘要.Text)


            Dim Str大動脈弁置換_左 As String
            Dim Str大動脈弁置換_右 As String
            Dim Str大動脈弁置換_両 As String

            ' InStr is 1-based and each marker is two characters. With no marker, both summaries
            ' get the same text. Otherwise the text before the first marker goes to both; the
            ' general summary adds the part after ★★ and the orthosis summary the part after ■■.
            ' For "AB★★CD■■EF", ★★ is at 3 and ■■ at 7, giving 摘要 "ABCD" and 装具 "ABEF".
            Dim 位置Wrk_標識 As Integer = InStr(摘要それ以外Wrk, "★★")
            Dim 位置Wrk_標装 As Integer = InStr(摘要それ以外Wrk, "■■")

            If 位置Wrk_標識 = 0 And 位置Wrk_標装 = 0 Then
                装具摘要Wrk = 摘要それ以外Wrk
            Else
                If 位置Wrk_標識 = 0 Then
                    Str大動脈弁置換_左 = 摘要それ以外Wrk.Substring(0, 位置Wrk_標装 - 1)
                    Str大動脈弁置換_右 = ""
                    Str大動脈弁置換_両 = 摘要それ以外Wrk.Substring(位置Wrk_標装 + 1)
                ElseIf 位置Wrk_標装 = 0 Then
                    Str大動脈弁置換_左 = 摘要それ以外Wrk.Substring(0, 位置Wrk_標識 - 1)
                    Str大動脈弁置換_右 = 摘要それ以外Wrk.Substring(位置Wrk_標識 + 1)
                    Str大動脈弁置換_両 = ""
                Else
                    If 位置Wrk_標識 < 位置Wrk_標装 Then
                        Str大動脈弁置換_左 = 摘要それ以外Wrk.Substring(0, 位置Wrk_標識 - 1)
                        Str大動脈弁置換_右 = 摘要それ以外Wrk.Substring(位置Wrk_標識 + 1, ((位置Wrk_標装 - 1) - 位置Wrk_標識) - 1)
                        Str大動脈弁置換_両 = 摘要それ以外Wrk.Substring(位置Wrk_標装 + 1)
                    Else
                        Str大動脈弁置換_左 = 摘要それ以外Wrk.Substring(0, 位置Wrk_標装 - 1)
                        Str大動脈弁置換_右 = 摘要それ以外Wrk.Substring(位置Wrk_標識 + 1)
                        Str大動脈弁置換_両 = 摘要それ以外Wrk.Substring(位置Wrk_標装 + 1, ((位置Wrk_標識 - 1) - 位置Wrk_標装) - 1)
                    End If
                End If
                摘要それ以外Wrk = Str大動脈弁置換_左 & Str大動脈弁置換_右
                装具摘要Wrk = Str大動脈弁置換_左 & Str大動脈弁置換_両
            End If
            myDataRow(0) = 患者ID
            myDataRow(1) = 傷病名Wrk
            ' Disease checkboxes come from substring matches on the main name only; both the 頸 and
            ' 頚 spellings count.
            myDataRow(2) = IIf(.傷病名.Text.Contains("神経痛"), 1, 0)
            myDataRow(3) = IIf(.傷病名.Text.Contains("リウマチ"), 1, 0)
            myDataRow(4) = IIf(.傷病名.Text.Contains("頸腕症候群") OrElse .傷病名.Text.Contains("頚腕症候群"), 1, 0)
            myDataRow(5) = IIf(.傷病名.Text.Contains("五十肩"), 1, 0)
            myDataRow(6) = IIf(.傷病名.Text.Contains("腰痛症"), 1, 0)
            myDataRow(7) = IIf(.傷病名.Text.Contains("頸椎捻挫後遺症") OrElse .傷病名.Text.Contains("頚椎捻挫後遺症"), 1, 0)
            ' Columns 8 and 9 are set only when other-disease text exists; otherwise they keep the
            ' new row's defaults.
            If Not String.IsNullOrEmpty(.傷病名その他.Text.Trim) Then
                myDataRow(8) = 1
                myDataRow(9) = .傷病名その他.Text.Trim
            End If
            myDataRow(10) = .主要症状.Text.Trim
            myDataRow(11) = 業務上外
            myDataRow(12) = IIf(業務上外 = 1, .業務上その他.Text.Trim, "")
            myDataRow(13) = .発病の原因.Text.Trim
            myDataRow(14) = 摘要それ以外Wrk
            myDataRow(15) = 装具摘要Wrk
            myDataRow(16) = 従事施術者名Wrk1
            myDataRow(17) = .既往症.Text.Trim
            myDataRow(18) = .症状.Text.Trim
            myDataRow(19) = .経過等1.Text.Trim
            myDataRow(20) = .経過等2.Text.Trim
            myDataRow(21) = .施術録備考.Text.Trim
            myDataRow(22) = F施術シート.経過所見.Text.Trim
            myDataRow(23) = .発病年号.Text.Trim
            myDataRow(24) = .発病年.Text.Trim
            myDataRow(25) = .発病月.Text.Trim
            myDataRow(26) = .発病日.Text.Trim
            myDataRow(27) = 初検年月日
            myDataRow(28) = .初療年号.Text.Trim
            myDataRow(29) = .初療年.Text.Trim
            myDataRow(30) = .初療月.Text.Trim
            myDataRow(31) = .初療日.Text.Trim
            myDataRow(32) = 施術終了区分
            myDataRow(33) = 同意欄_同意書_診断書
            myDataRow(34) = .同意医師名.Text.TrimEnd
            myDataRow(35) = .同意フリガナ.Text.Trim
            myDataRow(36) = .同意病院名.Text.Trim
            myDataRow(37) = .同意住所.Text.Trim
            myDataRow(38) = 同意期間_年号_自
            myDataRow(39) = 同意期間_年_自
            myDataRow(40) = 同意期間_年号_開始
            myDataRow(41) = 同意期間_年号_終了
            myDataRow(42) = 同意開始日Wrk1 & " ～ " & 同意終了日Wrk1
            myDataRow(43) = 対象期間Wrk
            myDataRow(44) = 依頼書傷病名
        End With

        With F報告書シート
            myDataRow(45) = IIf(.chk_交付.Checked, 1, 0)
            ' The previous issue era is printed only when a previous issue year is present.
            myDataRow(46) = IIf(Not String.IsNullOrEmpty(.前回交付年.Text), .前回交付年号.Text, "")
            myDataRow(47) = .前回交付年.Text
            myDataRow(48) = .前回交付月.Text
        End With

        repDataSet.tblレセプト傷病.Rows.Add(myDataRow)

        myDataRow = repDataSet.tblレセプト施術.NewRow
        Dim 施術開始日Wrk As String = ""
        ' Start day: mode 0 prints 1 and mode 1 prints Z_施術開始日. Mode 2 prints the first-treatment
        ' day from 印刷シート設定 when it fell in this month, and 1 otherwise. Other modes leave it
        ' empty.
        Select Case F施術開始日
            Case 0
                施術開始日Wrk = "1"
            Case 1
                施術開始日Wrk = Z_施術開始日.ToString
            Case 2
                If Z_初療日 = 0 Then
                    施術開始日Wrk = "1"
                Else
                    施術開始日Wrk = Z_初療日
                End If
        End Select

        Dim 施術終了日Wrk As String = ""
        ' End-day modes match the date settings above: 0 gives the month's last day, 1 gives
        ' Z_施術終了日, and 2 gives the last day only when 施術終了区分 is 1.
        Select Case F施術終了日
            Case 0
                Dim myDateTime As DateTime
                myDateTime = Date.Parse(M月度)
                施術終了日Wrk = System.DateTime.DaysInMonth(myDateTime.Year, myDateTime.Month)
            Case 1
                施術終了日Wrk = Z_施術終了日.ToString
            Case 2
                If 施術終了区分 = 1 Then
                    Dim myDateTime As DateTime = Date.Parse(M月度)
                    施術終了日Wrk = System.DateTime.DaysInMonth(myDateTime.Year, myDateTime.Month)
                Else
                    施術終了日Wrk = Z_施術終了日.ToString
                End If
        End Select

        ' A non-numeric submission count gives 0 here through TryParse instead of throwing.
        Dim 請求回数 As Integer = 0
        Integer.TryParse(F施術シート.提出回数.Text, 請求回数)

        myDataRow(0) = 患者ID
        ' With no treatment days, the period columns are empty strings so the form prints no
        ' dates.
        myDataRow(1) = IIf(Z_施術日数 = 0, "", Date.Parse(M月度).ToString("gg", CI_jaJP))
        myDataRow(2) = IIf(Z_施術日数 = 0, "", Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0"))
        myDataRow(3) = IIf(Z_施術日数 = 0, "", Date.Parse(M月度).Month)
        myDataRow(4) = IIf(Z_施術日数 = 0, "", 施術開始日Wrk)
        myDataRow(5) = IIf(Z_施術日数 = 0, "", 施術終了日Wrk)
        ' 1 when the first treatment fell in this billing month, otherwise 0.
        myDataRow(6) = IIf(Z_初療日 = 0, 0, 1)
        myDataRow(7) = 請求回数
        myDataRow(8) = Z_施術日数
        myDataRow(9) = Z_施術報告書交付料
        myDataRow(10) = Z_施術総金額
        myDataRow(11) = Z_一部負担金
        myDataRow(12) = Z_まる福負担金
        myDataRow(13) = Z_自己負担金
        ' Set to 1 for 委任者 mode 2, the same case that set Z_償還払FLG above.
        myDataRow(14) = IIf(委任者 = 2, 1, 0)
        myDataRow(15) = F_マッサージFLG
        myDataRow(16) = F_変形徒手FLG
        myDataRow(17) = F_温罨法FLG
        myDataRow(18) = Z_鍼灸
        ' F_鍼FLG, F_灸FLG and F_電療FLG are day counts from 印刷シート設定, not 0/1 flags.
        myDataRow(19) = F_鍼FLG
        myDataRow(20) = F_灸FLG
        myDataRow(21) = F_電療FLG
        myDataRow(22) = F_電気鍼FLG
        myDataRow(23) = F_電気温灸器FLG
        myDataRow(24) = F_電気光線器具FLG
        If 患者シート.Opt_往療あり.Checked = False Then
            myDataRow(25) = 0
        Else
            myDataRow(25) = 1
        End If
        ' The distance printed is the clinic's own distance box, with an empty box read as 0.
        myDataRow(26) = Double.Parse(IIf(String.IsNullOrEmpty(患者シート.施術所_距離.Text.Trim), 0, 患者シート.施術所_距離.Text))

        repDataSet.tblレセプト施術.Rows.Add(myDataRow)

        myDataRow = repDataSet.tblレセプト人体図.NewRow

        With 患者シート
            Dim 人体図データWrk1 As String = ""
            ' Regions are listed with the same grouping as in 印刷シート設定, and Mid drops the trailing
            ' 、. Trunk and right leg give 施術部位：躰幹、右下肢.
            If .Chk_前体幹.Checked OrElse .Chk_後首.Checked OrElse .Chk_後体幹.Checked OrElse .Chk_後腰.Checked Then
                人体図データWrk1 = "躰幹、"
            End If
            If .Chk_前右腕.Checked OrElse .Chk_後右肩.Checked OrElse .Chk_後右腕.Checked Then
                人体図データWrk1 &= "右上肢、"
            End If
            If .Chk_前左腕.Checked OrElse .Chk_後左肩.Checked OrElse .Chk_後左腕.Checked Then
                人体図データWrk1 &= "左上肢、"
            End If
            If .Chk_前右足.Checked Or .Chk_後右足.Checked Then
                人体図データWrk1 &= "右下肢、"
            End If
            If .Chk_前左足.Checked Or .Chk_後左足.Checked Then
                人体図データWrk1 &= "左下肢、"
            End If
            If Not String.IsNullOrEmpty(人体図データWrk1) Then
                人体図データWrk1 = "施術部位：" & Mid(人体図データWrk1, 1, 人体図データWrk1.Length - 1)
            End If
            Dim 人体図データWrk2 As String = ""
            ' Second-set parts are listed one per line under (部位2) only when a second count is
            ' selected; the flags in columns 16–29 use the same condition.
            If .マッサージ部位数2.SelectedIndex > 0 Then
                If .Chk_前体幹2.Checked Then
                    人体図データWrk2 = "前体幹" & vbCrLf
                End If
                If .Chk_後首2.Checked Then
                    人体図データWrk2 &= "後首" & vbCrLf
                End If
                If .Chk_後体幹2.Checked Then
                    人体図データWrk2 &= "後体幹" & vbCrLf
                End If
                If .Chk_後腰2.Checked Then
                    人体図データWrk2 &= "後腰" & vbCrLf
                End If
                If .Chk_前右腕2.Checked Then
                    人体図データWrk2 &= "前右腕" & vbCrLf
                End If
                If .Chk_後右肩2.Checked Then
                    人体図データWrk2 &= "後右肩" & vbCrLf
                End If
                If .Chk_後右腕2.Checked Then
                    人体図データWrk2 &= "後右腕" & vbCrLf
                End If
                If .Chk_前左腕2.Checked Then
                    人体図データWrk2 &= "前左腕" & vbCrLf
                End If
                If .Chk_後左肩2.Checked Then
                    人体図データWrk2 &= "後左肩" & vbCrLf
                End If
                If .Chk_後左腕2.Checked Then
                    人体図データWrk2 &= "後左腕" & vbCrLf
                End If
                If .Chk_前右足2.Checked Then
                    人体図データWrk2 &= "前右足" & vbCrLf
                End If
                If .Chk_後右足2.Checked Then
                    人体図データWrk2 &= "後右足" & vbCrLf
                End If
                If .Chk_前左足2.Checked Then
                    人体図データWrk2 &= "前左足" & vbCrLf
                End If
                If .Chk_後左足2.Checked Then
                    人体図データWrk2 &= "後左足" & vbCrLf
                End If

                If Not String.IsNullOrEmpty(人体図データWrk2) Then
                    人体図データWrk2 = "(部位2)" & vbCrLf & 人体図データWrk2
                End If
            End If
            myDataRow(0) = 患者ID
            myDataRow(1) = IIf(.Chk_前右腕.Checked, 1, 0)
            myDataRow(2) = IIf(.Chk_前右足.Checked, 1, 0)
            myDataRow(3) = IIf(.Chk_前体幹.Checked, 1, 0)
            myDataRow(4) = IIf(.Chk_前左腕.Checked, 1, 0)
            myDataRow(5) = IIf(.Chk_前左足.Checked, 1, 0)
            myDataRow(6) = IIf(.Chk_後右肩.Checked, 1, 0)
            myDataRow(7) = IIf(.Chk_後右腕.Checked, 1, 0)
            myDataRow(8) = IIf(.Chk_後右足.Checked, 1, 0)
            myDataRow(9) = IIf(.Chk_後首.Checked, 1, 0)
            myDataRow(10) = IIf(.Chk_後体幹.Checked, 1, 0)
            myDataRow(11) = IIf(.Chk_後腰.Checked, 1, 0)
            myDataRow(12) = IIf(.Chk_後左肩.Checked, 1, 0)
            myDataRow(13) = IIf(.Chk_後左腕.Checked, 1, 0)
            myDataRow(14) = IIf(.Chk_後左足.Checked, 1, 0)
            myDataRow(15) = 人体図データWrk1
            myDataRow(16) = IIf(.マッサージ部位数2.SelectedIndex > 0 AndAlso .Chk_前右腕2.Checked, 1, 0)
            myDataRow(17) = IIf(.マッサージ部位数2.SelectedIndex > 0 AndAlso .Chk_前右足2.Checked, 1, 0)
            myDataRow(18) = IIf(.マッサージ部位数2.SelectedIndex > 0 AndAlso .Chk_前体幹2.Checked, 1, 0)
            myDataRow(19) = IIf(.マッサージ部位数2.SelectedIndex > 0 AndAlso .Chk_前左腕2.Checked, 1, 0)
            myDataRow(20) = IIf(.マッサージ部位数2.SelectedIndex > 0 AndAlso .Chk_前左足2.Checked, 1, 0)
            myDataRow(21) = IIf(.マッサージ部位数2.SelectedIndex > 0 AndAlso .Chk_後右肩2.Checked, 1, 0)
            myDataRow(22) = IIf(.マッサージ部位数2.SelectedIndex > 0 AndAlso .Chk_後右腕2.Checked, 1, 0)
            myDataRow(23) = IIf(.マッサージ部位数2.SelectedIndex > 0 AndAlso .Chk_後右足2.Checked, 1, 0)
            myDataRow(24) = IIf(.マッサージ部位数2.SelectedIndex > 0 AndAlso .Chk_後首2.Checked, 1, 0)
            myDataRow(25) = IIf(.マッサージ部位数2.SelectedIndex > 0 AndAlso .Chk_後体幹2.Checked, 1, 0)
            myDataRow(26) = IIf(.マッサージ部位数2.SelectedIndex > 0 AndAlso .Chk_後腰2.Checked, 1, 0)
            myDataRow(27) = IIf(.マッサージ部位数2.SelectedIndex > 0 AndAlso .Chk_後左肩2.Checked, 1, 0)
            myDataRow(28) = IIf(.マッサージ部位数2.SelectedIndex > 0 AndAlso .Chk_後左腕2.Checked, 1, 0)
            myDataRow(29) = IIf(.マッサージ部位数2.SelectedIndex > 0 AndAlso .Chk_後左足2.Checked, 1, 0)
            myDataRow(30) = 人体図データWrk2
            myDataRow(31) = IIf(.Chk_右上肢.Checked, 1, 0)
            myDataRow(32) = IIf(.Chk_左上肢.Checked, 1, 0)
            myDataRow(33) = IIf(.Chk_右下肢.Checked, 1, 0)
            myDataRow(34) = IIf(.Chk_左下肢.Checked, 1, 0)
        End With


        repDataSet.tblレセプト人体図.Rows.Add(myDataRow)

        ' The 施術報告書 row takes the agency code again from the treatment kind. It is therefore not
        ' affected by the blanking or out-of-prefecture replacement applied to the receipt row.
        myDataRow = repDataSet.tbl施術報告書.NewRow
        Dim 報告書生年月日Wrk As String

        With 患者シート
            報告書生年月日Wrk = ""
            報告書生年月日Wrk = 報告書生年月日Wrk & String.Format("{0,2:#}", .年.Text) & "年 "    '"o6,2,""年 %-2#月 %-2#日生"""
            報告書生年月日Wrk = 報告書生年月日Wrk & String.Format("{0,2:#}", .月.Text) & "月 "
            報告書生年月日Wrk = 報告書生年月日Wrk & String.Format("{0,2:#}", .日.Text) & "日生"
        End With
        Dim 機関コードWrk As String = ""
        If Z_施術別 = 0 Then
            機関コードWrk = M機関CD_マ
        Else
            機関コードWrk = M機関CD_鍼
        End If

        myDataRow(0) = 患者ID
        myDataRow(1) = 患者シート.患者名.Text.TrimEnd
        myDataRow(2) = 患者シート.カナ.Text.Trim
        myDataRow(3) = IIf(患者シート.年号.SelectedValue = Nothing, 0, 患者シート.年号.SelectedValue())
        myDataRow(4) = 報告書生年月日Wrk
        myDataRow(5) = F保険証シート.住所.Text.Trim
        myDataRow(6) = 0
        myDataRow(7) = "00"
        myDataRow(8) = "00"
        myDataRow(9) = F傷病シート.同意医師名.Text.Trim
        myDataRow(10) = F傷病シート.同意病院名.Text.Trim
        myDataRow(11) = F報告書シート.施術報告内容.Text.Trim
        myDataRow(12) = F報告書シート.施術報告平均.Text.Trim
        myDataRow(13) = F報告書シート.施術報告経過.Text.Trim
        myDataRow(14) = F報告書シート.施術報告特記.Text.Trim
        myDataRow(15) = F報告書シート.交付年号.Text
        myDataRow(16) = F報告書シート.交付年.Text
        myDataRow(17) = F報告書シート.交付月.Text
        myDataRow(18) = F報告書シート.交付日.Text
        myDataRow(19) = 機関コードWrk
        myDataRow(20) = M施術所名
        myDataRow(21) = M施術者名
        myDataRow(22) = M施術所郵便番号
        myDataRow(23) = M施術所住所
        myDataRow(24) = M施術所電話番号
        myDataRow(25) = M施術所FAX番号

        repDataSet.tbl施術報告書.Rows.Add(myDataRow)

        ' The consent request row repeats the birth-date format. It takes the address from the
        ' insurance card, and the doctor and referral fields from 傷病シート.
        myDataRow = repDataSet.tbl同意依頼書.NewRow

        With 患者シート
            Dim 生年月日Wrk1 As String = ""
            生年月日Wrk1 = 生年月日Wrk1 & String.Format("{0,2:#}", .年.Text) & "年 "    '"o6,2,""年 %-2#月 %-2#日生"""
            生年月日Wrk1 = 生年月日Wrk1 & String.Format("{0,2:#}", .月.Text) & "月 "
            生年月日Wrk1 = 生年月日Wrk1 & String.Format("{0,2:#}", .日.Text) & "日生"
            myDataRow(0) = 患者ID
            myDataRow(1) = .患者名.Text.TrimEnd
            myDataRow(2) = .カナ.Text.Trim
            myDataRow(3) = IIf(.年号.SelectedValue = Nothing, 0, .年号.SelectedValue())
            myDataRow(4) = 生年月日Wrk1
            myDataRow(5) = .年齢.Text
            myDataRow(6) = Z_施術別
        End With
        myDataRow(7) = F保険証シート.住所.Text.Trim

        With F傷病シート
            myDataRow(8) = .同意医師名.Text.Trim
            myDataRow(9) = .同意病院名.Text.Trim
            myDataRow(10) = .依頼書症状.Text.Trim
            myDataRow(11) = .依頼書施術内容.Text.Trim
            myDataRow(12) = .紹介状.Text.Trim
            myDataRow(13) = .紹介年号.Text
            myDataRow(14) = .紹介年.Text
            myDataRow(15) = .紹介月.Text
            myDataRow(16) = .紹介日.Text
        End With

        myDataRow(17) = M施術所名
        myDataRow(18) = M施術者名
        myDataRow(19) = M施術所郵便番号
        myDataRow(20) = M施術所住所
        myDataRow(21) = M施術所電話番号
        repDataSet.tbl同意依頼書.Rows.Add(myDataRow)

    End Sub

End Module
