''' <summary>
''' Checks that Start hides WELCOME and shows main, and that closing main closes and disposes
''' WELCOME.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsMainAndClosingMainEnds()
        ResetForms()
        Dim welcome As WELCOME = MyProject.Forms.WELCOME
        welcome.Show()
        welcome.Button1.PerformClick()
        Assert.True(MyProject.Forms.main.Visible)
        Assert.False(welcome.Visible)
        MyProject.Forms.main.Close()
        Assert.True(welcome.IsDisposed)
    End Sub

End Class
