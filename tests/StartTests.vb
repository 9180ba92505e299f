Public Class StartTests

    <Fact>
    Public Sub StartShowsMainAndHidesWelcome()
        ResetForms()
        MyProject.Forms.WELCOME.Show()
        MyProject.Forms.WELCOME.Button1.PerformClick()
        Assert.True(MyProject.Forms.main.Visible)
        Assert.False(MyProject.Forms.WELCOME.Visible)
    End Sub

End Class
