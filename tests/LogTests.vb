''' <summary>
''' Drives VirusFound's choices and the Logs window through their forms as a user would, then checks
''' what is left under LANDEZA\Quarantine and LANDEZA\Log. Most tests start from Handle, which scans
''' two detected files and answers the first. They then reopen fresh forms with OpenLogs and fill
''' the list with ShowAll. Answer returns one entry per message box it answered, so its count tells
''' how many boxes a click opened.
''' </summary>
Public Class LogTests

    ''' <summary>
    ''' Where VirusFound and Scanlog keep a file's log (.cks) and quarantined copy (.cke).
    ''' </summary>
    Private Function Kept(ByVal file As String, ByVal folder As String, ByVal extension As String) As String
        ' Only slashes are encoded, which matches QuarantineHelper's encoding for paths with no
        ' backslash or colon: /tmp/f/a.exe with .cks gives [SLASH]tmp[SLASH]f[SLASH]a.exe.cks.
        Return Path.Combine(Application.StartupPath, "LANDEZA", folder, file.Replace("/", "[SLASH]") & extension)
    End Function

    ''' <summary>
    ''' Scans a new folder holding two detected files and answers the first with the pop-up's label;
    ''' the second must then show.
    ''' </summary>
    Private Function Handle(ByVal choice As Integer) As String
        Dim folder As String = NewFolder("a.exe", "b.exe")
        AddSignature(Path.Combine(folder, "a.exe"))
        Scan(folder)
        ' Drops the seven characters of "File : ", so "File : /tmp/f/a.exe" gives /tmp/f/a.exe.
        Dim file As String = MyProject.Forms.VirusFound.Label1.Text.Substring(7)
        ' Label4 quarantines, Label5 deletes and Label6 ignores, as the tests calling Handle show.
        Click(MyProject.Forms.VirusFound.Controls("Label" & choice))
        ' After any choice the pop-up stays open and shows the second detection, so its file text
        ' must change.
        Assert.NotEqual("File : " & file, MyProject.Forms.VirusFound.Label1.Text)
        Assert.True(MyProject.Forms.VirusFound.Visible)
        Return file
    End Function

    ''' <summary>
    ''' Opens the Logs window from main, as the user does.
    ''' </summary>
    Private Function OpenLogs() As Scanlog
        ResetForms()
        MyProject.Forms.main.Show()
        MyProject.Forms.main.Button2.PerformClick()
        Return MyProject.Forms.Scanlog
    End Function

    ''' <summary>
    ''' Show all, then the row of the file.
    ''' </summary>
    Private Function ShowAll(ByVal logs As Scanlog, ByVal file As String) As ListViewItem
        logs.Button3.PerformClick()
        Return logs.ListView1.Items.Cast(Of ListViewItem)().Single(Function(item) item.SubItems(1).Text = file)
    End Function

    <Fact>
    Public Sub QuarantineMovesTheFileAndLogsIt()
        Dim file As String = Handle(4)
        Assert.False(IO.File.Exists(file))
        ' Both the quarantined copy and the log hold the file's original text, which NewFolder
        ' made the file's own name.
        Assert.Equal(IO.Path.GetFileName(file), IO.File.ReadAllText(Kept(file, "Quarantine", ".cke")))
        Assert.Equal(IO.Path.GetFileName(file), IO.File.ReadAllText(Kept(file, "Log", ".cks")))
    End Sub

    <Fact>
    Public Sub QuarantineKeepsAnEarlierCopy()
        Dim folder As String = NewFolder("a.exe")
        Dim file As String = Path.Combine(folder, "a.exe")
        AddSignature(file)
        Scan(folder)
        ' A copy already in quarantine must survive, while the file itself is still removed.
        IO.File.WriteAllText(Kept(file, "Quarantine", ".cke"), "earlier")
        Click(MyProject.Forms.VirusFound.Label4)
        Assert.False(IO.File.Exists(file))
        Assert.Equal("earlier", IO.File.ReadAllText(Kept(file, "Quarantine", ".cke")))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheFile()
        Dim file As String = Handle(5)
        Assert.False(IO.File.Exists(file))
        ' Delete keeps the log but leaves no quarantined copy.
        Assert.False(IO.File.Exists(Kept(file, "Quarantine", ".cke")))
        Assert.True(IO.File.Exists(Kept(file, "Log", ".cks")))
    End Sub

    <Fact>
    Public Sub IgnoreLeavesTheFile()
        Dim file As String = Handle(6)
        Assert.True(IO.File.Exists(file))
        ' Ignore writes no log.
        Assert.False(IO.File.Exists(Kept(file, "Log", ".cks")))
    End Sub

    <Fact>
    Public Sub ShowAllListsEachLog()
        Dim file As String = Handle(4)
        Dim logs As Scanlog = OpenLogs()
        ' Scanlog opens against main's right edge, overlapping it by three pixels.
        Assert.Equal(MyProject.Forms.main.Left + MyProject.Forms.main.Width - 3, logs.Left)
        Dim row As ListViewItem = ShowAll(logs, file)
        Assert.Equal("Test.Virus", row.Text)
        ' The third column gives the log's size in bytes.
        Assert.Equal(New FileInfo(Kept(file, "Log", ".cks")).Length.ToString(), row.SubItems(2).Text)
    End Sub

    <Fact>
    Public Sub SearchListsTheLogsEndingInTheText()
        Dim file As String = Handle(4)
        Dim logs As Scanlog = OpenLogs()
        ' The text is the GUID folder's name, then [SLASH], then the file name, so only this
        ' test's log can end with it.
        logs.TextBox1.Text = Path.GetFileName(Path.GetDirectoryName(file)) & "[SLASH]" & Path.GetFileName(file)
        logs.Button2.PerformClick()
        Dim row As ListViewItem = Assert.Single(logs.ListView1.Items.Cast(Of ListViewItem)())
        Assert.Equal("Test.Virus", row.Text)
        Assert.Equal(file, row.SubItems(1).Text)
    End Sub

    <Fact>
    Public Sub UnquarantineRestoresTheFile()
        Dim file As String = Handle(4)
        Dim logs As Scanlog = OpenLogs()
        ShowAll(logs, file).Selected = True
        ' Only the confirmation box opens when the restore succeeds, and its Yes restores the
        ' text.
        Assert.Equal(1, Answer(logs.Button1, DialogResult.Yes).Count)
        Assert.Equal(Path.GetFileName(file), IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub UnquarantineRefusesWhenAFileStandsAtThePath()
        Dim file As String = Handle(4)
        IO.File.WriteAllText(file, "new")
        Dim logs As Scanlog = OpenLogs()
        ShowAll(logs, file).Selected = True
        ' A second box refuses, and the newer file is left untouched.
        Assert.Equal(2, Answer(logs.Button1, DialogResult.Yes, DialogResult.OK).Count)
        Assert.Equal("new", IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub UnquarantineTellsWhenTheCopyFails()
        Dim file As String = Handle(4)
        IO.File.Delete(Kept(file, "Quarantine", ".cke"))
        Dim logs As Scanlog = OpenLogs()
        ShowAll(logs, file).Selected = True
        ' With the quarantined copy gone, a second box reports the failed copy and nothing is
        ' restored.
        Assert.Equal(2, Answer(logs.Button1, DialogResult.Yes, DialogResult.OK).Count)
        Assert.False(IO.File.Exists(file))
    End Sub

    <Fact>
    Public Sub UnquarantineAsksNothingWithoutASelection()
        Dim file As String = Handle(4)
        Dim logs As Scanlog = OpenLogs()
        ShowAll(logs, file)
        ' Without a selected row, Button1 opens no box at all.
        Assert.Empty(Answer(logs.Button1, DialogResult.Yes))
    End Sub

End Class
