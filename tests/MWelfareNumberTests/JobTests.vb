''' <summary>
''' Tests the welfare-number form M福祉番号 against the month database at db. xUnit makes a new instance
''' for each test, so the initializer builds a fresh layout every time. Tests seed M_福祉番号 directly,
''' open the form through Open, work its boxes, buttons and keys, and read the table back with Rows.
''' </summary>
Public Class JobTests

    Private ReadOnly db As String = TestLayout.Make() & "Data/" & TestLayout.Month & "/Data.dat"

    ''' <summary>The main form as the program makes it, shown so that its Load runs.</summary>
    Private Shared Function Open() As M福祉番号
        Dim f = M_WelfareNumber.My.MyProject.Forms.M福祉番号
        f.Show()
        TestLayout.Pump()
        Return f
    End Function

    Private Function Rows() As String
        ' Orders by 福祉番号 as text, so "10" sorts before "2".
        Return String.Join(",", TestLayout.Query(db, "SELECT 福祉番号 || ':' || 市町村名 FROM [M_福祉番号] ORDER BY 福祉番号"))
    End Function

    <Fact>
    Public Sub RowsTypedInsertedAndDeletedAreSavedAndReopened()
        TestLayout.Query(db, "INSERT INTO [M_福祉番号] VALUES('1','長野市'),('2','松本市')")
        Dim f = Open()
        Assert.Equal("1", f.txt_CD00.Text)
        Assert.Equal("松本市", f.txt_名称01.Text)

        f.txt_CD02.Text = "3" : f.txt_名称02.Text = "上田市"
        f.ActiveControl = f.txt_CD01
        f.Btn_行挿入.PerformClick()                 ' 松本市 and 上田市 move down one row
        f.txt_CD01.Text = "10" : f.txt_名称01.Text = "諏訪市"
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.ActiveControl = f.txt_CD00
            f.Btn_行削除.PerformClick()             ' 長野市 goes
            ' F12 runs inside the Using so that Yes answers the save question and the completion
            ' message is recorded.
            Press(f, Keys.F12)
            Assert.Contains("保存が完了しました。", a.AllText)
        End Using
        Assert.Equal("10:諏訪市,2:松本市,3:上田市", Rows())

        f = Open()
        ' Reopened, the rows come back as 2, 3, 10, which is numeric order, unlike the text order
        ' Rows uses.
        Assert.Equal({"2", "3", "10", ""}, {f.txt_CD00.Text, f.txt_CD01.Text, f.txt_CD02.Text, f.txt_CD03.Text})
        Assert.Equal("諏訪市", f.txt_名称02.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub SaveRefusesAnEmptyNumberOrNameAndADuplicateNumber()
        TestLayout.Query(db, "INSERT INTO [M_福祉番号] VALUES('1','長野市')")
        Dim f = Open()
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            ' Each F12 gets Yes at its confirmation and is then stopped by one check: empty
            ' number, empty name, then duplicate number. Three confirmations therefore alternate
            ' with three refusals, and the table keeps only its seeded row.
            f.txt_名称01.Text = "松本市"
            Press(f, Keys.F12)
            f.txt_CD01.Text = "2" : f.txt_名称01.Text = ""
            Press(f, Keys.F12)
            f.txt_CD01.Text = "1" : f.txt_名称01.Text = "松本市"
            Press(f, Keys.F12)
            Assert.Equal({"データ保存しますが、よろしいですか？", "[福祉番号]を確認してください。(2行目)",
                          "データ保存しますが、よろしいですか？", "[市町村名]を確認してください。(2行目)",
                          "データ保存しますが、よろしいですか？", "[福祉番号]が重複しています。確認してください。" & vbCrLf & "（1行目 － 2行目）"}, a.Texts)
        End Using
        Assert.Equal("1:長野市", Rows())
        Assert.True(f.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub EscapeOnALowerPageKeepsItsRowForTheSave()
        Dim f = Open()
        ' At scroll value 20, txt_CD00 edits a lower row, and Escape from that page must not drop
        ' it before the save.
        f.VScrollBar.Value = 20
        f.txt_CD00.Text = "21" : f.txt_名称00.Text = "上田市"
        Press(f, Keys.Escape)
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            Press(f, Keys.F12)
        End Using
        Assert.Equal("21:上田市", Rows())
    End Sub

    <Fact>
    Public Sub NameCutInsideADoubleByteCharacterKeepsTheWholeCharactersWithinTheLimit()
        Dim f = Open()
        f.txt_名称00.Text = "a" & "あいうえおかきくけこ"      ' 21 bytes; byte 20 is the first half of こ
        ' Under the 20-byte limit, "a" plus nine double-byte characters is 1 + 9×2 = 19 bytes, so
        ' こ is dropped whole.
        Assert.Equal("aあいうえおかきくけ", f.txt_名称00.Text)
        f.Close()
    End Sub

End Class
