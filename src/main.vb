Imports System.IO


''' <summary>
''' Scans a folder and shows each detection, one at a time, in VirusFound.
''' </summary>
Public Class main
    ''' <summary>
    ''' Detections that VirusFound has yet to show.
    ''' </summary>
    Private threats As New Queue(Of ScanResult)
    Private Sub main_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Directory.CreateDirectory(Application.StartupPath & "\LANDEZA\Log")
        Directory.CreateDirectory(Application.StartupPath & "\LANDEZA\Quarantine")
    End Sub
    Private Sub main_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' WELCOME is the application's main form, so closing it ends the program.
        WELCOME.Close()
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If Directory.Exists(TextBox1.Text) = False Then
            MsgBox(Global.WindowsApplication1.My.Resources.Resources.Nofolder, MsgBoxStyle.OkOnly, Global.WindowsApplication1.My.Resources.Resources.error)
            Return
        End If
        Dim scanner As New DirectoryScanner
        Dim helper As New SystemHelper
        Dim found As Integer = 0
        ' An empty pattern becomes "*", which every file matches.
        scanner.FindFiles(New IO.DirectoryInfo(TextBox1.Text), String.Empty, Label1)
        For Each file As System.IO.FileInfo In scanner.Files
            Dim threat As New ScanResult
            threat.Path = file.FullName
            threat.Hash = helper.ComputeFileHash(file.FullName)
            threat.Name = helper.QueryFirstValue(threat.Hash)
            If threat.Name <> String.Empty Then
                threats.Enqueue(threat)
                found = found + 1
            End If
        Next file
        Label1.Text = found & Global.WindowsApplication1.My.Resources.Resources.Found
        showNextThreat()
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Scanlog.Show()
    End Sub
    ''' <summary>
    ''' Shows the next queued detection in VirusFound; with none left it does nothing.
    ''' </summary>
    Public Sub showNextThreat()
        If threats.Count = 0 Then
            Return
        End If
        Dim threat As ScanResult = threats.Dequeue()
        VirusFound.VirusName = threat.Name
        VirusFound.Label2.Text = threat.Name
        VirusFound.Label1.Text = Global.WindowsApplication1.My.Resources.Resources.Label1Text & threat.Path
        VirusFound.Show()
    End Sub
End Class
