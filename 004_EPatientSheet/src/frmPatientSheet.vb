Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class 患者シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles keys in the patient ID box and, for Enter or a non-empty F1 search result, loads one
    ''' patient into this form and the 施術, 傷病, 保険証 and 報告書 sheets. The loads run one after another,
    ''' in this order: main table, visit rows, body chart, sickness, insurance card, report and
    ''' treatment days. Each load uses the shared Cmd and Rdr, with 患者ID条件設定 building each query
    ''' from the text in 患者ID. The controls are only ever set to on, so they rely on the screen
    ''' having been cleared beforehand.
    ''' </summary>
    Private Sub 患者ID_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 患者ID.KeyDown

        ' Enter and F1 fall through to the load below. Escape resets the screen, and any other key
        ' does nothing.
        Select Case (e.KeyCode)
            ' The typed ID must parse as an Integer after trimming. On success it is rewritten
            ' with at least four digits, so "12" becomes "0012" and "12345" stays "12345". The
            ' code then falls through to the load.
            Case Keys.Enter
                Dim 患者番号 As Integer
                ' Empty input, spaces only, letters or a value beyond the Integer range all fail
                ' TryParse. They show the warning and stop before any query runs.
                If Not Integer.TryParse(患者ID.Text.Trim(), 患者番号) Then
                    MessageBox.Show("[患者ID]を確認して下さい。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub

                Else
                    患者ID.Text = String.Format("{0:D4}", 患者番号) '桁数調整
                End If

            ' 検索結果CD is emptied before the dialog opens, so a value left from an earlier search
            ' cannot be taken as this search's result.
            Case Keys.F1 '検索
                検索結果CD = ""
                ' ShowDialog is modal, so the check below runs only after the search dialog has
                ' closed.
                F患者Dialog.ShowDialog()
                Application.DoEvents()
                ' Unlike the Enter path, the search result is put into the box as it is, with no
                ' four-digit padding. That text is the value later sent as @患者ID.
                If Not String.IsNullOrEmpty(検索結果CD.Trim()) Then
                    患者ID.Text = 検索結果CD
                Else
                    ' Sender is typed as Object, so this Focus call is late-bound. Returning focus
                    ' here lets the user type an ID after an empty search.
                    Sender.Focus()
                    Exit Sub
                End If

            ' Returns the screen to mode selection with the ID box and its buttons locked.
            Case Keys.Escape
                画面クリア()
                患者ID.Text = ""
                患者ID.Enabled = False
                lbl_患者ID.Enabled = False
                Btn_検索.Enabled = False
                Btn_削除.Enabled = False
                処理区分.Enabled = True
                処理区分.Focus()
                Exit Sub


            Case Else
                Exit Sub
        End Select

        '患者シート読込
        ToolStripStatusLabel.Text = "患者データ 読込中..."
        ' Lets the status text paint before the blocking database calls.
        Application.DoEvents()
        患者ID条件設定("SELECT * FROM [E_患者シート] WHERE (患者ID=@患者ID)")
        ' Only the first row is read. The parameter is cleared as soon as the reader opens, and
        ' the next query sets its own.
        Rdr = Cmd.ExecuteReader
        Cmd.Parameters.Clear()
        ' The reader is closed before the message box appears, so Cmd is free for the next lookup.
        If Rdr.HasRows = False Then '該当データ無し
            Rdr.Close()
            MessageBox.Show("該当する[患者ID]は登録されていません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ToolStripStatusLabel.Text = ""
            Exit Sub

        Else
            ' Only the first matching row is read. Any further rows with the same 患者ID are
            ' ignored.
            Rdr.Read()

            If Rdr("機関ID") <> M機関ID Then
                ' No is the default button, so pressing Enter does not load another practitioner's
                ' patient.
                If MessageBox.Show("この患者データは、他の施術者が管理しています。" & vbNewLine &
                                   "患者データの読込を続行しますか？", "機関ID",
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
                    ' Declining closes the reader and clears the status text. It then returns with
                    ' the ID selected, so typing replaces it straight away and nothing from this
                    ' patient is shown.
                    Rdr.Close()
                    ToolStripStatusLabel.Text = ""
                    患者ID.SelectAll()
                    Exit Sub

                End If

            End If

            患者名.Text = Rdr("患者名").ToString
            カナ.Text = Rdr("ﾌﾘｶﾞﾅ").ToString
            ' These loads only ever turn controls on and never off. Whatever was on before stays
            ' on unless the screen was cleared.
            If Rdr("性別") = 1 Then
                ' A 性別 value of 1 checks 女性. Any other value changes nothing, so the option keeps
                ' whatever state the cleared screen left.
                Opt_女性.Checked = True
            End If
            年号.SelectedValue = Rdr("生年月日（年号）")
            ' A year, month or day of 0 counts as not entered, so the box stays blank instead of
            ' showing "0". The same test is used for every date part loaded below.
            If Rdr("生年月日（年）") > 0 Then
                年.Text = Rdr("生年月日（年）")
            End If
            If Rdr("生年月日（月）") > 0 Then
                月.Text = Rdr("生年月日（月）")
            End If
            If Rdr("生年月日（日）") > 0 Then
                日.Text = Rdr("生年月日（日）")
            End If
            年齢.Text = Rdr("年齢").ToString
            続柄.Text = Rdr("続柄").ToString
            ' The flag is shown only when M世帯主本人FLG is 0.
            If M世帯主本人FLG = 0 AndAlso Rdr("世帯主でない本人") = 1 Then
                Chk_世帯主でない本人.Checked = True
            End If
            保険種別.SelectedValue = Rdr("保険種別ｺｰﾄﾞ")
            ' The codes are not in rate order: 2 is 3割 and 3 is 2割. A code not listed here checks
            ' no button.
            Select Case Rdr("負担割合")
                Case 0
                    Opt_高齢負担1割.Checked = True
                Case 1
                    Opt_高齢負担3割.Checked = True
                Case 2
                    Opt_負担3割.Checked = True
                Case 3
                    Opt_負担2割.Checked = True
                Case 4
                    Opt_高齢負担2割.Checked = True
                Case 9
                    Opt_負担なし.Checked = True
            End Select
            まる福.SelectedValue = Rdr("まる福種別")
            ' 0 checks 自己負担なし, 1 checks 自己負担1割 and 2 checks 自己負担額. Any other code checks none of
            ' the three.
            Select Case Rdr("（まる福）自己負担")
                Case 0
                    Opt_自己負担なし.Checked = True
                Case 1
                    Opt_自己負担1割.Checked = True
                Case 2
                    Opt_自己負担額.Checked = True
            End Select
            ' The fixed amount is loaded only when it is above 0, whichever 自己負担 option was
            ' checked above.
            If Rdr("（まる福）自己負担額") > 0 Then
                自己負担額.Text = Rdr("（まる福）自己負担額")
            End If
            ' The check uses > 0 instead of = 1, so any positive stored flag checks the refund
            ' box.
            If Rdr("（まる福）償還払FLG") > 0 Then
                Chk_自己負担償還払FLG.Checked = True
            End If
            ' 0 is massage and 1 is acupuncture. Any other value checks neither, and the part
            ' counts are then not loaded.
            If Rdr("施術種別") = 0 Then
                ' The stored part counts are used directly as list positions. Each must lie within
                ' the item count of its combo box, or setting SelectedIndex raises
                ' ArgumentOutOfRangeException.
                Opt_マッサージ.Checked = True
                マッサージ部位数.SelectedIndex = Rdr("ﾏｯｻｰｼﾞ部位数")
                マッサージ部位数2.SelectedIndex = Rdr("ﾏｯｻｰｼﾞ部位数2")
                ' Any stored value other than 1 or 2 shows as index 0.
                Select Case Rdr("温罨法等")
                    Case 1
                        温罨法等.SelectedIndex = 1
                    Case 2
                        温罨法等.SelectedIndex = 2
                    Case Else
                        温罨法等.SelectedIndex = 0
                End Select

            ElseIf Rdr("施術種別") = 1 Then
                Opt_鍼灸.Checked = True
                ' A content code of 0 means none was recorded, so the current selection of the
                ' list is left as it is.
                If Rdr("鍼灸施術内容ｺｰﾄﾞ") > 0 Then
                    鍼灸施術内容.SelectedValue = Rdr("鍼灸施術内容ｺｰﾄﾞ")
                End If
                ' 鍼灸電療 holds one flag character per device. For example, "101" checks 電気針 and
                ' 電気光線器具 but not 電気温灸器.
                If Mid(Rdr("鍼灸電療"), 1, 1) = 1 Then
                    ' The three Mid calls read positions 1, 2 and 3 of the string, one for each
                    ' device check box.
                    Chk_電気針.Checked = True
                End If
                If Mid(Rdr("鍼灸電療"), 2, 1) = 1 Then
                    Chk_電気温灸器.Checked = True
                End If
                If Mid(Rdr("鍼灸電療"), 3, 1) = 1 Then
                    Chk_電気光線器具.Checked = True
                End If
            End If
            ' The state of this option is checked again in the treatment-day loop below. Only when
            ' it is checked are the per-day visit-name boxes shown and coloured.
            If Rdr("往療種別") = 1 Then
                Opt_往療あり.Checked = True
            End If
            往療理由.Text = Rdr("往療理由").ToString
            ' Each of the three reason codes checks its box when positive. The free-text reason
            ' above is loaded whatever their values.
            If Rdr("往療理由ｺｰﾄﾞ1") > 0 Then
                Chk_往療理由1.Checked = True
            End If
            If Rdr("往療理由ｺｰﾄﾞ2") > 0 Then
                Chk_往療理由2.Checked = True
            End If
            If Rdr("往療理由ｺｰﾄﾞ3") > 0 Then
                Chk_往療理由3.Checked = True
            End If
            要介護度.Text = Rdr("要介護度").ToString
            ' Only a flag of exactly 1 checks the special-area box.
            If Rdr("施術所特別地域FLG") = 1 Then
                施術所_特別地域.Checked = True
            End If
            ' The distance is written with one decimal place, a leading zero and no digit
            ' grouping. For example, 3 becomes "3.0" and 0.5 becomes "0.5". This text is later
            ' parsed back as the clinic distance when a day's visit place is index 1.
            If Rdr("施術所距離") > 0 Then
                施術所_距離.Text = FormatNumber(Rdr("施術所距離"), 1, TriState.True, TriState.False, TriState.False) '小数第一位まで
            End If
            ' Only a stored 1 checks continuous issuing. The check box itself stays disabled until
            ' the end of a complete load.
            If Rdr("連続発行FLG") = 1 Then
                連続発行FLG.Checked = True
            End If
            ' The receipt settings go into K-prefixed fields, not controls on this form. ToString
            ' turns a database null into an empty string.
            K領収書年号 = Rdr("領収書（年号）").ToString
            K領収書年 = Rdr("領収書（年）").ToString
            K領収書月 = Rdr("領収書（月）").ToString
            K領収書日 = Rdr("領収書（日）").ToString
            K領収書保険名 = Rdr("領収書（保険外名）").ToString
            If Rdr("領収書（保険外料金）") > 0 Then
                ' Whole yen with grouping, e.g. 12000 shows as "12,000".
                K領収書保険外 = FormatNumber(Rdr("領収書（保険外料金）"), 0, TriState.True, TriState.UseDefault, TriState.True)
            End If
            K領収書備考 = Rdr("領収書（備考）").ToString
            ' These three values are assigned as they come from the reader, without ToString,
            ' unlike the receipt fields above.
            K領収書形式 = Rdr("領収書（形式）")
            K申請者名印字FLG = Rdr("申請者名印字FLG")
            K連合会福祉番号FLG = Rdr("連合会福祉番号FLG")
            ' 転帰 is stored starting at 1. A stored 0 becomes -1, which leaves no item selected.
            F施術シート.転帰.SelectedIndex = Rdr("転帰") - 1
            ' When 集計月度 is null or not a date, the month label on the 施術 sheet keeps its current
            ' text.
            If IsDate(Rdr("集計月度")) Then
                ' The year is formatted through CI_jaJP in era form, and the month is appended as
                ' a plain number.
                F施術シート.集計月度.Text = Date.Parse(Rdr("集計月度")).ToString("ggy", CI_jaJP) & "年" &
                                        Rdr("集計月度").Month & "月分"
            End If
            ' The receipt count is assigned as the raw column value, so it depends on implicit
            ' conversion to the Text property.
            F施術シート.提出回数.Text = Rdr("レセプト回数")
            ' 返戻FLG picks one of two check boxes: 1 checks 返戻会 and 2 checks 返戻保. Any other value
            ' leaves both as they were.
            If Rdr("返戻FLG") = 1 Then
                F施術シート.Chk_返戻会.Checked = True
            ElseIf Rdr("返戻FLG") = 2 Then
                F施術シート.Chk_返戻保.Checked = True
            End If
            ' Only a flag of 1 checks the first-visit fee on the 施術 sheet.
            If Rdr("初検料FLG") = 1 Then
                F施術シート.Chk_初検料.Checked = True
            End If
            ' 同意区別 chooses the document type on the 傷病 sheet: 0 is 同意書, 1 is 診断書 and 2 is その他.
            If Rdr("同意区別") = 0 Then
                F傷病シート.Opt_同意書.Checked = True
            ElseIf Rdr("同意区別") = 1 Then
                F傷病シート.Opt_診断書.Checked = True
            ElseIf Rdr("同意区別") = 2 Then
                F傷病シート.Opt_その他.Checked = True
            End If
            ' These three welfare values are read from the main patient table but are shown on the
            ' 保険証 sheet.
            F保険証シート.福祉番号.Text = Rdr("（まる福）福祉番号").ToString
            F保険証シート.市町村名.Text = Rdr("（まる福）市町村名").ToString
            F保険証シート.受給者番号.Text = Rdr("（まる福）受給者番号").ToString
            ' Each reader is closed before the shared Cmd runs its next query, and the same close
            ' is repeated after every table.
            Rdr.Close()

            '往療データ読込（最大往療データ件数）
            Dim iCnt As Integer = 0
            患者ID条件設定("SELECT TOP 15 * FROM [E_患者シート（往療）] WHERE (患者ID=@患者ID) ORDER BY 行")
            ' TOP 15 with ORDER BY 行 fills array entries 0 to 14 in row order. The later loop
            ' reads entries 0 to 15, so M往療明細データ must have at least 16 entries.
            Rdr = Cmd.ExecuteReader
            Cmd.Parameters.Clear()
            While Rdr.Read
                ' Each row writes entry iCnt. Entries from iCnt onward are not written by this
                ' loop.
                M往療明細データ(iCnt).往療ID = Rdr("往療ID").ToString()
                M往療明細データ(iCnt).前患家名 = Rdr("前患家名").ToString()
                M往療明細データ(iCnt).住所 = Rdr("住所").ToString()
                ' The distance is stored as one-decimal text. The treatment-day step later turns
                ' it back into a number with Decimal.TryParse to decide whether a day's visit box
                ' is shown.
                M往療明細データ(iCnt).距離 = FormatNumber(Rdr("距離"), 1, TriState.True, TriState.False, TriState.False) '小数第一位まで
                M往療明細データ(iCnt).特別地域 = Rdr("特別地域FLG")
                iCnt += 1
            End While
            ' Closing here frees Cmd before the body chart query.
            Rdr.Close()
            ' Called directly after the array is filled. Loading the data raises no scroll event.
            VScrollBar_ValueChanged(VScrollBar, Nothing)

            '人体図データ読込
            ToolStripStatusLabel.Text = "人体図データ 読込中..."
            ' Lets the new status text paint before the body chart query blocks the UI thread.
            Application.DoEvents()
            患者ID条件設定("SELECT * FROM [E_患者シート（人体図）] WHERE (患者ID=@患者ID)")
            Rdr = Cmd.ExecuteReader
            Cmd.Parameters.Clear()
            If Rdr.HasRows Then
                Rdr.Read()
                ' For each first-level flag equal to 1, the check box is ticked and the matching
                ' shape gets FillStyle value 2. A flag of 0 leaves both untouched.
                If Rdr("前右腕") = 1 Then
                    Chk_前右腕.Checked = True
                    Shape_前右腕.FillStyle = CType(2, FillStyle)
                End If
                If Rdr("前右足") = 1 Then
                    Chk_前右足.Checked = True
                    Shape_前右足.FillStyle = CType(2, FillStyle)
                End If
                If Rdr("前体幹") = 1 Then
                    Chk_前体幹.Checked = True
                    Shape_前体幹.FillStyle = CType(2, FillStyle)
                End If
                If Rdr("前左腕") = 1 Then
                    Chk_前左腕.Checked = True
                    Shape_前左腕.FillStyle = CType(2, FillStyle)
                End If
                If Rdr("前左足") = 1 Then
                    Chk_前左足.Checked = True
                    Shape_前左足.FillStyle = CType(2, FillStyle)
                End If
                If Rdr("後左腕") = 1 Then
                    Chk_後左腕.Checked = True
                    Shape_後左腕.FillStyle = CType(2, FillStyle)
                End If
                If Rdr("後左足") = 1 Then
                    Chk_後左足.Checked = True
                    Shape_後左足.FillStyle = CType(2, FillStyle)
                End If
                If Rdr("後左肩") = 1 Then
                    Chk_後左肩.Checked = True
                    Shape_後左肩.FillStyle = CType(2, FillStyle)
                End If
                If Rdr("後首") = 1 Then
                    Chk_後首.Checked = True
                    Shape_後首.FillStyle = CType(2, FillStyle)
                End If
                If Rdr("後体幹") = 1 Then
                    Chk_後体幹.Checked = True
                    Shape_後体幹.FillStyle = CType(2, FillStyle)
                End If
                If Rdr("後腰") = 1 Then
                    Chk_後腰.Checked = True
                    Shape_後腰.FillStyle = CType(2, FillStyle)
                End If
                If Rdr("後右肩") = 1 Then
                    Chk_後右肩.Checked = True
                    Shape_後右肩.FillStyle = CType(2, FillStyle)
                End If
                If Rdr("後右腕") = 1 Then
                    Chk_後右腕.Checked = True
                    Shape_後右腕.FillStyle = CType(2, FillStyle)
                End If
                If Rdr("後右足") = 1 Then
                    Chk_後右足.Checked = True
                    Shape_後右足.FillStyle = CType(2, FillStyle)
                End If
                ' The second-level flag passes the first-level check box and shape, so it runs
                ' after all the first-level flags above are set.
                If Rdr("前右腕2") = 1 Then
                    Chk_前右腕2.Checked = True
                    人体図FillColor(Chk_前右腕, Shape_前右腕)
                End If
                If Rdr("前右足2") = 1 Then
                    Chk_前右足2.Checked = True
                    人体図FillColor(Chk_前右足, Shape_前右足)
                End If
                If Rdr("前体幹2") = 1 Then
                    Chk_前体幹2.Checked = True
                    人体図FillColor(Chk_前体幹, Shape_前体幹)
                End If
                If Rdr("前左腕2") = 1 Then
                    Chk_前左腕2.Checked = True
                    人体図FillColor(Chk_前左腕, Shape_前左腕)
                End If
                If Rdr("前左足2") = 1 Then
                    Chk_前左足2.Checked = True
                    人体図FillColor(Chk_前左足, Shape_前左足)
                End If
                If Rdr("後左腕2") = 1 Then
                    Chk_後左腕2.Checked = True
                    人体図FillColor(Chk_後左腕, Shape_後左腕)
                End If
                If Rdr("後左足2") = 1 Then
                    Chk_後左足2.Checked = True
                    人体図FillColor(Chk_後左足, Shape_後左足)
                End If
                If Rdr("後左肩2") = 1 Then
                    Chk_後左肩2.Checked = True
                    人体図FillColor(Chk_後左肩, Shape_後左肩)
                End If
                If Rdr("後首2") = 1 Then
                    Chk_後首2.Checked = True
                    人体図FillColor(Chk_後首, Shape_後首)
                End If
                If Rdr("後体幹2") = 1 Then
                    Chk_後体幹2.Checked = True
                    人体図FillColor(Chk_後体幹, Shape_後体幹)
                End If
                If Rdr("後腰2") = 1 Then
                    Chk_後腰2.Checked = True
                    人体図FillColor(Chk_後腰, Shape_後腰)
                End If
                If Rdr("後右肩2") = 1 Then
                    Chk_後右肩2.Checked = True
                    人体図FillColor(Chk_後右肩, Shape_後右肩)
                End If
                If Rdr("後右腕2") = 1 Then
                    Chk_後右腕2.Checked = True
                    人体図FillColor(Chk_後右腕, Shape_後右腕)
                End If
                If Rdr("後右足2") = 1 Then
                    Chk_後右足2.Checked = True
                    人体図FillColor(Chk_後右足, Shape_後右足)
                End If
                ' Redraws the chart once, after every shape has been updated.
                Panel右.Refresh()

                ' The four limb flags only tick check boxes. Unlike the chart parts, they have no
                ' shape to fill.
                If Rdr("変形徒手（右上肢）") = 1 Then
                    Chk_右上肢.Checked = True
                End If
                If Rdr("変形徒手（左上肢）") = 1 Then
                    Chk_左上肢.Checked = True
                End If
                If Rdr("変形徒手（右下肢）") = 1 Then
                    Chk_右下肢.Checked = True
                End If
                If Rdr("変形徒手（左下肢）") = 1 Then
                    Chk_左下肢.Checked = True
                End If

            End If
            ' The reader is closed whether or not a body chart row was found.
            Rdr.Close()
            ' In mode "3" (delete), loading stops after the body chart. Only the delete button is
            ' enabled, and the later sheets stay unloaded.
            If Mid(処理区分.SelectedItem, 1, 1) = "3" Then
                ' Delete mode returns here after enabling 削除. 患者ID, 検索 and the panels keep their
                ' earlier state because the unlock steps at the end are never reached.
                ToolStripStatusLabel.Text = ""
                '削除の為、傷病録以降は読込まない。
                Btn_削除.Enabled = True
                患者ID.SelectAll()
                Exit Sub

            End If

            '傷病データ読込
            ToolStripStatusLabel.Text = "傷病データ 読込中..."
            ' Lets the status text paint before the sickness query.
            Application.DoEvents()
            患者ID条件設定("SELECT * FROM [E_患者シート（傷病）] WHERE (患者ID=@患者ID)")
            Rdr = Cmd.ExecuteReader
            Cmd.Parameters.Clear()
            If Rdr.HasRows Then
                Rdr.Read()
                ' All sickness fields are written into F傷病シート. 施術経過所見 is the exception and goes to
                ' the 施術 sheet.
                With F傷病シート
                    .発病年号.Text = Rdr("発病年月日（年号）").ToString
                    .発病年.Text = Rdr("発病年月日（年）").ToString
                    .発病月.Text = Rdr("発病年月日（月）").ToString
                    .発病日.Text = Rdr("発病年月日（日）").ToString
                    ' The onset date is kept both in the 傷病 sheet boxes and in K-prefixed fields,
                    ' and both copies are filled from the same four columns.
                    K発病年号 = Rdr("発病年月日（年号）").ToString
                    K発病年 = Rdr("発病年月日（年）").ToString
                    K発病月 = Rdr("発病年月日（月）").ToString
                    K発病日 = Rdr("発病年月日（日）").ToString
                    .初療年号.Text = Rdr("初療年月日（年号）").ToString
                    ' The era is always copied, but each initial-treatment date part is copied
                    ' only when it is above 0.
                    If Rdr("初療年月日（年）") > 0 Then
                        .初療年.Text = Rdr("初療年月日（年）").ToString
                    End If
                    If Rdr("初療年月日（月）") > 0 Then
                        .初療月.Text = Rdr("初療年月日（月）").ToString
                    End If
                    If Rdr("初療年月日（日）") > 0 Then
                        .初療日.Text = Rdr("初療年月日（日）").ToString
                    End If
                    .傷病名.Text = Rdr("傷病名").ToString
                    .傷病名その他.Text = Rdr("傷病名（その他）").ToString
                    .傷病名付記.Text = Rdr("傷病名（付記）").ToString
                    .主要症状.Text = Rdr("主要症状").ToString
                    ' 業務上外第三者 is also stored starting at 1, so 1 selects the first item.
                    .業務上外.SelectedIndex = Rdr("業務上外第三者") - 1
                    ' These free-text columns are copied with ToString, so a null becomes an empty
                    ' box rather than raising an error.
                    .業務上その他.Text = Rdr("業務上その他").ToString
                    .発病の原因.Text = Rdr("発病原因及びその経過").ToString
                    .レセプト摘要.Text = Rdr("ﾚｾﾌﾟﾄ摘要").ToString
                    .既往症.Text = Rdr("既往症").ToString
                    .症状.Text = Rdr("症状").ToString
                    .経過等1.Text = Rdr("経過等1").ToString
                    .経過等2.Text = Rdr("経過等2").ToString
                    .施術録備考.Text = Rdr("施術録備考").ToString
                    F施術シート.経過所見.Text = Rdr("施術経過所見").ToString
                    .同意医師名.Text = Rdr("同意医師名").ToString
                    .同意フリガナ.Text = Rdr("同意医師ｶﾅ").ToString
                    .同意病院名.Text = Rdr("同意病院名").ToString
                    .同意住所.Text = Rdr("同意所在地").ToString
                    ' FindString matches by prefix. An era value that begins an existing item
                    ' counts as found and is not added. Otherwise the value is added so the Text
                    ' assignment below can show it.
                    If .同意年号.FindString(Rdr("同意年月日（年号）").ToString) < 0 Then .同意年号.Items.Add(Rdr("同意年月日（年号）").ToString)
                    ' Setting Text after the possible Add lets an era that was missing from the
                    ' list still show in the box.
                    .同意年号.Text = Rdr("同意年月日（年号）").ToString
                    If Rdr("同意年月日（年）") > 0 Then
                        .同意年.Text = Rdr("同意年月日（年）")
                    End If
                    If Rdr("同意年月日（月）") > 0 Then
                        .同意月.Text = Rdr("同意年月日（月）")
                    End If
                    If Rdr("同意年月日（日）") > 0 Then
                        .同意日.Text = Rdr("同意年月日（日）")
                    End If
                    ' The start of the care period follows the same find-or-add steps as the
                    ' consent date era.
                    If .同意自年号.FindString(Rdr("同意要加療期間_自（年号）").ToString) < 0 Then .同意自年号.Items.Add(Rdr("同意要加療期間_自（年号）").ToString)
                    .同意自年号.Text = Rdr("同意要加療期間_自（年号）").ToString
                    If Rdr("同意要加療期間_自（年）") > 0 Then
                        .同意自年.Text = Rdr("同意要加療期間_自（年）")
                    End If
                    If Rdr("同意要加療期間_自（月）") > 0 Then
                        .同意自月.Text = Rdr("同意要加療期間_自（月）")
                    End If
                    If Rdr("同意要加療期間_自（日）") > 0 Then
                        .同意自日.Text = Rdr("同意要加療期間_自（日）")
                    End If
                    ' The end of the care period follows the same steps. Its date parts are copied
                    ' only when above 0.
                    If .同意至年号.FindString(Rdr("同意要加療期間_至（年号）").ToString) < 0 Then .同意至年号.Items.Add(Rdr("同意要加療期間_至（年号）").ToString)
                    .同意至年号.Text = Rdr("同意要加療期間_至（年号）").ToString
                    If Rdr("同意要加療期間_至（年）") > 0 Then
                        .同意至年.Text = Rdr("同意要加療期間_至（年）")
                    End If
                    If Rdr("同意要加療期間_至（月）") > 0 Then
                        .同意至月.Text = Rdr("同意要加療期間_至（月）")
                    End If
                    If Rdr("同意要加療期間_至（日）") > 0 Then
                        .同意至日.Text = Rdr("同意要加療期間_至（日）")
                    End If
                    ' Each box is checked only when its stored flag is exactly 1, and any other
                    ' value unchecks it. Both boxes may be checked again at the end from the
                    ' M-prefixed option flags.
                    .Chk_同意期間指定.Checked = IIf(Rdr("同意期間の指定FLG") = 1, True, False)
                    .chk_同意傷病名.Checked = IIf(Rdr("同意傷病名FLG") = 1, True, False)
                    .依頼書症状.Text = Rdr("依頼書（症状）").ToString
                    .依頼書施術内容.Text = Rdr("依頼書（施術内容）").ToString
                    .紹介状.Text = Rdr("紹介状").ToString
                    .紹介年号.Text = Rdr("紹介日（年号）").ToString
                    If Rdr("紹介日（年）") > 0 Then
                        .紹介年.Text = Rdr("紹介日（年）")
                    End If
                    If Rdr("紹介日（月）") > 0 Then
                        .紹介月.Text = Rdr("紹介日（月）")
                    End If
                    If Rdr("紹介日（日）") > 0 Then
                        .紹介日.Text = Rdr("紹介日（日）")
                    End If
                End With
            End If
            Rdr.Close()

            '保険証データ読込
            ToolStripStatusLabel.Text = "保険証データ 読込中..."
            Application.DoEvents()
            患者ID条件設定("SELECT * FROM [E_患者シート（保険証）] WHERE (患者ID=@患者ID)")
            ' The insurance card query uses the same parameter helper. A patient with no card row
            ' leaves the 保険証 sheet as it was.
            Rdr = Cmd.ExecuteReader
            Cmd.Parameters.Clear()
            If Rdr.HasRows Then
                Rdr.Read()
                With F保険証シート
                    .保険者番号.Text = Rdr("保険者番号").ToString
                    .保険者名.Text = Rdr("保険者名").ToString
                    .後高_市町村名.Text = Rdr("市町村名").ToString
                    .所在地.Text = Rdr("保険者所在地").ToString
                    .記号.Text = Rdr("被保険者証記号").ToString
                    .番号.Text = Rdr("被保険者証番号").ToString
                    .氏名.Text = Rdr("被保険者名").ToString
                    .カナ.Text = Rdr("被保険者ｶﾅ").ToString
                    ' The card's own 性別 column sets the sex on the 保険証 sheet, apart from the
                    ' patient's sex loaded earlier.
                    If Rdr("性別") = 1 Then
                        .Opt_女性.Checked = True
                    End If
                    ' The era is chosen by code through SelectedValue, while the date parts below
                    ' are typed text.
                    .年号.SelectedValue = Rdr("生年月日（年号ｺｰﾄﾞ）")
                    If Rdr("生年月日（年）") > 0 Then
                        .年.Text = Rdr("生年月日（年）")
                    End If
                    If Rdr("生年月日（月）") > 0 Then
                        .月.Text = Rdr("生年月日（月）")
                    End If
                    If Rdr("生年月日（日）") > 0 Then
                        .日.Text = Rdr("生年月日（日）")
                    End If
                    .郵便番号.Text = Rdr("郵便番号").ToString
                    .住所.Text = Rdr("住所").ToString
                    .住所カナ.Text = Rdr("住所ｶﾅ").ToString
                    .電話番号.Text = Rdr("電話番号").ToString
                    ' The qualification date follows the same rule: the era is always copied, and
                    ' each part only when above 0.
                    .資格年号.Text = Rdr("資格取得（年号）").ToString
                    If Rdr("資格取得（年）") > 0 Then
                        .資格年.Text = Rdr("資格取得（年）")
                    End If
                    If Rdr("資格取得（月）") > 0 Then
                        .資格月.Text = Rdr("資格取得（月）")
                    End If
                    If Rdr("資格取得（日）") > 0 Then
                        .資格日.Text = Rdr("資格取得（日）")
                    End If
                    .事業所名称.Text = Rdr("事業所の名称").ToString
                    .事業所所在地.Text = Rdr("事業所の所在地").ToString
                    ' The patient's own address and phone are kept in separate columns from the
                    ' insured person's address above, and they fill separate boxes.
                    .患者_郵便番号.Text = Rdr("患者郵便番号").ToString
                    .患者_住所.Text = Rdr("患者住所").ToString
                    .患者_住所カナ.Text = Rdr("患者住所ｶﾅ").ToString
                    .患者_電話番号.Text = Rdr("患者電話番号").ToString
                End With
            End If
            Rdr.Close()

            '報告書データ読込
            ToolStripStatusLabel.Text = "報告書データ 読込中..."
            Application.DoEvents()
            患者ID条件設定("SELECT * FROM [E_患者シート（報告書）] WHERE (患者ID=@患者ID)")
            Rdr = Cmd.ExecuteReader
            Cmd.Parameters.Clear()
            ' A patient with no report row leaves the 報告書 sheet as it was.
            If Rdr.HasRows Then
                Rdr.Read()
                With F報告書シート
                    .評価年号.Text = Rdr("評価日（年号）").ToString
                    If Rdr("評価日（年）") > 0 Then
                        .評価年.Text = Rdr("評価日（年）")
                    End If
                    If Rdr("評価日（月）") > 0 Then
                        .評価月.Text = Rdr("評価日（月）")
                    End If
                    If Rdr("評価日（日）") > 0 Then
                        .評価日.Text = Rdr("評価日（日）")
                    End If
                    ' Each symptom box is checked only when its flag is exactly 1.
                    If Rdr("症状（筋麻痺）") = 1 Then
                        .chk_筋麻痺.Checked = True
                    End If
                    If Rdr("症状（関節拘縮）") = 1 Then
                        .chk_関節拘縮.Checked = True
                    End If
                    .症状その他.Text = Rdr("症状（その他）").ToString
                    ' These basic-movement codes are stored starting at 0 and are used directly as
                    ' the list index, unlike 転帰.
                    .寝返り.SelectedIndex = Rdr("基本動作（寝返り）")
                    ' Each of these stored values must be a valid item position in its combo box,
                    ' or setting SelectedIndex raises ArgumentOutOfRangeException.
                    .起き上がり.SelectedIndex = Rdr("基本動作（起き上がり）")
                    .座位.SelectedIndex = Rdr("基本動作（座位）")
                    .立ち上がり.SelectedIndex = Rdr("基本動作（立ち上がり）")
                    .立位.SelectedIndex = Rdr("基本動作（立位）")
                    .痛みの強さ.SelectedIndex = Rdr("痛みの強さ")
                    ' 1 means no evaluation and 2 means evaluated. Any other value checks neither
                    ' button.
                    Select Case Rdr("前月の評価")
                        Case 1
                            .Opt_評価無し.Checked = True
                        Case 2
                            .Opt_評価有り.Checked = True
                    End Select
                    ' 改善の変化 is also used directly as a list position, under the same range rule.
                    .改善変化.SelectedIndex = Rdr("改善の変化")
                    .必要な理由.Text = Rdr("必要な理由").ToString
                    ' Only a flag of exactly 1 checks the report-issued box. The issue date below
                    ' is loaded whatever the flag's value.
                    If Rdr("施術報告書交付FLG") = 1 Then
                        .chk_交付.Checked = True
                    End If
                    .交付年号.Text = Rdr("交付日（年号）").ToString
                    If Rdr("交付日（年）") > 0 Then
                        .交付年.Text = Rdr("交付日（年）")
                    End If
                    If Rdr("交付日（月）") > 0 Then
                        .交付月.Text = Rdr("交付日（月）")
                    End If
                    If Rdr("交付日（日）") > 0 Then
                        .交付日.Text = Rdr("交付日（日）")
                    End If
                    ' The previous-issue era uses the find-or-add step, and only a year and month
                    ' follow it. This date has no day part.
                    If .前回交付年号.FindString(Rdr("前回交付日（年号）").ToString) < 0 Then .前回交付年号.Items.Add(Rdr("前回交付日（年号）").ToString)
                    .前回交付年号.Text = Rdr("前回交付日（年号）").ToString
                    If Rdr("前回交付日（年）") > 0 Then
                        .前回交付年.Text = Rdr("前回交付日（年）")
                    End If
                    If Rdr("前回交付日（月）") > 0 Then
                        .前回交付月.Text = Rdr("前回交付日（月）")
                    End If
                    .施術報告内容.Text = Rdr("施術報告書（内容）").ToString
                    .施術報告経過.Text = Rdr("施術報告書（経過）").ToString
                    .施術報告特記.Text = Rdr("施術報告書（特記）").ToString
                    .施術報告平均.Text = Rdr("施術報告書（平均）").ToString
                End With
            End If
            ' Closed before the day grid is rebuilt, because that step runs its own query on the
            ' same Cmd.
            Rdr.Close()

            '施術シート読込
            ToolStripStatusLabel.Text = "施術データ 読込中..."
            Application.DoEvents()
            'リセットする
            With F施術シート
                ' 画面制御FLG is set to "1" before the day rows are rebuilt.
                .画面制御FLG.Text = "1"
                ' The number of day rows follows the month in M月度, which must parse as a date. For
                ' February 2024 this gives 29 rows, I = 0 to 28.
                For I = 0 To Date.DaysInMonth(DateTime.Parse(M月度).Year, DateTime.Parse(M月度).Month) - 1
                    ' Each day's list is emptied first, so place names from a previously loaded
                    ' patient do not remain.
                    .Ctrl_前患家名(I).Items.Clear()
                    ' The first two items must stay in this order: "－" at index 0 and "施術所" at
                    ' index 1. The day colouring and the distance lookup below both depend on
                    ' these positions.
                    .Ctrl_前患家名(I).Items.Add("－")
                    .Ctrl_前患家名(I).Items.Add("施術所")
                Next
                ' Every non-empty visit name is added to every day's list, so any day can pick any
                ' stored visit place.
                For I = 0 To 15
                    For J = 0 To Date.DaysInMonth(DateTime.Parse(M月度).Year, DateTime.Parse(M月度).Month) - 1
                        If Not String.IsNullOrEmpty(M往療明細データ(I).前患家名) Then
                            ' Names are added in array order and empty ones are skipped, so item 2
                            ' maps to entry 0 only while the filled names start at entry 0 with no
                            ' gaps.
                            .Ctrl_前患家名(J).Items.Add(M往療明細データ(I).前患家名)
                        End If
                    Next
                Next
                患者ID条件設定("SELECT * FROM [E_患者シート（施術）] WHERE (患者ID=@患者ID)")
                ' The treatment row holds one set of numbered columns per day of the month.
                Rdr = Cmd.ExecuteReader
                Cmd.Parameters.Clear()
                If Rdr.HasRows Then
                    Rdr.Read()
                    For I = 0 To Date.DaysInMonth(DateTime.Parse(M月度).Year, DateTime.Parse(M月度).Month) - 1
                        ' Database columns are numbered from 1 (施術A1 to 施術A31), while the control
                        ' arrays start at 0.
                        Dim J As Integer = I + 1

                        ' 施術A counts as a treatment day at 1 or more, and its number is shown in
                        ' 施術FLG. 施術B counts only at exactly 1. 施術C is read only on days that
                        ' already passed this test.
                        If Rdr("施術A" & J) >= 1 OrElse Rdr("施術B" & J) = 1 Then
                            ' LightGreen marks a treatment day. When visits are on, it may be
                            ' replaced below by Khaki or IndianRed depending on the chosen place.
                            .Ctrl_日(I).BackColor = Color.LightGreen
                            If Rdr("施術A" & J) >= 1 Then
                                .Ctrl_施術A(I).Checked = True
                                .Ctrl_施術A(I).Font = New Font(.KH施術.Font.Name, 13, FontStyle.Bold)
                                .Ctrl_施術A(I).BackColor = Color.Orange
                                .Ctrl_施術FLG(I).Text = Rdr("施術A" & J).ToString
                            End If
                            If Rdr("施術B" & J) = 1 Then
                                .Ctrl_施術B(I).Checked = True
                                .Ctrl_施術B(I).Font = New Font(.KH施術.Font.Name, 13, FontStyle.Bold)
                                .Ctrl_施術B(I).BackColor = Color.Orange
                            End If
                            If Rdr("施術C" & J) = 1 Then
                                .Ctrl_施術C(I).Checked = True
                                .Ctrl_施術C(I).Font = New Font(.KH施術.Font.Name, 13, FontStyle.Bold)
                                .Ctrl_施術C(I).BackColor = Color.Orange
                            End If
                            '前患家名※施術日のみ
                            If Opt_往療あり.Checked = True Then
                                ' The place box appears only on treatment days and only when 往療あり
                                ' is checked. Other days keep their current visibility.
                                .Ctrl_前患家名(I).Visible = True
                                ' An empty stored name forces no selection. A non-empty name is
                                ' put into Text, which selects the list item with the same text.
                                If String.IsNullOrEmpty(Rdr("前患家名" & J).ToString) Then
                                    .Ctrl_前患家名(I).SelectedIndex = -1
                                Else
                                    .Ctrl_前患家名(I).Text = Rdr("前患家名" & J).ToString
                                End If
                                '日付枠の色
                                If .Ctrl_前患家名(I).SelectedIndex > 0 Then
                                    ' Index 0 ("－") keeps the green set above. Index 1 or higher
                                    ' turns Khaki, and -1 (no place chosen) turns IndianRed.
                                    .Ctrl_日(I).BackColor = Color.Khaki
                                ElseIf .Ctrl_前患家名(I).SelectedIndex < 0 Then
                                    .Ctrl_日(I).BackColor = Color.IndianRed
                                End If
                                '訪問施術(回数)※往療先が選択され距離が記録されている場合のみ
                                If .Ctrl_前患家名(I).SelectedIndex > 0 Then
                                    ' SelectedIndex 0 is "－" and 1 is "施術所", so subtracting 1
                                    ' makes 0 mean the clinic and 1 onward mean visit entries. For
                                    ' example, SelectedIndex 3 gives iSelectIdx 2, which reads 距離
                                    ' from M往療明細データ(1).
                                    Dim iSelectIdx As Integer = .Ctrl_前患家名(I).SelectedIndex - 1
                                    ' decKyori starts at 0, so a failed TryParse on either branch
                                    ' leaves it at 0.
                                    Dim decKyori As Decimal = 0
                                    If iSelectIdx = 0 Then
                                        ' iSelectIdx 0 means the clinic itself, so its distance
                                        ' comes from the 施術所_距離 box filled from the main table.
                                        Decimal.TryParse(施術所_距離.Text, decKyori)
                                    Else
                                        Decimal.TryParse(M往療明細データ(iSelectIdx - 1).距離, decKyori)
                                    End If
                                    ' A distance that is missing, zero or unparsable leaves
                                    ' decKyori at 0, and then the visit box stays hidden.
                                    If decKyori > 0 Then
                                        ' The visit box is shown only when the chosen place has a
                                        ' positive distance. It is checked only when 訪問施術 for that
                                        ' day is above 0.
                                        .Ctrl_訪問(I).Visible = True
                                        If Rdr("訪問施術" & J) > 0 Then
                                            .Ctrl_訪問(I).Checked = True
                                            ' Only values 1 to 4 get a label and colour. Any other
                                            ' positive value checks the box but leaves its text
                                            ' and colour as they were.
                                            Select Case Rdr("訪問施術" & J)
                                                Case 1
                                                    .Ctrl_訪問(I).Text = "訪１"
                                                    .Ctrl_訪問(I).BackColor = .HK訪問色1.BackColor
                                                Case 2
                                                    .Ctrl_訪問(I).Text = "訪２"
                                                    .Ctrl_訪問(I).BackColor = .HK訪問色2.BackColor
                                                Case 3
                                                    .Ctrl_訪問(I).Text = "訪３"
                                                    .Ctrl_訪問(I).BackColor = .HK訪問色3.BackColor
                                                Case 4
                                                    .Ctrl_訪問(I).Text = "訪４"
                                                    .Ctrl_訪問(I).BackColor = .HK訪問色4.BackColor
                                            End Select
                                            ' The bold font is applied whenever the day's stored
                                            ' value is positive, including values outside 1 to 4.
                                            .Ctrl_訪問(I).Font = New Font(.KH訪問.Font.Name, 11, FontStyle.Bold)
                                        End If
                                    End If
                                End If
                            End If
                            '施術者番号
                            If M従事施術者FLG = 1 Then
                                ' Practitioner numbers are shown only when M従事施術者FLG is 1, and
                                ' only on treatment days.
                                .Ctrl_施術者番号(I).Visible = True
                                ' A stored 0 leaves the number box as it is instead of showing
                                ' "0".
                                If Rdr("施術者番号" & J) <> 0 Then
                                    .Ctrl_施術者番号(I).Text = Rdr("施術者番号" & J).ToString
                                End If
                            End If
                        End If
                    Next
                End If
                ' The reader is closed whether or not a treatment row existed, so Cmd is free for
                ' the optional ID query below.
                Rdr.Close()

            End With

            '最終確認とオプションへの対応
            If M同意傷病名FLG = 1 Then
                ' These option flags are applied after the sickness load so that they win. A value
                ' of 1 forces the box on even when the stored flag was 0, while 0 leaves the
                ' loaded state.
                F傷病シート.chk_同意傷病名.Checked = True
            End If
            If M要加療期間FLG = 1 Then
                F傷病シート.Chk_同意期間指定.Checked = True
            End If
            '登録後の初期表示
            If Mid(処理区分.SelectedItem, 1, 1) = "4" Then
                ' This query takes no parameter. The one set earlier was already cleared after the
                ' last reader opened.
                Cmd.CommandText = "SELECT MAX(患者ID) AS ID FROM [E_患者シート]"
                ' In mode "4" the loaded data stay on screen, and the ID box is set to the next
                ' number after the highest existing ID. For example, a maximum of 37 gives "0038".
                ' The mode then returns to the first item.
                Dim iID As String = Convert.ToString(Cmd.ExecuteScalar())
                患者ID.Text = String.Format("{0:D4}", Integer.Parse(iID) + 1)
                処理区分.SelectedIndex = 0
            End If
            ' Only a complete load reaches this point. The ID box and search are locked and the
            ' editing panels and save button are enabled, so the user works on the loaded patient
            ' until the screen is reset.
            ToolStripStatusLabel.Text = ""
            患者ID.Enabled = False
            Btn_検索.Enabled = False
            Panel左.Enabled = True
            Panel右.Enabled = True
            連続発行FLG.Enabled = True
            Btn_保存.Enabled = True
            患者名.Focus()
        End If
    End Sub

    Private Sub 患者ID条件設定(ByVal sql As String)
        ' Clearing first, along with the clear after each ExecuteReader, means that only one @患者ID
        ' parameter is attached when the next SQL runs.
        Cmd.Parameters.Clear()
        Cmd.CommandText = sql
        Dim prm As System.Data.IDbDataParameter = Cmd.CreateParameter()
        prm.ParameterName = "@患者ID"
        ' The value is taken as the box's string, not the parsed Integer, and is sent through a
        ' parameter instead of being joined into the SQL text.
        prm.Value = 患者ID.Text
        Cmd.Parameters.Add(prm)
    End Sub


End Class
