''' <summary>
''' Getting 要加療期間確認's default instance after Make yields a form with its controls built.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormIsBuiltByTheStart()
        TestLayout.Make()
        Dim f = U_PeriodCheck.My.MyProject.Forms.要加療期間確認
        Assert.NotNull(f.ckb_許可19)
        Assert.True(f.Controls.Count > 0)
    End Sub

End Class
