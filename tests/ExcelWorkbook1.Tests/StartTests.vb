''' <summary>
''' Checks that startup registers the workbook and its sheets with Excel.HostItems in one fixed,
''' non-numeric order, and that startup leaves RunWizard enabled.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheStartRegistersEveryHostItemInIndexOrderAndEnablesTheButton()
        Run(Sub()
                Dim registered As Object() = {Globals.SafetyEstimatorWorkbook, Globals.Sheet6, Globals.Sheet1, Globals.Sheet2, Globals.Sheet7, Globals.Sheet4, Globals.Sheet8, Globals.Sheet9, Globals.Sheet5, Globals.Sheet3}
                Assert.Equal(registered, Excel.HostItems.ToArray())
                Assert.True(Globals.Sheet2.RunWizard.Enabled)
            End Sub)
    End Sub

End Class
