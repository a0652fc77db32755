' Partial sheet class whose Startup and Shutdown events are bound through Handles to empty
' handlers.
Partial Public Class Sheet8

    Private Sub Sheet8_Startup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Startup

    End Sub

    Private Sub Sheet8_Shutdown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shutdown

    End Sub

End Class
