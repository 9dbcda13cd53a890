''' <summary>
''' An empty class body with no members, fields or handlers.
''' </summary>
Public Class shortcuts
End Class
