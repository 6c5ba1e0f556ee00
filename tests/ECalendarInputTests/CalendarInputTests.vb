''' <summary>002 施術カレンダー入力: open, load (behind the licence check), save and 金額確認 from its main form.</summary>
Public Class CalendarInputTests

    ''' <summary>
    ''' Folder root from TestLayout.Make. It is used to build the data path and, in the amount test,
    ''' the Reports/Printed folder.
    ''' </summary>
    Private app As String
    ''' <summary>
    ''' Path of this month's Data.dat, set only by Open. AddPatient and every query below read it,
    ''' so each test must call Open first.
    ''' </summary>
    Private db As String

    ''' <summary>
    ''' Lays out the installed folder with one office chosen (as 011 registers it and 015 selects it)
    ''' and opens the main form as the start does.
    ''' </summary>
    Private Function Open() As 施術カレンダー入力
        ' Each call lays out a fresh folder, so every test starts from the shipped data plus what
        ' it inserts itself.
        app = TestLayout.Make()
        db = app & "Data/" & TestLayout.Month & "/Data.dat"
        ' Office 1 is registered and chosen in M_管理 before the form is shown, because the form
        ' reads the practitioner and clinic when it opens.
        TestLayout.Query(db, "INSERT INTO M_機関 (機関ID,施術者名,施術所名,所在地) VALUES (1,'施術 花子','試験治療院','長野市1-1')")
        TestLayout.Query(db, "UPDATE M_管理 SET 機関ID=1")
        ' The default instance from My.Forms is taken, as the program's start takes it; Pump lets
        ' the load handlers run before the test touches the controls.
        Dim f = E_CalendarInput.My.MyProject.Forms.施術カレンダー入力
        f.Show()
        TestLayout.Pump()
        Return f
    End Function

    Private Shared Sub Close(f As 施術カレンダー入力)
        ' Any message box shown while closing is answered Yes, so the close goes through instead
        ' of waiting on a dialog.
        Using New MessageBoxAnswerer(DialogResult.Yes)
            f.Close()
        End Using
    End Sub

    ''' <summary>Patient 0001 of this clinic (massage, 1 part, 3割), with its 傷病 row.</summary>
    Private Sub AddPatient()
        ' M機関ID is the office id the form read at open, so the patient belongs to the clinic just
        ' registered; AddPatient therefore only works after Open.
        TestLayout.Query(db, "INSERT INTO E_患者シート (患者ID,患者名,機関ID,施術種別,保険種別ｺｰﾄﾞ,負担割合,ﾏｯｻｰｼﾞ部位数,転帰,レセプト回数) " &
                             "VALUES ('0001','試験 太郎'," & M機関ID & ",0,1,1,1,1,1)")
        ' 施術経過所見 starts empty so that the save test can see it become the typed text.
        TestLayout.Query(db, "INSERT INTO [E_患者シート（傷病）] (患者ID,傷病名,施術経過所見) VALUES ('0001','腰痛症','')")
    End Sub

    ''' <summary>
    ''' Enter on 患者ID 0001: the load clears the screen and stops at the licence check; then the form
    ''' is set as the load would leave it for this patient (its lines in 施術カレンダー入力.患者読込.vb).
    ''' </summary>
    Private Sub LoadBehindTheLicenceCheck(f As 施術カレンダー入力)
        AddPatient()
        f.患者ID.Focus()
        f.患者ID.Text = "0001"
        ' Enter starts the load, which clears the screen. Exactly one box starting with 【認証失敗】
        ' must appear, and its OK ends the load there. That is why the fields below are then set
        ' by hand.
        Using a As New MessageBoxAnswerer(DialogResult.OK)
            Press(f.患者ID, Keys.Enter)
            Assert.StartsWith("【認証失敗】", Assert.Single(a.Texts))
        End Using
        ' M月度 is the month's first day as a yyyy/MM/dd string (the first test checks that).
        Dim month = Date.Parse(M月度)
        With f
            .lbl_患者名.Text = "試験 太郎"
            .db保険種別.Text = "1"
            .db負担割合.Text = "1"
            .db施術別.Text = "0"
            .dbマ部位数1.Text = "1"
            .db温罨.Text = "0"
            .db往療.Text = "0"
            .転帰.SelectedIndex = 0
            .集計月度.SelectedIndex = 0
            .提出回数.Text = "1"
            .db傷病名.Text = "腰痛症"
            .db初療日.Text = month.ToString("yyyy/MM/dd")
            .db要加療日S.Text = month.ToString("yyyy/MM/dd")
            ' The first day plus one month minus one day gives the month's last day; for a 30-day
            ' month that is day 30.
            .db要加療日E.Text = month.AddMonths(1).AddDays(-1).ToString("yyyy/MM/dd")
            ' Every day of the month gets a visible マ button and one 前患家名 entry, so any day can be
            ' ticked in the tests.
            For d = 0 To .Ctrl_日.Length - 1
                .Ctrl_施術A(d).Text = "マ"
                .Ctrl_施術A(d).Visible = True
                .Ctrl_前患家名(d).Items.Add("－")
            Next
            .画面制御FLG.Text = "0"
            ' Only the controls that a finished load unlocks are enabled. 患者ID is locked, and
            ' focus goes to 転帰, which is the control the F12 test expects to be active.
            For Each c As Control In { .転帰, .集計月度, .提出回数, .経過所見, .Btn_金額確認, .Btn_保存, .Btn_リセット}
                c.Enabled = True
            Next
            .患者ID.Enabled = False
            .転帰.Focus()
        End With
    End Sub

    <Fact>
    Public Sub OpenReadsThePractitionerTheMonthAndThe集計月度List()
        Dim f = Open()
        Assert.Equal(CStr(TestLayout.Query(db, "SELECT 施術者名 FROM Q_施術者")(0)), f.lbl_施術者名.Text)
        ' Concatenating with '' makes SQLite return text, so Date.Parse gets a string however 月度
        ' is stored.
        Dim month = Date.Parse(CStr(TestLayout.Query(db, "SELECT 月度 || '' FROM M_管理")(0)))
        Assert.Equal(month.ToString("yyyy/MM/dd"), M月度)
        ' There is one day control per calendar day, so the count follows the month's length.
        Assert.Equal(Date.DaysInMonth(month.Year, month.Month), f.Ctrl_日.Length)
        Assert.Equal(7, f.集計月度.Items.Count)
        ' The "ggy" format of the Japanese culture gives the era name and era year; the first of
        ' the seven entries is the current month.
        Assert.Equal(month.ToString("ggy", CI_jaJP) & "年" & month.Month & "月分", f.集計月度.Items(0))
        Close(f)
    End Sub

    <Fact>
    Public Sub EmptyPatientIdIsRefused()
        Dim f = Open()
        ' A single space is still refused, so the check ignores blanks and does not merely test
        ' for "".
        f.患者ID.Text = " "
        Using a As New MessageBoxAnswerer(DialogResult.OK)
            Press(f.患者ID, Keys.Enter)
            Assert.Equal("[患者ID]を確認して下さい。", Assert.Single(a.Texts))
        End Using
        Close(f)
    End Sub

    <Fact>
    Public Sub F1ListsThePatientsAndTheChoiceLoadsUpToTheLicenceCheck()
        Dim f = Open()
        AddPatient()
        Dim listed As New List(Of String)
        ' FormDriver runs this on the search dialog: it records each row's first two cells and
        ' presses Enter on the grid to choose the current row.
        Dim choose = Sub(d As Form)
                         Dim grid = CType(d.Controls("DataGridView"), DataGridView)
                         For Each r As DataGridViewRow In grid.Rows
                             listed.Add(r.Cells(0).Value & " " & r.Cells(1).Value)
                         Next
                         Press(grid, Keys.Enter)
                     End Sub
        ' The dialog is kept between openings: each lists the patients once.
        For Each round In {1, 2}
            listed.Clear()
            Using driver As New FormDriver("M患者Dialog", choose), a As New MessageBoxAnswerer(DialogResult.OK)
                Press(f.患者ID, Keys.F1)
                Assert.Equal({"0001 試験 太郎"}, listed)
                Assert.Equal("0001", f.患者ID.Text)
                ' The choice fills 患者ID and starts the load, which stops at the failed licence
                ' check just as a typed Enter does.
                Assert.StartsWith("【認証失敗】USBキーが認証できません", Assert.Single(a.Texts))
            End Using
        Next
        ' The name label stays empty because the load never got past the check.
        Assert.Equal("", f.lbl_患者名.Text)
        Close(f)
    End Sub

    <Fact>
    Public Sub CalendarIsSavedInOneGoAndReadBack()
        Dim f = Open()
        LoadBehindTheLicenceCheck(f)
        ' Days 1 and 4 are ticked (indexes 0 and 3), and days 2 and 3 are left off.
        f.Ctrl_施術A(0).Checked = True
        f.Ctrl_施術A(3).Checked = True
        f.経過所見.Text = "経過良好"
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_保存.PerformClick()
            ' Save asks exactly one question; Yes lets it write the tables.
            Assert.Equal({"データ保存しますが、よろしいですか？"}, a.Texts)
        End Using
        ' The four selects each read one column of the patient's single 施術 row. The expected
        ' 1,0,0,1 mirrors the ticks on days 1 to 4.
        Assert.Equal({1L, 0L, 0L, 1L}, TestLayout.Query(db, "SELECT 施術A1 FROM [E_患者シート（施術）] UNION ALL SELECT 施術A2 FROM [E_患者シート（施術）] UNION ALL SELECT 施術A3 FROM [E_患者シート（施術）] UNION ALL SELECT 施術A4 FROM [E_患者シート（施術）]").Select(Function(x) CLng(x)))
        Assert.Equal("経過良好", TestLayout.Query(db, "SELECT 施術経過所見 FROM [E_患者シート（傷病）] WHERE 患者ID='0001'")(0))
        Assert.Equal("4", CStr(TestLayout.Query(db, "SELECT [領収書（日）] FROM E_患者シート WHERE 患者ID='0001'")(0)))
        ' After a save the button is disabled until something changes.
        Assert.False(f.Btn_保存.Enabled)
        Close(f)
    End Sub

    <Fact>
    Public Sub F12TypedAfterALoadAsksToSave()
        Dim f = Open()
        LoadBehindTheLicenceCheck(f)
        ' The key goes where the keyboard focus is, as the message loop hands on a WM_KEYDOWN.
        Dim c = f.ActiveControl
        ' The name in the message shows which control took focus if the key would land on a
        ' disabled one.
        Assert.True(c.Enabled, c.Name)
        Using a As New MessageBoxAnswerer(DialogResult.No)
            GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {Message.Create(c.Handle, &H100, New IntPtr(Keys.F12), IntPtr.Zero)})
            Assert.Equal({"データ保存しますが、よろしいですか？"}, a.Texts)
        End Using
        Close(f)
    End Sub

    <Fact>
    Public Sub AmountCheckPrintsTheComputedAmounts()
        Dim f = Open()
        LoadBehindTheLicenceCheck(f)
        For Each d In {0, 1, 2}
            f.Ctrl_施術A(d).Checked = True
        Next
        ' The insurance type's 料金FLG picks the matching price row for one part; 通所 is the column
        ' that the expected amounts below are built from.
        Dim flg = TestLayout.Query(db, "SELECT 料金FLG FROM M_保険種別 WHERE 保険種別ｺｰﾄﾞ=1")(0)
        Dim price = CDec(TestLayout.Query(db, "SELECT 通所 FROM M_マッサージ料金 WHERE 部位数=1 AND 料金FLG=" & flg)(0))
        Dim tab As String = Nothing
        ' The preview form's viewer is searched for its PageView, whose first tab names the
        ' report. Then print and close are clicked, so the run writes a text file and returns.
        Dim printAndClose = Sub(p As Form)
                                Dim viewer = p.Controls("CrystalReportViewer")
                                tab = viewer.Controls.OfType(Of Control).First(Function(c) c.GetType().Name = "PageView").Controls.OfType(Of TabControl).First().TabPages(0).Text
                                CType(p.Controls("Btn_設定印刷"), Button).PerformClick()
                                CType(p.Controls("Btn_閉じる"), Button).PerformClick()
                            End Sub
        Using New FormDriver("Preview_Frm", printAndClose)
            f.Btn_金額確認.PerformClick()
        End Using
        Assert.Equal("金額確認", tab)
        ' Single fails unless the click printed exactly one check sheet.
        Dim text = File.ReadAllText(Directory.GetFiles(app & "Reports/Printed", "R_CheckSheet-*.txt").Single())
        Assert.Contains("Report: R_CheckSheet.rpt", text)
        Assert.Contains("Table tbl施術明細 (3 rows)", text)
        Assert.Contains("; 料金1=" & price & ";", text)
        ' Three ticked days at the one-part price; with a price of 450 the total is 1350.
        Assert.Contains("; 施術合計額=" & 3 * price & ";", text)
        ' The burden is 30% rounded up: 1350 × 0.3 = 405, and an uneven product such as 1351 × 0.3
        ' = 405.3 becomes 406.
        Assert.Contains("; 一部負担金=" & Math.Ceiling(3 * price * 0.3D) & ";", text)
        Close(f)
    End Sub

    ''' <summary>A click on a day's button reaches the button, not the day label around it.</summary>
    <Fact>
    Public Sub ADayButtonLiesAboveItsDayLabel()
        Dim f = Open()
        LoadBehindTheLicenceCheck(f)
        Dim b = f.Ctrl_施術A(4)
        ' A point two pixels inside the button's corner must resolve to the button itself; if the
        ' day label were on top, GetChildAtPoint would return the label.
        Assert.Same(b, f.GetChildAtPoint(New Drawing.Point(b.Left + 2, b.Top + 2), GetChildAtPointSkip.Invisible))
        Close(f)
    End Sub

    ''' <summary>Module_施術カレンダー共有.vb: a day without a 前患家名 keeps its practitioner number.</summary>
    <Fact>
    Public Sub PractitionerNumberIsKeptOnDaysWithoutAPreviousHouse()
        Dim f = Open()
        LoadBehindTheLicenceCheck(f)
        f.Ctrl_施術A(0).Checked = True
        f.Ctrl_施術者番号(0).Text = "2"
        レセプト印刷データ作成()
        ' Entry 2 of Z_従事施術日 holding "1," lists day 1 under practitioner number 2, although that
        ' day has no 前患家名 chosen.
        Assert.Equal("1,", Z_従事施術日(2))
        Close(f)
    End Sub

End Class
