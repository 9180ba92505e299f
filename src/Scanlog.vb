Imports System.IO


''' <summary>
''' Lists detection logs from the LANDEZA\Log folder. Each log file's name holds the original file
''' path, with "\" written as [92], "/" as [SLASH] and ":" as [58].
''' </summary>
Public Class Scanlog
    ''' <summary>
    ''' Set by a search so that a full listing still running through DoEvents stops at its next
    ''' file; reset when a full listing starts.
    ''' </summary>
    Private stopShowAll As Boolean = False
    Private Sub Scanlog_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Docks the window just past main's right edge, overlapping it by 3 pixels and sitting 25
        ' pixels below its top.
        Me.Top = main.Top + 25
        Me.Left = main.Left + main.Width - 3
    End Sub
    ''' <summary>
    ''' Searches for logs whose names end with the box text; for example "x.exe" gives the pattern
    ''' "*x.exe.cks". Rows made here have no size column.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Ends any full listing in progress, since that loop checks this flag after each DoEvents.
        stopShowAll = True

        ListView1.Items.Clear()
        Dim originalPath As String = String.Empty
        Dim scanner As New DirectoryScanner
        Dim helper As New SystemHelper
        scanner.FindFiles(New IO.DirectoryInfo(Application.StartupPath & "\LANDEZA\Log\"), "*" & TextBox1.Text & ".cks", Nothing)
        ProgressBar1.Maximum = scanner.Files.Count
        ProgressBar1.Value = 0
        For Each file As System.IO.FileInfo In scanner.Files
            ProgressBar1.Value = ProgressBar1.Value + 1
            System.Windows.Forms.Application.DoEvents()
            ' Only the first 10 matches get rows; later files still advance the progress bar but
            ' add nothing.
            If ListView1.Items.Count < 10 Then
                Dim threatName As String = helper.QueryFirstValue(helper.ComputeFileHash(file.FullName))

                ListView1.Items.Add(threatName)


                originalPath = System.IO.Path.GetFileNameWithoutExtension(file.FullName)
                ' Reverses the quarantine naming, so "C[58][92]x.exe" becomes "C:\x.exe".
                originalPath = originalPath.Replace("[92]", "\")
                originalPath = originalPath.Replace("[SLASH]", "/")
                originalPath = originalPath.Replace("[58]", ":")
                ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(originalPath)


            End If
        Next file
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        showall()
    End Sub
    ''' <summary>
    ''' Lists every log with its lookup result, decoded path and size, where the size is the log
    ''' file's length in bytes from FileLen.
    ''' </summary>
    Sub showall()
        stopShowAll = False
        ListView1.Items.Clear()
        Dim originalPath As String
        Dim scanner As New DirectoryScanner
        Dim helper As New SystemHelper
        scanner.FindFiles(New IO.DirectoryInfo(Application.StartupPath & "\LANDEZA\Log\"), ".cks", Nothing)
        ProgressBar1.Value = 0
        ProgressBar1.Maximum = scanner.Files.Count
        For Each file As System.IO.FileInfo In scanner.Files
            ' Checked before each file, so a search started mid-listing makes this loop return
            ' instead of mixing its rows into the search results.
            If stopShowAll = True Then


                Return
            End If

            ProgressBar1.Value = ProgressBar1.Value + 1
            System.Windows.Forms.Application.DoEvents()
            Dim threatName As String = helper.QueryFirstValue(helper.ComputeFileHash(file.FullName))

            ListView1.Items.Add(threatName)

            originalPath = System.IO.Path.GetFileNameWithoutExtension(file.FullName)
            originalPath = originalPath.Replace("[92]", "\")
            originalPath = originalPath.Replace("[SLASH]", "/")
            originalPath = originalPath.Replace("[58]", ":")
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(originalPath)
            ListView1.Items(ListView1.Items.Count - 1).SubItems.Add(FileLen(file.FullName))
        Next file
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then copies the quarantined file back to the path in column 1, but
    ''' only if no file exists there and its folder does.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Any error here moves on to the next statement; a failed copy shows its message.
        On Error Resume Next
        If ListView1.SelectedIndices.Count = 0 Then Exit Sub
        Dim selectedindex As Integer = ListView1.SelectedIndices(0)
        Dim answer As Microsoft.VisualBasic.MsgBoxResult
        answer = MsgBox(Global.WindowsApplication1.My.Resources.Resources.Sure & ListView1.Items(selectedindex).Text & "?", vbYesNo, Global.WindowsApplication1.My.Resources.Resources.Unquarantine)
        If answer = vbYes Then
            If File.Exists(ListView1.Items(selectedindex).SubItems(1).Text) = False And Directory.Exists(Path.GetDirectoryName(ListView1.Items(selectedindex).SubItems(1).Text)) = True Then


                ' Rebuilds the quarantine name: "C:\x.exe" becomes "C[58][92]x.exe", and the
                ' source file is that name plus ".cke".
                Dim quarantineName As String = ListView1.Items(selectedindex).SubItems(1).Text
                quarantineName = quarantineName.Replace("\", "[92]")
                quarantineName = quarantineName.Replace("/", "[SLASH]")
                quarantineName = quarantineName.Replace(":", "[58]")
                ' Cleared so that the check below reports only an error from the copy.
                Err.Clear()
                ' A copy, not a move, so the .cke file stays in quarantine after a restore.
                File.Copy(Application.StartupPath & "\LANDEZA\Quarantine\" & quarantineName & ".cke", ListView1.Items(selectedindex).SubItems(1).Text)
                If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.OkOnly, Global.WindowsApplication1.My.Resources.Resources.error)
            Else
                ' Reached when the target file already exists or its folder is missing.
                MsgBox(Global.WindowsApplication1.My.Resources.Resources.Unable2unquaran, MsgBoxStyle.OkOnly, Global.WindowsApplication1.My.Resources.Resources.error)
            End If
        End If
    End Sub
End Class
