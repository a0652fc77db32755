''' <summary>
''' Form whose Close button disposes it instead of merely hiding it.
''' </summary>
Public Class ConnectionTypes

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Dispose()
    End Sub
End Class
