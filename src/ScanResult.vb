''' <summary>
''' Carries six public string fields and no logic, so any caller can read or set each one.
''' </summary>
Public NotInheritable Class ScanResult

#Region "Public Constructors"

    Public Sub New()
    End Sub

#End Region

#Region "Public Instance Fields"

    Public Name As String
    Public Path As String
    Public Hash As String
    Public Status As String
    Public Detail As String
    Public Source As String
#End Region

End Class
