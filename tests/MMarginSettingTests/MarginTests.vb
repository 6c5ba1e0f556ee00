''' <summary>
''' Checks the margin-settings form against the margin INI. Values written to the INI appear on
''' opening, and a save writes every section in the module's format and closes the form. Reopening
''' then shows the saved choices. The last test checks that margin boxes accept only digits and '.',
''' and that an empty box is refused without touching the INI.
''' </summary>
Public Class MarginTests

    ''' <summary>Opens the main form as the program makes it (My.Forms' default instance).</summary>
    Private Function Open() As M余白設定
        Dim f = M_MarginSetting.My.MyProject.Forms.M余白設定
        f.Show()
        TestLayout.Pump()
        Return f
    End Function

    Private Function Ini(section As String, key As String) As String
        ' A 20-character buffer covers the short margin and flag values read here.
        Dim sb As New System.Text.StringBuilder(20)
        Module_ALL.GetPrivateProfileString(section, key, "", sb, sb.Capacity, Module_ALL.余白INI_Path)
        Return sb.ToString()
    End Function

    <Fact>
    Public Sub OpensShowingTheIniValues()
        TestLayout.Make()
        ' Called before 余白INI_Path is used.
        Module_ALL.GetAppPath()
        Module_ALL.WritePrivateProfileString("まる福", "TOPMARGIN", "1.20", Module_ALL.余白INI_Path)
        Module_ALL.WritePrivateProfileString("領収書", "SIZE", "5", Module_ALL.余白INI_Path)
        Module_ALL.WritePrivateProfileString("連続印刷順", "SORT", "1", Module_ALL.余白INI_Path)
        Dim f = Open()
        ' The INI's 1.20 is shown with one decimal as 1.2. Box 1 maps to the まる福 section; box 0
        ' keeps its layout value and shows 0.0.
        Assert.Equal("1.2", f.txt_上余白1.Text)
        Assert.Equal("0.0", f.txt_上余白0.Text)
        Assert.True(f.RBtn_領収書A5.Checked)
        Assert.True(f.RBtn_連続保険種別順.Checked)
        Assert.True(f.RBtn_申請欄する.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub SaveWritesTheIniInTheModuleFormatAndReopenShowsIt()
        TestLayout.Make()
        Dim f = Open()
        f.txt_上余白0.Text = "1.0"
        f.txt_左余白0.Text = "0.5"
        f.RBtn_データ様式.Checked = True
        f.RBtn_レセ旧様式.Checked = True
        f.RBtn_f委任欄しない.Checked = True
        Using a As New MessageBoxAnswerer(DialogResult.OK, {DialogResult.Yes})
            f.Btn_F12.PerformClick()
            Assert.Contains("保存が完了しました。", a.AllText)
        End Using
        Assert.True(f.IsDisposed)
        ' Typed one-decimal values are written with two, e.g. 1.0 as 1.00; box 0 is the レセプト
        ' section.
        Assert.Equal("1.00", Ini("レセプト", "TOPMARGIN"))
        Assert.Equal("0.50", Ini("レセプト", "LEFTMARGIN"))
        Assert.Equal("0.50", Ini("レセプト", "BOTTOMMARGIN"))
        Assert.Equal("1.00", Ini("レセプト", "RIGHTMARGIN"))
        Assert.Equal("1.50", Ini("まる福", "BOTTOMMARGIN"))
        Assert.Equal("1", Ini("印刷様式", "PATTERN"))
        Assert.Equal("0", Ini("レセプト様式", "TYPE"))
        Assert.Equal("0", Ini("まる福委任欄", "NAME"))
        Assert.Equal("1", Ini("まる福申請欄", "NAME"))
        Assert.Equal("4", Ini("領収書", "SIZE"))

        f = Open()
        Assert.Equal("1.0", f.txt_上余白0.Text)
        Assert.Equal("0.5", f.txt_左余白0.Text)
        Assert.True(f.RBtn_データ様式.Checked)
        Assert.True(f.RBtn_レセ旧様式.Checked)
        Assert.True(f.RBtn_f委任欄しない.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub MarginBoxesTakeOnlyNumbersAndAnEmptyOneIsRefused()
        Dim app = TestLayout.Make()
        Dim before = File.ReadAllText(app & "Exe/Z_Margin.INI")
        Dim f = Open()
        ' Each key goes through OnKeyPress. Digits and '.' must pass, while 'a' and '-' must be
        ' marked handled and so blocked.
        For Each ch In "a-1.5"
            Dim e As New KeyPressEventArgs(ch)
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.txt_上余白0, {e})
            Assert.Equal(Char.IsDigit(ch) OrElse ch = "."c, Not e.Handled)
        Next
        f.txt_左余白1.Text = ""
        Using a As New MessageBoxAnswerer(DialogResult.OK)
            f.Btn_F12.PerformClick()
            Assert.Equal({"[福祉医療 左余白]を確認してください。"}, a.Texts)
        End Using
        Assert.False(f.IsDisposed)
        ' The whole file text is compared, so the refused save wrote no key.
        Assert.Equal(before, File.ReadAllText(app & "Exe/Z_Margin.INI"))
        f.Close()
    End Sub

End Class
