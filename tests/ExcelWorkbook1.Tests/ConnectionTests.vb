''' <summary>
''' Drives the EtherNet and PointBus connection dialogs from one open System Estimator and checks
''' what they show and what they store on Sheet8 and Sheet9. Each test runs inside Run, so it starts
''' from the document as loaded and its forms are disposed afterwards. Enter selects a connection
''' type and then types into that type's rows; the assertions read back the bandwidth boxes and the
''' named ranges. Since the estimator stays open behind these dialogs, a test keeps one reference
''' and clicks its buttons again to reopen them.
''' </summary>
Public Class ConnectionTests

    ''' <summary>
    ''' PerformClick runs the handler at once, and the handler only shows the dialog. Shown then
    ''' waits until that dialog is the newest open EtherNetStdCnctns and the active form.
    ''' </summary>
    Private Shared Function OpenEtherNet(ByVal estimator As SystemEstimator) As EtherNetStdCnctns
        estimator.EtherNetButton.PerformClick()
        Return Shown(Of EtherNetStdCnctns)()
    End Function

    ''' <summary>
    ''' Types counts and RPIs into the rows of one connection type, from the first row on.
    ''' </summary>
    Private Shared Sub Enter(ByVal dialog As EtherNetStdCnctns, ByVal type As Integer, ParamArray ByVal countsAndRpis As String())
        ' Changing the type swaps the boxes to that type's stored values, as the zeros below show,
        ' so the text is typed over those values.
        dialog.Std_IO_Cnxn_Type.SelectedIndex = type
        ' Arguments fill these boxes in order. Fewer leave the rest as the type showed them, and
        ' more than four throw IndexOutOfRangeException.
        Dim boxes As TextBox() = {dialog.NumCnxns1, dialog.RPI1, dialog.NumCnxns2, dialog.RPI2}
        For i As Integer = 0 To countsAndRpis.Length - 1
            boxes(i).Text = countsAndRpis(i)
        Next
    End Sub

    <Fact>
    Public Sub EachTypeKeepsItsOwnConnectionsAndTheBandwidthsFollow()
        Run(Sub()
                Dim dialog As EtherNetStdCnctns = OpenEtherNet(OpenEstimator())
                Enter(dialog, 0, "4", "20")
                ' The expected figures fit count × 2000 ÷ RPI, so 4 × 2000 ÷ 20 = 400, and TotalBW
                ' sums all types.
                Assert.Equal({"400", "400"}, {dialog.CnxnBandwidth.Text, dialog.TotalBW.Text})
                Enter(dialog, 1)
                Assert.Equal({"0", "0", "0"}, {dialog.NumCnxns1.Text, dialog.RPI1.Text, dialog.CnxnBandwidth.Text})
                Enter(dialog, 1, "10", "5")
                ' Type 1 gives 10 × 2000 ÷ 5 = 4000; adding type 0's 400 makes 4400.
                Assert.Equal({"4000", "4400"}, {dialog.CnxnBandwidth.Text, dialog.TotalBW.Text})
                ' Typed numbers are stored as numbers and read back as Double. Type 0 lands in the
                ' RO cells and type 1 in the DC cells.
                Assert.Equal({4.0, 20.0, 10.0, 5.0}, {Globals.Sheet8.ROCnt1.Value, Globals.Sheet8.RORPI1.Value, Globals.Sheet8.DCCnt1.Value, Globals.Sheet8.DCRPI1.Value})
                Enter(dialog, 0)
                Assert.Equal({"4", "20", "400"}, {dialog.NumCnxns1.Text, dialog.RPI1.Text, dialog.CnxnBandwidth.Text})
                Assert.False(dialog.helpBtn.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ATotalAboveTheAvailableBandwidthAsksForHelpAndOneEqualToItPasses()
        Run(Sub()
                Dim dialog As EtherNetStdCnctns = OpenEtherNet(OpenEstimator())
                Enter(dialog, 0, "4", "20")
                Enter(dialog, 1, "12", "5")
                ' 12 × 2000 ÷ 5 = 4800, plus 400, gives 5200, which is above the limit that the
                ' second half reaches exactly.
                Assert.Equal("5200", dialog.TotalBW.Text)
                Assert.Equal(Color.Red, dialog.TotalBW.BackColor)
                ' The help button must open exactly one message box, which Answering closes.
                Assert.Equal(1, Answering(Sub() dialog.helpBtn.PerformClick()).Count)

                ' 23 × 2000 ÷ 10 = 4600, plus 400, is 5000; a total equal to the limit is not
                ' flagged.
                Enter(dialog, 1, "23", "10")
                Assert.Equal("5000", dialog.TotalBW.Text)
                Assert.Equal(Color.Transparent, dialog.TotalBW.BackColor)
                Assert.False(dialog.helpBtn.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub WithoutRackConnectionsPointBusOffersNoRackAndStoresNone()
        Run(Sub()
                Dim estimator As SystemEstimator = OpenEstimator()
                ' A rack count and the Yes choice come first, so the test shows that a later zero
                ' count overrides the saved choice.
                Enter(OpenEtherNet(estimator), 0, "4", "20")
                estimator.PointBusButton.PerformClick()
                Shown(Of PointBusStandardCnxns)().RackYesRadio.Checked = True
                Enter(OpenEtherNet(estimator), 0, "0")

                estimator.PointBusButton.PerformClick()
                With Shown(Of PointBusStandardCnxns)()
                    Assert.False(.RackYesRadio.Enabled)
                    Assert.False(.RackNoRadio.Enabled)
                    Assert.True(.RackNoRadio.Checked)
                End With
                Assert.Equal(0.0, Globals.Sheet9.PointRackCnxn.Value)

                Dim ethernet As EtherNetStdCnctns = OpenEtherNet(estimator)
                ' Text that does not parse must count as no connection, as zero does, and must not
                ' throw.
                Enter(ethernet, 0, "x", "2x")
                Enter(ethernet, 1, "x")
                estimator.PointBusButton.PerformClick()
                Assert.False(Shown(Of PointBusStandardCnxns)().RackYesRadio.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub PointBusStoresTheRackChoiceAndTheDirectTargetsAndShowsThemAgain()
        Run(Sub()
                Dim estimator As SystemEstimator = OpenEstimator()
                Dim ethernet As EtherNetStdCnctns = OpenEtherNet(estimator)
                ' Type 0 feeds the rack choice and type 1 the direct targets. Two type 0 rows give
                ' two rack RPIs, 20 and 50.
                Enter(ethernet, 0, "4", "20", "2", "50")
                Enter(ethernet, 1, "10", "5")
                ethernet.GoBack.PerformClick()

                estimator.PointBusButton.PerformClick()
                With Shown(Of PointBusStandardCnxns)()
                    Assert.Equal({"10", "5"}, {.DirectCnxnCnt1.Text, .DirectRPI1.Text})
                    .RackYesRadio.Checked = True
                    .RackRPI2.Checked = True
                    .DirectPointCheck1.Checked = True
                    ' Checking the target copies its count, 10, which the next line then
                    ' overrides.
                    Assert.Equal("10", .DrctPntCnxns1.Text)
                    .DrctPntCnxns1.Text = "7"
                    .GoBack.PerformClick()
                End With
                ' Yes is stored as 1, RackRPI2 as type 0's second RPI (50), and the check as 1 on
                ' Sheet8.
                Assert.Equal({1.0, 50.0, 7.0, 1.0}, {Globals.Sheet9.PointRackCnxn.Value, Globals.Sheet9.PointRackRPI.Value, Globals.Sheet9.PointDirectCnxn1.Value, Globals.Sheet8.DirectChk1.Value})

                estimator.PointBusButton.PerformClick()
                With Shown(Of PointBusStandardCnxns)()
                    Assert.True(.RackYesRadio.Checked)
                    Assert.True(.RackRPI2.Checked)
                    Assert.True(.DirectPointCheck1.Checked)
                    Assert.Equal("7", .DrctPntCnxns1.Text)
                    .DirectPointCheck1.Checked = False
                    Assert.Equal("0", .DrctPntCnxns1.Text)
                End With
                ' Unchecking clears both cells at once; no GoBack is needed.
                Assert.Equal({0.0, 0.0}, {Globals.Sheet9.PointDirectCnxn1.Value, Globals.Sheet8.DirectChk1.Value})
            End Sub)
    End Sub

End Class
