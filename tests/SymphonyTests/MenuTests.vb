''' <summary>
''' The main menu as the program starts it, and its three dialogs driven from its buttons.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    ''' <summary>
    ''' The layout root from Make. Db, MakeMonth and IniValue build their paths from it, so OpenMenu
    ''' must run first.
    ''' </summary>
    Private app As String
    ''' <summary>
    ''' The menu under test. Dispose closes it after each test if it is still open.
    ''' </summary>
    Private f As メインメニュー

    ''' <summary>A new layout with two practitioners, the first the office's, and the menu opened on it.</summary>
    Private Sub OpenMenu()
        app = TestLayout.Make()
        ' Two practitioners, IDs 1 and 7. The UPDATE below makes 1 the current one, and the
        ' practitioner switch later changes it to 7.
        TestLayout.Query(Db(TestLayout.Month), "INSERT INTO M_機関 (機関ID, 施術者名) VALUES (1, '山田太郎'), (7, '鈴木一郎')")
        TestLayout.Query(Db(TestLayout.Month), "UPDATE M_管理 SET 機関ID = 1")
        f = Symphony.My.MyProject.Forms.メインメニュー
        f.Show()
        TestLayout.Pump()
    End Sub

    Private Function Db(folder As String) As String
        Return app & "Data/" & folder & "/Data.dat"
    End Function

    ''' <summary>Makes Data\folder as a copy of the current month's database, set to that month.</summary>
    Private Sub MakeMonth(folder As String, month As String)
        Directory.CreateDirectory(app & "Data/" & folder)
        ' File.Copy throws if the target file exists, so each folder can be made only once per
        ' layout. The copy's M_管理 month is then set to match the folder.
        File.Copy(Db(TestLayout.Month), Db(folder))
        TestLayout.Query(Db(folder), "UPDATE M_管理 SET 月度='" & month & "'")
    End Sub

    Private Function IniValue(key As String) As String
        ' Returns the text after "key=" on the first INI line that starts with it, so a line
        ' "NO=7" gives "7". First throws when no line has the key.
        Return File.ReadAllLines(app & "Exe/Z_Configuration.INI").First(Function(l) l.StartsWith(key & "=")).Substring(key.Length + 1)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit calls Dispose after each test. A form the test already closed is skipped.
        If f IsNot Nothing AndAlso Not f.IsDisposed Then f.Close()
    End Sub

    <Fact>
    Public Sub OpensShowingTheMonthAndThePractitioner()
        OpenMenu()
        Assert.Equal(" [ 令和6年11月分 ]", f.lbl_当月度.Text)
        Assert.Equal("（施術者） 山田太郎", f.lbl_施術者名.Text)
    End Sub

    <Fact>
    Public Sub MonthSwitchListsTheMonthsAroundAndWritesTheNewMonth()
        OpenMenu()
        ' Folders from 202403 to 202507, eight months on each side of 2024/11, which is more than
        ' the list shows.
        For m = -8 To 8
            Directory.CreateDirectory(app & "Data/" & New Date(2024, 11, 1).AddMonths(m).ToString("yyyyMM"))
        Next
        ' The month chosen below needs its own Data.dat, copied from the current one.
        MakeMonth("202412", "2024/12/01")
        Dim listed As List(Of String) = Nothing
        ' The action receives the dialog opened by the menu button clicked inside the Using. It
        ' reads the choices, then picks one and confirms.
        Using d As New FormDriver("月度切替Dialog", Sub(x)
                                                      Dim dlg = DirectCast(x, 月度切替Dialog)
                                                      ' The IDs of the combo's bound DataTable are read
                                                      ' before the choice changes anything.
                                                      listed = DirectCast(dlg.Cmb_月度.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ID"))).ToList()
                                                      dlg.Cmb_月度.SelectedValue = "2024/12/01"
                                                      dlg.Btn_月度切替.PerformClick()
                                                  End Sub)
            f.Btn_月度切替.PerformClick()
        End Using
        ' The current month, six before and six after, newest first.
        Assert.Equal(13, listed.Count)
        Assert.Equal("2025/05/01", listed.First())
        Assert.Equal("2024/05/01", listed.Last())
        ' NAME in the INI takes the folder name of the chosen month.
        Assert.Equal("202412", IniValue("NAME"))
        Assert.Equal(" [ 令和6年12月分 ]", f.lbl_当月度.Text)
    End Sub

    <Fact>
    Public Sub PractitionerSwitchListsTheInstitutionsAndWritesTheChoice()
        OpenMenu()
        Dim listed As List(Of Integer) = Nothing
        Using d As New FormDriver("施術者切替Dialog", Sub(x)
                                                       Dim dlg = DirectCast(x, 施術者切替Dialog)
                                                       listed = DirectCast(dlg.Cmb_施術者.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("ID"))).ToList()
                                                       dlg.Cmb_施術者.SelectedValue = 7
                                                       dlg.Btn_施術者切替.PerformClick()
                                                   End Sub)
            f.Btn_施術者切替.PerformClick()
        End Using
        Assert.Equal({1, 7}, listed)
        ' The choice is written both to the INI's NO key and to the current month's M_管理. The
        ' database returns the number as a Long, hence 7L.
        Assert.Equal("7", IniValue("NO"))
        Assert.Equal(7L, CLng(TestLayout.Query(Db(TestLayout.Month), "SELECT 機関ID FROM M_管理")(0)))
        Assert.Equal("（施術者） 鈴木一郎", f.lbl_施術者名.Text)
    End Sub

    <Fact>
    Public Sub DataDeleteRemovesTheMonthsOlderThanTheChosenYears()
        OpenMenu()
        ' 000000 is a folder that is not a month. The others run from 2019/09 to 2020/01 without
        ' 2019/12.
        For Each m In {"000000", "201909", "201910", "201911", "202001"}
            Directory.CreateDirectory(app & "Data/" & m)
        Next
        Dim history As String = Nothing
        Using a As New MessageBoxAnswerer(DialogResult.Yes), d As New FormDriver("データ削除Dialog", Sub(x)
                                                                                                  Dim dlg = DirectCast(x, データ削除Dialog)
                                                                                                  ' Pump before reading lbl_履歴 lets the dialog finish
                                                                                                  ' filling it.
                                                                                                  TestLayout.Pump()
                                                                                                  history = dlg.lbl_履歴.Text
                                                                                                  dlg.Cmb_削除年.SelectedIndex = 0
                                                                                                  dlg.Btn_データ削除.PerformClick()
                                                                                              End Sub)
            f.Btn_データ削除.PerformClick()
            ' 5 years before 2024/11, less one month: 2019/10 and older go; 000000 is no month and stays.
            Assert.Contains("【 2019年10月 】以前", a.AllText)
            Assert.Contains("【 2件 】", a.AllText)
        End Using
        ' Counting month folders from the oldest, 201909: 201909, 201910, 201911, 202001 and the
        ' current month make five, while 000000 is not counted.
        Assert.Equal("★令和1年(2019年)9月度から、5ヵ月分のデータ保存されています。", history)
        ' Only 201909 and 201910 are gone. The names are sorted as text before comparing.
        Assert.Equal({"000000", "201911", "202001", TestLayout.Month}, Directory.GetDirectories(app & "Data").Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub EscapeOnTheDataDeleteQuestionKeepsEveryMonth()
        OpenMenu()
        Directory.CreateDirectory(app & "Data/201909")
        Using a As New MessageBoxAnswerer(MessageBoxAnswerer.Escape), d As New FormDriver("データ削除Dialog", Sub(x)
                                                                                                     Dim dlg = DirectCast(x, データ削除Dialog)
                                                                                                     dlg.Cmb_削除年.SelectedIndex = 0
                                                                                                     dlg.Btn_データ削除.PerformClick()
                                                                                                     ' Closing the dialog here ends its modal call, so
                                                                                                     ' the menu's button click returns.
                                                                                                     dlg.Close()
                                                                                                 End Sub)
            f.Btn_データ削除.PerformClick()
            ' Only the question was shown. With no completion message, nothing was deleted and
            ' both folders remain.
            Assert.Single(a.Texts)
        End Using
        Assert.Equal({"201909", TestLayout.Month}, Directory.GetDirectories(app & "Data").Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n))
    End Sub

End Class
