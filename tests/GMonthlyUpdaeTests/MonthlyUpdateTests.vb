''' <summary>
''' The monthly update, driven from behind the licence check: with no key Load closes the form, so
''' the tests make the state Load makes after the check and click 更新開始.
''' </summary>
Public Class MonthlyUpdateTests
    Implements IDisposable

    Private app As String
    Private f As 月次更新

    ''' <summary>
    ''' Each month has its own folder under Data/, named yyyyMM as in 202412, and each folder holds
    ''' one Data.dat.
    ''' </summary>
    Private Function Db(folder As String) As String
        Return app & "Data/" & folder & "/Data.dat"
    End Function

    ''' <summary>The form shown without its Load, then the state its Load makes after Rockey_READ.</summary>
    Private Sub OpenBehindTheCheck()
        app = TestLayout.Make()
        f = G_MonthlyUpdae.My.MyProject.Forms.月次更新
        ' The delegate is built on the same form and method as the handler the form wired, so the
        ' two compare equal and RemoveHandler detaches it. Show then skips the licence check.
        RemoveHandler f.Load, DirectCast([Delegate].CreateDelegate(GetType(EventHandler), f, "MyBase_Load"), EventHandler)
        f.Show()
        Module_ALL.GetAppPath()
        ' The connection type is looked up in the assembly that holds Module_ALL and is created
        ' with the connection string as its only argument.
        Module_ALL.Cnn = Activator.CreateInstance(GetType(Module_ALL).Assembly.GetType("System.Data.OleDb.OleDbConnection"),
            "PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & Module_ALL.DATA_Path & TestLayout.Month & "\Data.dat;")
        Module_ALL.Cnn.Open()
        Module_ALL.Cmd = Module_ALL.Cnn.CreateCommand()
        Module_ALL.CI_jaJP.DateTimeFormat.Calendar = New Globalization.JapaneseCalendar()
        ' The month is fixed at 2024/11/01, so z更新月 becomes 2024/12/01 and the update targets
        ' Data/202412, the folder the tests inspect.
        Module_ALL.M月度 = "2024/11/01"
        f.lbl_更新元.Text = "令和6年11月"
        Module_月次更新.z更新月 = Date.Parse(Module_ALL.M月度).AddMonths(1)
        f.lbl_更新月.Text = "令和6年12月"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' This closes the form after each test, so the next test's default instance starts fresh.
        If f IsNot Nothing AndAlso Not f.IsDisposed Then f.Close()
    End Sub

    <Fact>
    Public Sub WithoutTheKeyTheFormCloses()
        ' This test keeps the Load handler, so the key check runs and, with no key, closes the
        ' form.
        TestLayout.Make()
        f = G_MonthlyUpdae.My.MyProject.Forms.月次更新
        Using a As New MessageBoxAnswerer()
            f.Show()
            TestLayout.Pump()
            Assert.Contains("USBキーが認証できません", a.AllText)
        End Using
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>Reads one row as text, the columns joined with commas.</summary>
    Private Function Row(folder As String, sql As String) As String
        ' The SQL joins the columns with ||, so the first row's single value is the whole text.
        Return CStr(TestLayout.Query(Db(folder), sql)(0))
    End Function

    <Fact>
    Public Sub UpdateMakesTheNextMonthWithTheResets()
        OpenBehindTheCheck()
        ' 昭和25年12月15日生まれ: 73 at the end of November, 74 at the end of December.
        For Each statement In {"INSERT INTO E_患者シート (患者ID, 患者名, [生年月日（年号）], [生年月日（年）], [生年月日（月）], [生年月日（日）], 年齢, 集計月度, 返戻FLG, 初検料FLG, [領収書（年号）], [領収書（保険外料金）]) VALUES ('0001', '佐藤花子', 3, 25, 12, 15, 73, '2024/11/01', 1, 1, '令和', 500)",
                         "INSERT INTO [E_患者シート（傷病）] (患者ID, 施術経過所見, 加療期間許可FLG) VALUES ('0001', '良好', 1)",
                         "INSERT INTO [E_患者シート（報告書）] (患者ID, 施術報告書交付FLG, [交付日（年号）], [交付日（年）]) VALUES ('0001', 1, '令和', 6)",
                         "INSERT INTO [E_患者シート（施術）] (患者ID, 施術A1) VALUES ('0001', 1)"}
            ' The rows go into the current month's Data.dat, which is the source of the update.
            TestLayout.Query(Db(TestLayout.Month), statement)
        Next
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_更新開始.PerformClick()
            Assert.Contains("月次更新は、正常に終了しました。", a.AllText)
        End Using
        Assert.Equal("2024/12/01", Row("202412", "SELECT 月度||'' FROM M_管理"))
        Assert.Equal("佐藤花子,74,2024/12/01,0,0,,0", Row("202412", "SELECT 患者名||','||年齢||','||集計月度||','||返戻FLG||','||初検料FLG||','||[領収書（年号）]||','||[領収書（保険外料金）] FROM E_患者シート"))
        Assert.Equal(",0", Row("202412", "SELECT 施術経過所見||','||加療期間許可FLG FROM [E_患者シート（傷病）]"))
        Assert.Equal("0,,0", Row("202412", "SELECT 施術報告書交付FLG||','||[交付日（年号）]||','||[交付日（年）] FROM [E_患者シート（報告書）]"))
        ' Treatment rows are not carried into the new month.
        Assert.Equal(0L, TestLayout.Query(Db("202412"), "SELECT COUNT(*) FROM [E_患者シート（施術）]")(0))
        ' The current month stays as it was.
        Assert.Equal("2024/11/01", Row(TestLayout.Month, "SELECT 月度||'' FROM M_管理"))
        Assert.Equal("73,1,令和", Row(TestLayout.Month, "SELECT 年齢||','||返戻FLG||','||[領収書（年号）] FROM E_患者シート"))
        Assert.Equal(1L, TestLayout.Query(Db(TestLayout.Month), "SELECT COUNT(*) FROM [E_患者シート（施術）]")(0))
    End Sub

    <Fact>
    Public Sub AFailedUpdateLeavesNoNextMonth()
        OpenBehindTheCheck()
        ' Dropping a table the update reads makes it fail partway through, and the folder it had
        ' started must then be gone.
        TestLayout.Query(Db(TestLayout.Month), "DROP TABLE [E_患者シート（施術）]")
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_更新開始.PerformClick()
            Assert.Contains("月次更新は、失敗しました。", a.AllText)
        End Using
        Assert.False(Directory.Exists(app & "Data/202412"))
    End Sub

    <Fact>
    Public Sub RefusesWhenTheNextMonthExists()
        OpenBehindTheCheck()
        ' An existing folder is enough for a refusal even with no Data.dat inside it, and none may
        ' be written there.
        Directory.CreateDirectory(app & "Data/202412")
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_更新開始.PerformClick()
            Assert.Contains("令和6年12月分は、既に更新済みです。", a.AllText)
        End Using
        Assert.False(File.Exists(Db("202412")))
    End Sub

End Class
