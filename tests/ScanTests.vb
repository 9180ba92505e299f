''' <summary>
''' Checks main's scan, which shows each detection in turn, then the message for a missing folder
''' and the patterns that DirectoryScanner.FindFiles takes.
''' </summary>
Public Class ScanTests

    <Fact>
    Public Sub ScanShowsEachDetectionInTurn()
        Dim folder As String = NewFolder("a.exe", Path.Combine("sub", "b.exe"))
        AddSignature(Path.Combine(folder, "a.exe"))
        Assert.Empty(Scan(folder))
        Assert.True(MyProject.Forms.VirusFound.Visible)
        Assert.Equal("Test.Virus", MyProject.Forms.VirusFound.VirusName)
        Assert.Equal("File : " & Path.Combine(folder, "a.exe"), MyProject.Forms.VirusFound.Label1.Text)
        ' Label1 starts with the count of detections, here both files, the one in sub included.
        Assert.StartsWith("2", MyProject.Forms.main.Label1.Text)
        ' Each call dequeues the next detection into the same pop-up.
        MyProject.Forms.main.showNextThreat()
        Assert.Equal("File : " & Path.Combine(folder, "sub", "b.exe"), MyProject.Forms.VirusFound.Label1.Text)
    End Sub

    <Fact>
    Public Sub EmptyFolderBoxScansNothing()
        ' An empty folder box fails Directory.Exists, so the one box is the missing-folder message
        ' and no scan runs.
        Assert.Equal(1, Scan(String.Empty).Count)
        Assert.Equal(String.Empty, MyProject.Forms.main.Label1.Text)
        Assert.False(MyProject.Forms.VirusFound.Visible)
    End Sub

    <Fact>
    Public Sub FindFilesMatchesScanlogsPatterns()
        Dim folder As String = NewFolder("x.cks", Path.Combine("sub", "y-abc.cks"), "z.cke")
        Dim all As New DirectoryScanner
        ' ".cks" matches files in subfolders too, but not the .cke file.
        all.FindFiles(New DirectoryInfo(folder), ".cks", Nothing)
        Assert.Equal(2, all.Files.Count)
        Dim search As New DirectoryScanner
        search.FindFiles(New DirectoryInfo(folder), "*abc.cks", Nothing)
        Assert.Equal("y-abc.cks", Assert.Single(search.Files.ToArray()).Name)
    End Sub

End Class
