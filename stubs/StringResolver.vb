' STAND-IN: the program's own string table is hidden and is not decoded here. This stand-in
' decodes nothing: it gives each number back as its digits, so that the code runs.

Public NotInheritable Class StringResolver

#Region "Public Shared Methods"

    ''' <summary>
    ''' Gives the number back as its digits.
    ''' </summary>
    Public Shared Function DecodeString(ByVal number As Integer) As String
        Return number.ToString()
    End Function

#End Region

End Class
