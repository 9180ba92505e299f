''' <summary>
''' Type of WindowBounds' SA4 field; nothing calls a member of it, so it declares none.
''' </summary>
Public NotInheritable Class SA4

End Class
