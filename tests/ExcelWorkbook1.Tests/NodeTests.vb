''' <summary>
''' Checks the node limits that the System Estimator shows for the suggested RPIs, and how the
''' module and ratio dialogs change them through Sheet4. Each of those dialogs is left through
''' GoBack, after which tests fetch the newest estimator with Shown instead of reusing the disposed
''' one. Results are compared both on the forms and in Sheet4's named ranges: as Doubles for cells
''' and as Decimals for the up-down values.
''' </summary>
Public Class NodeTests

    ''' <summary>
    ''' Samples the first RPI and one cell from the limit grids, so one comparison covers both grids
    ''' and all three rates.
    ''' </summary>
    Private Shared Function Counts(ByVal estimator As SystemEstimator) As String()
        Return {estimator.RPI1.Text, estimator.MaxNSo1_125.Text, estimator.MaxNSo5_250.Text, estimator.MaxNSo4_500.Text, estimator.MaxNStd3_500.Text}
    End Function

    ''' <summary>
    ''' The click disposes the estimator it was made on, so only the dialog is returned.
    ''' </summary>
    Private Shared Function OpenModules() As IOSizeForm
        OpenEstimator().ModuleButton.PerformClick()
        Return Shown(Of IOSizeForm)()
    End Function

    <Fact>
    Public Sub TheSystemEstimatorShowsTheNodesPerSubnetForTheSuggestedRpis()
        Run(Sub()
                ' These are the limits for the document as loaded; RPI row 1 is 10.
                Assert.Equal({"10", "4", "45", "63", "33"}, Counts(OpenEstimator()))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheChosenModuleAndAssembliesSetTheDataSizesAndTheCounts()
        Run(Sub()
                With OpenModules()
                    ' The document's defaults select module 2, input 1 and output 2, each with
                    ' data size 2.
                    Assert.Equal({2, 1, 2}, {.ModuleType.SelectedIndex, .InputMix.SelectedIndex, .OutputMix.SelectedIndex})
                    Assert.Equal({2D, 2D}, {.InputDataSize.Value, .OutputDataSize.Value})
                    .ModuleType.SelectedIndex = 5
                    .InputMix.SelectedIndex = 4
                    ' Sizes are read only after focus leaves the dialog and returns, as when a
                    ' user clicks back into it.
                    ComeBackTo(Shown(Of IOSizeForm)())
                    Assert.Equal({7D, 2D}, {.InputDataSize.Value, .OutputDataSize.Value})
                    .GoBack.PerformClick()
                End With
                ' GoBack stores the choices. After the module change the output is stored as 0,
                ' and input choice 4 sets the input size to 7.
                Assert.Equal({5.0, 4.0, 0.0, 7.0, 2.0}, {Globals.Sheet4.ModuleTypeSelection.Value, Globals.Sheet4.InputAssemblyType.Value, Globals.Sheet4.OutputAssemblyType.Value, Globals.Sheet4.InputDataSize.Value, Globals.Sheet4.OutputDataSize.Value})
                ' Module 5 lowers the limits: 4 to 3, 45 to 30, 63 to 48 and 33 to 22. The RPI
                ' stays 10.
                Assert.Equal({"10", "3", "30", "48", "22"}, Counts(Shown(Of SystemEstimator)()))

                With OpenModules()
                    Assert.Equal({5, 4}, {.ModuleType.SelectedIndex, .InputMix.SelectedIndex})
                    .ResetToDefault.PerformClick()
                    ' Reset returns to the document's defaults even though the stored module was
                    ' 5.
                    Assert.Equal({2, 1, 2}, {.ModuleType.SelectedIndex, .InputMix.SelectedIndex, .OutputMix.SelectedIndex})
                    Assert.Equal({2D, 2D}, {.InputDataSize.Value, .OutputDataSize.Value})
                End With
            End Sub)
    End Sub

    <Fact>
    Public Sub EachModuleLoadsItsAssemblyListsAndASavedAssemblyComesBack()
        Run(Sub()
                With OpenModules()
                    Dim lists As New List(Of String)
                    For index As Integer = 0 To 5
                        .ModuleType.SelectedIndex = index
                        lists.Add(.InputMix.Items.Count & " and " & .OutputMix.Items.Count)
                    Next
                    ' Each module index from 0 to 5 loads its own input and output lists, and each
                    ' pair gives their item counts.
                    Assert.Equal({"6 and 2", "5 and 4", "5 and 4", "8 and 4", "8 and 4", "5 and 2"}, lists)
                    .ModuleType.SelectedIndex = 3
                    ' These are the last entries of module 3's lists: 8 inputs and 4 outputs.
                    .InputMix.SelectedIndex = 7
                    .OutputMix.SelectedIndex = 3
                    .GoBack.PerformClick()
                End With
                Shown(Of SystemEstimator)().ModuleButton.PerformClick()
                With Shown(Of IOSizeForm)()
                    Assert.Equal({3, 7, 3}, {.ModuleType.SelectedIndex, .InputMix.SelectedIndex, .OutputMix.SelectedIndex})
                    ' The saved choice comes back on reopening, with sizes 6 and 0 for that pair.
                    Assert.Equal({6D, 0D}, {.InputDataSize.Value, .OutputDataSize.Value})
                End With
            End Sub)
    End Sub

    <Fact>
    Public Sub TheRatiosSetTheCounts()
        Run(Sub()
                OpenEstimator().RatiosButton.PerformClick()
                With Shown(Of Ratios)()
                    Assert.Equal({20D, 50D}, {.RatioSafetyOnly.Value, .RatioSafetyStd.Value})
                    .RatioSafetyOnly.Value = 25
                    .RatioSafetyStd.Value = 45
                    ' Each label shows 100 minus its value, so 25 gives 75 and 45 gives 55.
                    Assert.Equal({"75", "55"}, {.SafetyOnlyRatioLabel.Text, .SafetyStdRatioLabel.Text})
                    ComeBackTo(Shown(Of Ratios)())
                    .GoBack.PerformClick()
                End With
                ' Values are stored as fractions, 25 as 0.25, in all three rate columns.
                Assert.Equal({0.25, 0.25, 0.25, 0.45, 0.45, 0.45}, {Globals.Sheet4.SafetyOnlyRatio125.Value, Globals.Sheet4.SafetyOnlyRatio250.Value, Globals.Sheet4.SafetyOnlyRatio500.Value, Globals.Sheet4.SafetyStdRatio125.Value, Globals.Sheet4.SafetyStdRatio250.Value, Globals.Sheet4.SafetyStdRatio500.Value})
                ' Against the defaults, 45 drops to 42 and 33 rises to 37, while 4 and 63 stay.
                Assert.Equal({"10", "4", "42", "63", "37"}, Counts(Shown(Of SystemEstimator)()))
            End Sub)
    End Sub

    <Fact>
    Public Sub TheRatiosStayWithinTheirLimitsAndResetToTheDefaults()
        Run(Sub()
                OpenEstimator().RatiosButton.PerformClick()
                With Shown(Of Ratios)()
                    .RatioSafetyOnly.Value = 35
                    .RatioSafetyStd.Value = 65
                    ' Values above the limits come back as 30 and 60, and the labels follow at 70
                    ' and 40.
                    Assert.Equal({30D, 60D}, {.RatioSafetyOnly.Value, .RatioSafetyStd.Value})
                    Assert.Equal({"70", "40"}, {.SafetyOnlyRatioLabel.Text, .SafetyStdRatioLabel.Text})
                    .RatioSafetyOnly.Value = 5
                    .RatioSafetyStd.Value = 30
                    ' Values below the limits come back as the lower limits, 10 and 40.
                    Assert.Equal({10D, 40D}, {.RatioSafetyOnly.Value, .RatioSafetyStd.Value})
                    .ResetToDefaults.PerformClick()
                    Assert.Equal({20D, 50D}, {.RatioSafetyOnly.Value, .RatioSafetyStd.Value})
                    Assert.Equal({"80", "50"}, {.SafetyOnlyRatioLabel.Text, .SafetyStdRatioLabel.Text})
                End With
            End Sub)
    End Sub

End Class
