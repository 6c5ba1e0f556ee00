''' <summary>007's job: the table M_保険者番号（後期高齢者） edited on the grid and saved with F12.</summary>
Public Class JobTests

    ''' <summary>
    ''' Kept in brackets, so every query string built from it quotes the name with its full-width
    ''' parentheses.
    ''' </summary>
    Private Const Table As String = "[M_保険者番号（後期高齢者）]"

    ''' <summary>
    ''' My.Forms gives the default instance. Once Close has disposed it, the next access builds a
    ''' new one, so a second Open reloads from the database.
    ''' </summary>
    Private Shared Function Open() As M保険者番号
        Dim f = M_ElderlyNumber.My.MyProject.Forms.M保険者番号
        f.Show()
        TestLayout.Pump()
        Return f
    End Function

    ''' <summary>
    ''' n is the two-digit row suffix, e.g. "01". Find searches nested containers and (0) takes the
    ''' first match, so a wrong suffix throws.
    ''' </summary>
    Private Shared Sub Row(f As M保険者番号, n As String, cd As String, 名称 As String, 市町村名 As String, 所在地 As String)
        CType(f.Controls.Find("txt_CD" & n, True)(0), TextBox).Text = cd
        CType(f.Controls.Find("txt_名称" & n, True)(0), TextBox).Text = 名称
        CType(f.Controls.Find("txt_市町村名" & n, True)(0), TextBox).Text = 市町村名
        CType(f.Controls.Find("txt_所在地" & n, True)(0), TextBox).Text = 所在地
    End Sub

    Private Shared Function Save(f As M保険者番号) As String
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_F12.PerformClick()
            TestLayout.Pump()
            Return a.AllText
        End Using
    End Function

    <Fact>
    Public Sub RowsTypedInsertedDeletedAndSavedAreTheTable()
        Dim app = TestLayout.Make()
        Dim db = app & "Data/" & TestLayout.Month & "/Data.dat"
        TestLayout.Query(db, "INSERT INTO " & Table & " VALUES('39202011','長野市後期高齢','長野市','長野県長野市')")
        Dim f = Open()
        Assert.Equal("39202011", f.txt_CD00.Text)

        ' Trace: row 00 holds 39202011 from the table and rows 01-02 are typed. The insert at row
        ' 01 pushes them to rows 02 and 03, 39202045 fills the blank row, and deleting row 03
        ' removes 39202037.
        Row(f, "01", "39202029", "松本市後期高齢", "松本市", "長野県松本市")
        Row(f, "02", "39202037", "上田市後期高齢", "上田市", "長野県上田市")
        f.ActiveControl = f.txt_名称01
        f.Btn_行挿入.PerformClick()
        Row(f, "01", "39202045", "岡谷市後期高齢", "岡谷市", "長野県岡谷市")
        f.ActiveControl = f.txt_名称03
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_行削除.PerformClick()
        End Using
        Assert.Contains("保存が完了しました。", Save(f))

        ' rowid order follows the grid order at save time: 011, 045, 029.
        Assert.Equal({"39202011", "39202045", "39202029"},
                     TestLayout.Query(db, "SELECT 保険者番号 FROM " & Table & " ORDER BY rowid").Cast(Of String))
        Assert.Equal("岡谷市", TestLayout.Query(db, "SELECT 市町村名 FROM " & Table & " WHERE 保険者番号='39202045'")(0))

        ' Listed again, sorted by number (LEN, then text).
        f = Open()
        ' All three numbers have the same length, so text order 011, 029, 045 decides, and row 03
        ' is empty.
        Assert.Equal({"39202011", "39202029", "39202045", ""}, {f.txt_CD00.Text, f.txt_CD01.Text, f.txt_CD02.Text, f.txt_CD03.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub AnEmptyRequiredFieldOrADuplicateNumberIsRefusedAndNothingIsSaved()
        Dim app = TestLayout.Make()
        Dim db = app & "Data/" & TestLayout.Month & "/Data.dat"
        Dim f = Open()
        Row(f, "00", "39202011", "", "長野市", "")
        ' 所在地 is also empty in the next save, yet the refusal there names the duplicate instead.
        Assert.Contains("[保険者名]を確認してください。(1行目)", Save(f))
        Row(f, "00", "39202011", "長野市後期高齢", "長野市", "")
        Row(f, "01", "39202011", "松本市後期高齢", "松本市", "")
        Assert.Contains("[保険者番号]が重複しています。確認してください。" & vbCrLf & "（1行目 － 2行目）", Save(f))
        ' Neither refused save leaves a row.
        Assert.Empty(TestLayout.Query(db, "SELECT 保険者番号 FROM " & Table))
        f.Close()
    End Sub

    <Fact>
    Public Sub EscapeOnALowerPageKeepsItsRowForTheSave()
        Dim db = TestLayout.Make() & "Data/" & TestLayout.Month & "/Data.dat"
        Dim f = Open()
        ' Value 20 scrolls the grid so the 00 boxes show a lower page before the row is typed.
        f.VScrollBar.Value = 20
        Row(f, "00", "39202029", "松本市後期高齢", "松本市", "")
        Press(f, Keys.Escape)
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            Press(f, Keys.F12)
        End Using
        Assert.Equal({"39202029"}, TestLayout.Query(db, "SELECT 保険者番号 FROM " & Table).Cast(Of String))
    End Sub

    <Fact>
    Public Sub ByteLimitCutInsideADoubleByteCharacterStopsBeforeIt()
        TestLayout.Make()
        Dim f = Open()
        ' Sixteen characters make 31 bytes if each 漢 counts two. The expected text keeps 29 bytes,
        ' dropping the last 漢 whole rather than half of it.
        f.txt_名称00.Text = "a" & New String("漢"c, 15)
        Assert.Equal("a" & New String("漢"c, 14), f.txt_名称00.Text)
        f.Close()
    End Sub

End Class
