Public NotInheritable Class WindowBounds

#Region "Public Constructors"

    Public Sub New()
    End Sub

#End Region

#Region "Private Instance Fields"

    Private SA4 As WindowsApplication1.SA4
    ''' <summary>
    ''' Starts as an empty rectangle with zero position and size.
    ''' </summary>
    Private SharedRectangle As New Rectangle

#End Region

End Class
