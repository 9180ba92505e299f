Public NotInheritable Class EmptyHolder

#Region "Public Constructors"

    ''' <summary>
    ''' Declares no members, so instances carry no data.
    ''' </summary>
    Public Sub New()
    End Sub

#End Region

End Class
