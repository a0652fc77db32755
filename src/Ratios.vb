''' <summary>
''' Edits two percentage ratios kept on Sheet4 as fractions. Loading shows the 250 cells scaled to
''' percentages, each change is clamped to its range and its remainder shown beside it, and GoBack
''' writes the fractions to every size before opening a new SystemEstimator.
''' </summary>
Public Class Ratios

    Private Sub Ratios_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.BringToFront()
        ' Only the 250 cells are read, so 0.2 appears as 20.
        Me.RatioSafetyOnly.Value = (Globals.Sheet4.SafetyOnlyRatio250.Value) * 100
        Me.RatioSafetyStd.Value = (Globals.Sheet4.SafetyStdRatio250.Value) * 100
    End Sub

    Private Sub GoBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoBack.Click
        ' One percentage feeds all three sizes, so the 125 and 500 cells end up matching the 250
        ' cell.
        Globals.Sheet4.SafetyOnlyRatio125.Value = Me.RatioSafetyOnly.Value / 100
        Globals.Sheet4.SafetyOnlyRatio250.Value = Me.RatioSafetyOnly.Value / 100
        Globals.Sheet4.SafetyOnlyRatio500.Value = Me.RatioSafetyOnly.Value / 100
        Globals.Sheet4.SafetyStdRatio125.Value = Me.RatioSafetyStd.Value / 100
        Globals.Sheet4.SafetyStdRatio250.Value = Me.RatioSafetyStd.Value / 100
        Globals.Sheet4.SafetyStdRatio500.Value = Me.RatioSafetyStd.Value / 100

        Dim SystemEstimateForm As New SystemEstimator
        SystemEstimateForm.Show()
        Me.Dispose()
    End Sub

    Private Sub ResetToDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToDefaults.Click
        Me.RatioSafetyOnly.Value = 20
        Me.RatioSafetyStd.Value = 50
    End Sub

    Private Sub RatioSafetyOnly_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RatioSafetyOnly.ValueChanged
        ' Setting Value here raises the event again with the clamped number; 35 becomes 30, so the
        ' label shows 70.
        If Me.RatioSafetyOnly.Value > 30 Then Me.RatioSafetyOnly.Value = 30
        If Me.RatioSafetyOnly.Value < 10 Then Me.RatioSafetyOnly.Value = 10
        Me.SafetyOnlyRatioLabel.Text = 100 - Me.RatioSafetyOnly.Value
    End Sub

    Private Sub RatioSafetyStd_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RatioSafetyStd.ValueChanged
        If Me.RatioSafetyStd.Value > 60 Then Me.RatioSafetyStd.Value = 60
        ' The range is 40 to 60, so 45 leaves a label of 55.
        If Me.RatioSafetyStd.Value < 40 Then Me.RatioSafetyStd.Value = 40
        Me.SafetyStdRatioLabel.Text = 100 - Me.RatioSafetyStd.Value
    End Sub
End Class
