''' <summary>003 連続印刷: one patient's documents and the continuous runs, from its main form.</summary>
Public Class ContinuousPrintTests

    ''' <summary>
    ''' Folder root from TestLayout.Make. Printed(app) and the INI path are built from it.
    ''' </summary>
    Private app As String
    ''' <summary>
    ''' Path of this month's Data.dat, set by Open before any extra SQL runs.
    ''' </summary>
    Private db As String

    ''' <summary>
    ''' Lays out the installed folder with the clinic and the patients of Patients.sql (0002 ｽｽﾞｷ,
    ''' 0001 ﾔﾏﾀﾞ, 0003 ﾜﾀﾅﾍﾞ in フリガナ order; 0003 has no treatment row), runs the extra SQL and
    ''' INI keys given, and opens the main form as the start does.
    ''' </summary>
    Private Function Open(Optional sql As String = "", Optional ini As String() = Nothing) As 連続印刷
        ' A form a failed test left open would be taken again as the default instance.
        For Each old In Application.OpenForms.OfType(Of 連続印刷)().ToList()
            ' ToList copies the list first, because closing a form removes it from
            ' Application.OpenForms while the loop is still running.
            old.Close()
        Next
        app = TestLayout.Make()
        db = app & "Data/" & TestLayout.Month & "/Data.dat"
        ' Patients.sql is read from the test binaries' folder and gives every test the same three
        ' patients.
        TestLayout.RunSql(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Patients.sql"), db)
        ' The extra SQL runs after the patients are inserted, so it can change their rows before
        ' the form reads them.
        If sql <> "" Then TestLayout.Query(db, sql)
        If ini IsNot Nothing Then
            ' Keys of Z_Margin.INI as KEY=value; the keys used here stand in one section each.
            Dim text = File.ReadAllText(app & "Exe/Z_Margin.INI")
            For Each kv In ini
                ' In multiline mode this replaces the whole line that starts with the key;
                ' "SORT=1" rewrites the SORT= line up to its end. A key that is absent leaves the
                ' text unchanged.
                text = System.Text.RegularExpressions.Regex.Replace(text, "(?m)^" & kv.Split("="c)(0) & "=[^\r\n]*", kv)
            Next
            ' The file is written back before the form is shown, since the form reads the INI when
            ' it opens.
            File.WriteAllText(app & "Exe/Z_Margin.INI", text)
        End If
        Dim f = E_ContinuousPrint.My.MyProject.Forms.連続印刷
        f.Show()
        TestLayout.Pump(20)
        Return f
    End Function

    ''' <summary>The rows of one table of a printed text, each as column → value.</summary>
    Private Shared Function Rows(text As String, table As String) As List(Of Dictionary(Of String, String))
        Dim result As New List(Of Dictionary(Of String, String))
        Dim inTable = False
        For Each line In text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            ' A "Table" line switches parsing on only for the exact name followed by " (". "Table
            ' tblX (3 rows)" matches tblX, but not tblX2 or any other table.
            If line.StartsWith("Table ") Then inTable = line.StartsWith("Table " & table & " (") : Continue For
            If inTable AndAlso line.StartsWith("  ") Then
                ' Row lines are indented two spaces, with fields separated by "; ". Each field is
                ' split at its first '=' only, so a value may itself contain '='.
                result.Add(line.Trim().Split({"; "}, StringSplitOptions.None).Select(Function(c) c.Split({"="c}, 2)).ToDictionary(Function(c) c(0), Function(c) c(1)))
            End If
        Next
        Return result
    End Function

    <Fact>
    Public Sub OpenReadsTheClinicTheIniTheFirstPatientAndTheCounts()
        Dim f = Open()
        Assert.Equal("山田太郎", f.lbl_施術者名.Text)
        Assert.Equal("さくら治療院", M施術所名)
        Assert.Equal(" [ 令和6年11月分 ]", f.lbl_当月度.Text)
        Assert.Equal("（フリガナ順）", f.lbl_印刷順1.Text)
        Assert.True(f.rbtn_標準.Checked)
        ' The first patient in フリガナ order, with the buttons its record allows.
        Assert.Equal({"0002", "鈴木一郎", "国民健康保険", "障", "鍼"}, {f.txt_患者ID.Text, f.lbl_患者名.Text, f.lbl_保険種別.Text, f.lbl_まる福.Text, f.lbl_施術別.Text})
        Assert.True(f.Btn_福祉医療.Enabled)
        Assert.False(f.Btn_施術報告書.Enabled)
        ' The scroll bar runs 1 to 3 over the patients in フリガナ order; later tests use 1 for 0002
        ' and 2 for 0001.
        Assert.Equal(3, f.HScrollBar.Maximum)
        ' Sheets of the three continuous-print patients.
        Assert.Equal({"3枚", "3枚", "3枚", "1枚", "1枚", "1枚", "0枚", "1枚", "1枚", "0枚"},
                     {f.lbl_枚数_施術録表.Text, f.lbl_枚数_施術録裏.Text, f.lbl_枚数_一部負担金明細書.Text, f.lbl_枚数_後高.Text, f.lbl_枚数_国保.Text,
                      f.lbl_枚数_協会.Text, f.lbl_枚数_組合.Text, f.lbl_枚数_福祉医療.Text, f.lbl_枚数_施術報告書.Text, f.lbl_枚数_状態記入書.Text})
        ' 組合 has a count of zero, so its tick box is disabled.
        Assert.False(f.Chk_組合.Enabled)
        Assert.Equal("", f.ToolStripStatusLabel.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub IniKeysSetTheOrderTheLayoutAndTheOldFormOnce()
        ' September 2024 with the old receipt layout (TYPE=0): both rules ask for the old form.
        Dim f = Open("UPDATE M_管理 SET 月度='2024/09/01'; UPDATE E_患者シート SET 往療種別=1 WHERE 患者ID='0001';",
                     {"SORT=1", "PATTERN=1", "TYPE=0"})
        Assert.Equal("（保険種別順）", f.lbl_印刷順1.Text)
        Assert.True(f.rbtn_データ.Checked)
        Assert.EndsWith("レセプト 【旧様式】", f.Btn_レセプト.Text)
        ' Single fails if the heading carries the mark twice, once for each rule.
        Assert.Single(System.Text.RegularExpressions.Regex.Matches(f.lbl_連続印刷見出.Text, "【旧様式】"))
        Assert.False(f.Btn_様式用紙連続.Enabled)
        ' Moving to 0001, whose 往療種別 was set, is what enables the visit-breakdown button.
        f.HScrollBar.Value = 2
        Assert.True(f.Btn_往療内訳表.Enabled)
        Using closer As New PreviewCloser(print:=True)
            f.Btn_レセプト.PerformClick()
            f.Btn_往療内訳表.PerformClick()
        End Using
        ' ReportOf reduces each printed text to its report name, checked here in the order the
        ' buttons were clicked.
        Assert.Equal({"OLD_ReceiptData", "VisitContents"}, Printed(app).Select(AddressOf ReportOf))
        Assert.Equal("山田花子", Rows(Printed(app)(1), "tbl往療内訳表")(0)("患者名"))
        f.Close()
    End Sub

    <Fact>
    Public Sub ScrollBarIdAndSearchMoveBetweenPatients()
        Dim f = Open()
        f.HScrollBar.Value = 2
        Assert.Equal({"0001", "山田花子", "後期高齢者"}, {f.txt_患者ID.Text, f.lbl_患者名.Text, f.lbl_保険種別.Text})
        Assert.True(f.Btn_施術報告書.Enabled)
        Assert.False(f.Btn_福祉医療.Enabled)
        ' A typed ID, padded to four digits, on Enter.
        f.txt_患者ID.Text = "3"
        ' The typed "3" is padded to 0003, and the scroll bar follows to that patient's position.
        Press(f.txt_患者ID, Keys.Enter)
        Assert.Equal({"0003", "渡辺三郎", "3"}, {f.txt_患者ID.Text, f.lbl_患者名.Text, f.HScrollBar.Value.ToString})
        ' F1 opens the patient search; a double-click on a row goes to that patient.
        Using d As New FormDriver("M患者Dialog", Sub(dlg)
                                                    Dim grid = dlg.Controls.OfType(Of DataGridView)().First()
                                                    Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "0001")
                                                    grid.CurrentCell = row.Cells(1)
                                                    ' OnCellDoubleClick is protected, so it is called
                                                    ' through reflection with the found row's index and
                                                    ' column 1, as a real double-click reports it.
                                                    GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellEventArgs(1, row.Index)})
                                                End Sub)
            Press(f, Keys.F1)
            ' Done confirms the dialog action actually ran before the form is checked.
            Assert.True(d.Done)
        End Using
        Assert.Equal({"0001", "山田花子", "2"}, {f.txt_患者ID.Text, f.lbl_患者名.Text, f.HScrollBar.Value.ToString})
        f.Close()
    End Sub

    <Fact>
    Public Sub EachButtonPrintsThePatientsDocumentInThePreview()
        Dim f = Open()
        Dim shown As New List(Of String)
        f.HScrollBar.Value = 2      ' 0001 山田花子: 後期高齢者, 20 days of massage, a treatment report
        Using closer As New PreviewCloser(print:=True, shown:=shown)
            For Each b In {f.Btn_施術録表面, f.Btn_施術録裏面, f.Btn_レセプト, f.Btn_施術報告書, f.Btn_データ入力, f.Btn_領収書施術,
                           f.Btn_一部負担金明細書, f.Btn_同意書, f.Btn_診断書, f.Btn_様式用紙}
                b.PerformClick()
            Next
            f.HScrollBar.Value = 1  ' 0002 鈴木一郎: 国保 with まる福
            f.Btn_福祉医療.PerformClick()
            f.Btn_様式用紙福.PerformClick()
        End Using
        Dim texts = Printed(app)
        ' Twelve clicks give fourteen reports, because データ入力 and 同意書 each print a front and a
        ' back.
        Assert.Equal({"MedicalRecord", "MedicalRecordBack", "Receipt", "DoctorReports", "InputSheet", "InputSheetBack", "CashReceipt",
                      "BurdenStatement", "ConsentForm", "ConsentFormBack", "ConsentForm", "Receipt", "Receipt", "Receipt"}, texts.Select(AddressOf ReportOf))
        ' Every printed report also passed through the preview first, in the same order.
        Assert.Equal(texts.Select(AddressOf ReportOf), shown.Select(AddressOf ReportOf))
        ' The first eleven texts, up to the 診断書 click, all belong to 0001.
        For Each t In texts.Take(11)
            Assert.Equal("山田花子", Rows(t, "tblレセプト患者").Single()("患者名"))
            Assert.Equal({"20", "45480"}, {Rows(t, "tblレセプト施術").Single()("施術日数"), Rows(t, "tblレセプト施術").Single()("施術合計額")})
        Next
        Assert.Equal("改善傾向", Rows(texts(3), "tbl施術報告書").Single()("報告内容"))
        ' texts(6) is the print from 領収書施術.
        Dim receipt = Rows(texts(6), "tbl領収書").Single()
        Assert.Equal({"6", "11", "30"}, {receipt("領収年"), receipt("領収月"), receipt("領収日")})
        ' texts(10), from 診断書, is told apart from the 同意書 print by this parameter.
        Assert.Contains("同意書FLG = 1", texts(10))
        Assert.Contains("施術印字FLG = 1", texts(11))
        ' texts(12) is the 福祉医療 print, made after the scroll bar moved to 0002.
        Assert.Equal("鈴木一郎", Rows(texts(12), "tblレセプト患者").Single()("患者名"))
        Assert.Contains("印刷様式FLG = 1", texts(12))
        Assert.Equal("4", Rows(texts(12), "tblレセプト施術").Single()("施術日数"))
        f.Close()
    End Sub

    <Fact>
    Public Sub ContinuousPrintAsksWithThePageCountAndPrintsEveryPatientInOrder()
        Dim f = Open()
        f.Btn_チェックON.PerformClick()
        ' Ticking everything sums the ten counts from the first test: 3+3+3+1+1+1+0+1+1+0 = 14.
        Assert.Equal("14枚", f.lbl_必要枚数.Text)
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_印刷.PerformClick()
            Assert.Equal("印刷を開始しますが、よろしいですか？" & vbCrLf, a.Texts(0))
            Assert.StartsWith("施術録(表面)の印刷を開始します。" & vbCrLf & "用紙を [3枚] 準備して下さい。", a.Texts(1))
            ' Nine boxes are one overall question plus one paper prompt for each of the eight
            ' reports printed.
            Assert.Equal(9, a.Texts.Count)
        End Using
        Dim texts = Printed(app)
        ' Eight reports are printed, one for each label with a non-zero count; 組合 and 状態記入書, both
        ' zero, are skipped.
        Assert.Equal({"MedicalRecord", "MedicalRecordBack", "BurdenStatement", "DoctorReports", "Receipt", "Receipt", "Receipt", "Receipt"}, texts.Select(AddressOf ReportOf))
        ' Every patient of Q_連続印刷（枚数確認）, numbered in フリガナ order (INI SORT=0).
        Dim patients = Rows(texts(0), "tblレセプト患者")
        ' 印刷順 counts from 0 in フリガナ order, so 0002 comes first.
        Assert.Equal({"0002:0", "0001:1", "0003:2"}, patients.OrderBy(Function(r) CInt(r("印刷順"))).Select(Function(r) r("患者ID") & ":" & r("印刷順")))
        Assert.Equal("20", Rows(texts(0), "tblレセプト施術").First(Function(r) r("患者ID") = "0001")("施術日数"))
        ' The 国保 receipt marks only the 国保 patient for printing.
        Assert.Equal({"0002"}, Rows(texts(4), "tblレセプト患者").Where(Function(r) r("印刷FLG") = "1").Select(Function(r) r("患者ID")))
        ' The printed text records the printer it went to, which must be the system default.
        Assert.Contains("printer " & New Drawing.Printing.PrintDocument().PrinterSettings.PrinterName, texts(4))
        ' The preview shows the ticked report and prints none.
        f.Btn_チェックOFF.PerformClick()
        f.Chk_施術録表.Checked = True
        Dim shown As New List(Of String)
        Using closer As New PreviewCloser(print:=False, shown:=shown)
            f.Btn_プレビュー.PerformClick()
        End Using
        Assert.Equal({"MedicalRecord"}, shown.Select(AddressOf ReportOf))
        Assert.Equal(3, Rows(shown(0), "tblレセプト患者").Count)
        ' The count stays at eight, so the preview added no print.
        Assert.Equal(8, Printed(app).Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub ReceiptRunLeavesOutZeroAmountsAndDatesWhenAsked()
        Dim f = Open()
        ' The box starts ticked; with it, the first run lists only 0001.
        Assert.True(f.Chk_領収0円.Checked)
        Using closer As New PreviewCloser(print:=True)
            f.Btn_領収書.PerformClick()
            f.Chk_領収0円.Checked = False
            f.Chk_領収日なし.Checked = True
            f.Btn_領収書.PerformClick()
        End Using
        Dim texts = Printed(app)
        Assert.Equal({"0001"}, Rows(texts(0), "tbl領収書").Select(Function(r) r("患者ID")))
        Dim all = Rows(texts(1), "tbl領収書")
        Assert.Equal({"0002", "0001", "0003"}, all.Select(Function(r) r("患者ID")))
        ' all(1) is 0001: its era is kept while the day is blanked. all(2) is 0003 with a burden
        ' of 0, now included.
        Assert.Equal({"令和", "", "0"}, {all(1)("領収年号"), all(1)("領収日"), all(2)("一部負担金")})
        f.Close()
    End Sub

    <Fact>
    Public Sub ListsInputSheetsAndBlankFormsOfThePatients()
        Dim f = Open()
        Using closer As New PreviewCloser(print:=True)
            f.Btn_発行一覧表.PerformClick()
            f.Btn_患者一覧表.PerformClick()
            f.Btn_他データ入力用シート.PerformClick()
            f.Btn_様式用紙連続.PerformClick()
        End Using
        Dim texts = Printed(app)
        ' Four clicks give five reports, because 他データ入力用シート prints a front and a back.
        Assert.Equal({"R_IssueList", "R_PatientList", "InputSheet", "InputSheetBack", "Receipt"}, texts.Select(AddressOf ReportOf))
        Dim issue = Rows(texts(0), "tbl発行一覧表")
        ' 0003 shows 0 days because it has no treatment row, and only 0002 carries the まる福 mark.
        Assert.Equal({"0002:4:障", "0001:20:", "0003:0:"}, issue.Select(Function(r) r("患者ID") & ":" & r("施術日数") & ":" & r("まる福")))
        Assert.Contains("施術者名 = 山田太郎", texts(0))
        Dim list = Rows(texts(1), "tbl患者一覧表")
        Assert.Equal({"0002", "0001", "0003"}, list.Select(Function(r) r("患者ID")))
        Assert.Equal({"昭和", "15", "長野県後期高齢者医療広域連合", "10"}, {list(1)("生年月日（年号名）"), list(1)("生年月日（年）"), list(1)("保険者名"), list(1)("初療年月日（月）")})
        Assert.Equal(3, Rows(texts(2), "tblデータ入力用シート").Count)
        Assert.Equal(48, Rows(texts(3), "tblデータ入力用シート往療").Count)
        Assert.Contains("施術印字FLG = 1", texts(4))
        Assert.Equal(3, Rows(texts(4), "tblレセプト患者").Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub SettingsDialogSavesTheTicksAndTheCountsFollow()
        Dim f = Open()
        Using d As New FormDriver("連続印刷設定Dialog", Sub(dlg)
                                                       Dim grid = dlg.Controls.OfType(Of DataGridView)().First()
                                                       ' The dialog lists patients in フリガナ order, with the
                                                       ' tick in column 0 and the ID in column 1; row 2 is
                                                       ' therefore 0003.
                                                       Assert.Equal({"0002", "0001", "0003"}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)))
                                                       grid.Rows(2).Cells(0).Value = False
                                                       dlg.Controls.OfType(Of Button)().First(Function(b) b.Name = "Btn_登録").PerformClick()
                                                   End Sub)
            f.Btn_連続発行FLG.PerformClick()
            Assert.True(d.Done)
        End Using
        ' Ordered by ID the flags read 0001, 0002, 0003, so only 0003 lost its flag.
        Assert.Equal({"1", "1", "0"}, TestLayout.Query(db, "SELECT 連続発行FLG FROM E_患者シート ORDER BY 患者ID").Select(Function(x) x.ToString()))
        ' Dropping 0003 lowers 施術録表 from 3 to 2 sheets and 協会 from 1 to 0, which also disables the
        ' 協会 box.
        Assert.Equal({"2枚", "0枚"}, {f.lbl_枚数_施術録表.Text, f.lbl_枚数_協会.Text})
        Assert.False(f.Chk_協会.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub SettingsDialogF12RightAfterAClickSavesTheTick()
        Dim f = Open()
        Dim status = ""
        Using d As New FormDriver("連続印刷設定Dialog", Sub(dlg)
                                                       Dim grid = CType(dlg, 連続印刷設定Dialog).DataGridView
                                                       ' The grid's protected mouse handlers are called at
                                                       ' the centre of 0003's tick cell, so the click goes
                                                       ' through the grid's own editing path.
                                                       Dim r = grid.GetCellDisplayRectangle(0, 2, False)
                                                       Dim m As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
                                                       For Each ev In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}   ' the user's click on 0003's tick
                                                           GetType(Control).GetMethod(ev, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {m})
                                                       Next
                                                       status = CType(dlg, 連続印刷設定Dialog).ToolStripStatusLabel.Text
                                                       Press(dlg, Keys.F12)
                                                   End Sub)
            f.Btn_連続発行FLG.PerformClick()
        End Using
        ' The status line already counts 2 of 3 before F12 is pressed, so the click alone updated
        ' the count.
        Assert.Equal("連続発行 2件 ／ データ件数 3件", status)
        Assert.Equal({"1", "1", "0"}, TestLayout.Query(db, "SELECT 連続発行FLG FROM E_患者シート ORDER BY 患者ID").Select(Function(x) x.ToString()))
        f.Close()
    End Sub

    <Fact>
    Public Sub EmptyIdNoDocumentsAndNoTreatmentTakeTheCodesMessages()
        ' Only 0003, who has no treatment row, is printed continuously.
        Dim f = Open("UPDATE E_患者シート SET 連続発行FLG=0 WHERE 患者ID<>'0003'")
        ' Every box is answered with the default and recorded, so all five messages can be
        ' compared in order.
        Using a As New MessageBoxAnswerer()
            f.txt_患者ID.Text = ""
            Press(f.txt_患者ID, Keys.Enter)
            ' A pasted ID that is not all digits takes the same message.
            f.txt_患者ID.Text = "12a"
            Press(f.txt_患者ID, Keys.Enter)
            ' The ID entries were refused, so no patient is loaded and the single-print button has
            ' no one to print.
            f.Btn_施術録表面.PerformClick()
            ' The preview is refused because no report is ticked.
            f.Btn_プレビュー.PerformClick()
            ' The receipt run finds nothing to print for 0003, the only continuous patient, who
            ' has no treatment row.
            f.Btn_領収書.PerformClick()
            Assert.Equal({"患者IDを 確認して下さい", "患者IDを 確認して下さい", "個別印刷する患者を選択して下さい", "[印刷物]を確認してください。", "該当するデータはありません"}, a.Texts)
        End Using
        ' None of the refused actions wrote a print.
        Assert.Empty(Printed(app))
        f.Close()
    End Sub

End Class
