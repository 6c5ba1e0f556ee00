' Button and key handlers for a patient-sheet form, plus a routine that resets it and its
' companion sheets. 画面クリア clears this form, the visit-detail array and rows, and the body diagram,
' then resets F傷病シート, F保険証シート, F報告書シート and F施術シート, reloads the injury-name list from M_傷病, and
' blanks the K-prefixed receipt and onset fields. 処理区分_KeyDown reads the first character of the
' chosen mode and either prepares a new record with the next ID or enables ID lookup. Save and
' delete both end by calling 画面クリア and sending focus back to mode or ID entry. The shared Cmd,
' Cnn, Rdr and OLETxn objects are reused across all of these handlers.
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class 患者シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Called after a successful save or delete, and may also be called elsewhere. It reuses the
    ''' shared Cmd to reload the injury list, so no other reader may be open on the connection at
    ''' that point.
    ''' </summary>
    Sub 画面クリア()

        '患者シート ============================================
        患者名.Text = ""                           '患者名
        カナ.Text = ""                             'カナ
        ' Checking one radio button unchecks the others in the same container, so setting the
        ' default option is enough to clear the group.
        Opt_男性.Checked = True                    '男性
        年号.SelectedIndex = -1                    '生年月日（年号）
        年号.SelectedIndex = -1                    '入力が戻らないため２度目を実行
        年.Text = ""                               '生年月日（年）
        月.Text = ""                               '生年月日（月）
        日.Text = ""                               '生年月日（日）
        年齢.Text = ""                             '年齢
        続柄.Text = ""                             '続柄
        続柄.SelectedIndex = -1
        Chk_世帯主でない本人.Checked = False       '世帯主でない本人
        '
        '保険情報
        保険種別.SelectedIndex = -1                '保険情報（種別）
        保険種別.SelectedIndex = -1                '入力が戻らないため２度目を実行
        '
        Opt_高齢負担1割.Checked = True             '高齢負担（１割・２割）
        '
        まる福.SelectedValue = 0                   '「○」福の種類
        自己負担額.Text = ""                       '自己負担
        Opt_自己負担なし.Checked = True            '自己負担なし
        ''''''施術の自己負担額窓口徴収金額によりパラメータ分け予定
        If Mまる福償還払FLG = 1 Then
            Chk_自己負担償還払FLG.Checked = True    '自己負担償還払
        Else
            Chk_自己負担償還払FLG.Checked = False    '自己負担償還払
        End If

        '
        Opt_鍼灸.Checked = True                    '施術（優先順位用鍼灸）
        '
        鍼灸施術内容.SelectedIndex = -1            '鍼灸施術内容
        鍼灸施術内容.SelectedIndex = -1            '入力が戻らないため２度目を実行
        マッサージ部位数.SelectedIndex = -1        '参考に実施マッサージ部位数
        マッサージ部位数2.SelectedIndex = -1        'マッサージ部位数２
        温罨法等.SelectedIndex = -1                '温罨法等
        Chk_電気針.Checked = False                 '電気
        Chk_電気温灸器.Checked = False
        Chk_電気光線器具.Checked = False

        'マッサージ（部位）
        Chk_右上肢.Checked = False
        Chk_左上肢.Checked = False
        Chk_右下肢.Checked = False
        Chk_左下肢.Checked = False

        '
        Opt_往療なし.Checked = True                '往療理由
        往療理由.Text = ""
        Chk_往療理由1.Checked = False
        Chk_往療理由2.Checked = False
        Chk_往療理由3.Checked = False
        要介護度.Text = ""                         '要介護度

        '施術所から往療先までの距離	特別地域加算
        VScrollBar.Value = 0
        施術所_距離.Text = ""
        施術所_特別地域.Checked = False

        '往療明細データ
        For ii = 0 To 15
            ' Clears the 16 stored visit-detail entries (indices 0 to 15), so the array must have
            ' at least 16 elements.
            M往療明細データ(ii).往療ID = ""
            M往療明細データ(ii).前患家名 = ""
            M往療明細データ(ii).住所 = ""
            M往療明細データ(ii).距離 = ""
            M往療明細データ(ii).特別地域 = 0
        Next

        For ii = 0 To 3
            ' Only four on-screen rows exist. Each row label is reset to its 1-based number, so
            ' ii=0 shows "1" and ii=3 shows "4".
            Ctrl_行(ii).Text = CStr(ii + 1) '2018.03.05
            Ctrl_往療ID(ii).Text = ""
            Ctrl_前患家名(ii).Text = ""
            Ctrl_住所(ii).Text = ""
            Ctrl_距離(ii).Text = ""
            Ctrl_特別地域(ii).Checked = False
        Next

        連続発行FLG.Checked = False

        '人体図
        Shape_前右腕.FillStyle = FillStyle.Solid
        ' All fourteen body-diagram shapes, front and back, get the same solid navy fill and
        ' border.
        Shape_前右腕.BorderColor = System.Drawing.Color.Navy
        Shape_前右腕.FillColor = System.Drawing.Color.Navy

        Shape_前右足.FillStyle = FillStyle.Solid
        Shape_前右足.BorderColor = System.Drawing.Color.Navy
        Shape_前右足.FillColor = System.Drawing.Color.Navy

        Shape_前体幹.FillStyle = FillStyle.Solid
        Shape_前体幹.BorderColor = System.Drawing.Color.Navy
        Shape_前体幹.FillColor = System.Drawing.Color.Navy

        Shape_前左腕.FillStyle = FillStyle.Solid
        Shape_前左腕.BorderColor = System.Drawing.Color.Navy
        Shape_前左腕.FillColor = System.Drawing.Color.Navy

        Shape_前左足.FillStyle = FillStyle.Solid
        Shape_前左足.BorderColor = System.Drawing.Color.Navy
        Shape_前左足.FillColor = System.Drawing.Color.Navy

        Shape_後左腕.FillStyle = FillStyle.Solid
        Shape_後左腕.BorderColor = System.Drawing.Color.Navy
        Shape_後左腕.FillColor = System.Drawing.Color.Navy

        Shape_後左足.FillStyle = FillStyle.Solid
        Shape_後左足.BorderColor = System.Drawing.Color.Navy
        Shape_後左足.FillColor = System.Drawing.Color.Navy

        Shape_後左肩.FillStyle = FillStyle.Solid
        Shape_後左肩.BorderColor = System.Drawing.Color.Navy
        Shape_後左肩.FillColor = System.Drawing.Color.Navy

        Shape_後首.FillStyle = FillStyle.Solid
        Shape_後首.BorderColor = System.Drawing.Color.Navy
        Shape_後首.FillColor = System.Drawing.Color.Navy

        Shape_後体幹.FillStyle = FillStyle.Solid
        Shape_後体幹.BorderColor = System.Drawing.Color.Navy
        Shape_後体幹.FillColor = System.Drawing.Color.Navy

        Shape_後腰.FillStyle = FillStyle.Solid
        Shape_後腰.BorderColor = System.Drawing.Color.Navy
        Shape_後腰.FillColor = System.Drawing.Color.Navy

        Shape_後右肩.FillStyle = FillStyle.Solid
        Shape_後右肩.BorderColor = System.Drawing.Color.Navy
        Shape_後右肩.FillColor = System.Drawing.Color.Navy

        Shape_後右腕.FillStyle = FillStyle.Solid
        Shape_後右腕.BorderColor = System.Drawing.Color.Navy
        Shape_後右腕.FillColor = System.Drawing.Color.Navy

        Shape_後右足.FillStyle = FillStyle.Solid
        Shape_後右足.BorderColor = System.Drawing.Color.Navy
        Shape_後右足.FillColor = System.Drawing.Color.Navy

        ' Repaints the right panel so the reset shape colours appear at once.
        Panel右.Refresh()
        ' The 28 region checkboxes (a plain box and a "2" box per region) are unchecked while the
        ' group is disabled, and the group is re-enabled afterwards.
        GroupBox_人体図.Enabled = False
        Chk_前右腕.Checked = False
        Chk_前右腕2.Checked = False
        Chk_前右足.Checked = False
        Chk_前右足2.Checked = False
        Chk_前体幹.Checked = False
        Chk_前体幹2.Checked = False
        Chk_前左腕.Checked = False
        Chk_前左腕2.Checked = False
        Chk_前左足.Checked = False
        Chk_前左足2.Checked = False
        Chk_後左腕.Checked = False
        Chk_後左腕2.Checked = False
        Chk_後左足.Checked = False
        Chk_後左足2.Checked = False
        Chk_後左肩.Checked = False
        Chk_後左肩2.Checked = False
        Chk_後首.Checked = False
        Chk_後首2.Checked = False
        Chk_後体幹.Checked = False
        Chk_後体幹2.Checked = False
        Chk_後腰.Checked = False
        Chk_後腰2.Checked = False
        Chk_後右肩.Checked = False
        Chk_後右肩2.Checked = False
        Chk_後右腕.Checked = False
        Chk_後右腕2.Checked = False
        Chk_後右足.Checked = False
        Chk_後右足2.Checked = False

        GroupBox_人体図.Enabled = True

        '傷病シート
        For Each ctrl As Control In F傷病シート.Controls
            ' Only direct children are visited, so controls inside nested containers are not
            ' touched. Each direct-child ComboBox must hold at least one item, because index 0 is
            ' set unconditionally.
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = ""
            ElseIf TypeOf ctrl Is ComboBox Then
                CType(ctrl, ComboBox).SelectedIndex = 0
            End If
        Next

        With F傷病シート
            .傷病名.Text = ""
            ' Runs after the loop, so if the onset-era combo is a direct child, index 2 overrides
            ' the 0 the loop gave it.
            .発病年号.SelectedIndex = 2

            .Opt_同意書.Checked = True
            ' Module flags decide the default check state: 1 means checked, anything else means
            ' unchecked.
            If M同意傷病名FLG = 1 Then
                .chk_同意傷病名.Checked = True
            Else
                .chk_同意傷病名.Checked = False
            End If
            If M要加療期間FLG = 1 Then
                .Chk_同意期間指定.Checked = True
            Else
                .Chk_同意期間指定.Checked = False
            End If

            ' Rebuilds the list from the master table with one item per row, in 傷病ID order.
            ' CommandText is overwritten on the shared Cmd.
            .傷病名.Items.Clear()
            Cmd.CommandText = "SELECT * FROM [M_傷病] ORDER BY 傷病ID"
            Rdr = Cmd.ExecuteReader()
            Do Until Rdr.Read() = False
                .傷病名.Items.Add(Rdr("傷病名").ToString)
            Loop
            ' The reader is closed so the connection can run later commands on Cmd.
            Rdr.Close()

        End With

        '保険証シート
        Dim t As 保険証シート
        t = F保険証シート
        ' Only TextBoxes are cleared in this loop; the insurance sheet's combos are reset one by
        ' one below.
        For Each ctrl As Control In F保険証シート.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = ""
            End If
        Next
        t.福祉番号.Text = ""
        t.市町村名.Text = ""
        t.受給者番号.Text = ""
        t.Opt_男性.Checked = True
        t.記号.Text = ""
        t.年号.SelectedIndex = -1
        ' Set twice, following the same pattern as the era combos on this form.
        t.年号.SelectedIndex = -1
        t.資格年号.SelectedIndex = 0

        '報告書シート
        For Each ctrl As Control In F報告書シート.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = ""
            ElseIf TypeOf ctrl Is ComboBox Then
                CType(ctrl, ComboBox).SelectedIndex = 0
            End If
        Next
        '保険情報
        For Each ctrl As Control In F報告書シート.Panelマ.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = ""
            ElseIf TypeOf ctrl Is ComboBox Then
                CType(ctrl, ComboBox).SelectedIndex = 0
            End If
        Next

        With F報告書シート
            .chk_筋麻痺.Checked = False
            .chk_関節拘縮.Checked = False
            .痛みの強さ.SelectedIndex = 0
            .Opt_評価無し.Checked = True
            .chk_交付.Checked = False
            .交付年号.SelectedIndex = 0
            .交付年.Text = ""
            .交付月.Text = ""
            .交付日.Text = ""
        End With

        '施術シート
        With F施術シート
            ' The width of KH施術 is used as the reference width for every per-day treatment column.
            Dim Kw施術W As Integer
            ' Held at "1" for the whole reset and set back to "0" at the end of this block.
            .画面制御FLG.Text = "1"
            Kw施術W = .KH施術.Width

            ' The row count comes from Ctrl_日, so every other Ctrl_ array indexed here must be at
            ' least as long.
            For ii = 0 To .Ctrl_日.Length - 1
                .Ctrl_施術A(ii).Checked = False   'RadioButton
                .Ctrl_施術B(ii).Checked = False   'RadioButton
                .Ctrl_施術C(ii).Checked = False   'RadioButton
                .Ctrl_訪問(ii).Checked = False    'RadioButton
                .Ctrl_施術A(ii).Text = ""
                .Ctrl_施術B(ii).Text = ""
                .Ctrl_施術C(ii).Text = ""
                .Ctrl_訪問(ii).Text = "訪問"
                .Ctrl_施術FLG(ii).Text = "0"      '施術や訪問がある場合はFLGをたてる。
                .Ctrl_施術A(ii).Visible = False
                .Ctrl_施術B(ii).Visible = False
                .Ctrl_施術C(ii).Visible = False
                .Ctrl_訪問(ii).Visible = False
                .Ctrl_前患家名(ii).SelectedIndex = -1
                ' The selection is cleared before the items, and the combo is then hidden.
                .Ctrl_前患家名(ii).Items.Clear()
                .Ctrl_前患家名(ii).Visible = False
                .Ctrl_施術者番号(ii).Text = ""
                .Ctrl_施術者番号(ii).Visible = False

                ' New fonts are built on each reset from KH施術's font name: size 12 for columns A
                ' to C and size 11 for the visit column.
                .Ctrl_施術A(ii).Font = New System.Drawing.Font(.KH施術.Font.Name, 12, FontStyle.Regular)
                .Ctrl_施術B(ii).Font = New System.Drawing.Font(.KH施術.Font.Name, 12, FontStyle.Regular)
                .Ctrl_施術C(ii).Font = New System.Drawing.Font(.KH施術.Font.Name, 12, FontStyle.Regular)
                .Ctrl_訪問(ii).Font = New System.Drawing.Font(.KH施術.Font.Name, 11, FontStyle.Regular)
                .Ctrl_施術A(ii).BackColor = SystemColors.Control
                .Ctrl_施術B(ii).BackColor = SystemColors.Control
                .Ctrl_施術C(ii).BackColor = SystemColors.Control
                .Ctrl_訪問(ii).BackColor = SystemColors.Control
                .Ctrl_日(ii).BackColor = SystemColors.Window

                ' Column A always takes the reference width. B is resized and moved only if its
                ' width differs, and is then placed 1 pixel inside A's right edge. For example, A
                ' at X=100 with width 40 puts B.Left at 139.
                .Ctrl_施術A(ii).Width = Kw施術W
                If .Ctrl_施術B(ii).Width <> Kw施術W Then
                    .Ctrl_施術B(ii).Width = Kw施術W
                    .Ctrl_施術B(ii).Left = .Ctrl_施術A(ii).Location.X + Kw施術W - 1
                End If
            Next

            ' Grid rows are cleared only when there are any.
            If .DataGridView.RowCount <> 0 Then
                .DataGridView.Rows.Clear()
            End If

            .転帰.SelectedIndex = 0
            .集計月度.SelectedIndex = 0

            .Chk_返戻会.Checked = False    '2000.12.01
            .Chk_返戻保.Checked = False    '2000.12.01

            .Chk_初検料.Checked = False
            .Chk_施術終了.Checked = False
            ' Submission count starts at "1", and the day counters start at "0".
            .提出回数.Text = "1"
            .経過所見.Text = ""
            .lbl_施術日数.Text = "0"
            .lbl_往療日数.Text = "0"

            .画面制御FLG.Text = "0"

            ' The findings box is aligned to its label's top and height, and uses the patient-name
            ' label's font size.
            .経過所見.Top = .lbl_経過所見.Top
            .経過所見.Height = .lbl_経過所見.Height
            .経過所見.Font = New System.Drawing.Font(.経過所見.Font.Name, .lbl_患者名.Font.Size, FontStyle.Regular)

        End With


        ' Receipt fields are cleared. Format and name-printing flags go to 0, while the federation
        ' welfare-number flag defaults to 1.
        K領収書年号 = ""
        K領収書年 = ""
        K領収書月 = ""
        K領収書日 = ""
        K領収書保険名 = ""
        K領収書保険外 = ""
        K領収書備考 = ""

        K領収書形式 = 0
        K申請者名印字FLG = 0
        K連合会福祉番号FLG = 1

        K発病年号 = ""
        K発病年 = ""
        K発病月 = ""
        K発病日 = ""

    End Sub

    ''' <summary>
    ''' Closes the form without saving.
    ''' </summary>
    Private Sub Btn_ESC_Click(eventSender As Object, eventArgs As EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the ID field's F1 key handling directly, as if F1 had been pressed in 患者ID.
    ''' </summary>
    Private Sub Btn_検索_Click(sender As Object, e As EventArgs) Handles Btn_検索.Click
        患者ID_KeyDown(患者ID, New KeyEventArgs(Keys.F1))
    End Sub

    ''' <summary>
    ''' Asks for confirmation first. The emptiness guard checks the patient name, while the rows are
    ''' deleted by the text in 患者ID.
    ''' </summary>
    Private Sub Btn_削除_Click(sender As Object, e As EventArgs) Handles Btn_削除.Click
        If MessageBox.Show("データ削除しますが、よろしいですか？" & vbCrLf & vbCrLf &
                           "患者名：" & 患者名.Text, "削除",
                           MessageBoxButtons.YesNo,
                           MessageBoxIcon.Question) = DialogResult.Yes Then
            If String.IsNullOrEmpty(患者名.Text.Trim()) Then
                MessageBox.Show("削除する[患者ID]を選択してください。", "削除", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' All seven table deletes run in one transaction and commit only if every one
            ' succeeds. The single parameter is reused because each statement has one positional
            ' placeholder.
            Try
                OLETxn = Cnn.BeginTransaction
                Cmd.Transaction = OLETxn
                Cmd.Parameters.Clear()
                Cmd.Parameters.AddWithValue("@患者ID", 患者ID.Text)

                Cmd.CommandText = "DELETE FROM [E_患者シート] WHERE (患者ID=?)"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "DELETE FROM [E_患者シート（往療）] WHERE (患者ID=?)"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "DELETE FROM [E_患者シート（施術）] WHERE (患者ID=?)"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "DELETE FROM [E_患者シート（傷病）] WHERE (患者ID=?)"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "DELETE FROM [E_患者シート（人体図）] WHERE (患者ID=?)"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "DELETE FROM [E_患者シート（保険証）] WHERE (患者ID=?)"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "DELETE FROM [E_患者シート（報告書）] WHERE (患者ID=?)"
                Cmd.ExecuteNonQuery()

                OLETxn.Commit()
            Catch ex As Exception
                ' Rolls back if a transaction was started, shows the message, and returns with the
                ' form unchanged.
                If OLETxn IsNot Nothing Then
                    OLETxn.Rollback()
                End If
                MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Err.Clear()
                Exit Sub
            Finally
                ' Runs on both success and failure, so later commands on the shared Cmd start
                ' without the @患者ID parameter.
                Cmd.Parameters.Clear()
            End Try

            画面クリア()
            患者ID.Text = ""
            患者ID.Enabled = False
            ' After a delete the form returns to mode selection, with ID entry, search and delete
            ' disabled.
            lbl_患者ID.Enabled = False
            Btn_検索.Enabled = False
            Btn_削除.Enabled = False

            処理区分.Enabled = True
            処理区分.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Steps run in a fixed order: visit check, treatment-sheet setup, save check, then save. The
    ''' first one that returns False stops the rest.
    ''' </summary>
    Private Sub Btn_保存_Click(sender As Object, e As EventArgs) Handles Btn_保存.Click
        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存",
                           MessageBoxButtons.YesNo,
                           MessageBoxIcon.Question) = DialogResult.Yes Then
            If 往療内容エラーチェック() = False Then Exit Sub

            If 施術シート設定() = False Then Exit Sub

            ' The treatment sheet's control flag is forced to "0" before the save check runs.
            F施術シート.画面制御FLG.Text = "0" '2013.10.06 
            If データ保存エラーチェック() = False Then Exit Sub

            If データ保存() = False Then Exit Sub

            画面クリア()
            ' Once saved, the input panels and save button stay disabled until a mode or ID is
            ' chosen again.
            Panel左.Enabled = False
            Panel右.Enabled = False
            連続発行FLG.Enabled = False
            Btn_保存.Enabled = False

            ' The mode's first character decides the next step. "1" returns to mode selection, "2"
            ' reopens ID entry, and other modes get nothing more here.
            Select Case Mid(処理区分.SelectedItem, 1, 1)
                Case "1"
                    '新規
                    患者ID.Text = ""
                    処理区分.Enabled = True
                    処理区分.Focus()
                    Exit Sub
                Case "2"
                    '再開
                    患者ID.Enabled = True
                    lbl_患者ID.Enabled = True
                    Btn_検索.Enabled = True
                    患者ID.Focus()
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Only the Enter key is handled.
    ''' </summary>
    Private Sub 処理区分_KeyDown(sender As Object, e As KeyEventArgs) Handles 処理区分.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter

                ' Mode "9" skips the Rockey_READ call. Every other mode stops if that call returns
                ' -999.
                If Mid(処理区分.SelectedItem, 1, 1) = "9" Then

                ElseIf Rockey_READ() = -999 Then
                    Exit Sub
                End If

                Select Case Mid(処理区分.SelectedItem, 1, 1)

                    Case "1"
                        '新規
                        Cmd.CommandText = "SELECT MAX(患者ID) AS ID FROM [E_患者シート]"
                        ' On an empty table the scalar is DBNull, which converts to "" and gives
                        ' "0001". Otherwise the maximum is parsed and incremented: "0041" becomes
                        ' 42, shown as "0042". The ID must be numeric, and values past 9999 give
                        ' five digits.
                        Dim wID As String = Convert.ToString(Cmd.ExecuteScalar())

                        If wID = "" Then
                            患者ID.Text = "0001"
                        Else
                            患者ID.Text = String.Format("{0:D4}", Integer.Parse(wID) + 1)
                        End If

                        続柄.SelectedIndex = 0
                        保険種別.SelectedIndex = 0
                        まる福.SelectedIndex = 0

                        連続発行FLG.Checked = True ' 2015.6.11

                        ' New records start with "不詳" as the work-related flag and the cause of
                        ' onset.
                        F傷病シート.業務上その他.Text = "不詳"
                        F傷病シート.発病の原因.Text = "不詳"

                        処理区分.Enabled = False
                        lbl_患者ID.Enabled = True
                        Panel左.Enabled = True
                        Panel右.Enabled = True
                        連続発行FLG.Enabled = True
                        Btn_保存.Enabled = True
                        患者名.Focus()

                    ' Modes 2, 3 and 4 share one path: mode selection is locked and the user must
                    ' enter or search for an ID.
                    Case "2", "3", "4"
                        '再開, 転帰入力, 再利用
                        Btn_検索.Enabled = True
                        処理区分.Enabled = False
                        患者ID.Enabled = True
                        lbl_患者ID.Enabled = True
                        患者ID.Focus()
                    ' Mode "9" closes the form.
                    Case "9"
                        Me.Close()
                    Case Else
                        ' Any other first character is rejected, and mode selection stays enabled.
                        MessageBox.Show("[処理区分]を確認してください。", "処理区分　不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Select
        End Select

    End Sub

End Class
