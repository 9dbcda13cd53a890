''' <summary>
''' Handles the base class's Load event, but the handler does nothing.
''' </summary>
Public Class Notifications

    Private Sub Notifications_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


End Class
