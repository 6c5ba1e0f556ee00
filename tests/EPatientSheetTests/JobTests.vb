''' <summary>
''' The patient jobs of 004, from its start (the 患者シート default instance). The sheets are module
''' forms made once per process, so every test works on the one open form and its own patient.
''' Modes 1-4 pass Rockey_READ, which the stand-in refuses; the tests set up what the mode does after
''' the check and go on from there.
''' </summary>
Public Class JobTests

    Friend Shared app As String
    Private Shared form As 患者シート

    Friend Shared ReadOnly Property Db As String
        Get
            Return app & "Data/" & TestLayout.Month & "/Data.dat"
        End Get
    End Property

    Friend Shared Function Open() As 患者シート
        If form Is Nothing Then
            app = TestLayout.Make()
            form = E_PatientSheet.My.MyProject.Forms.患者シート
            form.Show()
            TestLayout.Pump(20)
        End If
        ' Each test starts from a cleared 患者シート with the mode list waiting, as after 保存.
        For Each sheet As Form In {F傷病シート, F保険証シート, F報告書シート, F施術シート}
            sheet.Hide()
        Next
        form.Show()
        form.画面クリア()
        form.Panel左.Enabled = False
        form.Panel右.Enabled = False
        form.Btn_保存.Enabled = False
        form.患者ID.Enabled = False
        form.処理区分.Enabled = True
        Return form
    End Function

    ''' <summary>Runs open (which shows a search dialog) and picks the row whose first cell is code, with Enter.</summary>
    Private Shared Sub PickRow(typeName As String, code As String, open As Action)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType().Name = typeName AndAlso x.Visible)
                               If d Is Nothing Then Return
                               Dim g = CType(d.Controls.Find("DataGridView", True)(0), DataGridView)
                               Dim row = g.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) CStr(r.Cells(0).Value) = code)
                               If row Is Nothing Then Return
                               t.Stop()
                               g.CurrentCell = row.Cells(0)
                               Press(g, Keys.Enter)
                           End Sub
        t.Start()
        open()
        t.Dispose()
    End Sub

    Private Shared Sub Exec(sql As String)
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Db)
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Friend Shared Function Count(sql As String) As Long
        Return CLng(TestLayout.Query(Db, sql)(0))
    End Function

    ''' <summary>What mode 1 (新規) does once the licence check has passed.</summary>
    Friend Shared Sub NewPatientBehindTheCheck(f As 患者シート)
        f.処理区分.SelectedIndex = 0
        Dim max = TestLayout.Query(Db, "SELECT MAX(患者ID) FROM [E_患者シート]")(0)
        f.患者ID.Text = String.Format("{0:D4}", If(IsDBNull(max), 0, CInt(max)) + 1)
        f.続柄.SelectedIndex = 0
        f.保険種別.SelectedIndex = 0
        f.まる福.SelectedIndex = 0
        F傷病シート.業務上その他.Text = "不詳"
        F傷病シート.発病の原因.Text = "不詳"
        f.処理区分.Enabled = False
        f.Panel左.Enabled = True
        f.Panel右.Enabled = True
        f.Btn_保存.Enabled = True
    End Sub

    ''' <summary>What modes 2-4 do once the licence check has passed: the 患者ID entry opens.</summary>
    Private Shared Sub OpenIdEntryBehindTheCheck(f As 患者シート, mode As Integer)
        f.処理区分.SelectedIndex = mode
        f.Btn_検索.Enabled = True
        f.処理区分.Enabled = False
        f.患者ID.Enabled = True
    End Sub

    ''' <summary>Escape on 患者シート, answering Yes: the patient being entered is dropped.</summary>
    Private Shared Sub Discard(f As 患者シート)
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            Press(f.患者名, Keys.Escape)
        End Using
    End Sub

    ''' <summary>Fills the five sheets with a patient who passes the input checks.</summary>
    Friend Shared Sub Fill(f As 患者シート, name As String)
        f.患者名.Text = name
        f.カナ.Text = "ﾔﾏﾀﾞ"
        f.Opt_鍼灸.Checked = True
        f.鍼灸施術内容.SelectedIndex = 1
        f.Opt_往療あり.Checked = True
        f.Chk_往療理由1.Checked = True
        f.施術所_距離.Text = "2.0"
        f.往療明細_前患家名0.Text = "佐藤宅"
        f.往療明細_住所0.Text = "長野市1"
        f.往療明細_距離0.Text = "3.5"
        With F傷病シート
            .初療年号.Text = "令和" : .初療年.Text = "6" : .初療月.Text = "11" : .初療日.Text = "1"
            .傷病名.Text = "腰痛症"
            .同意医師名.Text = "田中医師" : .同意病院名.Text = "田中医院"
        End With
        F保険証シート.保険者番号.Text = "39202015"
        F保険証シート.保険者名.Text = "長野県後期高齢者医療広域連合"
        F保険証シート.後高_市町村名.Text = "長野市"
        F保険証シート.番号.Text = "12345678"
        F報告書シート.評価年号.Text = "令和"
    End Sub

    Friend Shared Function Save(f As 患者シート) As MessageBoxAnswerer
        Dim a As New MessageBoxAnswerer(DialogResult.Yes)
        f.Btn_保存.PerformClick()
        a.Dispose()
        Return a
    End Function

    Private Shared Function SaveNew(name As String) As String
        Dim f = Open()
        NewPatientBehindTheCheck(f)
        Dim id = f.患者ID.Text
        Fill(f, name)
        Dim a = Save(f)
        Assert.True(Count("SELECT COUNT(*) FROM [E_患者シート] WHERE 患者ID='" & id & "'") = 1, a.AllText)
        Return id
    End Function

    Private Shared ReadOnly Tables As String() = {"E_患者シート", "E_患者シート（往療）", "E_患者シート（施術）", "E_患者シート（傷病）", "E_患者シート（人体図）", "E_患者シート（保険証）", "E_患者シート（報告書）"}

    Private Shared Function RowsOf(id As String) As String
        Return String.Join(",", Tables.Select(Function(t) Count("SELECT COUNT(*) FROM [" & t & "] WHERE 患者ID='" & id & "'").ToString()))
    End Function

    <Fact>
    Public Sub OpenReadsTheMastersAndFillsTheCombos()
        Dim f = Open()
        Assert.Equal(" [ 令和6年11月分 ]", f.lbl_当月度.Text)
        Assert.Equal(Count("SELECT COUNT(*) FROM [M_年号]"), f.年号.Items.Count)
        Assert.Equal(Count("SELECT COUNT(*) FROM [M_続柄]"), f.続柄.Items.Count)
        Assert.Equal(Count("SELECT COUNT(*) FROM [M_保険種別]"), f.保険種別.Items.Count)
        Assert.Equal(Count("SELECT COUNT(*) FROM [M_鍼灸施術]") + 1, f.鍼灸施術内容.Items.Count)
        Assert.Equal(Count("SELECT COUNT(*) FROM [M_まる福]") + 1, f.まる福.Items.Count)
        Assert.Equal(CDec(TestLayout.Query(Db, "SELECT 最大距離 FROM [M_管理]")(0)), M最大距離)
        Assert.True(f.処理区分.Enabled)
        ' The sheets' era lists, filled once although Mono loads the pre-shown sheets again.
        Dim current = CInt(Count("SELECT COUNT(*) FROM [M_年号] WHERE 現在FLG>0"))
        Assert.Equal(CInt(Count("SELECT COUNT(*) FROM [M_年号] WHERE 使用FLG>0")), F傷病シート.初療年号.Items.Count)
        Assert.Equal({current, current}, {F保険証シート.資格年号.Items.Count, F報告書シート.評価年号.Items.Count})
    End Sub

    <Fact>
    Public Sub ModesOneToFourAreRefusedByTheKeyAndNineCloses()
        Dim f = Open()
        f.処理区分.Enabled = True
        f.処理区分.SelectedIndex = 0
        Using a As New MessageBoxAnswerer()
            Press(f.処理区分, Keys.Enter)
            Assert.Contains("【認証失敗】", a.AllText)
        End Using
        Assert.False(f.患者ID.Enabled)
        ' 9 closes the program: the test holds the form open by cancelling the close it asks for.
        Dim asked As Boolean
        Dim hold As FormClosingEventHandler = Sub(s, e)
                                                  asked = True
                                                  e.Cancel = True
                                              End Sub
        AddHandler f.FormClosing, hold
        f.処理区分.SelectedIndex = 4
        Press(f.処理区分, Keys.Enter)
        RemoveHandler f.FormClosing, hold
        Assert.True(asked)
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub NewPatientIsSavedToTheSevenTablesAndTheMasters()
        Dim id = SaveNew("山田花子")
        Assert.Equal("1,1,1,1,1,1,1", RowsOf(id))
        Assert.Equal({"佐藤宅:3.5"}, TestLayout.Query(Db, "SELECT 前患家名 || ':' || 距離 FROM [E_患者シート（往療）] WHERE 患者ID='" & id & "'").ToArray())
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM [M_医師] WHERE 医師名='田中医師'"))
        Assert.Equal(1L, Count("SELECT COUNT(*) FROM [M_保険者番号（後期高齢者）] WHERE 保険者番号='39202015'"))
        ' The screen is cleared and mode 1 waits for the next patient.
        Assert.Equal("", Open().患者名.Text)
    End Sub

    <Fact>
    Public Sub InputChecksRefuseAMissingNameAndADuplicateVisitPlace()
        Dim f = Open()
        NewPatientBehindTheCheck(f)
        Dim id = f.患者ID.Text
        Fill(f, "")
        Assert.Equal("患者シート [患者名]を確認してください。", Save(f).Texts.Last())
        f.患者名.Text = "重複太郎"
        ' Rows 1 and 3 name the same place: the check runs over all the rows.
        f.往療明細_前患家名2.Text = "佐藤宅" : f.往療明細_距離2.Text = "3.5"
        Assert.Contains("往療明細 [前患家名]が重複しています。", Save(f).AllText)
        Assert.Equal("0,0,0,0,0,0,0", RowsOf(id))
        Discard(f)
    End Sub

    <Fact>
    Public Sub APatientIsLoadedByIdOrSearchOnEverySheet()
        Dim id = SaveNew("読込一郎")
        Dim f = Open()
        OpenIdEntryBehindTheCheck(f, 1)
        f.患者ID.Text = CInt(id).ToString()
        Press(f.患者ID, Keys.Enter)
        Assert.Equal("読込一郎", f.患者名.Text)
        Assert.Equal("佐藤宅", f.往療明細_前患家名0.Text)
        Assert.Equal("腰痛症", F傷病シート.傷病名.Text)
        ' Fill leaves the onset date empty, and it comes back empty.
        Assert.Equal({"", "", ""}, {F傷病シート.発病年.Text, F傷病シート.発病月.Text, F傷病シート.発病日.Text})
        Assert.Equal("39202015", F保険証シート.保険者番号.Text)
        Assert.Equal("令和", F報告書シート.評価年号.Text)
        ' F1 / 検索: the search dialog's row is picked with Enter.
        Discard(f)
        PickRow("M患者Dialog", id, Sub() f.Btn_検索.PerformClick())
        Assert.Equal(id, f.患者ID.Text)
        Assert.Equal("読込一郎", f.患者名.Text)
        Save(f)
    End Sub

    <Fact>
    Public Sub DeleteRemovesThePatientFromTheSevenTables()
        Dim id = SaveNew("削除次郎")
        Dim f = Open()
        OpenIdEntryBehindTheCheck(f, 2)
        f.患者ID.Text = id
        Press(f.患者ID, Keys.Enter)
        Assert.True(f.Btn_削除.Enabled)
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_削除.PerformClick()
        End Using
        Assert.Equal("0,0,0,0,0,0,0", RowsOf(id))
    End Sub

    <Fact>
    Public Sub TheFiveSheetsAreReachedWithTheirButtonsAndKeys()
        Dim f = Open()
        NewPatientBehindTheCheck(f)
        Fill(f, "移動三郎")
        Dim boxes As New MessageBoxAnswerer(DialogResult.Yes)
        f.Btn_傷病.PerformClick()
        Assert.True(F傷病シート.Visible, "step 1") : Assert.False(f.Visible, "step 2")
        Assert.Equal("移動三郎", F傷病シート.lbl_患者名.Text)
        Press(F傷病シート, Keys.F7 Or Keys.Shift)
        Assert.True(F保険証シート.Visible, "step 3") : Assert.False(F傷病シート.Visible, "step 4")
        Press(F保険証シート, Keys.F8 Or Keys.Shift)
        Assert.True(F報告書シート.Visible, "step 5") : Assert.False(F保険証シート.Visible, "step 6")
        F報告書シート.Btn_施術.PerformClick()
        Assert.True(F施術シート.Visible, "step 7")
        F施術シート.Btn_保険証.PerformClick()
        Assert.True(F保険証シート.Visible, "step 8")
        F保険証シート.Btn_患者.PerformClick()
        Assert.True(f.Visible, "step 9") : Assert.False(F保険証シート.Visible, "step 10")
        boxes.Dispose()
        Assert.Empty(boxes.Texts)
        Discard(f)
    End Sub

    ''' <summary>A click on a day's button of 施術シート reaches the button, not the day label around it.</summary>
    <Fact>
    Public Sub ADayButtonLiesAboveItsDayLabel()
        Dim f = Open()
        NewPatientBehindTheCheck(f)
        Fill(f, "施術六郎")
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_施術.PerformClick()
            Dim b = F施術シート.Ctrl_施術A(4)
            Assert.Same(b, F施術シート.GetChildAtPoint(New Drawing.Point(b.Left + 2, b.Top + 2), GetChildAtPointSkip.Invisible))
            F施術シート.Btn_患者.PerformClick()
        End Using
        Discard(f)
    End Sub

    ''' <summary>All sixteen visit places (4 on screen, the rest scrolled) are listed on 施術シート's days.</summary>
    <Fact>
    Public Sub SixteenVisitPlacesAreListedOnTheTreatmentSheet()
        Dim f = Open()
        NewPatientBehindTheCheck(f)
        Fill(f, "施術七郎")
        f.往療明細_前患家名1.Text = "宅1" : f.往療明細_距離1.Text = "1.0"
        f.往療明細_前患家名2.Text = "宅2" : f.往療明細_距離2.Text = "1.0"
        f.往療明細_前患家名3.Text = "宅3" : f.往療明細_距離3.Text = "1.0"
        For i = 4 To 15
            M往療明細データ(i).前患家名 = "宅" & i : M往療明細データ(i).距離 = "1.0"
        Next
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_施術.PerformClick()
            Assert.Equal(18, F施術シート.Ctrl_前患家名(0).Items.Count)
            F施術シート.Btn_患者.PerformClick()
        End Using
        Discard(f)
    End Sub

    ''' <summary>傷病シート's byte limit, met inside a double-byte character, keeps the whole characters.</summary>
    <Fact>
    Public Sub AByteLimitInsideADoubleByteCharacterKeepsTheWholeCharacters()
        Open()
        F傷病シート.業務上その他.Text = "a" & StrDup(6, "あ")       ' 13 bytes; byte 12 is the first half of the last あ
        Assert.Equal("a" & StrDup(5, "あ"), F傷病シート.業務上その他.Text)
    End Sub

    ''' <summary>Leaving a field as the user does (its Validated handlers).</summary>
    Private Shared Sub Leave(c As Control)
        GetType(Control).GetMethod("OnValidated", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub AFirstTreatmentDateInTheDefaultEraFillsTheTreatmentPeriod()
        Dim f = Open()
        NewPatientBehindTheCheck(f)
        With F傷病シート
            .初療年.Text = "6" : .初療月.Text = "11" : .初療日.Text = "1"
            .初療日.Modified = True
            Leave(.初療日)
            Assert.Equal("令和6/11/1-令和7/4/30", .同意自年号.Text & .同意自年.Text & "/" & .同意自月.Text & "/" & .同意自日.Text & "-" &
                         .同意至年号.Text & .同意至年.Text & "/" & .同意至月.Text & "/" & .同意至日.Text)
        End With
        Discard(f)
    End Sub

    <Fact>
    Public Sub APostalCodeFillsABlankAddress()
        Dim f = Open()
        NewPatientBehindTheCheck(f)
        With F保険証シート
            .郵便番号.Text = "380-0836" : .患者_郵便番号.Text = "380-0836" : .患者_住所.Text = "入力済"
            Leave(.郵便番号) : Leave(.患者_郵便番号)
            Assert.Equal({"長野県長野市南県町", "入力済"}, { .住所.Text, .患者_住所.Text})
        End With
        Discard(f)
    End Sub

    <Fact>
    Public Sub AVisitAddressAndAConsentingDoctorAreLookedUp()
        Dim other = SaveNew("往療先四郎")
        Exec("INSERT INTO [M_医師] VALUES('901','鈴木医師','ｽｽﾞｷ','鈴木病院','長野市2','')")
        Dim f = Open()
        NewPatientBehindTheCheck(f)
        f.患者名.Text = "検索五郎"
        f.Btn_傷病.PerformClick()
        PickRow("M同意医師Dialog", "901", Sub() F傷病シート.Btn_同意検索.PerformClick())
        Assert.Equal("鈴木医師", F傷病シート.同意医師名.Text)
        Assert.Equal("鈴木病院", F傷病シート.同意病院名.Text)
        F傷病シート.Btn_患者.PerformClick()
        f.Opt_往療あり.Checked = True
        f.往療明細_往療ID1.Text = CInt(other).ToString()
        Press(f.往療明細_往療ID1, Keys.Enter)
        Assert.Equal("往療先四郎", f.往療明細_前患家名1.Text)
        Assert.Equal(TestLayout.Query(Db, "SELECT 住所名 FROM [Q_患者検索画面] WHERE 患者ID='" & other & "'")(0).ToString(), f.往療明細_住所1.Text)
        Discard(f)
    End Sub

End Class
