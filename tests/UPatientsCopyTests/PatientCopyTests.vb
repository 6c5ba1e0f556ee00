''' <summary>
''' 患者コピー as the program starts it, on a layout with one patient (0001) in the current month.
''' </summary>
Public Class PatientCopyTests
    Implements IDisposable

    ''' <summary>
    ''' The layout root set by Open. Db joins a month folder to it.
    ''' </summary>
    Private app As String
    Private f As 患者コピー

    Private Function Db(folder As String) As String
        Return app & "Data/" & folder & "/Data.dat"
    End Function

    ''' <summary>
    ''' The layout with the office's practitioner and patient 0001 (昭和25年12月15日生まれ) in all seven
    ''' patient tables; then what the test prepares; then the form opened.
    ''' </summary>
    Private Sub Open(Optional prepare As Action = Nothing)
        app = TestLayout.Make()
        ' The patient row sets the flags and 集計月度 that the copy test later expects to be reset.
        ' The six other tables each get one row under 0001.
        For Each statement In {"INSERT INTO M_機関 (機関ID, 施術者名) VALUES (1, '山田太郎')", "UPDATE M_管理 SET 機関ID = 1",
                         "INSERT INTO E_患者シート (患者ID, 患者名, ﾌﾘｶﾞﾅ, 施術種別, [生年月日（年号）], [生年月日（年）], [生年月日（月）], [生年月日（日）], 保険種別ｺｰﾄﾞ, 集計月度, 返戻FLG, 初検料FLG, [領収書（年号）], 機関ID) VALUES ('0001', '佐藤花子', 'ｻﾄｳﾊﾅｺ', 1, 3, 25, 12, 15, 2, '2024/11/01', 1, 1, '令和', 1)",
                         "INSERT INTO [E_患者シート（往療）] (患者ID, 行, 住所) VALUES ('0001', 1, '長野市')",
                         "INSERT INTO [E_患者シート（傷病）] (患者ID, 施術経過所見, 加療期間許可FLG) VALUES ('0001', '良好', 1)",
                         "INSERT INTO [E_患者シート（人体図）] (患者ID, 前右腕) VALUES ('0001', 1)",
                         "INSERT INTO [E_患者シート（保険証）] (患者ID, 保険者番号) VALUES ('0001', '123456')",
                         "INSERT INTO [E_患者シート（報告書）] (患者ID, 施術報告書交付FLG, [交付日（年）]) VALUES ('0001', 1, 6)",
                         "INSERT INTO [E_患者シート（施術）] (患者ID, 施術A1) VALUES ('0001', 1)"}
            TestLayout.Query(Db(TestLayout.Month), statement)
        Next
        ' prepare runs after the seed and before the form is made, so folders or databases it adds
        ' already exist when the form loads.
        prepare?.Invoke()
        f = U_PatientsCopy.My.MyProject.Forms.患者コピー
        f.Show()
        TestLayout.Pump()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If f IsNot Nothing AndAlso Not f.IsDisposed Then f.Close()
    End Sub

    <Fact>
    Public Sub OpensShowingTheMonthAndTheMonthsAround()
        Open(Sub()
                 For m = -8 To 8
                     Directory.CreateDirectory(app & "Data/" & New Date(2024, 11, 1).AddMonths(m).ToString("yyyyMM"))
                 Next
             End Sub)
        ' The IDs of the month combo's bound DataTable. Of the 17 folders made, 13 are listed,
        ' newest first.
        Dim listed = DirectCast(f.Cmb_月度.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ID"))).ToList()
        Assert.Equal(" [ 令和6年11月分 ]", f.lbl_当月度.Text)
        Assert.Equal("山田太郎", f.lbl_施術者名.Text)
        Assert.Equal(13, listed.Count)
        Assert.Equal("2025/05/01", listed.First())
        Assert.Equal("2024/05/01", listed.Last())
        ' No month is chosen on opening, so the combo shows its prompt text.
        Assert.Equal("※月度を選択※", f.Cmb_月度.Text)
    End Sub

    <Fact>
    Public Sub EnterInPatientIdShowsThePatient()
        Open()
        ' Enter pads "1" to "0001" before the lookup, as the next assertion shows.
        f.患者ID.Text = "1"
        Press(f.患者ID, Keys.Enter)
        Assert.Equal("0001", f.患者ID.Text)
        Assert.Equal("佐藤花子", f.lbl_患者名.Text)
        Assert.Equal("ｻﾄｳﾊﾅｺ", f.lbl_フリガナ.Text)
        ' Insurance code 2 and treatment type 1 from the seed show as these labels.
        Assert.Equal("国民健康保険", f.lbl_保険種別.Text)
        Assert.Equal("鍼灸", f.lbl_施術種別.Text)
    End Sub

    <Fact>
    Public Sub UnknownPatientIdTakesTheMessage()
        Open()
        f.患者ID.Text = "9999"
        Using a As New MessageBoxAnswerer()
            Press(f.患者ID, Keys.Enter)
            Assert.Equal("該当する[患者ID]は登録されていません。", a.AllText)
        End Using
        ' A refused ID leaves the patient labels empty.
        Assert.Equal("", f.lbl_患者名.Text)
    End Sub

    <Fact>
    Public Sub CopyTakesMaxIdPlusOneWhenTheIdIsTakenAndResetsTheMonthFields()
        ' The target month holds 0001 too, and 0005.
        Open(Sub()
                 ' The target month copies the current database, so it already holds 0001. Adding
                 ' 0005 makes the new ID the largest plus one, 0006.
                 Directory.CreateDirectory(app & "Data/202412")
                 File.Copy(Db(TestLayout.Month), Db("202412"))
                 TestLayout.Query(Db("202412"), "UPDATE M_管理 SET 月度 = '2024/12/01'")
                 TestLayout.Query(Db("202412"), "INSERT INTO E_患者シート (患者ID, 患者名) VALUES ('0005', '田中')")
             End Sub)
        f.患者ID.Text = "0001"
        Press(f.患者ID, Keys.Enter)
        f.Cmb_月度.SelectedValue = "2024/12/01"
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            ' Yes confirms the copy. The messages name the taken ID and the ID assigned.
            f.Btn_患者コピー.PerformClick()
            Assert.Contains("患者ID(0001)は使用されています。", a.AllText)
            Assert.Contains("【患者IDは 0006 です】", a.AllText)
        End Using
        ' Six tables each get one row under 0006. E_患者シート（施術） is checked separately because none
        ' of its rows are copied.
        For Each t In {"E_患者シート", "E_患者シート（往療）", "E_患者シート（傷病）", "E_患者シート（人体図）", "E_患者シート（保険証）", "E_患者シート（報告書）"}
            Assert.Equal(1L, TestLayout.Query(Db("202412"), "SELECT COUNT(*) FROM [" & t & "] WHERE 患者ID = '0006'")(0))
        Next
        Assert.Equal(0L, TestLayout.Query(Db("202412"), "SELECT COUNT(*) FROM [E_患者シート（施術）] WHERE 患者ID = '0006'")(0))
        ' 74 equals 2024 − 1950, the birth year 昭和25. The month fields are reset: 集計月度 to the
        ' target month, both flags to 0 and the receipt era to empty.
        Assert.Equal("佐藤花子,74,2024/12/01,0,0,", TestLayout.Query(Db("202412"), "SELECT 患者名||','||年齢||','||集計月度||','||返戻FLG||','||初検料FLG||','||[領収書（年号）] FROM E_患者シート WHERE 患者ID = '0006'")(0))
        ' Progress notes are emptied and the permission flag set to 0 in the copy.
        Assert.Equal(",0", TestLayout.Query(Db("202412"), "SELECT 施術経過所見||','||加療期間許可FLG FROM [E_患者シート（傷病）] WHERE 患者ID = '0006'")(0))
        Assert.Equal("0,0", TestLayout.Query(Db("202412"), "SELECT 施術報告書交付FLG||','||[交付日（年）] FROM [E_患者シート（報告書）] WHERE 患者ID = '0006'")(0))
        ' The address row is copied unchanged.
        Assert.Equal("長野市", TestLayout.Query(Db("202412"), "SELECT 住所 FROM [E_患者シート（往療）] WHERE 患者ID = '0006'")(0))
        ' A NULL is copied as NULL.
        Assert.Equal(1L, TestLayout.Query(Db("202412"), "SELECT COUNT(*) FROM [E_患者シート（保険証）] WHERE 患者ID = '0006' AND 保険者名 IS NULL")(0))
    End Sub

    <Fact>
    Public Sub CopyKeepsTheIdWhenItIsFreeInTheTargetMonth()
        Open(Sub()
                 Directory.CreateDirectory(app & "Data/202412")
                 File.Copy(Db(TestLayout.Month), Db("202412"))
                 ' Only the main patient table is emptied, so 0001 is free there while the other
                 ' copied tables still hold 0001 rows.
                 TestLayout.Query(Db("202412"), "DELETE FROM E_患者シート")
             End Sub)
        f.患者ID.Text = "0001"
        Press(f.患者ID, Keys.Enter)
        f.Cmb_月度.SelectedValue = "2024/12/01"
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_患者コピー.PerformClick()
            Assert.DoesNotContain("使用されています", a.AllText)
            Assert.Contains("【患者IDは 0001 です】", a.AllText)
        End Using
        Assert.Equal("佐藤花子", TestLayout.Query(Db("202412"), "SELECT 患者名 FROM E_患者シート WHERE 患者ID = '0001'")(0))
        ' The target's own rows of that ID are replaced, not added to.
        Assert.Equal(1L, TestLayout.Query(Db("202412"), "SELECT COUNT(*) FROM [E_患者シート（傷病）] WHERE 患者ID = '0001'")(0))
    End Sub

End Class
