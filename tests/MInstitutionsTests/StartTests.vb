''' <summary>
''' Checks that the default form instance comes up built, with its F12 button and controls.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormIsBuiltByTheStart()
        TestLayout.Make()
        Dim f = M_Institutions.My.MyProject.Forms.M機関登録
        Assert.NotNull(f.Btn_F12)
        Assert.True(f.Controls.Count > 0)
    End Sub

End Class
