' Subscribes to the base class's Startup and Shutdown events through empty handlers, so neither
' event runs any code here.
Partial Public Class Sheet4

    Private Sub Sheet4_Startup(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Startup

    End Sub

    Private Sub Sheet4_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shutdown

    End Sub

End Class
