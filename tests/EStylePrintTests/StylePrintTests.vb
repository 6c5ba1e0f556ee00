''' <summary>005 様式印刷: blank forms printed and previewed from its main form.</summary>
Public Class StylePrintTests

    ''' <summary>Every report the 29 check boxes print, in the order the click runs them.</summary>
    Private Shared ReadOnly AllReports As String() = {
        "MedicalRecord", "MedicalRecordBack", "Receipt", "Receipt", "DoctorReports", "CashReceipt",
        "InputSheet", "InputSheetBack", "ConditionSheet", "VisitContents", "BurdenStatement", "BurdenStatement",
        "ConsentIntroduction", "ConsentForm", "ConsentFormBack", "ConsentForm", "TreatmentPlan", "TreatmentPlanBack",
        "Spreadsheet_Summary", "Spreadsheet_SummaryS", "Spreadsheet_KoukiS", "Spreadsheet_KoukiU", "Spreadsheet_Kokuho",
        "Spreadsheet_Kokuhoren", "Spreadsheet_FukushiS", "Spreadsheet_FukushiSi", "Spreadsheet_FukushiK",
        "Spreadsheet_FukushiKi", "Spreadsheet_AppForm1", "Spreadsheet_AppForm2", "OLD_Receipt", "OLD_Receipt"}

    ''' <summary>Lays out the installed folder and opens the main form as the start does.</summary>
    Private Shared Function Open(ByRef app As String, Optional monthRounding As Integer = 0, Optional sqlAfter As String = "") As 様式印刷
        app = TestLayout.Make()
        Dim ini = app & "Exe/Z_Margin.INI"
        ' The pattern only matches a MONTH= key inside the [保険請求端数処理] section, because [^\[]*
        ' cannot run past the next section header, and it replaces that key's single digit. For
        ' example, a monthRounding of 2 turns MONTH=0 into MONTH=2, which the form's Load then
        ' reads.
        File.WriteAllText(ini, Text.RegularExpressions.Regex.Replace(File.ReadAllText(ini), "(\[保険請求端数処理\][^\[]*MONTH=)\d", "${1}" & monthRounding))
        ' The clinic as registered in 011 (機関登録) before forms are printed.
        Dim sql = Path.GetTempFileName()
        ' sqlAfter is appended to the same script as the clinic row, so its extra statements (such
        ' as an M_管理 update) run before the form opens.
        File.WriteAllText(sql, "INSERT INTO M_機関 (機関ID, 施術所名, 施術者名, [機関ｺｰﾄﾞ（鍼灸）], 所在地) VALUES (0, 'さくら治療院', '山田太郎', '2012345', '長野市1-1');" & sqlAfter)
        ' The script runs against this month's Data.dat, the same file the tests later query
        ' through app.
        TestLayout.RunSql(sql, app & "Data/" & TestLayout.Month & "/Data.dat")
        ' Show runs the form's Load, which reads the clinic row and the ini written above, so both
        ' must be in place before this point.
        Dim f = E_StylePrint.My.MyProject.Forms.様式印刷
        f.Show()
        TestLayout.Pump()
        Return f
    End Function

    ''' <summary>Ticks every form box, the disabled ones too (their functions are walked as well).</summary>
    Private Shared Sub TickAll(f As 様式印刷)
        ' Controls.OfType only sees the form's direct children, the same collection the 29-box
        ' count is taken from. Setting Checked ticks disabled boxes as well, which a click would
        ' not.
        For Each c In f.Controls.OfType(Of CheckBox)()
            c.Checked = True
        Next
    End Sub

    <Fact>
    Public Sub OpenReadsTheClinicAndTheIniAndSetsTheBoxes()
        Dim app As String = Nothing
        Dim f = Open(app, 2)
        Dim db = app & "Data/" & TestLayout.Month & "/Data.dat"
        ' This is the monthRounding value passed to Open, read back from the ini.
        Assert.Equal(2, Z_保険端数処理_月)
        Assert.Equal("さくら治療院", M施術所名)
        Assert.Equal("山田太郎", M施術者名)
        Assert.Equal(CStr(TestLayout.Query(db, "SELECT 県番号 FROM Q_施術者")(0)), M県番号)
        ' TestLayout.Month is a yyyyMM folder name, so Insert(4, "/") turns 202411 into 2024/11,
        ' and the test adds "/01".
        Assert.Equal(TestLayout.Month.Insert(4, "/") & "/01", M月度)
        ' Dates in yyyy/MM/dd form compare as strings in date order, so the box is expected to be
        ' enabled only for months up to 2024/09.
        Assert.Equal(M月度 <= "2024/09/01", f.Chk_往療内訳表.Enabled)
        ' With no 福祉医療申請FLG set, the welfare box starts disabled, unlike the next test.
        Assert.False(f.Chk_福祉医療.Enabled)
        Assert.Equal("", f.ToolStripStatusLabel.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub OpenWithWelfareClaimsSetOffersTheWelfareForms()
        Dim app As String = Nothing
        ' The flag is set in the same script after the clinic row, so Load sees it when the form
        ' opens.
        Dim f = Open(app, 0, "UPDATE M_管理 SET 福祉医療申請FLG = 1;")
        Assert.True(f.Chk_福祉医療.Enabled AndAlso f.Chk_福祉医療旧.Enabled)
        f.Btn_チェックON.PerformClick()
        Assert.True(f.Chk_福祉医療.Checked AndAlso f.Chk_福祉医療旧.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub CheckOnTicksEveryOfferedBoxAndCheckOffClearsThem()
        Dim app As String = Nothing
        Dim f = Open(app)
        f.Btn_チェックON.PerformClick()
        Dim boxes = f.Controls.OfType(Of CheckBox)().ToList()
        ' There are 29 boxes but 32 entries in AllReports, because some boxes run more than one
        ' report.
        Assert.Equal(29, boxes.Count)
        ' After チェックON, each box is ticked exactly when it is enabled, so disabled boxes stay
        ' clear.
        Assert.All(boxes, Sub(c) Assert.Equal(c.Enabled, c.Checked))
        f.Btn_チェックOFF.PerformClick()
        Assert.All(boxes, Sub(c) Assert.False(c.Checked))
        f.Close()
    End Sub

    <Fact>
    Public Sub PrintWithoutCopiesOrFormsShowsTheCodesMessages()
        Dim app As String = Nothing
        Dim f = Open(app)
        f.Chk_領収書.Checked = True
        ' An empty copy count and a zero count are both refused. The copies warning is the second
        ' of the two message boxes shown.
        For Each copies In {"", "0"}
            f.印刷枚数.Text = copies
            Using a As New MessageBoxAnswerer(DialogResult.Yes)
                f.Btn_印刷.PerformClick()
                Assert.Equal(2, a.Texts.Count)
                Assert.StartsWith("[印刷枚数]を確認してください。", a.Texts(1))
            End Using
        Next
        f.Btn_チェックOFF.PerformClick()
        Using a As New MessageBoxAnswerer()
            f.Btn_プレビュー.PerformClick()
            Assert.Equal({"[印刷物]を選択してください。"}, a.Texts)
        End Using
        ' This covers the refused prints and the refused preview together.
        Assert.Empty(Printed(app))
        f.Close()
    End Sub

    <Fact>
    Public Sub PrintWalksEveryFormAndPrintsTheCopiesAsked()
        Dim app As String = Nothing
        Dim f = Open(app)
        TickAll(f)
        f.印刷枚数.Text = "2"
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_印刷.PerformClick()
            Assert.Equal({"印刷を開始しますが、よろしいですか？"}, a.Texts)
        End Using
        Dim texts = Printed(app)
        ' Two copies put each report in the output twice. Both sides are sorted because print
        ' order is not compared here, while the preview test does compare order.
        Assert.Equal(AllReports.SelectMany(Function(r) {r, r}).OrderBy(Function(r) r), texts.Select(AddressOf ReportOf).OrderBy(Function(r) r))
        ' The clinic's data from Q_施術者 and the sample rows the functions build.
        Dim kouki = texts.First(Function(t) ReportOf(t) = "Spreadsheet_KoukiS")
        Assert.Contains("施術所名 = さくら治療院", kouki)
        Assert.Contains("機関コード = 2012345", kouki)
        Assert.Contains("Table tbl集計表_後期総括表 (1 rows)", kouki)
        Assert.Contains("Table tbl集計表_支給申請総括票1 (10 rows)", texts.First(Function(t) ReportOf(t) = "Spreadsheet_AppForm1"))
        Assert.Contains("Table tbl集計表_子ども一覧表 (8 rows)", texts.First(Function(t) ReportOf(t) = "Spreadsheet_FukushiKi"))
        Assert.Contains("患者ID=0000", texts.First(Function(t) ReportOf(t) = "Receipt"))
        f.Close()
    End Sub

    <Fact>
    Public Sub PreviewShowsEveryFormInPreviewFrm()
        Dim app As String = Nothing
        Dim f = Open(app)
        TickAll(f)
        Dim shown As New List(Of String)
        Using closer As New PreviewCloser(shown)
            f.Btn_プレビュー.PerformClick()
        End Using
        ' The preview shows each report once, in the click's order, whatever the copy count.
        Assert.Equal(AllReports, shown.Select(AddressOf ReportOf))
        Assert.Empty(Printed(app))
        f.Close()
    End Sub

    <Fact>
    Public Sub PrintingAFormTwiceGivesTheSameRows()
        Dim app As String = Nothing
        Dim f = Open(app)
        For Each box In {f.Chk_子ども医療費助成事業対象一覧表, f.Chk_後期高齢者内訳書, f.Chk_療養費申請書集計表, f.Chk_国保総括表, f.Chk_国保連総括集計表}
            ' Clearing the boxes before each form means only one form prints at a time, twice.
            f.Btn_チェックOFF.PerformClick()
            box.Checked = True
            For i = 1 To 2
                Using a As New MessageBoxAnswerer(DialogResult.Yes)
                    f.Btn_印刷.PerformClick()
                End Using
            Next
        Next
        ' Each form prints only the rows it builds itself, the second time as the first.
        Dim tables = Printed(app).Select(Function(t) String.Join("|", t.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(l) l.StartsWith("Table ")))).ToList()
        Dim kodomo = "Table tbl集計表_子ども一覧表 (8 rows)", kouki = "Table tbl集計表_後期総括表 (1 rows)"
        ' There are ten entries, five forms printed twice each in loop order. The three forms with
        ' no "Table " lines give empty strings.
        Assert.Equal({kodomo, kodomo, kouki, kouki, "", "", "", "", "", ""}, tables)
        f.Close()
    End Sub

End Class
