' Hooks the worksheet's startup and shutdown events, and cell edits within the PointRackCnxn
' range, to handler methods in this partial class.
Partial Public Class Sheet9

    Private Sub Sheet9_Startup(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Startup

    End Sub

    Private Sub Sheet9_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown

    End Sub

    Private Sub PointRackCnxn_Change(ByVal Target As Microsoft.Office.Interop.Excel.Range) Handles PointRackCnxn.Change

    End Sub

End Class
