''' <summary>
''' The step after the Reaction Time Calculator: for each suggested RPI, the most nodes that one
''' DeviceNet subnet takes, and the way to the module, ratio and standard connection dialogs.
''' </summary>
Public Class SystemEstimator

    ''' <summary>
    ''' Runs each time the form regains focus, so the table follows the sheets after every dialog.
    ''' </summary>
    Private Sub SystemEstimator_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Brings the estimator in front of the workbook window and of any dialog still open from
        ' its buttons.
        Me.BringToFront()

        ' Value2 gives a Double for a number, which shows in its shortest form (10.0 as "10"). An
        ' empty cell gives Nothing, which empties the box.
        RPI1.Text = Globals.Sheet2.InputRPI1.Value2
        RPI2.Text = Globals.Sheet2.InputRPI2.Value2
        RPI3.Text = Globals.Sheet2.InputRPI3.Value2
        RPI4.Text = Globals.Sheet2.InputRPI4.Value2
        RPI5.Text = Globals.Sheet2.InputRPI5.Value2

        ' The digit is the RPI row and the suffix is the 125, 250 or 500 column; So and Std fill
        ' two separate grids of the same shape.
        MaxNSo1_125.Text = Globals.Sheet4.MaxNSo1_125.Value2
        MaxNSo2_125.Text = Globals.Sheet4.MaxNSo2_125.Value2
        MaxNSo3_125.Text = Globals.Sheet4.MaxNSo3_125.Value2
        MaxNSo4_125.Text = Globals.Sheet4.MaxNSo4_125.Value2
        MaxNSo5_125.Text = Globals.Sheet4.MaxNSo5_125.Value2

        MaxNSo1_250.Text = Globals.Sheet4.MaxNSo1_250.Value2
        MaxNSo2_250.Text = Globals.Sheet4.MaxNSo2_250.Value2
        MaxNSo3_250.Text = Globals.Sheet4.MaxNSo3_250.Value2
        MaxNSo4_250.Text = Globals.Sheet4.MaxNSo4_250.Value2
        MaxNSo5_250.Text = Globals.Sheet4.MaxNSo5_250.Value2

        MaxNSo1_500.Text = Globals.Sheet4.MaxNSo1_500.Value2
        MaxNSo2_500.Text = Globals.Sheet4.MaxNSo2_500.Value2
        MaxNSo3_500.Text = Globals.Sheet4.MaxNSo3_500.Value2
        MaxNSo4_500.Text = Globals.Sheet4.MaxNSo4_500.Value2
        MaxNSo5_500.Text = Globals.Sheet4.MaxNSo5_500.Value2

        MaxNStd1_125.Text = Globals.Sheet4.MaxNStd1_125.Value2
        MaxNStd2_125.Text = Globals.Sheet4.MaxNStd2_125.Value2
        MaxNStd3_125.Text = Globals.Sheet4.MaxNStd3_125.Value2
        MaxNStd4_125.Text = Globals.Sheet4.MaxNStd4_125.Value2
        MaxNStd5_125.Text = Globals.Sheet4.MaxNStd5_125.Value2

        MaxNStd1_250.Text = Globals.Sheet4.MaxNStd1_250.Value2
        MaxNStd2_250.Text = Globals.Sheet4.MaxNStd2_250.Value2
        MaxNStd3_250.Text = Globals.Sheet4.MaxNStd3_250.Value2
        MaxNStd4_250.Text = Globals.Sheet4.MaxNStd4_250.Value2
        MaxNStd5_250.Text = Globals.Sheet4.MaxNStd5_250.Value2

        MaxNStd1_500.Text = Globals.Sheet4.MaxNStd1_500.Value2
        MaxNStd2_500.Text = Globals.Sheet4.MaxNStd2_500.Value2
        MaxNStd3_500.Text = Globals.Sheet4.MaxNStd3_500.Value2
        MaxNStd4_500.Text = Globals.Sheet4.MaxNStd4_500.Value2
        MaxNStd5_500.Text = Globals.Sheet4.MaxNStd5_500.Value2
    End Sub

    Private Sub ModuleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModuleButton.Click
        ' IOSizeForm comes back through a new SystemEstimator.
        Dim IOSizeForm As New IOSizeForm
        IOSizeForm.Show()
        ' Disposing rather than hiding ends this instance, so any reference to it is dead once the
        ' dialog shows.
        Me.Dispose()
    End Sub

    Private Sub RatiosButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RatiosButton.Click
        ' Ratios comes back through a new SystemEstimator.
        Dim Ratios As New Ratios
        Ratios.Show()
        ' This is the same hand-off as the module button: only the Ratios dialog is left open.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Unlike the two buttons above, this one keeps the estimator open behind the dialog, so it can
    ''' be clicked again, and each click opens another instance.
    ''' </summary>
    Private Sub EtherNetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EtherNetButton.Click
        Dim EtherNetStdCnctns As New EtherNetStdCnctns
        EtherNetStdCnctns.Show()
    End Sub

    Private Sub PointBusButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PointBusButton.Click
        Dim PointBusStandardCnxns As New PointBusStandardCnxns
        ' No owner is passed to Show, so closing the estimator leaves this dialog open.
        PointBusStandardCnxns.Show()
    End Sub

    Private Sub RemoteRackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoteRackButton.Click
        Dim RemoteRack As New RemoteRack
        RemoteRack.Show()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        ' Disposes only this form; the dialogs opened with Show above have no owner and stay open.
        Me.Dispose()
    End Sub
End Class
