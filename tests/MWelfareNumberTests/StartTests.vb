''' <summary>
''' Getting M福祉番号's default instance after Make yields a form with its controls built.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormIsBuiltByTheStart()
        TestLayout.Make()
        Dim f = M_WelfareNumber.My.MyProject.Forms.M福祉番号
        Assert.NotNull(f.txt_名称39)
        Assert.True(f.Controls.Count > 0)
    End Sub

End Class
