Public NotInheritable Class WindowBounds

#Region "Public Constructors"

    Public Sub New()
    End Sub

#End Region

#Region "Public Properties"

    ''' <summary>
    ''' The bottom of the primary screen's working area.
    ''' </summary>
    Public ReadOnly Property AreaBottom() As Integer
        Get
            Return Screen.PrimaryScreen.WorkingArea.Bottom
        End Get
    End Property

    ''' <summary>
    ''' The right edge of the primary screen's working area.
    ''' </summary>
    Public ReadOnly Property AreaRight() As Integer
        Get
            Return Screen.PrimaryScreen.WorkingArea.Right
        End Get
    End Property

#End Region

#Region "Private Instance Fields"

    Private SA4 As WindowsApplication1.SA4
    ''' <summary>
    ''' Starts as an empty rectangle with zero position and size.
    ''' </summary>
    Private SharedRectangle As New Rectangle

#End Region

End Class
