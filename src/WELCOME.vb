''' <summary>
''' The first window: a welcome text, and Start, which opens the main window.
''' </summary>
Public Class WELCOME
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        main.Show()
        Me.Hide()
    End Sub
End Class
