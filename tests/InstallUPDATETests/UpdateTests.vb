''' <summary>
''' Drives the update form end to end on a test layout. Start shows the form's default instance and
''' waits for Shown, RunUpdate presses 開始 under a Yes answerer and collects every message text, and
''' One and Ini read results back. The main test rolls two month databases back to the older schema
''' with MakeVer220601, sets VERSION to 20220601, and checks the columns, fee rows, views, INI keys
''' and copied folders the update leaves. Other tests cover the other-prefecture refusal, the stop
''' button, and a database already at the newest version being left as it is.
''' </summary>
Public Class UpdateTests

    ''' <summary>The main form as the program makes it, shown until its Load and Shown have run.</summary>
    Private Shared Function Start() As アップデート
        Dim f = Install_UPDATE.My.MyProject.Forms.アップデート
        Dim shown = False
        ' Shown is raised only after Load has finished and the form is first displayed, so this
        ' flag marks the end of startup work.
        AddHandler f.Shown, Sub() shown = True
        f.Show()
        ' Waits at most 500 single pumps. If Load closes the form, Shown never comes and the loop
        ' runs out; the disposed form is still returned, which the prefecture test relies on.
        For i = 1 To 500
            If shown Then Exit For
            TestLayout.Pump(1)
        Next
        Return f
    End Function

    ''' <summary>Presses 開始, answers Yes and OK, and returns the texts shown.</summary>
    Private Shared Function RunUpdate(f As アップデート) As String
        ' CreateDirectory leaves an existing folder as it is, so each source folder exists beside
        ' the program whether or not the test put files in it.
        For Each d In {"Exe", "Reports", "SysRestore"}
            Directory.CreateDirectory(Here() & d)
        Next
        ' The answerer is in place before the click, so every message box the update raises, the
        ' confirmation included, is answered and recorded.
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_開始.PerformClick()
            TestLayout.Pump()
            Return a.AllText
        End Using
    End Function

    ''' <summary>The folder of the program, beside which stand the files the update copies.</summary>
    Private Shared Function Here() As String
        Return Install_UPDATE.My.MyProject.Application.Info.DirectoryPath & "/"
    End Function

    ''' <summary>
    ''' Reads one key into a 20-character buffer, enough for the eight-digit VERSION and one-digit
    ''' TYPE read here; a missing key gives the empty default.
    ''' </summary>
    Private Shared Function Ini(file As String, section As String, key As String) As String
        Dim sb As New System.Text.StringBuilder(20)
        Module_ALL.GetPrivateProfileString(section, key, "", sb, sb.Capacity, file)
        Return sb.ToString()
    End Function

    Private Shared Function One(db As String, sql As String) As Object
        ' Returns the first value the query yields, or Nothing when it yields none.
        Return TestLayout.Query(db, sql).FirstOrDefault()
    End Function

    <Fact>
    Public Sub OtherPrefectureSaysSoAndCloses()
        Dim app = TestLayout.Make()
        ' The answerer wraps Start because the refusal message for a prefecture other than the
        ' expected one comes during Load.
        Module_ALL.WritePrivateProfileString("SYSTEM", "PREFECTURE", "TOKYO", app & "Exe/Z_Version.INI")
        Using a As New MessageBoxAnswerer()
            Dim f = Start()
            Assert.Contains("長野県バージョン", a.AllText)
            Assert.True(f.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub StopAsksAndCloses()
        TestLayout.Make()
        Dim f = Start()
        Using a As New MessageBoxAnswerer(DialogResult.Yes)
            f.Btn_中断.PerformClick()
            Assert.Contains("中断しても", a.AllText)
        End Using
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub DatabaseAtTheNewestVersionIsLeftAsItIs()
        Dim app = TestLayout.Make()
        Dim db = app & "Data/" & TestLayout.Month & "/Data.dat"
        ' Every massage fee row gets the marker 999, so any rewrite of the table by the update
        ' would show in the count below.
        TestLayout.Query(db, "UPDATE [M_マッサージ料金] SET 通所=999")
        ' group_concat of every CREATE statement in sqlite_master is one string that changes if
        ' any table, index or view is added, dropped or altered.
        Dim schema = One(db, "SELECT group_concat(sql) FROM sqlite_master")
        Dim text = RunUpdate(Start())
        Assert.Contains("完了しました", text)
        Assert.Equal(schema, One(db, "SELECT group_concat(sql) FROM sqlite_master"))
        Assert.Equal(0L, One(db, "SELECT count(*) FROM [M_マッサージ料金] WHERE 通所<>999"))
    End Sub

    <Fact>
    Public Sub StartUpdatesAnOlderDatabaseAndCopiesTheFiles()
        Dim app = TestLayout.Make()
        ' With VERSION set back to 20220601, the update is expected to convert both month
        ' databases and write 20241001 at the end.
        Module_ALL.WritePrivateProfileString("SYSTEM", "VERSION", "20220601", app & "Exe/Z_Version.INI")
        For Each m In {"202410", "202405"}
            Directory.CreateDirectory(app & "Data/" & m)
            ' Each month gets a fresh database from setup/Data.sql; MakeVer220601 then rolls it
            ' back and stamps its month into M_管理.
            TestLayout.RunSql(Path.Combine(TestLayout.RepoRoot(), "setup", "Data.sql"), app & "Data/" & m & "/Data.dat")
            MakeVer220601(app & "Data/" & m & "/Data.dat", m)
        Next
        Dim db = app & "Data/202410/Data.dat"
        ' Marker files beside the program must reappear, with the same text, in the layout's
        ' folders after the copy.
        For Each d In {"Reports", "SysRestore"}
            Directory.CreateDirectory(Here() & d)
            File.WriteAllText(Here() & d & "/" & d & ".txt", d)
        Next

        Dim text = RunUpdate(Start())

        Assert.Contains("完了しました", text)
        ' New columns with their values.
        Assert.Equal("国保", One(db, "SELECT ﾚｾﾌﾟﾄ保種略称 FROM M_保険種別 WHERE 保険種別ｺｰﾄﾞ=2"))
        Assert.Equal(0L, One(db, "SELECT count(*) FROM M_保険種別 WHERE ﾚｾﾌﾟﾄ支払機関 IS NULL"))
        Assert.Equal("不詳", One(db, "SELECT 業務上その他 FROM [E_患者シート（傷病）] WHERE 患者ID='0001'"))
        ' Days 1-4 for the 202410 patient: day 1 is expected 1 and days 2-4 0. In the rolled-back
        ' rows, day 2 was '－' and day 3 had 同一建物 1.
        Assert.Equal("1,0,0,0", One(db, "SELECT 訪問施術1||','||訪問施術2||','||訪問施術3||','||訪問施術4 FROM [E_患者シート（施術）] WHERE 患者ID='0001'"))
        ' Old code 4 is expected to become 2 under the new numbering.
        Assert.Equal(2L, One(db, "SELECT 鍼灸施術内容ｺｰﾄﾞ FROM E_患者シート WHERE 患者ID='0001'"))
        ' Dropped columns.
        Assert.Equal(0L, One(db, "SELECT count(*) FROM pragma_table_info('E_患者シート（施術）') WHERE name LIKE '同一建物%'"))
        Assert.Equal(0L, One(db, "SELECT count(*) FROM pragma_table_info('M_マッサージ料金') WHERE name='料金'"))
        Assert.Equal(0L, One(db, "SELECT count(*) FROM pragma_table_info('M_鍼灸料金') WHERE name IN ('鍼灸施術ｺｰﾄﾞ','鍼料金','灸料金','鍼灸料金','電気料金')"))
        ' Rebuilt fee tables.
        Assert.Equal("1350,3650,2500,1810,1500", One(db, "SELECT 通所||','||訪問1||','||訪問2||','||訪問3||','||訪問4 FROM M_マッサージ料金 WHERE 料金FLG=0 AND 部位数=3"))
        Assert.Equal("2230,1770,4070", One(db, "SELECT 初回料金||','||通所||','||訪問1 FROM M_鍼灸料金 WHERE 料金FLG=0 AND 術数=2"))
        Assert.Equal(4L, One(db, "SELECT count(*) FROM M_鍼灸料金"))
        Assert.Equal("300,300", String.Join(",", TestLayout.Query(db, "SELECT 特別地域加算 FROM M_往療料金 WHERE 料金FLG=1")))
        Assert.Equal("鍼,灸,鍼・灸", String.Join(",", TestLayout.Query(db, "SELECT 鍼灸施術名 FROM M_鍼灸施術 ORDER BY 鍼灸施術ｺｰﾄﾞ")))
        ' MakeVer220601 set this to 4, so 16 shows the update rewrote it.
        Assert.Equal(16L, One(db, "SELECT 往療基準距離 FROM M_管理"))
        ' Re-created views answer queries.
        Assert.Equal(0L, One(db, "SELECT 施術所特別地域FLG FROM [Q_集計表] WHERE 患者ID='0001'"))
        Assert.Equal("国保", One(db, "SELECT ﾚｾﾌﾟﾄ保種略称 FROM [Q_連続印刷（tblレセプト患者）] WHERE 患者ID='0001'"))
        Assert.Equal("0001", One(db, "SELECT 患者ID FROM [Q_連続印刷]"))
        ' A month before 202406 keeps its own prices, converted to the new columns.
        Dim old = app & "Data/202405/Data.dat"
        ' The same patient rows in the 202405 month give day 3 the value 2 and days 1-2 the value
        ' 0, unlike the 202410 result above.
        Assert.Equal("002", One(old, "SELECT 訪問施術1||訪問施術2||訪問施術3 FROM [E_患者シート（施術）]"))
        ' The old 料金 was 部位数*400, so for 3 parts 1200 fills 通所 and each 訪問 column.
        Assert.Equal("1200,1200,1200,450", One(old, "SELECT 通所||','||訪問1||','||訪問4||','||変形徒手料金 FROM M_マッサージ料金 WHERE 料金FLG=0 AND 部位数=3"))
        ' The old row had 初回料金 1700, 鍼灸料金 1600 and 電気料金 30. 初回料金 keeps 1700, 通所 takes 1600 and
        ' 電療料金 takes 30.
        Assert.Equal("1700,1600,30", One(old, "SELECT 初回料金||','||通所||','||電療料金 FROM M_鍼灸料金 WHERE 料金FLG=0 AND 術数=2"))
        ' The INI key and the copied files.
        Assert.Equal("1", Ini(app & "Exe/Z_Margin.INI", "レセプト様式", "TYPE"))
        Assert.Equal("20241001", Ini(app & "Exe/Z_Version.INI", "SYSTEM", "VERSION"))
        Assert.Equal("Reports", File.ReadAllText(app & "Reports/Reports.txt"))
        Assert.Equal("SysRestore", File.ReadAllText(app & "SysRestore/SysRestore.txt"))
    End Sub

    ''' <summary>
    ''' Takes the database back to the version before Ver241001: the columns that step adds taken
    ''' out, the ones it drops put back, the old fee and treatment rows, and one patient.
    ''' </summary>
    Private Shared Sub MakeVer220601(db As String, month As String)
        ' Every view goes while the tables change (SQLite will not drop a column a view reads); all
        ' come back after, the three Ver241001 re-creates in an older form without its new columns.
        Dim names = TestLayout.Query(db, "SELECT name FROM sqlite_master WHERE type='view' ORDER BY rowid")
        ' Names and SQL are read in the same rowid order, so index i of each list belongs to the
        ' same view when it is re-created.
        Dim views = TestLayout.Query(db, "SELECT sql FROM sqlite_master WHERE type='view' ORDER BY rowid")
        Dim sql As New System.Text.StringBuilder()
        For Each n In names
            sql.AppendLine("DROP VIEW [" & CStr(n) & "];")
        Next
        For Each tc In {"M_保険種別.ﾚｾﾌﾟﾄ支払機関", "M_保険種別.ﾚｾﾌﾟﾄ保種略称", "M_まる福.申請者FLG", "E_患者シート.施術所特別地域FLG",
                        "E_患者シート（傷病）.業務上その他", "E_患者シート（往療）.特別地域FLG", "M_往療料金.特別地域加算",
                        "M_マッサージ料金.通所", "M_マッサージ料金.変形徒手料金", "M_鍼灸料金.術数", "M_鍼灸料金.通所", "M_鍼灸料金.電療料金"}
            ' Each entry is table.column split at the dot, and each names a column the newer
            ' schema has; dropping them gives the older shape.
            sql.AppendLine("ALTER TABLE [" & tc.Split("."c)(0) & "] DROP COLUMN [" & tc.Split("."c)(1) & "];")
        Next
        ' The 31 per-day 訪問施術 columns are replaced by the older 同一建物 columns, default 0.
        For i = 1 To 31
            sql.AppendLine("ALTER TABLE [E_患者シート（施術）] DROP COLUMN [訪問施術" & i & "];")
            sql.AppendLine("ALTER TABLE [E_患者シート（施術）] ADD COLUMN [同一建物" & i & "] int DEFAULT 0;")
        Next
        For i = 1 To 4
            sql.AppendLine("ALTER TABLE [M_マッサージ料金] DROP COLUMN [訪問" & i & "];")
            sql.AppendLine("ALTER TABLE [M_鍼灸料金] DROP COLUMN [訪問" & i & "];")
        Next
        sql.AppendLine("ALTER TABLE [M_マッサージ料金] ADD COLUMN [料金] int DEFAULT 0;")
        sql.AppendLine("UPDATE [M_マッサージ料金] SET 料金=部位数*400;")
        For Each c In {"鍼灸施術ｺｰﾄﾞ", "鍼料金", "灸料金", "鍼灸料金", "電気料金"}
            sql.AppendLine("ALTER TABLE [M_鍼灸料金] ADD COLUMN [" & c & "] int DEFAULT 0;")
        Next
        ' The old treatment table gets six codes, 旧1 to 旧6, each with one fee row. The two-value
        ' INSERT needs M_鍼灸施術 to have exactly two columns.
        sql.AppendLine("DELETE FROM [M_鍼灸料金]; DELETE FROM [M_鍼灸施術];")
        For code = 1 To 6
            sql.AppendLine("INSERT INTO [M_鍼灸施術] VALUES(" & code & ",'旧" & code & "');")
            sql.AppendLine("INSERT INTO [M_鍼灸料金](鍼灸施術ｺｰﾄﾞ,料金FLG,初回料金,鍼料金,灸料金,鍼灸料金,電気料金) VALUES(" & code & ",0,1700,1500,1500,1600,30);")
        Next
        ' The six rows have distinct codes and all have 料金FLG 0, so they satisfy this unique
        ' index.
        sql.AppendLine("CREATE UNIQUE INDEX [PrimaryKey] ON [M_鍼灸料金]([鍼灸施術ｺｰﾄﾞ],[料金FLG]);")
        ' Insert(4, "/") turns 202410 into 2024/10, so 月度 becomes 2024/10/01.
        sql.AppendLine("UPDATE [M_管理] SET 月度='" & month.Insert(4, "/") & "/01', 往療基準距離=4;")
        ' One patient: 国保, 鍼灸施術内容ｺｰﾄﾞ 4 (old numbering), a third party injury, and visits on
        ' days 1-3 (day 2 marked '－', day 3's house recorded with 距離 0).
        sql.AppendLine("INSERT INTO [E_患者シート](患者ID,患者名,保険種別ｺｰﾄﾞ,鍼灸施術内容ｺｰﾄﾞ,連続発行FLG,機関ID) VALUES('0001','長野 太郎',2,4,1,0);")
        sql.AppendLine("INSERT INTO [E_患者シート（施術）](患者ID,前患家名1,同一建物1,前患家名2,同一建物2,前患家名3,同一建物3) VALUES('0001','山田',0,'－',0,'鈴木',1);")
        sql.AppendLine("INSERT INTO [E_患者シート（往療）](患者ID,行,前患家名,距離) VALUES('0001',1,'鈴木',0);")
        sql.AppendLine("INSERT INTO [E_患者シート（傷病）](患者ID,業務上外第三者) VALUES('0001',1);")
        For i = 0 To names.Count - 1
            If {"Q_連続印刷", "Q_連続印刷（tblレセプト患者）", "Q_集計表"}.Contains(CStr(names(i))) Then
                sql.AppendLine("CREATE VIEW [" & CStr(names(i)) & "] AS SELECT 患者ID, 患者名 FROM E_患者シート;")
            Else
                sql.AppendLine(CStr(views(i)) & ";")
            End If
        Next
        ' RunSql takes a file path, so the script goes to a file beside the database and is
        ' deleted once run.
        File.WriteAllText(db & ".sql", sql.ToString())
        TestLayout.RunSql(db & ".sql", db)
        File.Delete(db & ".sql")
    End Sub

End Class
