' First wizard screen: Next opens a ReactionLoops form and closes this one, Return just closes it,
' and activating it brings Sheet2 forward.
Option Explicit On

Public Class WizardMainScreen


    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click



        Dim ReactionLoops As New ReactionLoops
        ReactionLoops.Show()
        ' The next form is shown before this one is disposed.
        Me.Dispose()

    End Sub

   
    Private Sub WizardMainScreen_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' Runs each time the form is activated, not only when it first opens.
        Globals.Sheet2.Activate()
    End Sub

    Private Sub ReturnButton_Click(sender As System.Object, e As System.EventArgs) Handles ReturnButton.Click
        Me.Dispose()
    End Sub
End Class
