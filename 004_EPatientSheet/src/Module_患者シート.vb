' Validates a patient record spread over five forms before it is saved. The forms are 患者シート and
' the shared 傷病, 保険証, 報告書 and 施術 sheets held by Module_患者シート共有. データ保存エラーチェック checks them in that
' order, reading the patient form's choices into locals that the later checks reuse. On the first
' rejected or unconfirmed entry it shows the offending form, focuses the field, hides the other
' forms and returns False. 施術シート設定 rebuilds the daily treatment grid of the 施術 sheet from the
' treatment options on the patient form, refills the 前患家名 lists and 往療Gd内容 from M往療明細データ, and
' recounts visit days. Both parse the month held in M月度, and both write shared values: the first
' the K領収書 values, the second 往療Gd内容.
Imports System.Data.SqlClient
Imports System.Globalization
Imports Microsoft.VisualBasic.Strings
Imports System.Runtime.InteropServices.Marshal

''' <summary>
''' Declares no fields; both functions work through the form instances 患者シート, F傷病シート, F保険証シート,
''' F報告書シート and F施術シート and through shared values such as M月度, CI_jaJP and the K-prefixed values.
''' </summary>
Module Module_患者シート

    ' データ保存共通エラーチェック
    ' ---------------------------------------------------------------------------------
    Public Function データ保存エラーチェック() As Boolean

        データ保存エラーチェック = False

        ' Values read once from the patient form and reused by the later sheet checks. WK_生年月日
        ' stays 0 when no birth date is entered, and that switches off every age-based warning.
        Dim WK_患者ID As String = ""
        Dim WK_患者名 As String = ""
        Dim WK_保険種別コード As Integer = 0
        Dim WK_保険種別 As String = ""
        Dim WK_往療 As Integer = 0
        Dim WK_選択 As Integer
        Dim WK_生年月日 As Long = 0
        Dim WK_提出回数 As Integer = 0

        ' WK_同意年月日 receives the 初療 date parsed on the 傷病 sheet and is used again for the 初検料 and
        ' first-treatment-day checks. WK_同意年月日Dt is scratch space reused by most other date
        ' parses, so its value only matters right after each TryParse.
        Dim WK_同意年月日 As Date
        Dim WK_同意年月日Dt As Date
        ' Both stay at DateTime.MinValue unless the matching 同意 date parses; the 施術 sheet checks
        ' compare against MinValue to detect a missing period.
        Dim WK要加療期間開始 As Date = DateTime.MinValue
        Dim WK要加療期間終了 As Date = DateTime.MinValue
        ' Last treated day of the month, 1-based. A value of 0 means no day has A or B ticked; the
        ' report-issue check then refuses issuing, and the receipt default is skipped.
        Dim WK_施術日 As Integer = 0

        With 患者シート

            WK_患者ID = .患者ID.Text
            WK_患者名 = .患者名.Text

            ' SelectedValue is converted to Integer, and these codes drive later branches. For
            ' example, 1 expects an 8-digit insurer number starting with 39 and 2 a 6-digit one.
            ' Code 3 alone allows the 世帯主でない本人 flag, 9 skips the age warnings, and 10 relaxes the
            ' 初療 date and body-site checks.
            WK_保険種別コード = .保険種別.SelectedValue
            WK_保険種別 = .保険種別.Text

            ' Set to 0 when Opt_マッサージ is checked and 1 otherwise; the other sheets show it as マ or
            ' 鍼, and the 施術 sheet stores it as 施術別 0 or 1.
            WK_往療 = IIf(.Opt_マッサージ.Checked = True, 0, 1)


            ' 患者シート
            ' -----------------------------------------------------------------------------

            ' 【患者名】
            ' ------------------------------------------------------------
            If .患者名.Text.Trim() = "" Then
                ' Every error branch follows the same pattern: message, show the form owning the
                ' field, focus the field, then jump to the label that hides the remaining forms
                ' and returns False.
                MessageBox.Show("患者シート [患者名]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                .Show()
                .患者名.Focus()
                GoTo 患者シートエラー
            End If

            ' 【生年月日】
            ' ------------------------------------------------------------
            If .年.Text <> "" Or .月.Text.Trim() <> "" Or .日.Text.Trim() <> "" Then

                Dim WK_生年月日Dt As Date

                If String.IsNullOrEmpty(.年号.Text) Then

                    MessageBox.Show("患者シート [生年月日]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .年号.Focus()
                    GoTo 患者シートエラー

                Else
                    ' The date is rebuilt as era + year + 年 + month + 月 + day + 日 and parsed with
                    ' CI_jaJP, so the era text must be one that culture's parser accepts.
                    If Date.TryParse(.年号.Text & .年.Text & "年" & .月.Text.Trim() & "月" & .日.Text.Trim() & "日", CI_jaJP,
                                     DateTimeStyles.AssumeLocal, WK_生年月日Dt) = False Then

                        MessageBox.Show("患者シート [生年月日]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .年号.Focus()
                        GoTo 患者シートエラー
                    Else
                        ' 年齢計算
                        Dim WK_月度初日Str As String = M月度.Substring(0, 7)
                        Dim WK_月度末日Str = WK_月度初日Str & "/" & DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month)
                        Dim WK_月度末日 As Date = Date.Parse(WK_月度末日Str)

                        ' Subtracting the two dates as yyyyMMdd integers and dropping the last
                        ' four digits gives completed years. Example: month end 2024/03/31 and
                        ' birth 1949/04/01 give 20240331 − 19490401 = 749930, and 749930 / 10000
                        ' truncates to 74, one day short of the 75th birthday.
                        Dim f年齢 As Double = (Integer.Parse(WK_月度末日.ToString("yyyyMMdd")) - Integer.Parse(WK_生年月日Dt.ToString("yyyyMMdd")))
                        .年齢.Text = Math.Truncate((f年齢 / 10000))

                    End If

                    ' 年号整合性チェック
                    If .年号.Text & .年.Text.Trim() <> Date.Parse(CStr(WK_生年月日Dt)).ToString("ggy", CI_jaJP) Then
                        MessageBox.Show("患者シート [生年月日]を確認してください。" & vbCrLf & "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .年号.Focus()
                        GoTo 患者シートエラー
                    End If

                    ' Stored as a yyyyMMdd number; the insurance-type warnings below run only
                    ' while this is above 0.
                    WK_生年月日 = WK_生年月日Dt.ToString("yyyyMMdd")

                End If

            End If

            ' 【保険種別】
            ' ------------------------------------------------------------
            If WK_生年月日 > 0 Then
                If Not String.IsNullOrEmpty(WK_生年月日) And WK_保険種別コード <> 9 Then

                    ' Reads back the age just written to 年齢. Code 9 skips all age warnings.
                    WK_選択 = Integer.Parse(.年齢.Text)
                    ' From 75 on, any code other than 1 raises a warning the user may override
                    ' with Yes; No returns to the patient form.
                    If WK_選択 >= 75 Then
                        If WK_保険種別コード <> 1 Then
                            If MessageBox.Show("患者シート [保険種別]７５歳到達者の為、" & vbCrLf & "後期高齢者に該当します。" & vbCrLf & vbCrLf & "このまま保存してもよろしいですか？" & vbCrLf & vbCrLf &
                                               "[はい]で保存、[いいえ]で患者シート画面に戻ります。", "入力確認", MessageBoxButtons.YesNo,
                                               MessageBoxIcon.Warning) <> vbYes Then
                                .Show()
                                .年.Focus()
                                GoTo 患者シートエラー
                            End If
                        End If
                    End If

                    ' A second age, taken at the date M月度 itself rather than at month end, feeds
                    ' the 70 and 65 checks. With the same yyyyMMdd subtraction it can be one lower
                    ' than 年齢 when the birthday falls between that date and month end.
                    Dim 同意年月日 As Date = Date.Parse(M月度)
                    WK_選択 = CInt(Fix((Integer.Parse(同意年月日.ToString("yyyyMMdd")) - WK_生年月日) / 10000))
                    ' From 70 on, if none of the 1, 2 or 3 割 options is chosen and the code is 2,
                    ' 5, 6 or 7, the user must confirm.
                    If WK_選択 >= 70 Then
                        If .Opt_高齢負担1割.Checked = False And .Opt_高齢負担2割.Checked = False And .Opt_高齢負担3割.Checked = False Then
                            If WK_保険種別コード = 2 Or WK_保険種別コード = 5 Or WK_保険種別コード = 6 Or WK_保険種別コード = 7 Then
                                If MessageBox.Show("患者シート [保険種別]７０歳を超えている為、" & vbCrLf & "前期高齢者に該当します。" & vbCrLf & vbCrLf & "このまま保存してもよろしいですか？" & vbCrLf & vbCrLf & "[はい]で保存、[いいえ]で患者シート画面に戻ります。", "入力確認", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> vbYes Then
                                    .Show()
                                    .年.Focus()
                                    GoTo 患者シートエラー
                                End If
                            End If
                        End If
                    End If

                    ' Code 3 at 65 or older asks for confirmation, using the same second age.
                    If WK_保険種別コード = 3 Then
                        If WK_選択 >= 65 Then
                            If MessageBox.Show("患者シート [保険種別]６５歳を超えている為、" & vbCrLf & "退職者医療に該当しません。" & vbCrLf & vbCrLf & "このまま保存してもよろしいですか？" & vbCrLf & vbCrLf &
                                               "[はい]で保存、[いいえ]で患者シート画面に戻ります。", "入力確認", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> vbYes Then
                                .Show()
                                .年.Focus()
                                GoTo 患者シートエラー
                            End If
                        End If
                    End If
                End If
            End If

            ' 【世帯主でない本人】
            ' ------------------------------------------------------------
            If (WK_保険種別コード <> 3 _
                    And .Chk_世帯主でない本人.Checked = True) Then
                MessageBox.Show("患者シート [世帯主でない本人]を確認してください。" & vbCrLf & "（保険種別が退職者ではありません）" _
                                , "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                .Show()
                .Chk_世帯主でない本人.Focus()
                GoTo 患者シートエラー
            End If

            ' 【施術別】
            ' ------------------------------------------------------------

            ' ・[施術別＝鍼灸] or [＝マッサージ]の選択状態チェック --------------------------------
            If .Opt_鍼灸.Checked Then
                ' Index 0 is treated the same as no selection.
                If .鍼灸施術内容.SelectedIndex <= 0 Then
                    MessageBox.Show("患者シート [鍼灸施術内容]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .鍼灸施術内容.Focus()
                    GoTo 患者シートエラー
                Else
                    ' Once acupuncture passes, every massage-only input is cleared, so the saved
                    ' record carries one treatment type. The massage branch does the reverse
                    ' further down.
                    .マッサージ部位数.SelectedIndex = -1
                    .マッサージ部位数2.SelectedIndex = -1
                    .温罨法等.SelectedIndex = -1
                    .Chk_右上肢.Checked = False
                    .Chk_左上肢.Checked = False
                    .Chk_右下肢.Checked = False
                    .Chk_左下肢.Checked = False
                End If
            Else

                If .Opt_マッサージ.Checked Then
                    ' マッサージ部位数入力
                    If String.IsNullOrEmpty(.マッサージ部位数.Text) And String.IsNullOrEmpty(.マッサージ部位数2.Text) And
                       .Chk_右上肢.Checked = False And .Chk_左上肢.Checked = False And .Chk_右下肢.Checked = False And
                       .Chk_左下肢.Checked = False Then
                        MessageBox.Show("患者シート [マッサージ部位数]または[変形徒手肢数]を確認してください。", "入力エラー",
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .マッサージ部位数.Focus()
                        GoTo 患者シートエラー
                    End If
                    ' 部位数2 without 部位数 is rejected, so the second count only ever adds to the
                    ' first.
                    If String.IsNullOrEmpty(.マッサージ部位数.Text) And Not String.IsNullOrEmpty(.マッサージ部位数2.Text) Then
                        MessageBox.Show("患者シート [マッサージ部位数]を確認してください。(部位1が未入力です)", "入力エラー", MessageBoxButtons.OK,
                                        MessageBoxIcon.Error)
                        .Show()
                        .マッサージ部位数.Focus()
                        GoTo 患者シートエラー
                    End If

                    ' The comparison is on text, so two empty fields also match; with only limbs
                    ' ticked and both counts blank, this branch stops the save.
                    If .マッサージ部位数.Text = .マッサージ部位数2.Text Then
                        MessageBox.Show("患者シート [マッサージ部位数]を確認してください。" & vbCrLf & "(部位1と部位2が同じです)", "入力エラー", MessageBoxButtons.OK,
                        MessageBoxIcon.Error)
                        .Show()
                        .マッサージ部位数.Focus()
                        GoTo 患者シートエラー
                    End If

                    Dim WK_マ部位数 As Integer = 0
                    Dim WK_変形徒手数 As Integer = 0

                    '            支障がなかったとしても令和2年（2020）4月より施術によって傷病名面積と施術面積は変わることになりました。よって１日の施術の個所は多数行える形となります。
                    '            同日に手技と変形徒手矯正術の併施はあっても１日で施術できる箇所数は5箇所まで

                    If IsNumeric(.マッサージ部位数.Text) Then
                        WK_マ部位数 = WK_マ部位数 + Integer.Parse(.マッサージ部位数.Text)
                    End If
                    If .Chk_右上肢.Checked = True Then
                        WK_変形徒手数 = WK_変形徒手数 + 1
                    End If
                    If .Chk_左上肢.Checked = True Then
                        WK_変形徒手数 = WK_変形徒手数 + 1
                    End If
                    If .Chk_右下肢.Checked = True Then
                        WK_変形徒手数 = WK_変形徒手数 + 1
                    End If
                    If .Chk_左下肢.Checked = True Then
                        WK_変形徒手数 = WK_変形徒手数 + 1
                    End If
                    ' M月度 without slashes is compared as text, which orders correctly for strings
                    ' of equal length. Up to 20201101, regions plus limbs may not exceed 5, so 3
                    ' regions with 3 limbs (6) fails. In later months, more limbs than regions
                    ' fails instead, so 2 regions with 3 limbs fails.
                    If M月度.Replace("/", "") <= "20201101" Then
                        If WK_マ部位数 + WK_変形徒手数 > 5 Then
                            MessageBox.Show("患者シート [マッサージ部位数]と[変形徒手肢数]が" & vbCrLf &
                                               "５部位を越えています。確認してください。", "入力エラー",
                                               MessageBoxButtons.OK, MessageBoxIcon.Error)
                            .Show()
                            .マッサージ部位数.Focus()

                            GoTo 患者シートエラー
                        End If

                    Else
                        If WK_マ部位数 < WK_変形徒手数 Then
                            MessageBox.Show("患者シート [マッサージ部位数]を確認してください。" & vbCrLf &
                                            "変形徒手肢数が、マッサージ部位数を超えています。", "入力エラー",
                                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                            .Show()
                            .マッサージ部位数.Focus()

                            GoTo 患者シートエラー

                        End If

                    End If

                    ' Except for code 10, each numeric region count must equal the number of body
                    ' areas touched on the site checkboxes. The boxes fall into five areas: trunk
                    ' and neck, right arm, left arm, right leg and left leg. Several boxes in one
                    ' area count once, so 前右腕 plus 後右肩 is 1 area, and the most possible is 5.
                    If WK_保険種別コード <> 10 Then
                        ' 施術部位数チェック
                        Dim WK_施術部位数 As Integer = 0
                        If IsNumeric(.マッサージ部位数.Text) Then
                            If .Chk_前体幹.Checked Or .Chk_後首.Checked Or .Chk_後体幹.Checked Or .Chk_後腰.Checked Then
                                WK_施術部位数 = WK_施術部位数 + 1
                            End If
                            If .Chk_前右腕.Checked Or .Chk_後右肩.Checked Or .Chk_後右腕.Checked Then
                                WK_施術部位数 = WK_施術部位数 + 1
                            End If
                            If .Chk_前左腕.Checked Or .Chk_後左肩.Checked Or .Chk_後左腕.Checked Then
                                WK_施術部位数 = WK_施術部位数 + 1
                            End If
                            If .Chk_前右足.Checked Or .Chk_後右足.Checked Then
                                WK_施術部位数 = WK_施術部位数 + 1
                            End If
                            If .Chk_前左足.Checked Or .Chk_後左足.Checked Then
                                WK_施術部位数 = WK_施術部位数 + 1
                            End If

                            If Integer.Parse(.マッサージ部位数.Text) <> WK_施術部位数 Then
                                MessageBox.Show("患者シート [マッサージ部位数]と[施術部位チェック数]が" & vbCrLf &
                                                "一致しません。施術部位チェックを確認して下さい。", "入力エラー",
                                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                                .Show()
                                .マッサージ部位数.Focus()

                                GoTo 患者シートエラー
                            End If
                        End If
                        If IsNumeric(.マッサージ部位数2.Text) Then
                            ' The counter restarts for the second set of site checkboxes, which is
                            ' compared only with 部位数2.
                            WK_施術部位数 = 0
                            If .Chk_前体幹2.Checked Or .Chk_後首2.Checked Or .Chk_後体幹2.Checked Or .Chk_後腰2.Checked Then
                                WK_施術部位数 = WK_施術部位数 + 1
                            End If
                            If .Chk_前右腕2.Checked Or .Chk_後右肩2.Checked Or .Chk_後右腕2.Checked Then
                                WK_施術部位数 = WK_施術部位数 + 1
                            End If
                            If .Chk_前左腕2.Checked Or .Chk_後左肩2.Checked Or .Chk_後左腕2.Checked Then
                                WK_施術部位数 = WK_施術部位数 + 1
                            End If
                            If .Chk_前右足2.Checked Or .Chk_後右足2.Checked Then
                                WK_施術部位数 = WK_施術部位数 + 1
                            End If
                            If .Chk_前左足2.Checked Or .Chk_後左足2.Checked Then
                                WK_施術部位数 = WK_施術部位数 + 1
                            End If
                            If Integer.Parse(.マッサージ部位数2.Text) <> WK_施術部位数 Then
                                MessageBox.Show("患者シート [マッサージ部位数２]と[施術部位チェック数]が" & vbCrLf &
                                                "一致しません。施術部位チェックを確認して下さい。", "入力エラー",
                                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                                .Show()
                                .マッサージ部位数2.Focus()

                                GoTo 患者シートエラー
                            End If
                        End If
                    End If

                    ' A passing massage entry clears the acupuncture content and all three
                    ' electric options, mirroring the clearing in the acupuncture branch.
                    .鍼灸施術内容.SelectedIndex = -1
                    .Chk_電気針.Checked = False
                    .Chk_電気温灸器.Checked = False
                    .Chk_電気光線器具.Checked = False

                End If

            End If


            ' 【公費負担医療／自己負担額】
            ' ------------------------------------------------------------
            If .まる福.SelectedIndex = 0 Then
                .Opt_自己負担なし.Checked = True
            Else
                If .Opt_自己負担額.Checked Then
                    If Integer.Parse(CStr(IIf(String.IsNullOrEmpty(.自己負担額.Text.Trim()), 0, .自己負担額.Text.Trim()))) = 0 Then
                        MessageBox.Show("患者シート [公費負担医療／負担額]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                        MessageBoxIcon.Error)
                        .Show()
                        .自己負担額.Focus()
                        GoTo 患者シートエラー
                    End If
                End If

            End If

            ' 【往療の理由】
            ' ------------------------------------------------------------
            If .Opt_往療あり.Checked Then
                ' A house call needs at least one reason box ticked, and reason 3 also needs the
                ' free-text reason.
                If .Chk_往療理由1.Checked = False And .Chk_往療理由2.Checked = False And .Chk_往療理由3.Checked = False Then
                    MessageBox.Show("患者シート [往療理由コード]を選択してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .Chk_往療理由1.Focus()
                    GoTo 患者シートエラー
                Else
                    If .Chk_往療理由3.Checked Then
                        If String.IsNullOrEmpty(.往療理由.Text.Trim()) Then
                            MessageBox.Show("患者シート [往療の理由]を確認してください。", "入力エラー",
                                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                            .Show()
                            .往療理由.Focus()
                            GoTo 患者シートエラー
                        End If
                    End If
                End If
            End If

        End With


        ' 傷病シート
        ' -----------------------------------------------------------------------------

        ' データ保存 共有フォーム
        With Module_患者シート共有.F傷病シート
            ' The header labels on each sheet are refreshed from the values read at the start, so
            ' they reflect the current patient form even if a later check fails.
            .lbl_患者ID.Text = WK_患者ID
            .lbl_患者名.Text = WK_患者名
            .lbl_保険種別.Text = WK_保険種別
            .lbl_施術別.Text = IIf(WK_往療 = 0, "マ", "鍼")

            ' 【初療年月日】
            ' ------------------------------------------------------------
            If WK_保険種別コード = 10 Then
                If String.IsNullOrEmpty(.初療年.Text.Trim()) _
                   And String.IsNullOrEmpty(.初療月.Text.Trim()) _
                   And String.IsNullOrEmpty(.初療日.Text.Trim()) Then
                    ' 後期高齢者は任意入力（入力無い場合は当月の月初）であるのでチェックスルーGO_TO
                    GoTo 傷病スルー1
                End If
            End If

            ' Outside that case the 初療 date is mandatory, and the parsed value kept in WK_同意年月日 is
            ' what the 施術 sheet checks compare with.
            If Date.TryParse(.初療年号.Text & .初療年.Text.Trim() & "年" & .初療月.Text.Trim() _
                             & "月" & .初療日.Text.Trim() & "日", CI_jaJP, DateTimeStyles.AssumeLocal, WK_同意年月日) = False Then

                MessageBox.Show("傷病シート [初療年月日]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
                .Show()
                .初療年号.Focus()

                GoTo 傷病シートエラー
            Else
                ' 年号整合性チェック
                If .初療年号.Text & .初療年.Text.Trim() <> Date.Parse(CStr(WK_同意年月日)).ToString("ggy", CI_jaJP) Then
                    MessageBox.Show("傷病シート [初療年月日]を確認してください。" & vbCrLf & "（元号が不正です）", "入力エラー",
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .初療年号.Focus()

                    GoTo 傷病シートエラー
                End If
            End If
傷病スルー1:


            ' 【同意年月日】
            ' ------------------------------------------------------------
            If .同意年.Text.Trim() <> "" Or .同意月.Text.Trim() <> "" Or .同意日.Text.Trim() <> "" Then
                If Date.TryParse(.同意年号.Text & .同意年.Text.Trim() & "年" & .同意月.Text.Trim() _
                                 & "月" & .同意日.Text.Trim() & "日", CI_jaJP, DateTimeStyles.AssumeLocal, WK_同意年月日Dt) = False Then

                    MessageBox.Show("傷病シート [同意年月日]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .同意年.Focus()
                    GoTo 傷病シートエラー
                Else
                    ' 年号整合性チェック
                    If .同意年号.Text & .同意年.Text.Trim() <> Date.Parse(CStr(WK_同意年月日Dt)).ToString("ggy", CI_jaJP) Then
                        MessageBox.Show("傷病シート [同意年月日]を確認してください。" & vbCrLf & "（元号が不正です）", "入力エラー",
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .同意年.Focus()

                        GoTo 傷病シートエラー

                    ElseIf WK_同意年月日.ToString("yyyyMM") = Date.Parse(M月度).ToString("yyyyMM") Then
                        If WK_同意年月日 < WK_同意年月日Dt Then
                            MessageBox.Show("傷病シート [同意年月日]を確認してください。" & vbCrLf & "（初療年月日より後日付です）", "入力エラー",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                            .Show()
                            .同意年.Focus()

                            GoTo 傷病シートエラー
                        End If


                    End If
                End If


            End If

            ' Left at Nothing, which is DateTime.MinValue, to mark a 自 or 至 date that was not
            ' entered; the pair check below relies on that.
            Dim 同意自 As Date = Nothing
            Dim 同意至 As Date = Nothing
            Dim 要加療期間 As Date = Nothing

            ' 【同意／要加療期間・自】
            ' ------------------------------------------------------------
            If .同意自年.Text.Trim() <> "" Or .同意自月.Text.Trim() <> "" Or .同意自日.Text.Trim() <> "" Then
                If Date.TryParse(.同意自年号.Text & .同意自年.Text.Trim() & "年" & .同意自月.Text.Trim() _
                                 & "月" & .同意自日.Text.Trim() & "日", CI_jaJP, DateTimeStyles.AssumeLocal, 同意自) = False Then

                    MessageBox.Show("傷病シート [同意／要加療期間・自]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .同意自年.Focus()
                    GoTo 傷病シートエラー
                Else
                    ' 年号整合性チェック
                    If .同意自年号.Text & .同意自年.Text.Trim() <> Date.Parse(CStr(同意自)).ToString("ggy", CI_jaJP) Then
                        MessageBox.Show("傷病シート [同意／要加療期間・自]を確認してください。" & vbCrLf & "（元号が不正です）",
                                        "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .同意自年.Focus()

                        GoTo 傷病シートエラー
                    End If

                    ' Copied into a function-level variable because 同意自 is scoped to this With
                    ' block, and the 施術 sheet checks need the start later.
                    WK要加療期間開始 = 同意自

                End If
            End If

            ' 【同意／要加療期間・至】
            ' ------------------------------------------------------------
            If .同意至年.Text.Trim() <> "" Or .同意至月.Text.Trim() <> "" Or .同意至日.Text.Trim() <> "" Then
                If Date.TryParse(.同意至年号.Text & .同意至年.Text.Trim() & "年" & .同意至月.Text.Trim() _
                                 & "月" & .同意至日.Text.Trim() & "日", CI_jaJP, DateTimeStyles.AssumeLocal, 同意至) = False Then

                    MessageBox.Show("傷病シート [同意／要加療期間・至]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .同意至年.Focus()
                    GoTo 傷病シートエラー
                Else
                    ' 年号整合性チェック
                    If .同意至年号.Text & .同意至年.Text.Trim() <> Date.Parse(CStr(同意至)).ToString("ggy", CI_jaJP) Then
                        MessageBox.Show("傷病シート [同意／要加療期間・至]を確認してください。" & vbCrLf &
                                        "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .同意至年.Focus()

                        GoTo 傷病シートエラー
                    End If

                    WK要加療期間終了 = 同意至

                End If

            End If

            ' If either end of the period is entered, both are required before the length is
            ' checked.
            If 同意自 <> DateTime.MinValue Or 同意至 <> DateTime.MinValue Then
                If 同意自 = DateTime.MinValue Then
                    MessageBox.Show("傷病シート [同意／要加療期間・自]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .同意自年.Focus()
                    GoTo 傷病シートエラー
                End If

                If 同意至 = DateTime.MinValue Then
                    MessageBox.Show("傷病シート [同意／要加療期間・至]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .同意至年.Focus()
                    GoTo 傷病シートエラー
                End If

                ' The period length depends on the start date, compared as yyyy/MM/dd text. Before
                ' 2018/10/01 it is 2 months for a start on day 1–15 and 3 months otherwise; from
                ' that date on it is 5 and 6 months. The values are kept in M要加療期間1 and M要加療期間2.
                If 同意自.ToString("yyyy/MM/dd") < "2018/10/01" Then
                    M要加療期間1 = 2
                    M要加療期間2 = 3
                Else
                    M要加療期間1 = 5
                    M要加療期間2 = 6
                End If

                Dim wk同意至 As Date
                ' The day is read from the 同意自日 text rather than from the parsed date. The months
                ' are then added and the result snapped to that month's last day. Example: start
                ' 2019/04/20 has day 20 > 15, so 6 months gives 2019/10/20, and the expected end
                ' is 2019/10/31.
                If Integer.Parse(.同意自日.Text) <= 15 Then   '日付で判断するのみ
                    wk同意至 = 同意自.AddMonths(M要加療期間1)
                Else
                    wk同意至 = 同意自.AddMonths(M要加療期間2)
                End If

                要加療期間 = Date.Parse(wk同意至.ToString("yyyy/MM/") & DateTime.DaysInMonth(wk同意至.Year, wk同意至.Month))

                ' A 至 date that differs from the computed end only warns; the message names the
                ' month count and the expected end, and Yes keeps the entered date.
                If 同意至.ToString("yyyyMMdd") <> 要加療期間.ToString("yyyyMMdd") Then

                    If MessageBox.Show("傷病シート [同意／加療期間]に不備があります。" & vbCrLf &
                            "このまま保存しますか？" & vbCrLf & "※" &
                                IIf(Integer.Parse(.同意自日.Text) <= 15, M要加療期間1, M要加療期間2) & "ヶ月後は " & 要加療期間.ToString("ggy年M月d日", CI_jaJP) &
                                " です。" & vbCrLf, "入力確認",
                            MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> vbYes Then

                        .Show()
                        .同意至年.Focus()

                        GoTo 傷病シートエラー

                    End If

                End If

            End If

            ' 【処理区分＝変更】
            ' ------------------------------------------------------------
            If 患者シート.処理区分.SelectedIndex = 1 Then
                ' When 処理区分 index 1 is chosen, the onset date fields are compared text by text
                ' with the K発病 values, and any difference must be confirmed.
                If K発病年号 <> .発病年号.Text.Trim() Or K発病年 <> .発病年.Text.Trim() Or K発病月 <> .発病月.Text.Trim() _
                   Or K発病日 <> .発病日.Text.Trim() Then
                    If MessageBox.Show("傷病シート [発病年月日]が変更されました。" & vbCrLf & vbCrLf &
                                       "このまま保存してもよろしいですか？" & vbCrLf & "[はい]で保存、[いいえ]で傷病シート画面に戻ります。",
                                       "入力確認", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> vbYes Then
                        .Show()
                        .発病年.Focus()

                        GoTo 傷病シートエラー
                    End If
                End If
            End If

            ' 【紹介日】
            ' ------------------------------------------------------------
            If .紹介年.Text.Trim() <> "" Or .紹介月.Text.Trim() <> "" Or .紹介日.Text.Trim() <> "" Then
                ' The referral date is optional and is parsed into the shared scratch date only to
                ' validate it.
                If Date.TryParse(.紹介年号.Text & .紹介年.Text.Trim() & "年" & .紹介月.Text.Trim() & "月" & .紹介日.Text.Trim() _
                                 & "日", CI_jaJP, DateTimeStyles.AssumeLocal, WK_同意年月日Dt) = False Then

                    MessageBox.Show("傷病シート [紹介日]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .紹介年.Focus()
                    GoTo 傷病シートエラー
                Else
                    ' 年号整合性チェック
                    If .紹介年号.Text & .紹介年.Text.Trim() <> Date.Parse(CStr(WK_同意年月日Dt)).ToString("ggy", CI_jaJP) Then
                        MessageBox.Show("傷病シート [紹介日]を確認してください。" & vbCrLf & "（元号が不正です）", "入力エラー",
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .紹介年.Focus()
                        GoTo 傷病シートエラー
                    End If
                End If
            End If

        End With


        ' 保険証シート
        ' -----------------------------------------------------------------------------
        ' データ保存 共有フォーム
        With Module_患者シート共有.F保険証シート
            .lbl_患者ID.Text = WK_患者ID
            .lbl_患者名.Text = WK_患者名
            .lbl_保険種別.Text = WK_保険種別
            .lbl_施術別.Text = IIf(WK_往療 = 0, "マ", "鍼")
            ' The 保険証 sheet also receives the relationship and まる福 text. The 後高_市町村名 field is
            ' editable only when 保険種別 is at index 0, and the まる福 group only when まる福 is not at
            ' index 0.
            .lbl_続柄.Text = 患者シート.続柄.Text
            .lbl_まる福.Text = 患者シート.まる福.Text
            If 患者シート.保険種別.SelectedIndex = 0 Then
                .後高_市町村名.Enabled = True
            Else
                .後高_市町村名.Enabled = False
            End If
            If 患者シート.まる福.SelectedIndex = 0 Then
                .GroupBoxまる福.Enabled = False
            Else
                .GroupBoxまる福.Enabled = True
            End If

            ' 【生年月日】
            ' ------------------------------------------------------------
            If .年.Text <> "" Or .月.Text.Trim() <> "" Or .日.Text.Trim() <> "" Then
                ' The birth date on this sheet is checked on its own; it is never compared with
                ' the birth date on the patient form.
                If Date.TryParse(.年号.Text & .年.Text & "年" & .月.Text.Trim() & "月" & .日.Text.Trim() & "日", CI_jaJP,
                                 DateTimeStyles.AssumeLocal, WK_同意年月日Dt) = False Then

                    MessageBox.Show("保険証シート [生年月日]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .年号.Focus()
                    GoTo 保険証シートエラー
                Else
                    ' 年号整合性チェック
                    If .年号.Text & .年.Text.Trim() <> Date.Parse(CStr(WK_同意年月日Dt)).ToString("ggy", CI_jaJP) Then
                        MessageBox.Show("保険証シート [生年月日]を確認してください。" & vbCrLf & "（元号が不正です）", "入力エラー",
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .年号.Focus()
                        GoTo 保険証シートエラー
                    End If
                End If
            End If

            ' 【保険証／資格年月日】
            ' ------------------------------------------------------------
            If .資格年.Text.Trim() <> "" Or .資格月.Text.Trim() <> "" Or .資格日.Text.Trim() <> "" Then
                If Date.TryParse(.資格年号.Text & .資格年.Text.Trim() & "年" & .資格月.Text.Trim() & "月" & .資格日.Text.Trim() _
                                 & "日", CI_jaJP, DateTimeStyles.AssumeLocal, WK_同意年月日Dt) = False Then

                    MessageBox.Show("保険証シート [資格年月日]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .資格年.Focus()
                    GoTo 保険証シートエラー
                Else
                    ' 年号整合性チェック
                    If .資格年号.Text & .資格年.Text.Trim() <> Date.Parse(CStr(WK_同意年月日Dt)).ToString("ggy", CI_jaJP) Then
                        MessageBox.Show("保険証シート [資格年月日]を確認してください。" & vbCrLf & "（元号が不正です）",
                                        "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .資格年.Focus()
                        GoTo 保険証シートエラー
                    End If
                End If
            End If

            ' 【保険者名】
            ' ------------------------------------------------------------
            If .保険者番号.Text.Trim() <> "" Then
                ' An insurer number requires an insurer name, and a welfare number requires the
                ' issuing municipality.
                If .保険者名.Text.Trim() = "" Then
                    MessageBox.Show("保険証シート [保険者名]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .保険者名.Focus()
                    GoTo 保険証シートエラー
                End If
            End If

            ' 【福祉番号】
            ' ------------------------------------------------------------
            If .福祉番号.Text.Trim() <> "" Then
                If .市町村名.Text.Trim() = "" Then
                    MessageBox.Show("保険証シート [発行機関／市町村名]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .市町村名.Focus()
                    GoTo 保険証シートエラー
                End If
            End If

            ' 【事業所名称】
            ' ------------------------------------------------------------
            If WK_保険種別コード = 5 Then
                ' For code 5, an empty 事業所名称 only warns.
                If .事業所名称.Text.Trim() = "" Then
                    If MessageBox.Show("保険証シート [事業所名称]が入力されていません。" & vbCrLf & vbCrLf _
                                       & "このまま保存してもよろしいですか？" & vbCrLf & "[はい]で保存、[いいえ]で保険証シート画面に戻ります。",
                                       "入力確認", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> vbYes Then
                        .Show()
                        .事業所名称.Focus()
                        GoTo 保険証シートエラー
                    End If
                End If
            End If

            ' 【被保険者証番号】
            ' ------------------------------------------------------------
            If WK_保険種別コード = 1 Then
                ' For code 1, a non-empty card number must be exactly 8 characters after trimming.
                If .番号.Text.Trim() <> "" Then
                    If .番号.Text.Trim().Length <> 8 Then
                        MessageBox.Show("保険証シート [被保険者証番号]を確認してください。" & vbCrLf & "（後期高齢者医療は８桁です）", "入力エラー",
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .番号.Focus()
                        GoTo 保険証シートエラー
                    End If
                End If
            End If

            ' 【保険者番号】
            ' ------------------------------------------------------------
            If .保険者番号.Text.Trim() = "" Then

            ElseIf WK_保険種別コード = 2 Then   ' 国民は６桁数字
                ' A blank insurer number skips every format check in this chain. Otherwise each
                ' code needs its own length and two-digit prefix, and the prefix is read with Mid
                ' on the untrimmed text.
                If Len(.保険者番号.Text) <> 6 Then
                    MessageBox.Show("保険証シート [保険者番号]を確認してください。" & vbCrLf & "（国民健保は６桁です）", "入力エラー",
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .保険者番号.Focus()
                    GoTo 保険証シートエラー
                End If

            ElseIf WK_保険種別コード = 1 Then   ' 後期高齢者は健康保険組合の為グループには入らない
                ' Code 1 needs 8 characters beginning with 39, and code 3 needs 8 beginning with
                ' 67.
                If .保険者番号.Text.Trim().Length <> 8 Or Mid(.保険者番号.Text, 1, 2) <> "39" Then
                    ' ８桁で[39]から始まる
                    MessageBox.Show("保険証シート [保険者番号]を確認してください。" & vbCrLf & "（後期高齢者は３９で始まる８桁です）",
                                    "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .保険者番号.Focus()
                    GoTo 保険証シートエラー
                End If

            ElseIf WK_保険種別コード = 3 Then   ' 退職者６７
                If .保険者番号.Text.Trim().Length <> 8 Or Mid(.保険者番号.Text, 1, 2) <> "67" Then
                    ' ８桁で[67]から始まる
                    MessageBox.Show("保険証シート [保険者番号]を確認してください。" & vbCrLf & "（退職者は６７で始まる８桁です）", "入力エラー",
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .保険者番号.Focus()
                    GoTo 保険証シートエラー
                End If

            ElseIf WK_保険種別コード = 5 Then   ' 健康保険は全国健康・協会[01]もしくは複数組合[02]
                ' Code 5 accepts the prefixes 01 or 02, and code 6 accepts 06 or 63, both with 8
                ' characters.
                If .保険者番号.Text.Trim().Length <> 8 Or (Mid(.保険者番号.Text, 1, 2) <> "01" _
                    And Mid(.保険者番号.Text, 1, 2) <> "02") Then

                    MessageBox.Show("保険証シート [保険者番号]を確認してください。" & vbCrLf & "（健康保険（協）は０１・０２で始まる８桁です）",
                                    "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .保険者番号.Focus()
                    GoTo 保険証シートエラー
                End If

            ElseIf WK_保険種別コード = 6 Then   ' 健康保険は組]
                If .保険者番号.Text.Trim().Length <> 8 Or (Mid(.保険者番号.Text, 1, 2) <> "06" _
                    And Mid(.保険者番号.Text, 1, 2) <> "63") Then

                    MessageBox.Show("保険証シート [保険者番号]を確認してください。" & vbCrLf & "（健康保険（組]）は０６・６３で始まる８桁です）",
                                    "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .保険者番号.Focus()
                    GoTo 保険証シートエラー
                End If

            ElseIf WK_保険種別コード = 7 Then   ' 共済組合
                ' And binds tighter than Or, so the test reads as: a length other than 8, or a
                ' prefix that is none of 31, 32, 33 and 34.
                If .保険者番号.Text.Trim().Length <> 8 Or (Mid(.保険者番号.Text, 1, 2) <> "31" And
                                                           Mid(.保険者番号.Text, 1, 2) <> "32") _
                                                           And Mid(.保険者番号.Text, 1, 2) <> "33" And
                                                           Mid(.保険者番号.Text, 1, 2) <> "34" Then

                    MessageBox.Show("保険証シート [保険者番号]を確認してください。" & vbCrLf &
                                    "（共済組合は３１・３２・３３・３４で始まる８桁です）", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .保険者番号.Focus()
                    GoTo 保険証シートエラー
                End If

            End If
        End With


        ' 報告書シート
        ' -----------------------------------------------------------------------------
        ' データ保存 共有フォーム
        With Module_患者シート共有.F報告書シート
            .lbl_患者ID.Text = WK_患者ID
            .lbl_患者名.Text = WK_患者名
            .lbl_保険種別.Text = WK_保険種別
            .lbl_施術別.Text = IIf(WK_往療 = 0, "マ", "鍼")

            ' 【評価日】
            ' ------------------------------------------------------------
            If .評価年.Text.Trim() <> "" Or .評価月.Text.Trim() <> "" Or .評価日.Text.Trim() <> "" Then
                ' The evaluation date is optional and is checked only for a valid date and a
                ' matching era.
                If Date.TryParse(.評価年号.Text & .評価年.Text.Trim() & "年" & .評価月.Text.Trim() & "月" & .評価日.Text.Trim() _
                                 & "日", CI_jaJP, DateTimeStyles.AssumeLocal, WK_同意年月日Dt) = False Then

                    MessageBox.Show("報告書シート [状態記入書／評価日]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .評価年.Focus()
                    GoTo 報告書シートエラー
                Else
                    ' 年号整合性チェック
                    If .評価年号.Text & .評価年.Text.Trim() <> Date.Parse(CStr(WK_同意年月日Dt)).ToString("ggy", CI_jaJP) Then
                        MessageBox.Show("報告書シート [状態記入書／評価日]を確認してください。" & vbCrLf & "（元号が不正です）",
                                        "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .評価年.Focus()
                        GoTo 報告書シートエラー
                    End If
                End If
            End If


            ' 【前回交付日】（必ず入力する）
            ' ------------------------------------------------------------
            If .前回交付年.Text.Trim() <> "" Or .前回交付月.Text.Trim() <> "" Then
                ' Only era, year and month are entered, so the date is built on day 1 of that
                ' month.
                If Date.TryParse(.前回交付年号.Text & .前回交付年.Text.Trim() & "年" & .前回交付月.Text.Trim() & "月1日", CI_jaJP,
                                 DateTimeStyles.AssumeLocal, WK_同意年月日Dt) = False Then

                    MessageBox.Show("報告書シート　[施術報告書／前回交付日]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .前回交付年.Focus()
                    GoTo 報告書シートエラー
                Else
                    ' 年号整合性チェック
                    If .前回交付年号.Text & .前回交付年.Text.Trim() <> Date.Parse(CStr(WK_同意年月日Dt)).ToString("ggy", CI_jaJP) Then
                        MessageBox.Show("報告書シート [施術報告書／前回交付日]を確認してください。" & vbCrLf & "（元号が不正です）",
                                        "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .前回交付年.Focus()
                        GoTo 報告書シートエラー
                    End If

                    '平成３０年（2018）10月の施行です


                    Dim Str月 As String = WK_同意年月日Dt.ToString("yyyy/MM")
                    ' Year-month text compares in date order, so anything before 2018/10 is
                    ' rejected. The second test compares M月度 as text with the day-1 date in
                    ' yyyy/MM/dd form, so a previous issue in the month of M月度 or later is
                    ' rejected when M月度 uses that layout.
                    If Str月 < "2018/10" Then
                        MessageBox.Show("報告書シート　[施術報告書／前回交付日]を確認してください" & vbCrLf & "（平成30年10月の施行です）",
                                        "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .前回交付年.Focus()
                        GoTo 報告書シートエラー
                    ElseIf M月度 <= WK_同意年月日Dt.ToString("yyyy/MM/dd") Then

                        MessageBox.Show("報告書シート　[施術報告書／前回交付日]を確認してください。" & vbCrLf & "（今月以降の月度が入力されています）",
                            "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .前回交付年.Focus()
                        GoTo 報告書シートエラー


                    End If

                End If

            End If

            ' 【前回交付日／当月交付】
            ' ------------------------------------------------------------
            If .chk_交付.Checked = True Then
                ' When 交付 is ticked, the issue date must parse, match its era and fall in the same
                ' year and month as M月度.
                If Date.TryParse(.交付年号.Text & .交付年.Text.Trim() & "年" & .交付月.Text.Trim() & "月" & .交付日.Text.Trim() & "日",
                                 CI_jaJP, DateTimeStyles.AssumeLocal, WK_同意年月日Dt) = False Then

                    MessageBox.Show("報告書シート　[施術報告書／交付日]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .交付年.Focus()
                    GoTo 報告書シートエラー
                Else
                    ' 年号整合性チェック
                    If .交付年号.Text & .交付年.Text.Trim() <> Date.Parse(CStr(WK_同意年月日Dt)).ToString("ggy", CI_jaJP) Then
                        MessageBox.Show("傷病報告書 [施術報告書／交付日]を確認してください。" & vbCrLf & "（元号が不正です）", "入力エラー",
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .交付年.Focus()
                        GoTo 報告書シートエラー
                    Else
                        ' 当月と異なる交付日の場合（印刷画面で当月交付時に前回交付に交付日を代入する為に必要）
                        If Date.Parse(M月度).ToString("yyyy/MM") <> WK_同意年月日Dt.ToString("yyyy/MM") Then
                            MessageBox.Show("報告書シート　[施術報告書／交付日]を確認してください。" & vbCrLf & "（今月以外の交付日が指定されています）",
                                            "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            .Show()
                            .交付年.Focus()
                            GoTo 報告書シートエラー
                        End If
                    End If
                End If
            End If


        End With


        ' 施術シート
        ' -----------------------------------------------------------------------------
        ' データ保存 共有フォーム
        With Module_患者シート共有.F施術シート
            .lbl_患者ID.Text = WK_患者ID
            .lbl_患者名.Text = WK_患者名
            .lbl_保険種別.Text = WK_保険種別

            ' The 施術 sheet copies both region counts only for massage; for acupuncture they are
            ' blanked.
            If WK_往療 = 0 Then
                .施術別.Text = "0"
                .マ部位数1.Text = 患者シート.マッサージ部位数.Text
                .マ部位数2.Text = 患者シート.マッサージ部位数2.Text

            Else
                .施術別.Text = "1"
                .マ部位数1.Text = ""
                .マ部位数2.Text = ""
            End If

            '初検料チェック
            If WK_同意年月日.ToString("yyyyMM") <> Date.Parse(M月度).ToString("yyyyMM") Then
                .Chk_初検料.Checked = False
                GoTo 施術スルー
            End If

            Dim WK_日 As Integer = 0
            ' Finds the first day, 1-based, with A or B ticked. C alone never counts as a
            ' treatment day, here or in the later scans.
            For i As Integer = 0 To .Ctrl_日.Length - 1

                If .Ctrl_施術A(i).Checked = True _
                    Or .Ctrl_施術B(i).Checked = True Then
                    WK_日 = i + 1
                    Exit For
                End If

            Next

            If WK_日 > 0 Then   '施術有り

                ' A first treatment day before the 初療 day is an error, while a later one only
                ' warns. Example: with 初療 on the 5th, a first ticked day of the 3rd fails, and the
                ' 8th asks for confirmation.
                If WK_日 < WK_同意年月日.Day Then
                    MessageBox.Show("施術シート [施術日]を確認してください。" & vbCrLf &
                                    "[初療年月日]より以前の日付が選択されています。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .転帰.Focus()
                    GoTo 施術シートエラー
                ElseIf WK_日 <> WK_同意年月日.Day Then
                    If MessageBox.Show("施術シート [初療年月日]と [施術日]が一致しません。" & vbCrLf & vbCrLf _
                                       & "このまま保存してもよろしいですか？" & vbCrLf &
                                       "[はい]で保存、[いいえ]で施術カレンダー画面に戻ります。", "入力確認", MessageBoxButtons.YesNo,
                                       MessageBoxIcon.Warning) <> vbYes Then
                        .Show()
                        .転帰.Focus()
                        GoTo 施術シートエラー
                    End If
                End If
            End If


施術スルー:
            ' 返戻チェック
            If .集計月度.SelectedIndex = 0 Then
                ' 集計月度 at index 0 clears both 返戻 boxes.
                .Chk_返戻会.Checked = False
                .Chk_返戻保.Checked = False
            End If


            ' 【提出回数】
            ' ------------------------------------------------------------
            Int32.TryParse(.提出回数.Text, WK_提出回数)
            ' A failed TryParse leaves 0, so blank or non-numeric text fails the 1–999 range like
            ' any out-of-range number.
            If WK_提出回数 < 1 Or WK_提出回数 > 999 Then
                MessageBox.Show("施術シート [提出回数]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
                .Show()
                .提出回数.Focus()
                GoTo 施術シートエラー
            End If

            ' 【前患家名】（前患家名は選択リストの為、存在のみ確認）　往診があるときに前患家名を選択する仕様
            ' ------------------------------------------------------------
            If 患者シート.Opt_往療あり.Checked Then

                For i As Integer = 0 To .Ctrl_日.Length - 1

                    ' With house calls, every treated day needs an entry chosen in its 前患家名 list;
                    ' the message names the day using Ctrl_日.
                    If .Ctrl_前患家名(i).SelectedIndex = -1 Then

                        If .Ctrl_施術A(i).Checked = True _
                            Or .Ctrl_施術B(i).Checked = True Then
                            MessageBox.Show("施術シート [前患家名]を確認してください。" & vbCrLf &
                                            "（" & .Ctrl_日(i).Text & "日 前患家名が選択されていません）", "入力エラー",
                                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                            F施術シート.Show()
                            F施術シート.Ctrl_前患家名(i).Focus()
                            GoTo 施術シートエラー
                        End If
                    End If

                Next
            End If

            ' B:つまり「変形徒手矯正術」と「温罨法」は同日に療養費の支給対象となる施術として認めない。
            If WK_往療 = 0 Then
                ' For massage from 20201201 on, each day with B ticked must also have A, and B may
                ' not share a day with C.
                If Replace(M月度, "/", "") >= "20201201" Then

                    For i As Integer = 0 To .Ctrl_日.Length - 1

                        If .Ctrl_施術B(i).Checked = True And .Ctrl_施術A(i).Checked = False Then
                            MessageBox.Show("施術シート [変形徒手矯正術]を確認してください。（" & .Ctrl_日(i).Text & "日）" & vbCrLf _
                                            & "※マッサージが選択されていません。",
                                            "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            .Show()
                            .Ctrl_施術A(i).Focus()

                            GoTo 施術シートエラー
                        End If

                        ' 変形徒手矯正と温罨法の併施はダメです
                        If .Ctrl_施術B(i).Checked = True And .Ctrl_施術C(i).Checked = True Then
                            MessageBox.Show(
                                "施術シート [温罨法]を確認してください。（" & .Ctrl_日(i).Text & "日）" & vbCrLf & "※変形徒手矯正術と温罨法の併施は認められません。",
                                "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            .Show()
                            .Ctrl_施術C(i).Focus()

                            GoTo 施術シートエラー
                        End If

                    Next
                End If
            End If

            ' 施術A、B両方の判定
            Dim WK_前月施術日 As Integer = 0

            ' The first treated day is looked up again. Any treatment at all requires the period
            ' start, and that failure returns directly with the 傷病 sheet shown at 同意自年.
            For i As Integer = 0 To .Ctrl_日.Length - 1

                If .Ctrl_施術A(i).Checked = True _
                    Or .Ctrl_施術B(i).Checked = True Then

                    WK_前月施術日 = i + 1
                    Exit For

                End If
            Next


            If WK_前月施術日 > 0 And WK要加療期間開始 = DateTime.MinValue Then   '施術有り

                MessageBox.Show("施術シート [要加療期間]が入力されていません。" & vbCrLf &
                                "確認して下さい。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                F傷病シート.Show()
                F傷病シート.同意自年.Focus()

                患者シート.Hide()
                F施術シート.Hide()
                F保険証シート.Hide()
                F報告書シート.Hide()

                Return False

            End If

            ' 要加療期間内であるのかのチェック
            WK_施術日 = 0
            ' Scans from the last day backwards, so WK_施術日 ends as the last treated day. It is
            ' used for the period check, the report-issue check and the receipt date.
            For i As Integer = .Ctrl_日.Length - 1 To 0 Step -1

                If .Ctrl_施術A(i).Checked = True _
                    Or .Ctrl_施術B(i).Checked = True Then

                    WK_施術日 = i + 1
                    Exit For

                End If

            Next

            If WK_施術日 > 0 Then   '施術有り

                ' A missing period end is an error. Otherwise the last treated day is written as
                ' yyyyMMdd text and compared with the end as text. Example: month 2019/11 with
                ' last day 5 gives 20191105, which is after 20191031, so the user must confirm.
                If WK要加療期間終了 = DateTime.MinValue Then
                    MessageBox.Show("施術シート [施術日]が [要加療期間]を超えています。" & vbCrLf & "確認して下さい。" _
                                    & vbCrLf & "（要加療期間が入力されていません）", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)

                    GoTo 要加療期間エラー

                ElseIf (Date.Parse(M月度).ToString("yyyyMM") & String.Format("{0:D2}", WK_施術日)) > WK要加療期間終了.ToString("yyyyMMdd") Then
                    If MessageBox.Show("施術シート [施術日]が [要加療期間]を超えています。" & vbCrLf _
                                       & "このまま保存しますか？" & vbCrLf & "※要加療期間は " & WK要加療期間終了.ToString("ggy年M月d日", CI_jaJP) &
                                       " です。", "入力確認",
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> vbYes Then

                        GoTo 要加療期間エラー

                    End If
                End If

            End If

            ' 施術者名と施術番号の整合性チェック
            Dim intV施術者番 As Integer
            ' Each non-blank 施術者番号 must be 9, or an index from 1 to the last index of M従事施術者名 with
            ' a non-empty name. A value of 0 fails, as does non-numeric text, which TryParse turns
            ' into 0; the message names the day.
            For i As Integer = 0 To .Ctrl_日.Length - 1
                If .Ctrl_施術者番号(i).Text = ("") Then
                Else
                    Int32.TryParse(.Ctrl_施術者番号(i).Text, intV施術者番)
                    If intV施術者番 = 9 Then
                        Continue For
                    Else
                        If intV施術者番 >= 1 And intV施術者番 <= M従事施術者名.Length - 1 Then
                            If M従事施術者名(intV施術者番) <> "" Then
                                Continue For
                            End If
                        End If
                    End If

                    MessageBox.Show("施術シート [施術者番号]を確認してください。" & vbCrLf & i + 1 & "日を確認してください。", "入力エラー",
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .Ctrl_施術者番号(i).Focus()
                    GoTo 施術シートエラー
                End If
            Next


        End With


        ' 施術が無い場合の交付は許容。但し警告メッセージを与えてストップ
        With Module_患者シート共有.F報告書シート
            ' Issuing the report with no treated day is refused; this returns directly, leaving
            ' only the 報告書 sheet shown.
            If WK_施術日 = 0 Then
                If .chk_交付.Checked = True Then
                    MessageBox.Show("報告書シート　[施術報告書]を確認してください。" & vbCrLf & "（施術が無いため、交付出来ません）",
                                    "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .交付年.Focus()
                    患者シート.Hide()
                    F施術シート.Hide()
                    F傷病シート.Hide()
                    F保険証シート.Hide()
                    Return False
                End If
            End If
        End With


        ' 領収書発行欄の初期化（通常、施術時点で発行欄には記入されている）
        If WK_施術日 > 0 Then
            ' Only when all three receipt parts are blank does the receipt date default. It takes
            ' the era and year of M月度 under CI_jaJP with leading zeros trimmed from the year, the
            ' month of M月度, and the last treated day.
            If K領収書年 = "" And K領収書月 = "" And K領収書日 = "" Then
                K領収書年号 = Date.Parse(M月度).ToString("gg", CI_jaJP)
                K領収書年 = Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0"c)
                K領収書月 = Date.Parse(M月度).Month
                K領収書日 = WK_施術日      ' 最終施術日
            End If
        End If


        ' 自己負担額発行無し。まる福発行分は自己負担無し対応
        If 患者シート.まる福.SelectedValue = 0 Then
            With Module_患者シート共有.F保険証シート
                .福祉番号.Text = ""
                .市町村名.Text = ""
                .受給者番号.Text = ""
            End With
        End If

        データ保存エラーチェック = True
        ' Exit Function keeps the error labels below from running on success.
        Exit Function

患者シートエラー:
        ' Each error label hides every form except the one the failing branch already showed, then
        ' returns False.
        F施術シート.Hide()
        F傷病シート.Hide()
        F保険証シート.Hide()
        F報告書シート.Hide()
        Return False

傷病シートエラー:
        患者シート.Hide()
        F施術シート.Hide()
        F保険証シート.Hide()
        F報告書シート.Hide()
        Return False

保険証シートエラー:
        患者シート.Hide()
        F施術シート.Hide()
        F傷病シート.Hide()
        F報告書シート.Hide()
        Return False

報告書シートエラー:
        患者シート.Hide()
        F施術シート.Hide()
        F傷病シート.Hide()
        F保険証シート.Hide()
        Return False

施術シートエラー:
        患者シート.Hide()
        F傷病シート.Hide()
        F保険証シート.Hide()
        F報告書シート.Hide()
        Return False

要加療期間エラー:
        ' Period errors found on the 施術 sheet send the user to the 傷病 sheet, where the period end
        ' is entered.
        F傷病シート.Show()
        F傷病シート.同意至年.Focus()

        患者シート.Hide()
        F施術シート.Hide()
        F保険証シート.Hide()
        F報告書シート.Hide()
        Return False

    End Function

    ''' <summary>
    ''' Rebuilds the treatment grid of F施術シート for the current patient form settings. It rechecks
    ''' that the chosen treatment type has content, then resets every day cell and shows and labels
    ''' A, B and C by treatment options. It also counts treated days, colours each day, refills the
    ''' 前患家名 lists and 往療Gd内容, restores each day's 前患家名 and recounts visit days. A failed precheck
    ''' jumps to PTRタイムアウト and returns False.
    ''' </summary>
    Public Function 施術シート設定() As Boolean

        施術シート設定 = False

        ' 当月月末までの施術が限度
        Dim WK末日 As Integer = DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month) - 1

        With 患者シート

            ' 【鍼灸施術内容】
            If .Opt_鍼灸.Checked Then
                ' These are the same type checks as in データ保存エラーチェック, so the grid is never built
                ' for a type with nothing chosen. The 報告書 sheet is not hidden on this path.
                If .鍼灸施術内容.SelectedIndex <= 0 Then
                    MessageBox.Show("患者シート [鍼灸施術内容]を確認してください。", "入力エラー", MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                    .Show()
                    .鍼灸施術内容.Focus()
                    F施術シート.Hide()
                    F傷病シート.Hide()
                    F保険証シート.Hide()

                    GoTo PTRタイムアウト
                End If

            Else
                If .Opt_マッサージ.Checked Then
                    If String.IsNullOrEmpty(.マッサージ部位数.Text) And String.IsNullOrEmpty(.マッサージ部位数2.Text) And
                       .Chk_右上肢.Checked = False And .Chk_左上肢.Checked = False And .Chk_右下肢.Checked = False And
                       .Chk_左下肢.Checked = False Then

                        MessageBox.Show("患者シート [マッサージ部位数]または[変形徒手肢数]を確認してください。", "入力エラー",
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .マッサージ部位数.Focus()
                        F施術シート.Hide()
                        F傷病シート.Hide()
                        F保険証シート.Hide()

                        GoTo PTRタイムアウト
                    End If
                End If
            End If
        End With


        ' 施術シートから前患家名を退避
        Dim 前患家名(30) As String
        ' WK末日 is the zero-based index of the month's last day (days in month − 1, e.g. 29 for a
        ' 30-day month), so every loop covers exactly the days of M月度. The 31-slot array keeps
        ' each day's 前患家名 text before the lists are cleared.
        For i As Integer = 0 To WK末日
            前患家名(i) = F施術シート.Ctrl_前患家名(i).Text
        Next


        With F施術シート

            .画面制御FLG.Text = "1"      ' 施術「初期フラグ」

            ' M施術幅2 is twice the width minus 1, so a lone visible cell spans both slots with a
            ' one-pixel overlap.
            Dim M施術幅 As Integer = .KH施術.Width
            Dim M施術幅2 As Integer = CInt(.KH施術.Width) * 2 - 1

            ' Every day's cells are blanked and hidden first, and B is moved back beside A at
            ' normal width, undoing any widening from an earlier call.
            For x As Integer = 0 To WK末日
                .Ctrl_施術A(x).Text = ""
                .Ctrl_施術B(x).Text = ""
                .Ctrl_施術C(x).Text = ""

                .Ctrl_施術A(x).Visible = False
                .Ctrl_施術B(x).Visible = False
                .Ctrl_施術C(x).Visible = False

                .Ctrl_施術A(x).Width = M施術幅

                If .Ctrl_施術B(x).Width <> M施術幅 Then
                    .Ctrl_施術B(x).Width = M施術幅
                    .Ctrl_施術B(x).Left = .Ctrl_施術A(x).Location.X + M施術幅 - 1
                End If

            Next


            Dim 施術A As String = ""
            Dim 施術B As String = ""
            Dim 施術C As String = ""

            ' For massage, A is always マ, B becomes 変 if any limb is ticked, and C becomes 温 if
            ' 温罨法等 has a choice past index 0.
            If 患者シート.Opt_マッサージ.Checked Then
                施術A = "マ"

                If 患者シート.Chk_右上肢.Checked Or 患者シート.Chk_左上肢.Checked Or 患者シート.Chk_右下肢.Checked Or 患者シート.Chk_左下肢.Checked Then
                    施術B = "変"
                End If

                If 患者シート.温罨法等.SelectedIndex > 0 Then
                    施術C = "温"
                End If

            ElseIf 患者シート.Opt_鍼灸.Checked Then
                ' For acupuncture, content index 1 gives 鍼 in A only, 2 gives 灸 in B only, and any
                ' other index gives both. C becomes 電 if an electric option is ticked or the
                ' content text contains 電.
                If 患者シート.鍼灸施術内容.SelectedIndex = 1 Then
                    施術A = "鍼"
                ElseIf 患者シート.鍼灸施術内容.SelectedIndex = 2 Then
                    施術B = "灸"
                Else
                    施術A = "鍼"
                    施術B = "灸"
                End If

                If 患者シート.Chk_電気針.Checked Or 患者シート.Chk_電気温灸器.Checked Or 患者シート.Chk_電気光線器具.Checked Then
                    施術C = "電"
                End If

                ' 内容欄に「電」が含まれていれば施術内容欄が表示されるため、施術C[電]を追加して表示とする
                If 患者シート.鍼灸施術内容.Text.Contains("電") Then
                    施術C = "電"
                End If

                ' The acupuncture branch resets every flag of 2 back to 1.
                For x As Integer = 0 To WK末日
                    If .Ctrl_施術FLG(x).Text = "2" Then
                        .Ctrl_施術FLG(x).Text = "1"
                    End If
                Next
                ' ------------------------------------------------------------------------------

            End If


            ' ------------------------------------------------------------------------------
            Dim WK施術日 As Integer = 0

            For x As Integer = 0 To WK末日
                ' 施術A :
                If 施術A <> "" Then
                    ' An unused A or B is unticked and reset in font and colour, and its neighbour
                    ' is widened to the double width; when A is unused, B also moves left into A's
                    ' place.
                    .Ctrl_施術A(x).Text = 施術A
                    .Ctrl_施術A(x).Visible = True
                Else
                    .Ctrl_施術A(x).Checked = False
                    .Ctrl_施術A(x).Font = New Font(.KH施術.Font.Name, 12, FontStyle.Regular)
                    .Ctrl_施術A(x).BackColor = SystemColors.Control
                    .Ctrl_施術B(x).Width = M施術幅2
                    .Ctrl_施術B(x).Left = .Ctrl_施術A(x).Left

                End If

                ' 施術B : マッサージは変型徒手矯正術／お灸は常時
                If 施術B <> "" Then
                    .Ctrl_施術B(x).Text = 施術B
                    .Ctrl_施術B(x).Visible = True
                Else
                    .Ctrl_施術B(x).Checked = False
                    .Ctrl_施術B(x).Font = New Font(.KH施術.Font.Name, 12, FontStyle.Regular)
                    .Ctrl_施術B(x).BackColor = SystemColors.Control
                    .Ctrl_施術A(x).Width = M施術幅2


                End If
                ' 施術C : 夏季の場合は「電気」使用する場合もある、マッサージの場合の温罨法
                If 施術C <> "" Then
                    .Ctrl_施術C(x).Text = 施術C
                    .Ctrl_施術C(x).Visible = True
                Else
                    .Ctrl_施術C(x).Checked = False
                    .Ctrl_施術C(x).Font = New Font(.KH施術.Font.Name, 12, FontStyle.Regular)
                    .Ctrl_施術C(x).BackColor = SystemColors.Control

                End If


                ' With massage and a second region count selected, the A cell shows, in full-width
                ' characters, the count matching the day's flag: flag 1 shows 部位数 and flag 2 shows
                ' 部位数2. Otherwise any flag of 2 is reset to 1.
                If 患者シート.Opt_マッサージ.Checked AndAlso 患者シート.マッサージ部位数2.SelectedIndex > 0 Then    ' 数量(SelectedIndex)
                    If .Ctrl_施術FLG(x).Text = "1" Then
                        .Ctrl_施術A(x).Text = StrConv(患者シート.マッサージ部位数.Text, VbStrConv.Wide)        ' 全角（半角)
                    ElseIf .Ctrl_施術FLG(x).Text = "2" Then   ' 「変形徒手矯正術」
                        .Ctrl_施術A(x).Text = StrConv(患者シート.マッサージ部位数2.Text, VbStrConv.Wide)        ' 全角（半角)

                    End If
                Else
                    If .Ctrl_施術FLG(x).Text = "2" Then
                        .Ctrl_施術FLG(x).Text = "1"
                    End If
                End If

                ' 施術日数加算と不要欄クリア
                If .Ctrl_施術A(x).Checked = True _
                    Or .Ctrl_施術B(x).Checked = True Then
                    WK施術日 = WK施術日 + 1

                End If

                If .Ctrl_施術A(x).Checked = False _
                    And .Ctrl_施術B(x).Checked = False Then

                    .Ctrl_前患家名(x).Visible = False
                    .Ctrl_訪問(x).Text = "訪問"
                    .Ctrl_訪問(x).Checked = False
                    .Ctrl_訪問(x).Visible = False
                    .Ctrl_訪問(x).Font = New Font(.KH訪問.Font.Name, 11, FontStyle.Regular)
                    .Ctrl_訪問(x).BackColor = SystemColors.Control
                    .Ctrl_施術者番号(x).Text = ""
                    .Ctrl_施術者番号(x).Visible = False
                    前患家名(x) = ""
                    .Ctrl_日(x).BackColor = SystemColors.Window

                Else
                    ' Treated days are coloured light green when there are no house calls. With
                    ' house calls they are red when nothing is chosen, light green at index 0 and
                    ' khaki otherwise.
                    If 患者シート.Opt_往療あり.Checked Then
                        If .Ctrl_前患家名(x).SelectedIndex < 0 Then
                            .Ctrl_日(x).BackColor = Color.IndianRed

                        Else
                            If .Ctrl_前患家名(x).SelectedIndex = 0 Then
                                .Ctrl_日(x).BackColor = Color.LightGreen    ' 施術所の場合
                            Else
                                .Ctrl_日(x).BackColor = Color.Khaki
                            End If
                        End If

                    Else
                        .Ctrl_日(x).BackColor = Color.LightGreen
                    End If

                End If


            Next

            .lbl_施術日数.Text = WK施術日

            '    [往療あり]の時、前患家名を表示

            If 患者シート.Opt_往療あり.Checked Then
                ' Each day's list is rebuilt as "－", "施術所", then every non-empty name from the 16
                ' entries of M往療明細データ in order; the index arithmetic further down depends on this
                ' order. Only treated days get a visible list.
                For x As Integer = 0 To WK末日  '１ヶ月の日数 （最大31日)

                    If .Ctrl_施術A(x).Checked = True Or .Ctrl_施術B(x).Checked = True Then

                        .Ctrl_前患家名(x).Visible = True
                    End If

                    .Ctrl_前患家名(x).Items.Clear()
                    .Ctrl_前患家名(x).Items.Add("－")
                    .Ctrl_前患家名(x).Items.Add("施術所")

                    For i As Integer = 0 To 15

                        If Not String.IsNullOrEmpty(M往療明細データ(i).前患家名) Then
                            .Ctrl_前患家名(x).Items.Add(M往療明細データ(i).前患家名)
                        End If
                    Next
                Next
            Else
                ' Without house calls every list is hidden and emptied, and every visit toggle is
                ' reset.
                For x As Integer = 0 To WK末日  '１ヶ月の日数 （最大31日)

                    .Ctrl_前患家名(x).Visible = False
                    .Ctrl_前患家名(x).Items.Clear()

                    .Ctrl_訪問(x).Text = "訪問"
                    .Ctrl_訪問(x).Checked = False
                    .Ctrl_訪問(x).Visible = False
                    .Ctrl_訪問(x).Font = New Font(.KH訪問.Font.Name, 11, FontStyle.Regular)
                    .Ctrl_訪問(x).BackColor = SystemColors.Control

                Next
            End If


        End With


        ' 往療Gd内容 gets 17 entries after ReDim, so 回数 starts fresh on each call. Entry 0 is the
        ' clinic, and the non-empty entries of M往療明細データ are packed from 1 upward, so entry k
        ' matches list index k + 1. Distances are set only when their text is numeric.
        ReDim 往療Gd内容(16)

        ' 施術所
        往療Gd内容(0).行 = "0"
        往療Gd内容(0).前患家名 = 患者シート.施術所_前患家名.Text
        往療Gd内容(0).住所 = 患者シート.施術所_住所.Text
        If IsNumeric(患者シート.施術所_距離.Text) Then
            往療Gd内容(0).距離 = Double.Parse(患者シート.施術所_距離.Text)
        End If

        Dim i2 As Integer = 1
        For i As Integer = 0 To 15
            If Not String.IsNullOrEmpty(M往療明細データ(i).前患家名) Then

                往療Gd内容(i2).行 = i2
                往療Gd内容(i2).前患家名 = M往療明細データ(i).前患家名
                往療Gd内容(i2).住所 = M往療明細データ(i).住所

                If IsNumeric(M往療明細データ(i).距離) Then
                    往療Gd内容(i2).距離 = Double.Parse(M往療明細データ(i).距離)
                End If

                i2 = i2 + 1
            End If
        Next


        If 患者シート.Opt_往療あり.Checked Then

            ' PTRそば is just a second reference to F施術シート.
            Dim PTRそば As 施術シート = F施術シート

            ' 施術シートデータの前患家名を設定
            For x As Integer = 0 To WK末日
                ' Each saved name is written back into the rebuilt list. An empty Text afterwards
                ' is taken to mean the name is no longer offered, and the day is marked red with
                ' its visit toggle cleared.
                If 前患家名(x) <> "" Then
                    PTRそば.Ctrl_前患家名(x).Text = 前患家名(x).ToString
                    If String.IsNullOrEmpty(PTRそば.Ctrl_前患家名(x).Text) Then
                        MessageBox.Show("[前患家名] " & 前患家名(x) & " が変更されました。" & vbCrLf & "施術" & x + 1 & "日を確認してください。", "施術シート",
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)

                        PTRそば.Ctrl_日(x).BackColor = Color.IndianRed
                        PTRそば.Ctrl_訪問(x).Checked = False
                        PTRそば.Ctrl_訪問(x).Visible = False
                        PTRそば.Ctrl_訪問(x).Font = New Font(PTRそば.KH訪問.Font.Name, 11, FontStyle.Regular)
                        PTRそば.Ctrl_訪問(x).BackColor = SystemColors.Control

                    Else
                        ' 再度訪問回数を集計（[訪問]はキャンセルとする。理由は再入力すると前回入力の回数が加算されるため）
                        Dim z選択 As Integer = PTRそば.Ctrl_前患家名(x).SelectedIndex - 1
                        Dim z距離 As Decimal = 0
                        If z選択 >= 0 Then
                            z距離 = 往療Gd内容(z選択).距離
                        End If

                        If z距離 <= 0 Then
                            PTRそば.Ctrl_訪問(x).Checked = False
                            PTRそば.Ctrl_訪問(x).Visible = False
                            PTRそば.Ctrl_訪問(x).Font = New Font(PTRそば.KH訪問.Font.Name, 11, FontStyle.Regular)
                            PTRそば.Ctrl_訪問(x).BackColor = SystemColors.Control
                        Else
                            PTRそば.Ctrl_訪問(x).Visible = True
                        End If

                    End If
                End If
            Next

            ' 訪問[日数]を再集計
            Dim WK訪問日数 As Integer = 0
            ' Visit days count the treated days whose list index is 1 or more, that is anything
            ' but "－". Each such day adds 1 to 回数 of the first 往療Gd内容 entry with the same name.
            For x As Integer = 0 To WK末日
                If PTRそば.Ctrl_施術A(x).Checked = True Or PTRそば.Ctrl_施術B(x).Checked = True Then
                    If PTRそば.Ctrl_前患家名(x).SelectedIndex >= 1 Then
                        WK訪問日数 = WK訪問日数 + 1

                        For i As Integer = 0 To 往療Gd内容.Length - 1
                            If 往療Gd内容(i).前患家名 = PTRそば.Ctrl_前患家名(x).Text Then
                                往療Gd内容(i).回数 += 1
                                Exit For
                            End If
                        Next
                    End If
                End If
            Next
            PTRそば.lbl_往療日数.Text = WK訪問日数
            PTRそば = Nothing
        End If

        F施術シート.Lbl_初療日.Text = ""

        ' When the 初療 date on the 傷病 sheet parses and falls in the month of M月度, the 施術 sheet
        ' shows 初療 with its day; otherwise the label stays blank.
        Dim d同意年月日 As Date
        If Date.TryParse(F傷病シート.初療年号.Text & F傷病シート.初療年.Text.Trim() & "年" & F傷病シート.初療月.Text.Trim() _
                         & "月" & F傷病シート.初療日.Text.Trim() & "日", CI_jaJP, DateTimeStyles.AssumeLocal, d同意年月日) = True Then

            ' 月度と年度の比較なので、初療日の月初１日としておくと「初療日」が決定するため[．11]
            If d同意年月日.ToString("yyyy/MM") = Date.Parse(M月度).ToString("yyyy/MM") Then

                F施術シート.Lbl_初療日.Text = "初療" & vbCrLf & "(" & d同意年月日.Day.ToString & "日" & ")"
            End If
        End If


        施術シート設定 = True

        ' Reached either by falling through with True set, or by a jump from a failed precheck
        ' with False still set.
        PTRタイムアウト:

        Return CBool(施術シート設定)

    End Function


End Module
