''' <summary>
''' Checks that the default form instance is built with its controls, and that DATASOURCE/NAME in
''' the environment INI reads as the test month and then reads back a newly written value.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormIsBuiltByTheStart()
        TestLayout.Make()
        Dim f = M_ElderlyNumber.My.MyProject.Forms.M保険者番号
        Assert.NotNull(f.Btn_F12)
        Assert.True(f.Controls.Count > 0)
    End Sub

    <Fact>
    Public Sub DataSourceIsReadFromTheIniFileAndWrittenBack()
        TestLayout.Make()
        ' Called first; the INI reads below use 環境INI_Path.
        Module_ALL.GetAppPath()
        Dim sb As New System.Text.StringBuilder(10)
        Module_ALL.GetPrivateProfileString("DATASOURCE", "NAME", "", sb, sb.Capacity, Module_ALL.環境INI_Path)
        Assert.Equal(TestLayout.Month, sb.ToString())
        Module_ALL.WritePrivateProfileString("DATASOURCE", "NAME", "202501", Module_ALL.環境INI_Path)
        Module_ALL.GetPrivateProfileString("DATASOURCE", "NAME", "", sb, sb.Capacity, Module_ALL.環境INI_Path)
        Assert.Equal("202501", sb.ToString())
    End Sub

End Class
