' Shows a detection popup and acts on the user's choice for the file. Quarantine and delete both
' read the path from Label1's text, call QuarantineHelper.quarantinespy on it and wait half a
' second. Quarantine then moves the file into LANDEZA\Quarantine under an encoded name, while
' delete removes it. Ignore leaves the file alone. Every choice hides the form first and then asks
' main for the next threat.
Imports System.IO

Public Class VirusFound
  Dim showupF As Integer = 0
  Dim screenBounds As New WindowBounds
  Public path As String
  Public VirusName As String
  Public Scanner As String

  Private Sub VirusFound_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' The expression reduces to AreaBottom - Height, so the form's bottom edge sits at AreaBottom.
    Me.Top = Screen.PrimaryScreen.Bounds.Height - (Screen.PrimaryScreen.Bounds.Height - screenBounds.AreaBottom + Me.Height)
    ' Reduces to AreaRight - Width - 10, which leaves a 10-pixel gap at the right.
    Me.Left = Screen.PrimaryScreen.Bounds.Width - (Screen.PrimaryScreen.Bounds.Width - screenBounds.AreaRight + Me.Width + 10)


  End Sub

  Private Sub Label4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
    Label4.Image = ImageResources.GetQuarantineHover()
  End Sub
  Private Sub Label4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
    Label4.Image = Nothing
  End Sub

  Private Sub Label5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
    Label5.Image = ImageResources.GetDeleteHover()
  End Sub
  Private Sub Label5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
    Label5.Image = Nothing
  End Sub

  Private Sub Label6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
    Label6.Image = ImageResources.GetIgnoreHover()
  End Sub
  Private Sub Label6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
    Label6.Image = Nothing
  End Sub

  Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    Me.Visible = False
    ' Keeps everything after the first seven characters of Label1 as the path; Substring throws if
    ' the text is shorter than seven characters.
    path = Label1.Text.Substring(7, Len(Label1.Text) - 7)
    threatProcess(path, True)
    main.showNextThreat()
  End Sub

  Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
    Me.Visible = False
    path = Label1.Text.Substring(7, Len(Label1.Text) - 7)
    threatProcess(path, False)
    main.showNextThreat()
  End Sub
  Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
    Me.Visible = False
    main.showNextThreat()
  End Sub
  ''' <summary>
  ''' location is the full file path; Quarantine chooses moving the file into quarantine (True) or
  ''' deleting it (False).
  ''' </summary>
  Private Sub threatProcess(ByVal location As String, ByVal Quarantine As Boolean)
    Dim quarantineName As String
    Dim quarantineHelper As New QuarantineHelper
    If Quarantine = True Then

      quarantineName = location

      ' "C:\a\b.exe" becomes "C[58][92]a[92]b.exe". Scanlog's restore rebuilds this same name.
      quarantineName = quarantineName.Replace("\", "[92]")
      quarantineName = quarantineName.Replace("/", "[SLASH]")
      quarantineName = quarantineName.Replace(":", "[58]")
      quarantineHelper.quarantinespy(location)

      Threading.Thread.Sleep(500)

      ' If a file of that name is already in quarantine, that one is kept and this file is simply
      ' deleted, so the first quarantined copy wins.
      If File.Exists(Application.StartupPath + "\LANDEZA\Quarantine\" & quarantineName & ".cke") = False Then
        File.Move(location, Application.StartupPath + "\LANDEZA\Quarantine\" & quarantineName & ".cke")

      Else
        File.Delete(location)
      End If
    Else

      ' The delete branch still calls quarantinespy and waits the same half second before removing
      ' the file.
      quarantineHelper.quarantinespy(location)
      Threading.Thread.Sleep(500)
      File.Delete(location)
    End If
  End Sub

End Class
