''' <summary>
''' Checks that the default form instance comes up built, with its F12 button and controls.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormIsBuiltByTheStart()
        TestLayout.Make()
        Dim f = M_InsurerNumber.My.MyProject.Forms.M保険者番号
        Assert.NotNull(f.Btn_F12)
        Assert.True(f.Controls.Count > 0)
    End Sub

End Class
