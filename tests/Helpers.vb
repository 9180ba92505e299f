Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers

    ''' <summary>
    ''' Disposes the forms' default instances, so that each test starts with new ones.
    ''' </summary>
    Sub ResetForms()
        MyProject.Forms.WELCOME = Nothing
        MyProject.Forms.main = Nothing
        MyProject.Forms.VirusFound = Nothing
        MyProject.Forms.Scanlog = Nothing
    End Sub

    ''' <summary>
    ''' Clicks a control as the user does, labels included.
    ''' </summary>
    Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Clicks, answering the modal message boxes that the click opens in turn, any past the
    ''' given answers with the last; gives the text of each box answered.
    ''' </summary>
    Function Answer(ByVal button As Button, ByVal ParamArray results() As DialogResult) As List(Of String)
        Dim answered As New List(Of String)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms
                                           If f.Modal Then
                                               answered.Add(f.Text)
                                               f.DialogResult = results(Math.Min(answered.Count, results.Length) - 1)
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return answered
    End Function

    ''' <summary>
    ''' A new folder holding the named files, each with its own text; a name may hold a subfolder.
    ''' </summary>
    Function NewFolder(ByVal ParamArray names() As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        For Each name As String In names
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(folder, name)))
            File.WriteAllText(Path.Combine(folder, name), name)
        Next
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Puts a signature for the file into the program's database, unless one is there.
    ''' </summary>
    Sub AddSignature(ByVal file As String)
        Dim hash As String = New SystemHelper().ComputeFileHash(file)
        If New SystemHelper().QueryFirstValue(hash) <> String.Empty Then Return
        Using connection As New SqliteConnection("Data Source=database.mdb")
            connection.Open()
            Dim command As New SqliteCommand("INSERT INTO newmember (ID, username) VALUES (@id, @username)", connection)
            command.Parameters.AddWithValue("@id", "Test.Virus")
            command.Parameters.AddWithValue("@username", hash)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Shows main and scans the folder, as the user does after Start; gives the text of each message box.
    ''' </summary>
    Function Scan(ByVal folder As String) As List(Of String)
        ResetForms()
        MyProject.Forms.main.Show()
        MyProject.Forms.main.TextBox1.Text = folder
        Return Answer(MyProject.Forms.main.Button1, DialogResult.OK)
    End Function

End Module
