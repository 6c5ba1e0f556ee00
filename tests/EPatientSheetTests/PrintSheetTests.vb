''' <summary>
''' The print jobs of 印刷シート, opened as the sheets' 印刷 button opens it (after 印刷シート設定) for a
''' patient with sixteen treatment days this month, on the one open 患者シート of JobTests.
''' </summary>
Public Class PrintSheetTests

    ''' <summary>A new patient (first treated in year 初療年 of 令和) with days 1-16 treated, sent to 印刷シート.</summary>
    Private Shared Function OpenPrintSheet(name As String, save As DialogResult, Optional 初療年 As String = "6", Optional 報告書交付日 As String = "") As 印刷シート
        Dim f = JobTests.Open()
        JobTests.NewPatientBehindTheCheck(f)
        JobTests.Fill(f, name)
        With F傷病シート
            .初療年.Text = 初療年
            .同意自年号.Text = "令和" : .同意自年.Text = "6" : .同意自月.Text = "11" : .同意自日.Text = "1"
            .同意至年号.Text = "令和" : .同意至年.Text = "7" : .同意至月.Text = "4" : .同意至日.Text = "30"
        End With
        With F報告書シート
            .chk_交付.Checked = 報告書交付日 <> ""
            .交付年号.Text = "令和" : .交付年.Text = "6" : .交付月.Text = "11" : .交付日.Text = 報告書交付日
        End With
        Dim errors As New List(Of String)
        Dim h As Threading.ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
        AddHandler Application.ThreadException, h
        Dim a As New MessageBoxAnswerer(save)
        f.Btn_施術.PerformClick()
        TestLayout.Pump()
        For i = 0 To 15
            F施術シート.Ctrl_施術A(i).Checked = True
        Next
        F施術シート.Btn_印刷.PerformClick()
        TestLayout.Pump(20)
        a.Dispose()
        RemoveHandler Application.ThreadException, h
        Dim p = Application.OpenForms.OfType(Of 印刷シート)().LastOrDefault(Function(x) x.Visible)
        Assert.True(p IsNot Nothing, a.AllText & String.Join(vbLf, errors))
        Return p
    End Function

    Private Shared Function ReportOf(text As String) As String
        Return text.Split({vbCr, vbLf}, StringSplitOptions.None)(0).Replace("Report: ", "")
    End Function

    <Fact>
    Public Sub EachPrintButtonPreviewsItsReportWithThePatientsData()
        ' First treated two years ago with 16 days this month: the 状態記入書 is due.
        Dim p = OpenPrintSheet("印刷一郎", DialogResult.Yes, "4")
        Dim id = p.lbl_患者ID.Text
        Assert.Equal("印刷一郎", p.lbl_患者名.Text)
        Assert.Equal("16", p.lbl_施術回.Text)
        Assert.True(p.Btn_状態記入書.Enabled)
        Assert.False(p.Btn_福祉医療.Enabled)
        Dim shown As New List(Of String)
        Using c As New PreviewCloser(shown)
            For Each b In {p.Btn_施術録表面, p.Btn_施術録裏面, p.Btn_レセプト, p.Btn_様式用紙, p.Btn_状態記入書, p.Btn_領収書, p.Btn_領収書なし,
                           p.Btn_一部負担金明細書, p.Btn_一部負担金明細書1日, p.Btn_データ入力, p.Btn_同意書, p.Btn_診断書, p.Btn_同意依頼状}
                b.PerformClick()
            Next

            p.施術日.Text = "3"
            p.Btn_領収書1日.PerformClick()
        End Using
        Assert.Equal({"MedicalRecord.rpt", "MedicalRecordBack.rpt", "Receipt.rpt", "Receipt.rpt", "ConditionSheet.rpt", "CashReceipt.rpt", "CashReceipt.rpt",
                      "BurdenStatement.rpt", "BurdenStatement.rpt", "InputSheet.rpt", "InputSheetBack.rpt", "ConsentForm.rpt", "ConsentFormBack.rpt",
                      "ConsentForm.rpt", "ConsentIntroduction.rpt", "CashReceipt.rpt"}, shown.Select(AddressOf ReportOf).ToArray())
        Assert.All(shown, Sub(t) Assert.Contains("患者ID=" & id, t))
        Dim total = repDataSet.tblレセプト施術.Rows(0)("施術合計額")
        Assert.True(CDec(total) > 0)
        ' The claim and the month's receipt carry the month's 16 days and total; the 1-day receipt, day 3.
        Assert.Contains("施術日数=16; 施術報告書交付料=0; 施術合計額=" & total.ToString() & ";", shown(2))
        Assert.Contains("施術印字FLG = 0", shown(2))
        Assert.Contains("施術日数=16; 施術合計額=" & total.ToString() & ";", shown(5))
        Assert.Contains("施術期間_日自=3; 施術期間_日至=3; 施術日数=1;", shown(15))
        Assert.Contains("鍼回数=16;", shown(7))
        Assert.Contains("印刷形式 = 1", shown(8))
        Assert.Contains("同意書FLG = 1", shown(13))
        Assert.Contains("田中医師", shown(14))
        p.Close()
    End Sub

    <Fact>
    Public Sub AReportFeeDayIsNoClinicVisit()
        ' Every treated day is a visit (往療あり); the report fee (as the start reads it for a chosen
        ' clinic) falls on day 20, which has no treatment.
        JobTests.Open()
        T_施術報告書交付料 = CDec(JobTests.Count("SELECT 施術報告書交付料 FROM M_管理"))
        Dim p = OpenPrintSheet("訪問四郎", DialogResult.No, 報告書交付日:="20")
        T_施術報告書交付料 = 0
        Assert.Equal({"0", "16", "480"}, {p.lbl_通所.Text, p.lbl_訪問1.Text, p.lbl_施術報告書交付料.Text})
        p.Close()
    End Sub

    <Fact>
    Public Sub ReceiptFieldsTypedHereAreSavedWithThePatient()
        Dim p = OpenPrintSheet("領収二郎", DialogResult.Yes)
        Dim id = p.lbl_患者ID.Text
        ' The receipt date defaults to the month's last treated day.
        Assert.Equal("16", p.領収日.Text)
        p.領収日.Text = "20"
        p.保険外名.Text = "文書料"
        p.保険外料金.Text = "1,500"
        ' 備考 holds 60 bytes: a cut inside a double-byte character stops before it.
        p.備考.Text = "a" & New String("あ"c, 30)
        Assert.Equal("a" & New String("あ"c, 29), p.備考.Text)
        p.備考.Text = "再発行分"
        p.Chk_申請者名印字FLG.Checked = True
        p.Btn_患者.PerformClick()
        Assert.True(p.IsDisposed)
        Dim f = E_PatientSheet.My.MyProject.Forms.患者シート
        Assert.True(f.Visible)
        JobTests.Save(f)
        Assert.Equal("20:文書料:1500:再発行分:1", TestLayout.Query(JobTests.Db, "SELECT [領収書（日）] || ':' || [領収書（保険外名）] || ':' || [領収書（保険外料金）] || ':' || [領収書（備考）] || ':' || 申請者名印字FLG FROM [E_患者シート] WHERE 患者ID='" & id & "'")(0))
    End Sub

    <Fact>
    Public Sub NavigationReturnsToEachSheet()
        Dim f = E_PatientSheet.My.MyProject.Forms.患者シート
        Dim targets As New Dictionary(Of Keys, Form) From {
            {Keys.F5, f}, {Keys.F6, F傷病シート}, {Keys.F7, F保険証シート}, {Keys.F8, F報告書シート}, {Keys.F9, F施術シート}}
        For Each t In targets
            Dim p = OpenPrintSheet("移動" & t.Key.ToString(), DialogResult.No)
            Press(p, t.Key Or Keys.Shift)
            Assert.True(p.IsDisposed, t.Key.ToString())
            Assert.True(t.Value.Visible, t.Key.ToString())
            Assert.Equal(t.Value Is f, f.Visible)
        Next
        ' The window's close box goes back to the patient sheet.
        Dim last = OpenPrintSheet("移動閉じる", DialogResult.No)
        last.Close()
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub PrintAllPrintsEveryEnabledDocument()
        Dim p = OpenPrintSheet("全印刷三郎", DialogResult.No)
        Dim before = TestLayout.Printed(JobTests.App).Count
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            p.Btn_全印刷.PerformClick()
            Assert.Equal({"印刷を開始しますが、よろしいですか？"}, a.Texts)
        End Using
        Dim printed = TestLayout.Printed(JobTests.App).Skip(before).ToList()
        Assert.Equal({"MedicalRecord.rpt", "MedicalRecordBack.rpt", "Receipt.rpt", "CashReceipt.rpt", "BurdenStatement.rpt"}, printed.Select(AddressOf ReportOf).ToArray())
        Assert.All(printed, Sub(t) Assert.Contains("患者名=全印刷三郎", t))
        p.Close()
    End Sub

End Class
