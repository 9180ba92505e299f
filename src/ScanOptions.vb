''' <summary>
''' Holds no state and offers only a parameterless constructor.
''' </summary>
Public NotInheritable Class ScanOptions

#Region "Public Constructors"

    Public Sub New()
    End Sub

#End Region

End Class
