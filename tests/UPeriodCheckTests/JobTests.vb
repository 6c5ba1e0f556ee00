Public Class JobTests

    Private ReadOnly db As String = TestLayout.Make() & "Data/" & TestLayout.Month & "/Data.dat"

    ''' <summary>
    ''' A registered clinic (機関ID 1, the current one in M_管理) and three of its patients whose
    ''' treatment period (令和6 = 2024) is right, already over, and not the period the rule gives.
    ''' </summary>
    Private Sub AddPatients()
        TestLayout.Query(db, "INSERT INTO [M_機関] (機関ID, 施術者名) VALUES(1, '鈴木一郎'); UPDATE [M_管理] SET 機関ID = 1;")
        For Each p In {"'0001','山田花子','ﾔﾏﾀﾞ',6,10,11,30", "'0002','佐藤次郎','ｻﾄｳ',1,10,6,30", "'0003','田中三郎','ﾀﾅｶ',6,10,12,31"}
            Dim v = p.Split(","c)
            TestLayout.Query(db, "INSERT INTO [E_患者シート] (患者ID, 患者名, ﾌﾘｶﾞﾅ, 機関ID, [生年月日（年号）], [生年月日（年）], [生年月日（月）], [生年月日（日）]) VALUES(" & v(0) & "," & v(1) & "," & v(2) & ",1,3,20,1,1);" &
                "INSERT INTO [E_患者シート（傷病）] (患者ID, [同意要加療期間_自（年号）], [同意要加療期間_自（年）], [同意要加療期間_自（月）], [同意要加療期間_自（日）], [同意要加療期間_至（年号）], [同意要加療期間_至（年）], [同意要加療期間_至（月）], [同意要加療期間_至（日）]) VALUES(" & v(0) & ",'令和',6," & v(3) & "," & v(4) & ",'令和',6," & v(5) & "," & v(6) & ");" &
                "INSERT INTO [E_患者シート（報告書）] (患者ID) VALUES(" & v(0) & ");" &
                "INSERT INTO [E_患者シート（施術）] (患者ID, 施術A1, 施術A2) VALUES(" & v(0) & ",1,1);")
        Next
    End Sub

    <Fact>
    Public Sub ListsThePatientsWithTheirFlagsAndF12WithSaveDisabledDoesNothing()
        AddPatients()
        Dim f = U_PeriodCheck.My.MyProject.Forms.要加療期間確認
        f.Show()
        TestLayout.Pump()
        ' Sorted by the period's end: 佐藤 (over), 山田 (right), 田中 (wrong period).
        Assert.Equal({"0002", "0001", "0003", ""}, {f.lbl_患者ID00.Text, f.lbl_患者ID01.Text, f.lbl_患者ID02.Text, f.lbl_患者ID03.Text})
        Assert.Equal({"期限切れ", "", "期間不正"}, {f.lbl_不正00.Text, f.lbl_不正01.Text, f.lbl_不正02.Text})
        Assert.Equal("2", f.lbl_月平均01.Text)

        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            Press(f, Keys.F12)                          ' 保存 is disabled in the designer
            Assert.Empty(a.Texts)
        End Using
        Assert.Equal({"0001", "0002", "0003"}, TestLayout.Query(db, "SELECT 患者ID FROM [E_患者シート（施術）] ORDER BY 患者ID").ToArray())
        f.Close()
    End Sub

End Class
