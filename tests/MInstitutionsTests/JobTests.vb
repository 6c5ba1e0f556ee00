''' <summary>
''' Drives the clinic registration form through its modes 新規, 修正 and 削除, chosen with ChooseMode.
''' Saves use F12 and deletes use F11, both under a Yes answerer, and Clinics reads M_機関 back.
''' RegisterFirst is the shared first step and asserts the single save question. Other tests cover
''' the postal-code lookup, the association option surviving a restart, the licence check on a
''' second new clinic, and the byte limit on names.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' xUnit makes a new class instance for each test, so each test gets its own layout from Make.
    ''' </summary>
    Private ReadOnly db As String = TestLayout.Make() & "Data/" & TestLayout.Month & "/Data.dat"

    ''' <summary>The main form as the program makes it, shown so that its Load runs.</summary>
    Private Shared Function Open() As M機関登録
        Dim f = M_Institutions.My.MyProject.Forms.M機関登録
        f.Show()
        TestLayout.Pump()
        Return f
    End Function

    ''' <summary>Raises a control's event through its protected On... method, as user input does.</summary>
    Private Shared Sub Raise(c As Control, onMethod As String, e As EventArgs)
        ' onMethod must name a non-public instance method declared on Control, e.g. OnValidated.
        ' With any other name GetMethod gives Nothing and Invoke fails.
        GetType(Control).GetMethod(onMethod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    ''' <summary>Picks a mode in 処理区分 (0 新規, 1 修正, 2 削除) and presses Enter.</summary>
    Private Shared Sub ChooseMode(f As M機関登録, index As Integer)
        f.処理区分.SelectedIndex = index
        Press(f.処理区分, Keys.Enter)
    End Sub

    Private Shared Sub RegisterFirst(f As M機関登録)
        ChooseMode(f, 0)
        f.施術者名.Text = "鈴木一郎"
        f.施術所名.Text = "すずき治療院"
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            Press(f, Keys.F12)
            ' Exactly one text, the save question, with no refusal or follow-up.
            Assert.Equal({"データ保存しますが、よろしいですか？"}, a.Texts)
        End Using
    End Sub

    Private Function Clinics() As String
        ' One ID:施術者:施術所:代理人 entry per clinic in ID order, comma-joined; no rows give an empty
        ' string.
        Return String.Join(",", TestLayout.Query(db, "SELECT 機関ID || ':' || 施術者名 || ':' || 施術所名 || ':' || 代理人名 FROM [M_機関] ORDER BY 機関ID"))
    End Function

    <Fact>
    Public Sub ModeOneRegistersTheFirstClinicWithNoKey()
        Dim f = Open()
        RegisterFirst(f)
        Assert.Equal("1:鈴木一郎:すずき治療院:山田　太郎", Clinics())
        Assert.Equal({"一般社団法人　架空療術協会第一"}, TestLayout.Query(db, "SELECT 会社名2 FROM [M_管理]").ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub TheAssociationSavedIsChosenAgainOnTheNextStart()
        Dim f = Open()
        f.Opt_鍼灸師会.Checked = True
        RegisterFirst(f)
        ' Close disposes the form, so the next Open gets a fresh instance whose Load must restore
        ' the option from saved data.
        f.Close()
        f = Open()
        Assert.True(f.Opt_鍼灸師会.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub ModeTwoLoadsByIdWithEnterOrSearchAndSavesAChange()
        Dim f = Open()
        RegisterFirst(f)
        ChooseMode(f, 1)
        f.機関ID.Text = "1"
        Press(f.機関ID, Keys.Enter)
        Assert.Equal("すずき治療院", f.施術所名.Text)
        f.施術者名.Text = "鈴木二郎"
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            Press(f, Keys.F12)
        End Using
        Assert.Equal("1:鈴木二郎:すずき治療院:山田　太郎", Clinics())

        ' 検索 opens M機関Dialog; the user picks the row and presses Enter.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.OfType(Of M機関Dialog)().FirstOrDefault(Function(x) x.Visible AndAlso x.DataGridView.RowCount > 0)
                               ' The dialog may not be open or filled yet; the tick returns and
                               ' the next one tries again.
                               If d Is Nothing Then Return
                               ' Stopped before pressing, so a later tick cannot press Enter a
                               ' second time.
                               t.Stop()
                               d.DataGridView.CurrentCell = d.DataGridView(0, 0)
                               Press(d.DataGridView, Keys.Enter)
                           End Sub
        t.Start()
        f.Btn_検索.PerformClick()
        t.Dispose()
        Assert.Equal("1", f.機関ID.Text)
        Assert.Equal("鈴木二郎", f.施術者名.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ModeThreeDeletesWithF11()
        Dim f = Open()
        RegisterFirst(f)
        ChooseMode(f, 2)
        f.機関ID.Text = "1"
        Press(f.機関ID, Keys.Enter)
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            Press(f.機関ID, Keys.F11)
            Assert.Equal({"データ削除しますが、よろしいですか？"}, a.Texts)
        End Using
        Assert.Equal("", Clinics())
        f.Close()
    End Sub

    <Fact>
    Public Sub F11BeforeAClinicIsLoadedDoesNothing()
        Dim f = Open()
        ChooseMode(f, 2)
        f.機関ID.Text = "1"                         ' typed, not loaded: 削除 stays disabled
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            Press(f.機関ID, Keys.F11)
            Assert.Empty(a.Texts)
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub PostalCodeFillsOnlyAnEmptyAddress()
        Dim f = Open()
        ChooseMode(f, 0)
        f.郵便番号.Text = "380-0836"
        ' OnValidated is raised directly because no focus change happens in the test.
        Raise(f.郵便番号, "OnValidated", EventArgs.Empty)
        Assert.Equal("長野県長野市南県町", f.所在地.Text)
        f.委任人_住所.Text = "長野県松本市"
        f.委任人_郵便番号.Text = "380-0921"
        Raise(f.委任人_郵便番号, "OnValidated", EventArgs.Empty)
        ' The 委任人 address already had text, so looking up a different postal code leaves it
        ' unchanged.
        Assert.Equal("長野県松本市", f.委任人_住所.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ASecondNewClinicStopsAtTheLicenceCheck()
        Dim f = Open()
        RegisterFirst(f)
        Using a As New MessageBoxAnswerer()
            ChooseMode(f, 0)
            ' Once one clinic exists, choosing 新規 again shows the licence failure at once.
            Assert.StartsWith("【認証失敗】USBキーが認証できません", a.AllText)
        End Using
        Assert.Equal("", f.機関ID.Text)
        Assert.False(f.Panel.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub NameCutInsideADoubleByteCharacterKeepsTheWholeCharactersWithinTheLimit()
        Dim f = Open()
        f.施術所名.Text = "a" & StrDup(30, "あ")      ' 61 bytes; byte 60 is the first half of the last あ
        Assert.Equal("a" & StrDup(29, "あ"), f.施術所名.Text)
        f.Close()
    End Sub

End Class
