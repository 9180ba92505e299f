Public NotInheritable Class QuarantineHelper

#Region "Public Constructors"

    ''' <summary>
    ''' Declares no fields, so instances carry no data.
    ''' </summary>
    Public Sub New()
    End Sub

#End Region

#Region "Public Instance Methods"

    ''' <summary>
    ''' Stops the processes started from the file, then writes its detection log: a copy of the
    ''' file as LANDEZA\Log\&lt;encoded path&gt;.cks, the path encoded as in VirusFound.
    ''' </summary>
    Public Sub quarantinespy(ByVal location As String)
        Dim helper As New SystemHelper
        helper.KillProcessesByPath(IO.Path.GetFileNameWithoutExtension(location), location)
        IO.File.Copy(location, Application.StartupPath & "\LANDEZA\Log\" & location.Replace("\", "[92]").Replace("/", "[SLASH]").Replace(":", "[58]") & ".cks", True)
    End Sub

#End Region

End Class
