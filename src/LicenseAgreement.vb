''' <summary>
''' Shown by Sheet2's button while Sheet6's Agreed is 0. Only I Agree records the agreement.
''' </summary>
Public Class LicenseAgreement

    Private Sub AgreeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgreeButton.Click
        Globals.Sheet6.Agreed.Value = 1
        Globals.Sheet6.LicenseAgreedTo.Value = Environment.UserName
        Dim WizardMainScreen As New WizardMainScreen
        WizardMainScreen.Show()
        Me.Dispose()
    End Sub

    Private Sub DisagreeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisagreeButton.Click
        Me.Dispose()
    End Sub
End Class
