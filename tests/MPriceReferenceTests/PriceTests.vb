''' <summary>
''' Checks the fee reference form. It covers the fees shown on opening and a save that writes the
''' fee tables, M_管理 and the rounding INI key and closes the form. It also covers the refusal of a
''' fee box that is not a number. The save test then loads ECalendarInput's Module_Calculate by
''' reflection and checks that its unit prices come from the saved values.
''' </summary>
Public Class PriceTests

    Private Function Open() As M料金参照
        Dim f = M_PriceReference.My.MyProject.Forms.M料金参照
        f.Show()
        TestLayout.Pump()
        Return f
    End Function

    ''' <summary>
    ''' Path of the layout's month database under the given app folder.
    ''' </summary>
    Private Function Db(app As String) As String
        Return app & "Data/" & TestLayout.Month & "/Data.dat"
    End Function

    <Fact>
    Public Sub OpensWithTheFeesShown()
        TestLayout.Make()
        Dim f = Open()
        Assert.Contains("令和6年11月分", f.lbl_当月度.Text)
        Assert.Equal("1950", f.txt_H施術0.Text)      ' 通常 1術 初回
        Assert.Equal("4230", f.txt_H労施術7.Text)    ' 労災 2術 通所
        Assert.Equal("553", f.txt_H労施術12.Text)    ' 労災 電療料
        Assert.Equal("2250", f.txt_M施術25.Text)     ' 通常 5部位 通所
        Assert.Equal("553", f.txt_M労施術32.Text)    ' 労災 温電
        Assert.Equal("4.1", f.lbl_開始1.Text)
        Assert.Equal("2760", f.txt_労往療1.Text)
        Assert.Equal("250", f.txt_往療2.Text)
        Assert.Equal("480", f.txt_交付料.Text)
        Assert.Equal(0, f.comb_端数日.SelectedIndex)
        f.Close()
    End Sub

    <Fact>
    Public Sub SaveWritesTablesAndIniAndModuleCalculatePricesWithThem()
        Dim app = TestLayout.Make()
        Dim f = Open()
        f.txt_H施術1.Text = "1700"       ' 通常 1術 通所
        f.txt_H施術12.Text = "120"       ' 通常 電療料
        f.txt_M労施術31.Text = "600"     ' 労災 温罨
        f.txt_往療0.Text = "2400"
        f.txt_交付料.Text = "500"
        f.comb_端数月.SelectedIndex = 2
        Using a As New MessageBoxAnswerer(DialogResult.OK, {DialogResult.Yes})
            f.Btn_F12.PerformClick()
            Assert.Contains("保存が完了しました。", a.AllText)
        End Using
        Assert.True(f.IsDisposed)
        Assert.Equal({1700L}, TestLayout.Query(Db(app), "SELECT 通所 FROM M_鍼灸料金 WHERE 料金FLG=0 AND 術数=1").Select(Function(x) CLng(x)))
        ' One 電療料 box sets the value on both 料金FLG 0 rows.
        Assert.Equal({120L, 120L}, TestLayout.Query(Db(app), "SELECT 電療料金 FROM M_鍼灸料金 WHERE 料金FLG=0").Select(Function(x) CLng(x)))
        ' The 労災 温罨 box changes only 料金FLG 1 rows; 料金FLG 0 keeps 180.
        Assert.Equal({600L}, TestLayout.Query(Db(app), "SELECT DISTINCT 温罨料金 FROM M_マッサージ料金 WHERE 料金FLG=1").Select(Function(x) CLng(x)))
        Assert.Equal({180L}, TestLayout.Query(Db(app), "SELECT DISTINCT 温罨料金 FROM M_マッサージ料金 WHERE 料金FLG=0").Select(Function(x) CLng(x)))
        ' Only the first 往療 row takes 2400; the second keeps 2300.
        Assert.Equal({2400L, 2300L}, TestLayout.Query(Db(app), "SELECT 往療料金 FROM M_往療料金 WHERE 料金FLG=0 ORDER BY 料金ID").Select(Function(x) CLng(x)))
        Assert.Equal({500L}, TestLayout.Query(Db(app), "SELECT 施術報告書交付料 FROM M_管理").Select(Function(x) CLng(x)))
        Dim sb As New System.Text.StringBuilder(10)
        Module_ALL.GetPrivateProfileString("保険請求端数処理", "MONTH", "", sb, sb.Capacity, Module_ALL.余白INI_Path)
        ' The list's SelectedIndex 2 is written as the digit 2.
        Assert.Equal("2", sb.ToString())

        ' 002's Module_Calculate (Friend in its own assembly) loads the unit prices 金額確認 shows.
        Dim asm = Reflection.Assembly.Load("ECalendarInput")
        Dim calc = asm.GetType("E_CalendarInput.Module_Calculate")
        ' The connection type is taken from the ECalendarInput assembly and held as Object, so
        ' Open, CreateCommand and Close bind late.
        Dim cnn As Object = Activator.CreateInstance(asm.GetType("System.Data.OleDb.OleDbConnection"), "PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & Db(app) & ";")
        cnn.Open()
        ' That assembly's shared Module_ALL.Cmd gets a command on the test database before the
        ' prices are loaded.
        asm.GetType("E_CalendarInput.Module_ALL").GetField("Cmd").SetValue(Nothing, cnn.CreateCommand())
        calc.GetField("Z_料金FLG").SetValue(Nothing, 0)
        calc.GetField("Z_施術別").SetValue(Nothing, 1)
        calc.GetField("Z_術数").SetValue(Nothing, 1)
        ' Set with 1S because FieldInfo.SetValue does not convert a boxed Integer to a Short
        ' field.
        calc.GetField("F_往療FLG").SetValue(Nothing, 1S)
        calc.GetMethod("施術単価取得").Invoke(Nothing, Nothing)
        ' 1700, 120 and 2400 are the values just saved for 1術 通所, 電療料 and the first 往療 row.
        Assert.Equal(1700D, calc.GetField("T_1術単価0").GetValue(Nothing))
        Assert.Equal(120D, calc.GetField("T_電療単価").GetValue(Nothing))
        Assert.Equal(2400D, CType(calc.GetField("T_往療単価").GetValue(Nothing), Decimal())(0))
        cnn.Close()
    End Sub

    <Fact>
    Public Sub AFeeThatIsNoNumberIsRefusedBeforeSaving()
        Dim app = TestLayout.Make()
        Dim f = Open()
        f.txt_M施術3.Text = ""
        Using a As New MessageBoxAnswerer(DialogResult.OK)
            f.Btn_F12.PerformClick()
            Assert.Equal({"[料金]を確認してください。"}, a.Texts)
        End Using
        Assert.False(f.IsDisposed)
        ' The massage tab is selected, so the refused box is in view.
        Assert.Same(f.Tab_マッサージ, f.TabControl.SelectedTab)
        f.Close()
    End Sub

End Class
