' Loads one patient's stored record into the calendar input form. Loading starts when Enter is
' pressed in the patient ID box, or after a patient is picked in the search dialog opened with F1.
' The handler reads the patient sheet and then its travel, injury, report, body-diagram and
' treatment tables in that order, through the shared Cmd and Rdr, and copies the values into form
' controls. It then derives the consent-period check and the treatment labels from those values
' and fills the per-day controls for the month in M月度. On success the editing controls are enabled
' and the ID box and search button are locked.
Imports System.Data.OleDb


Partial Public Class 施術カレンダー入力
    Inherits Form

    Private Sub 患者ID_KeyDown(Sender As Object, e As KeyEventArgs) Handles 患者ID.KeyDown
        ' Outer index over the travel entries when the per-day house lists are filled.
        Dim 訪問カウンタ As Integer
        Dim 施術日数 As Integer
        ' Holds 同意期間の指定FLG once it is read. It stays 0 when the patient has no injury row.
        Dim 同意期間の指定 As Integer
        ' Start of the consent period. It stays Date.MinValue when no start date is stored or the
        ' stored date does not parse, and that value disables the period check further down.
        Dim 要加療同意期間F As Date
        Dim 要加療同意期間T As Date
        Dim 要加療期間E As Date
        Dim 要加療期間1 As Date
        Dim 要加療期間2 As Date
        ' Display strings for the consent start and end. They default to "0000/00/00", which
        ' Date.TryParse rejects.
        Dim ST_要加療通知1 As String
        Dim ST_要加療通知2 As String

        Select Case e.KeyCode
            Case Keys.Enter
                '入力チェック
                Dim 患者番号 As Integer
                ' Only whole numbers are accepted, and surrounding spaces are trimmed first. Text
                ' such as "12a" shows the message and leaves the form unchanged.
                If Not Integer.TryParse(患者ID.Text.Trim, 患者番号) Then
                    MessageBox.Show("[患者ID]を確認して下さい。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                患者ID.Text = String.Format("{0:D4}", 患者番号)
                画面クリア()
患者読込:
                ' The Do block runs once and ends at Exit Do. The 患者読込 label just above it lets
                ' the F1 branch jump straight into loading.
                Do
                    ' A return value of -999 ends the handler before any query runs.
                    If Rockey_READ() = -999 Then Exit Sub
                    '患者情報の取得
                    ToolStripStatusLabel.Text = "患者データ 読込中..."
                    ' DoEvents lets the status label repaint before the query blocks the UI
                    ' thread. The same pattern is used before each later query.
                    Application.DoEvents()
                    ' 患者ID is matched as text. The four-digit padding above is what makes an entry
                    ' of "12" match the stored "0012".
                    Cmd.CommandText = "SELECT * FROM [E_患者シート] WHERE (患者ID='" & 患者ID.Text & "')"
                    Rdr = Cmd.ExecuteReader
                    ' An unknown ID shows the message and clears the status, and the form stays
                    ' cleared.
                    If Rdr.HasRows = False Then
                        Rdr.Close()
                        MessageBox.Show("該当する[患者ID]は登録されていません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                        ToolStripStatusLabel.Text = ""
                        Exit Sub
                    End If

                    Rdr.Read()
                    ' A record whose 機関ID differs from M機関ID is refused, and nothing from it is
                    ' copied to the form.
                    If Rdr("機関ID") <> M機関ID Then
                        MessageBox.Show("この患者データは、他の施術者が管理しています。" & vbCrLf &
                                        "読込出来ません。", "機関ID",
                                        MessageBoxButtons.OK, MessageBoxIcon.Hand)
                        Rdr.Close()
                        ToolStripStatusLabel.Text = ""
                        患者ID.SelectAll()
                        Exit Sub
                    End If

                    lbl_患者名.Text = Rdr("患者名").ToString
                    db保険種別.Text = Rdr("保険種別ｺｰﾄﾞ")
                    db負担割合.Text = Rdr("負担割合")
                    ' 施術種別 0 takes the massage path and any other value takes the acupuncture
                    ' path. The choice is kept in db施術別 as "0" or "1", and later steps branch on
                    ' that text.
                    If Rdr("施術種別") = 0 Then
                        db施術別.Text = "0"
                        ' Counts are copied only when positive, so zero leaves the box blank. A
                        ' blank 変肢数 later means no "変" label, and a blank マ部位数2 means a single
                        ' massage count.
                        If Rdr("ﾏｯｻｰｼﾞ部位数") > 0 Then dbマ部位数1.Text = Rdr("ﾏｯｻｰｼﾞ部位数")
                        If Rdr("ﾏｯｻｰｼﾞ部位数2") > 0 Then dbマ部位数2.Text = Rdr("ﾏｯｻｰｼﾞ部位数2")
                        If Rdr("変形徒手肢数") > 0 Then db変肢数.Text = Rdr("変形徒手肢数")
                        db温罨.Text = Rdr("温罨法等")
                    Else
                        db施術別.Text = "1"
                        db鍼灸.Text = Rdr("鍼灸施術内容ｺｰﾄﾞ").ToString
                        ' 鍼灸電療 is read as a string of digit flags: position 1 is the electric
                        ' needle, 2 the electric moxa device, 3 the light device. For example,
                        ' "101" sets the needle and light flags only.
                        If Mid(Rdr("鍼灸電療"), 1, 1) = 1 Then db電気針.Text = "1"
                        If Mid(Rdr("鍼灸電療"), 2, 1) = 1 Then db電気温灸器.Text = "1"
                        If Mid(Rdr("鍼灸電療"), 3, 1) = 1 Then db電気光線器具.Text = "1"
                    End If
                    ' Only the value "1" later makes the per-day house lists visible.
                    db往療.Text = Rdr("往療種別")

                    転帰.SelectedIndex = Rdr("転帰") - 1
                    ' Formats the month with the "ggy" pattern of CI_jaJP, giving the era and era
                    ' year, followed by the month number. A value that is not a date leaves the
                    ' box untouched.
                    If IsDate(Rdr("集計月度")) = True Then 集計月度.Text = Date.Parse(Rdr("集計月度")).ToString("ggy", CI_jaJP) & "年" & Rdr("集計月度").Month & "月分"

                    提出回数.Text = Rdr("レセプト回数")

                    ' The flag value 1 ticks 返戻会, 2 ticks 返戻保, and any other value ticks neither.
                    If Rdr("返戻FLG") = 1 Then
                        Chk_返戻会.Checked = True
                    ElseIf Rdr("返戻FLG") = 2 Then
                        Chk_返戻保.Checked = True
                    End If
                    If Rdr("初検料FLG") = 1 Then
                        Chk_初検料.Checked = True
                    End If
                    ' Slot 0 of 往療Gd内容 always describes the practice itself: its address from
                    ' M施術所住所 and its own distance and special-area flag. The 17 slots run from 0
                    ' to 16.
                    If Rdr("連続発行FLG") = 1 Then Btn_連続発行.Checked = True
                    '往療データ
                    ReDim 往療Gd内容(16)
                    往療Gd内容(0).行 = "0"
                    往療Gd内容(0).前患家名 = "施術所"
                    往療Gd内容(0).住所 = M施術所住所
                    往療Gd内容(0).距離 = Rdr("施術所距離")
                    往療Gd内容(0).特別地域 = Rdr("施術所特別地域FLG")
                    ' Each reader is closed before Cmd runs the next query, because Rdr is
                    ' reassigned every time.
                    Rdr.Close()

                    ' 日付CTRL first counts travel rows from slot 1, so slot 0 keeps the practice.
                    ' It is reused later as the day index.
                    Dim 日付CTRL As Integer = 1

                    Cmd.CommandText = "SELECT * FROM [E_患者シート（往療）] WHERE (患者ID='" & 患者ID.Text & "') ORDER BY 行"
                    Rdr = Cmd.ExecuteReader
                    ' Rows arrive ordered by 行 and get consecutive slots. Their stored 行 value is
                    ' not used, so the slot number becomes the row number.
                    Do While Rdr.Read
                        往療Gd内容(日付CTRL).行 = 日付CTRL
                        往療Gd内容(日付CTRL).前患家名 = Rdr("前患家名").ToString
                        往療Gd内容(日付CTRL).住所 = Rdr("住所").ToString
                        往療Gd内容(日付CTRL).距離 = FormatNumber(Rdr("距離"), 1, TriState.True, TriState.False, TriState.False)
                        往療Gd内容(日付CTRL).特別地域 = Rdr("特別地域FLG")
                        日付CTRL += 1
                    Loop
                    Rdr.Close()

                    '傷病意見
                    要加療同意期間F = Nothing
                    Dim 傷病顛末書作成年月 As String
                    同意期間の指定 = 0
                    ToolStripStatusLabel.Text = "傷病データ 読込中..."
                    Application.DoEvents()
                    Cmd.CommandText = "SELECT * FROM [E_患者シート（傷病）] WHERE (患者ID='" & 患者ID.Text & "')"
                    Rdr = Cmd.ExecuteReader
                    ' When there is no injury row, every injury field stays as cleared and the
                    ' consent start stays Date.MinValue.
                    If Rdr.HasRows = True Then
                        Rdr.Read()

                        db傷病名.Text = Rdr("傷病名").ToString
                        db傷病名他.Text = Rdr("傷病名（その他）").ToString
                        lbl_傷病名.Text = db傷病名.Text
                        If String.IsNullOrEmpty(db傷病名他.Text) = False Then
                            ' "、" is inserted only when both names are present. For example, "A"
                            ' and "B" give "A、B", and "" and "B" give just "B".
                            lbl_傷病名.Text &= IIf(String.IsNullOrEmpty(db傷病名.Text) = True, "", "、") & db傷病名他.Text
                        End If
                        db主要症状.Text = Rdr("主要症状").ToString
                        経過所見.Text = Rdr("施術経過所見").ToString

                        Dim 初療年月日 As Date
                        ' A missing or unreadable first-treatment date leaves Date.MinValue, which
                        ' is shown as "0001/01/01". The first-treatment month check below
                        ' therefore still gets a parseable date.
                        Date.TryParse(Rdr("初療年月日").ToString, 初療年月日)
                        db初療日.Text = 初療年月日.ToString("yyyy/MM/dd")

                        傷病顛末書作成年月 = ""
                        ST_要加療通知1 = "0000/00/00"
                        ST_要加療通知2 = "0000/00/00"

                        ' Year, month and day all "0" means no start date was given, and
                        ' "0000/00/00" is kept.
                        If Rdr("同意要加療期間_自（年）").ToString = "0" AndAlso Rdr("同意要加療期間_自（月）").ToString = "0" AndAlso Rdr("同意要加療期間_自（日）").ToString = "0" Then
                            '指定無し
                        Else
                            傷病顛末書作成年月 = Rdr("同意要加療期間_自（年号）").ToString & Rdr("同意要加療期間_自（年）").ToString & "年" & Rdr("同意要加療期間_自（月）").ToString & "月" & Rdr("同意要加療期間_自（日）").ToString & "日"
                            ' The date is built as era name, year and "年", month and "月", day and
                            ' "日", then parsed with the CI_jaJP culture. If parsing fails, the
                            ' placeholder is kept.
                            If Date.TryParse(傷病顛末書作成年月, CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, 要加療同意期間T) = True Then
                                ST_要加療通知1 = 要加療同意期間T.ToString("yyyy/MM/dd")
                            End If
                        End If
                        db要加療日S.Text = ST_要加療通知1
                        ' Converts the displayed start back to a Date. "0000/00/00" fails here,
                        ' which leaves 要加療同意期間F at Date.MinValue.
                        Date.TryParse(ST_要加療通知1, 要加療同意期間F)

                        If Rdr("同意要加療期間_至（年）").ToString = "0" AndAlso Rdr("同意要加療期間_至（月）").ToString = "0" AndAlso Rdr("同意要加療期間_至（日）").ToString = "0" Then
                            '指定無し
                        Else
                            傷病顛末書作成年月 = Rdr("同意要加療期間_至（年号）").ToString & Rdr("同意要加療期間_至（年）").ToString & "年" & Rdr("同意要加療期間_至（月）").ToString & "月" & Rdr("同意要加療期間_至（日）").ToString & "日"
                            ' Same era-string build and parse for the end date. The result goes
                            ' only to the display box and is compared later with the expected end.
                            If Date.TryParse(傷病顛末書作成年月, CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, 要加療同意期間T) = True Then
                                ST_要加療通知2 = 要加療同意期間T.ToString("yyyy/MM/dd")
                            End If
                        End If
                        db要加療日E.Text = ST_要加療通知2

                        同意期間の指定 = Rdr("同意期間の指定FLG")

                    End If
                    Rdr.Close()

                    ToolStripStatusLabel.Text = "報告書データ 読込中..."
                    Application.DoEvents()
                    Cmd.CommandText = "SELECT * FROM [E_患者シート（報告書）] WHERE (患者ID='" & 患者ID.Text & "')"
                    Rdr = Cmd.ExecuteReader
                    If Rdr.HasRows = True Then
                        Rdr.Read()
                        ' A missing report row leaves 交付料 as cleared.
                        db交付料.Text = Rdr("施術報告書交付FLG")
                    End If
                    Rdr.Close()
                    '施術部位
                    ToolStripStatusLabel.Text = "人体図データ 読込中..."
                    Application.DoEvents()
                    Cmd.CommandText = "SELECT * FROM [E_患者シート（人体図）] WHERE (患者ID='" & 患者ID.Text & "')"
                    Rdr = Cmd.ExecuteReader
                    If Rdr.HasRows = True Then
                        Rdr.Read()
                        ' A region counts as treated when the sum of its front and back diagram
                        ' cells is positive. For example, a 後腰 value of 1 alone sets 躰幹.
                        If Rdr("前体幹") + Rdr("後首") + Rdr("後体幹") + Rdr("後腰") > 0 Then db施術部位_躰幹.Text = "1"
                        If Rdr("前右腕") + Rdr("後右肩") + Rdr("後右腕") > 0 Then db施術部位_右上肢.Text = "1"
                        If Rdr("前右足") + Rdr("後右足") > 0 Then db施術部位_右下肢.Text = "1"
                        If Rdr("前左腕") + Rdr("後左肩") + Rdr("後左腕") > 0 Then db施術部位_左上肢.Text = "1"
                        If Rdr("前左足") + Rdr("後左足") > 0 Then db施術部位_左下肢.Text = "1"

                        ' The columns suffixed 2 fill a second, independent set of region flags in
                        ' the same way.
                        If Rdr("前体幹2") + Rdr("後首2") + Rdr("後体幹2") + Rdr("後腰2") > 0 Then db施術部位2_躰幹.Text = "1"
                        If Rdr("前右腕2") + Rdr("後右肩2") + Rdr("後右腕2") > 0 Then db施術部位2_右上肢.Text = "1"
                        If Rdr("前右足2") + Rdr("後右足2") > 0 Then db施術部位2_右下肢.Text = "1"
                        If Rdr("前左腕2") + Rdr("後左肩2") + Rdr("後左腕2") > 0 Then db施術部位2_左上肢.Text = "1"
                        If Rdr("前左足2") + Rdr("後左足2") > 0 Then db施術部位2_左下肢.Text = "1"

                        db変形部位_右上肢.Text = Rdr("変形徒手（右上肢）").ToString
                        db変形部位_左上肢.Text = Rdr("変形徒手（左上肢）").ToString
                        db変形部位_右下肢.Text = Rdr("変形徒手（右下肢）").ToString
                        db変形部位_左下肢.Text = Rdr("変形徒手（左下肢）").ToString

                    End If
                    Rdr.Close()

                    ' The expected end of the consent period is checked only when a start date was
                    ' loaded.
                    If 要加療同意期間F <> Date.MinValue Then
                        ' The yyyy/MM/dd text compares in date order, so a plain string comparison
                        ' works. Starts before 2018/10/01 use 2 or 3 months and later starts use 5
                        ' or 6. The result goes into the shared fields M要加療期間1 and M要加療期間2, so it
                        ' persists after this handler.
                        If 要加療同意期間F.ToString("yyyy/MM/dd") < "2018/10/01" Then
                            M要加療期間1 = 2
                            M要加療期間2 = 3
                        Else
                            M要加療期間1 = 5
                            M要加療期間2 = 6
                        End If
                        Date.TryParse(db要加療日E.Text, 要加療期間E)
                        ' Starts on day 15 or earlier add the shorter span, and later days add the
                        ' longer one. The result is then moved to the last day of its month. For
                        ' example, 2019/04/10 becomes 2019/09/10 and then 2019/09/30, while
                        ' 2019/04/20 becomes 2019/10/20 and then 2019/10/31.
                        If 要加療同意期間F.Day <= 15 Then
                            要加療期間1 = 要加療同意期間F.AddMonths(M要加療期間1)
                        Else
                            要加療期間1 = 要加療同意期間F.AddMonths(M要加療期間2)
                        End If
                        要加療期間2 = Date.Parse(要加療期間1.ToString("yyyy/MM/") & Date.DaysInMonth(要加療期間1.Year, 要加療期間1.Month))
                        ' The dialog appears only when the stored end differs from the expected
                        ' end, because AndAlso skips it otherwise. Any answer other than Yes
                        ' clears the form and abandons the load.
                        If db要加療日E.Text.Replace("/", "") <> 要加療期間2.ToString("yyyyMMdd") AndAlso
                           MessageBox.Show("[同意／加療期間]に不備があります。" & vbCrLf & "このまま読み込みますか？" & vbCrLf & vbCrLf &
                                           "要加療期間・至が " & 要加療期間E.ToString("ggy年M月d日", CI_jaJP) & " で保存されています。" & vbCrLf &
                                           "※" & IIf(要加療同意期間F.Day <= 15, M要加療期間1, M要加療期間2) & "ヶ月後は " & 要加療期間2.ToString("ggy年M月d日", CI_jaJP) & " です。" & vbCrLf,
                                           "入力確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) <> DialogResult.Yes Then
                            画面クリア()
                            Exit Sub
                        End If
                    End If

                    ' Treatment months are compared as yyyyMM text. The first-visit fee box is
                    ' enabled only when treatment began in the month being entered, and the label
                    ' then shows that day.
                    If Date.Parse(db初療日.Text).ToString("yyyyMM") = Date.Parse(M月度).ToString("yyyyMM") Then
                        Chk_初検料.Enabled = True
                        Lbl_初療日.Text = "初療" & vbCrLf & "(" & Date.Parse(db初療日.Text).Day.ToString & "日)"
                    End If

                    ToolStripStatusLabel.Text = "施術データ 読込中..."
                    Application.DoEvents()

                    画面制御FLG.Text = "1"

                    ' 末日 is the highest zero-based day index. For example, a 30-day month gives
                    ' 29, so indexes 0 to 29 stand for days 1 to 30.
                    Dim 末日 As Integer
                    末日 = DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month)
                    末日 -= 1
                    Dim st_マ施術 As String = ""
                    Dim st_は施術 As String = ""
                    Dim st_Ct_施術 As String = ""

                    ' Picks the labels for the three daily boxes. Massage shows "マ", plus "変" when
                    ' a limb count exists and "温" for a 温罨 value of 1 or 2. Acupuncture code 1
                    ' shows only "鍼", code 2 shows only "灸", and any other code shows both. "電" is
                    ' added if any electric flag is set.
                    If db施術別.Text = "0" Then
                        st_マ施術 = "マ"
                        If Not String.IsNullOrEmpty(db変肢数.Text) Then
                            st_は施術 = "変"
                        End If
                        If db温罨.Text = "1" OrElse db温罨.Text = "2" Then
                            st_Ct_施術 = "温"
                        End If
                    ElseIf db施術別.Text = "1" Then
                        If db鍼灸.Text = "1" Then
                            st_マ施術 = "鍼"
                        ElseIf db鍼灸.Text = "2" Then
                            st_は施術 = "灸"
                        Else
                            st_マ施術 = "鍼"
                            st_は施術 = "灸"
                        End If
                        If db電気針.Text = "1" OrElse db電気温灸器.Text = "1" OrElse db電気光線器具.Text = "1" Then
                            st_Ct_施術 = "電"
                        End If
                    End If

                    ' Width that lets one box cover both the A and B positions.
                    Dim Ctrl_サイズ1 As Integer = KH施術.Width * 2 - 1

                    For 日付CTRL = 0 To 末日
                        ' When only one of A and B has a label, the other is never made visible,
                        ' and the labelled box is widened to cover both positions. B is also moved
                        ' left onto A's position.
                        If Not String.IsNullOrEmpty(st_マ施術) Then
                            Ctrl_施術A(日付CTRL).Text = st_マ施術
                            Ctrl_施術A(日付CTRL).Visible = True
                        Else
                            Ctrl_施術B(日付CTRL).Width = Ctrl_サイズ1
                            Ctrl_施術B(日付CTRL).Left = Ctrl_施術A(日付CTRL).Left
                        End If
                        If Not String.IsNullOrEmpty(st_は施術) Then
                            Ctrl_施術B(日付CTRL).Text = st_は施術
                            Ctrl_施術B(日付CTRL).Visible = True
                        Else
                            Ctrl_施術A(日付CTRL).Width = Ctrl_サイズ1
                        End If
                        If Not String.IsNullOrEmpty(st_Ct_施術) Then
                            Ctrl_施術C(日付CTRL).Text = st_Ct_施術
                            Ctrl_施術C(日付CTRL).Visible = True
                        End If
                    Next
                    ' Index 0 of each day's house list is "－", meaning no previous house. Travel
                    ' entries follow in slot order, and names that are empty are skipped.
                    For 日付CTRL = 0 To 末日
                        Ctrl_前患家名(日付CTRL).Items.Add("－")
                    Next

                    For 訪問カウンタ = 0 To 15
                        For 日付CTRL = 0 To 末日
                            If Not String.IsNullOrEmpty(往療Gd内容(訪問カウンタ).前患家名) Then
                                Ctrl_前患家名(日付CTRL).Items.Add(往療Gd内容(訪問カウンタ).前患家名)
                            End If
                        Next
                    Next

                    施術日数 = 0

                    ' Treatment data is one row whose columns are numbered by day, for example
                    ' 施術A1 to 施術A31. A patient without that row keeps blank days.
                    Cmd.CommandText = "SELECT * FROM [E_患者シート（施術）] WHERE (患者ID='" & 患者ID.Text & "')"
                    Rdr = Cmd.ExecuteReader
                    If Rdr.HasRows = True Then
                        Dim 日付 As Integer
                        Rdr.Read()
                        For 日付CTRL = 0 To 末日
                            日付 = 日付CTRL + 1
                            ' A day counts as treated when A is 1 or more or B is exactly 1. C
                            ' alone does not count.
                            If Rdr("施術A" & 日付) >= 1 OrElse Rdr("施術B" & 日付) = 1 Then
                                施術日数 += 1
                                'マ施術
                                If Rdr("施術A" & 日付) >= 1 Then
                                    Ctrl_施術A(日付CTRL).Checked = True
                                    Ctrl_施術A(日付CTRL).Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                                    Ctrl_施術A(日付CTRL).BackColor = Color.Orange
                                    ' A's stored value of 1 or 2 is kept in 施術FLG and says which
                                    ' massage count applies on that day.
                                    Ctrl_施術FLG(日付CTRL).Text = Rdr("施術A" & 日付).ToString
                                End If
                                'は施術
                                If Rdr("施術B" & 日付) = 1 Then
                                    Ctrl_施術B(日付CTRL).Checked = True
                                    Ctrl_施術B(日付CTRL).Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                                    Ctrl_施術B(日付CTRL).BackColor = Color.Orange
                                End If
                                'CT施術
                                If Rdr("施術C" & 日付) = 1 Then
                                    Ctrl_施術C(日付CTRL).Checked = True
                                    Ctrl_施術C(日付CTRL).Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                                    Ctrl_施術C(日付CTRL).BackColor = Color.Orange
                                End If

                                ' When a second massage count exists, A shows the count chosen by
                                ' the flag in full-width digits. Without one, a flag of 2 is
                                ' reduced to 1.
                                If db施術別.Text = "0" AndAlso Not String.IsNullOrEmpty(dbマ部位数2.Text) Then
                                    If Ctrl_施術FLG(日付CTRL).Text = "1" Then
                                        Ctrl_施術A(日付CTRL).Text = StrConv(dbマ部位数1.Text, VbStrConv.Wide)
                                    ElseIf Ctrl_施術FLG(日付CTRL).Text = "2" Then
                                        Ctrl_施術A(日付CTRL).Text = StrConv(dbマ部位数2.Text, VbStrConv.Wide)
                                    End If
                                Else
                                    If Ctrl_施術FLG(日付CTRL).Text = "2" Then Ctrl_施術FLG(日付CTRL).Text = "1"
                                End If
                                ' House lists are shown only for travel type "1" and only on
                                ' treated days. Setting the list text to the stored name selects
                                ' the matching item.
                                If db往療.Text = "1" Then
                                    Ctrl_前患家名(日付CTRL).Visible = True
                                    If String.IsNullOrEmpty(Rdr("前患家名" & 日付).ToString) Then
                                        Ctrl_前患家名(日付CTRL).SelectedIndex = -1
                                    Else
                                        Ctrl_前患家名(日付CTRL).Text = Rdr("前患家名" & 日付).ToString
                                    End If
                                    ' Index 0 is "－", so SelectedIndex minus 1 is taken as the
                                    ' 往療Gd内容 slot. The visit box appears only when that house has
                                    ' a positive distance.
                                    If Ctrl_前患家名(日付CTRL).SelectedIndex > 0 Then
                                        Dim 前患家CTRL As Integer
                                        Dim 往療距離 As Decimal
                                        前患家CTRL = Ctrl_前患家名(日付CTRL).SelectedIndex - 1
                                        往療距離 = 往療Gd内容(前患家CTRL).距離
                                        If 往療距離 > 0 Then
                                            Ctrl_訪問(日付CTRL).Visible = True
                                            If Rdr("訪問施術" & 日付) > 0 Then
                                                Ctrl_訪問(日付CTRL).Checked = True
                                                ' Visit types 1 to 4 set the label and take their
                                                ' colour from the matching HK訪問色 control. A value
                                                ' outside 1 to 4 ticks the box without changing its
                                                ' label or colour.
                                                Select Case Rdr("訪問施術" & 日付)
                                                    Case 1
                                                        Ctrl_訪問(日付CTRL).Text = "訪１"
                                                        Ctrl_訪問(日付CTRL).BackColor = HK訪問色1.BackColor
                                                    Case 2
                                                        Ctrl_訪問(日付CTRL).Text = "訪２"
                                                        Ctrl_訪問(日付CTRL).BackColor = HK訪問色2.BackColor
                                                    Case 3
                                                        Ctrl_訪問(日付CTRL).Text = "訪３"
                                                        Ctrl_訪問(日付CTRL).BackColor = HK訪問色3.BackColor
                                                    Case 4
                                                        Ctrl_訪問(日付CTRL).Text = "訪４"
                                                        Ctrl_訪問(日付CTRL).BackColor = HK訪問色4.BackColor
                                                End Select
                                                Ctrl_訪問(日付CTRL).Font = New Font(KH訪問.Font.Name, 11, FontStyle.Bold)
                                            End If
                                        End If
                                    End If
                                End If
                                ' Practitioner numbers are shown only when M従事施術者FLG is 1, and a
                                ' stored 0 leaves the box blank.
                                If M従事施術者FLG = 1 Then
                                    Ctrl_施術者番号(日付CTRL).Visible = True
                                    If Rdr("施術者番号" & 日付) <> 0 Then
                                        Ctrl_施術者番号(日付CTRL).Text = Rdr("施術者番号" & 日付).ToString
                                    End If
                                End If
                            End If
                        Next
                    End If
                    Rdr.Close()
                    ' The count of treated days found in the loop above.
                    lbl_施術日数.Text = 施術日数

                    画面制御FLG.Text = "0"
                    前患家名_SelectedIndexChanged(Nothing, Nothing)
                    ToolStripStatusLabel.Text = ""

                    転帰.Enabled = True
                    集計月度.Enabled = True
                    提出回数.Enabled = True
                    経過所見.Enabled = True
                    Chk_施術終了.Enabled = True
                    Btn_拡大表示.Enabled = True
                    Btn_連続発行.Enabled = True
                    Btn_金額確認.Enabled = True
                    Btn_保存.Enabled = True
                    Btn_リセット.Enabled = True

                    ' After a load the ID box and search button stay disabled, so a second patient
                    ' cannot be loaded over this one.
                    Btn_検索.Enabled = False
                    患者ID.Enabled = False
                    転帰.Focus()

                    ' Leaves the single-pass block. Each failure path above uses Exit Sub instead.
                    Exit Do
                Loop
            ' F1 opens the patient search dialog. 検索結果CD is blanked first, so a dialog closed
            ' without a choice leaves it empty.
            Case Keys.F1
                検索結果CD = ""
                F患者Dialog.ShowDialog()
                Application.DoEvents()
                If Not String.IsNullOrEmpty(検索結果CD.Trim) Then
                    患者ID.Text = 検索結果CD
                    ' The jump skips the numeric check, the four-digit padding and 画面クリア, so the
                    ' dialog's code is queried exactly as returned.
                    GoTo 患者読込
                Else
                    ' Without a choice, focus goes back to the control that raised the key event.
                    Sender.Focus()
                End If
        End Select
        Exit Sub
    End Sub

End Class
