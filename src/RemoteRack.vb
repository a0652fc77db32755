''' <summary>
''' Disposes itself, releasing its resources, whenever Button1 is clicked.
''' </summary>
Public Class RemoteRack

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Dispose()
    End Sub
End Class
