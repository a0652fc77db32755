' Attaches handlers to the sheet's Startup and Shutdown events; both handlers are empty and do
' nothing.
Partial Public Class Sheet7

    Private Sub Sheet7_Startup(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Startup

    End Sub

    Private Sub Sheet7_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown

    End Sub

End Class
