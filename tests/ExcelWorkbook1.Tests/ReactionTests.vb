''' <summary>
''' Drives the reaction-time calculator form and its dialogs through their controls, as a user
''' would, and checks two things: the text each control shows and the values written to cells on
''' Globals.Sheet2. Each test opens the calculator inside Run. It then changes text, check boxes,
''' tabs or buttons and compares the resulting control texts against fixed arrays gathered by Texts.
''' The expected numbers tie the form to the sheet: edits must reach the sheet, and recalculated
''' results must come back into the form.
''' </summary>
Public Class ReactionTests

    ''' <summary>
    ''' Returns each control's Text in argument order, so the result compares position by position
    ''' with an expected string array.
    ''' </summary>
    Private Shared Function Texts(ParamArray ByVal controls As Control()) As String()
        Return controls.Select(Function(c) c.Text).ToArray()
    End Function

    <Fact>
    Public Sub TheCalculatorLoadsTheSheetWritesEachEditThroughAndShowsTheRecalculatedResults()
        Run(Sub()
                Dim calculator As ReactionLoops = OpenCalculator()
                With calculator
                    Assert.Equal({"5", "10", "15", "20", "10", "15", "5"}, Texts(.PointDelay, .ModuleDelay, .FaultDelay, .SafetyOutputRate, .OutNormalDelay, .OutFaultDelay, .SafetyTaskRate))
                    Assert.Equal({"10", "75", "150", "185", "30", "95", "200", "265"}, Texts(.RPI1, .NoFault1, .SglFault1, .MFault1, .RPI3, .NoFault3, .SglFault3, .MFault3))

                    .PointDelay.Text = "7"
                    .SafetyOutputRate.Text = "40"
                    ' The assertions come after the tab switch, so by then the edits must have
                    ' reached the sheet and the results must have been recalculated.
                    .TabControl1.SelectedTab = .TabPage4
                    Assert.Equal(7.0, Globals.Sheet2.InputFilterTime.Value)
                    ' With PointDelay 5→7 and SafetyOutputRate 20→40, RPI1 goes 10→20, NoFault1
                    ' 75→127, SglFault1 150→262 and MFault1 185→327.
                    Assert.Equal({"20", "127", "262", "327"}, Texts(.RPI1, .NoFault1, .SglFault1, .MFault1))
                End With
            End Sub)
    End Sub

    <Fact>
    Public Sub AWatchdogAboveTheSafetyTaskPeriodWarnsUntilItIsBackInRange()
        Run(Sub()
                Dim calculator As ReactionLoops = OpenCalculator()
                With calculator
                    .TabControl1.SelectedTab = .TabPage5
                    ' A rate of 12 must produce exactly one answer, "Warning"; the watchdog is
                    ' then 24, twice the rate, as it is at 10 below (20).
                    Assert.Equal({"Warning"}, Answering(Sub() .SafetyTaskRate.Text = "12"))
                    Assert.Equal({"24", "8"}, Texts(.WatchdogTime, .StandardLogicTime))
                    Assert.Equal(Color.Red, .SafetyTaskRate.BackColor)
                    Assert.True(.Warning.Visible)

                    Assert.Empty(Answering(Sub() .SafetyTaskRate.Text = "10"))
                    Assert.Equal({"20", "10"}, Texts(.WatchdogTime, .StandardLogicTime))
                    Assert.Equal(Color.White, .SafetyTaskRate.BackColor)
                    Assert.False(.Warning.Visible)

                    ' With an unparseable output rate, the same out-of-range task rate must
                    ' produce no answer at all.
                    .SafetyOutputRate.Text = "x"
                    Assert.Empty(Answering(Sub() .SafetyTaskRate.Text = "12"))
                End With
            End Sub)
    End Sub

    <Fact>
    Public Sub TheMultipliersAndOptimizeChangeTheReactionTimes()
        Run(Sub()
                Dim calculator As ReactionLoops = OpenCalculator()
                calculator.TabControl1.SelectedTab = calculator.TabPage4
                calculator.OptimizeButton.PerformClick()
                Dim multipliers As TweakMultipliers = Shown(Of TweakMultipliers)()
                With multipliers
                    Assert.Equal({"200", "100", "200", "200"}, Texts(.AsOutDM1, .SugOutDM1, .AsOutDM3, .SugOutDM3))
                    ' Raising the input timeout multiplier to 3 moves MFault1 on the sheet from
                    ' 185 to 195.
                    .InputTimeoutMult.Text = "3"
                    Assert.Equal(195.0, Globals.Sheet2.MFault1.Value)

                    ' Optimize sets the sheet flag and applies the suggested output multiplier
                    ' 100, which lowers MFault1 by 20 to 175.
                    .OptimizeChkBox.Checked = True
                    Assert.Equal(1.0, Globals.Sheet2.OptimizeRT.Value)
                    Assert.Equal({"100", "200"}, Texts(.AsOutDM1, .AsOutDM3))
                    Assert.Equal(175.0, Globals.Sheet2.MFault1.Value)

                    ' Clearing Optimize restores the 200 multipliers. Back on the calculator,
                    ' MFault1 shows 195, so the timeout edit persists.
                    .OptimizeChkBox.Checked = False
                    Assert.Equal(0.0, Globals.Sheet2.OptimizeRT.Value)
                    Assert.Equal({"200", "200"}, Texts(.AsOutDM1, .AsOutDM3))
                    .PreviousButton.PerformClick()
                End With
                Shown(Of ReactionLoops)()
                Assert.Equal("195", calculator.MFault1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheControllerSettingsShowTheChosenReactionSet()
        Run(Sub()
                OpenCalculator().ControllerSettingBtn.PerformClick()
                With Shown(Of ControllerSettings)()
                    Assert.True(.RPI3RadioButton.Checked)
                    Assert.Equal({"30", "95", "200", "265", "200"}, Texts(.InputRPI, .NoFaultTime, .SingleFaultTime, .MultiFaultTime, .OutputNetwrkDlyMult))
                    .RPI1RadioButton.Checked = True
                    Assert.Equal({"10", "75", "150", "185", "200"}, Texts(.InputRPI, .NoFaultTime, .SingleFaultTime, .MultiFaultTime, .OutputNetwrkDlyMult))
                End With
            End Sub)
    End Sub

End Class
