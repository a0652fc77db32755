''' <summary>
''' Shows controller timing values read from cells on Globals.Sheet2 and lets the user switch among
''' five RPI options with radio buttons. Each activation labels the five buttons from the five RPI
''' cells and loads the third set of values. Each button's CheckedChanged handler then reloads the
''' fault times, the RPI and the output network delay multiplier from its own numbered cells. The
''' form only reads the sheet and never writes back to it.
''' </summary>
Public Class ControllerSettings

    Private Sub ControllerSettings_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ' This runs on every activation, so returning to the form resets the choice to the third
        ' option. If that button was not already checked, this also fires
        ' RPI3RadioButton_CheckedChanged, which loads the same set 3 values as the lines below.
        RPI3RadioButton.Checked = True

        ' The captions come straight from the RPI cells, so each button shows its actual RPI
        ' value.
        RPI1RadioButton.Text = Globals.Sheet2.InputRPI.Value
        RPI2RadioButton.Text = Globals.Sheet2.InputRPI2.Value
        RPI3RadioButton.Text = Globals.Sheet2.InputRPI3.Value
        RPI4RadioButton.Text = Globals.Sheet2.InputRPI4.Value
        RPI5RadioButton.Text = Globals.Sheet2.InputRPI5.Value

        NoFaultTime.Text = Globals.Sheet2.NoFault3.Value
        SingleFaultTime.Text = Globals.Sheet2.SglFault3.Value
        MultiFaultTime.Text = Globals.Sheet2.MFault3.Value

        InputFilterTime.Text = Globals.Sheet2.InputFilterTime.Value
        InputRPI.Text = Globals.Sheet2.InputRPI3.Value
        SafetyTaskPeriod.Text = Globals.Sheet2.SafetyTaskPeriod.Value
        SafetyTaskWatchdog.Text = Globals.Sheet2.SafetyTaskWatchdog.Value
        InputCnxnTOMult.Text = Globals.Sheet2.InTimeoutMult.Value
        ' Delay multipliers are multiplied by 100 for display, so a cell value of 0.5 shows as 50.
        ' Unlike the output multiplier, this input multiplier comes from one cell shared by every
        ' RPI option.
        InputNetDlyMult.Text = Globals.Sheet2.InNDM.Value * 100
        OutCnxnTOMult.Text = Globals.Sheet2.OutTimeoutMult.Value
        OutputNetwrkDlyMult.Text = Globals.Sheet2.OutNDM3.Value * 100


    End Sub

    Private Sub RPI1RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles RPI1RadioButton.CheckedChanged

        ' CheckedChanged fires for the button being cleared as well as the one being set. This
        ' test makes only the newly selected button load its values.
        If (RPI1RadioButton.Checked) Then

            NoFaultTime.Text = Globals.Sheet2.NoFault1.Value
            SingleFaultTime.Text = Globals.Sheet2.SglFault1.Value
            MultiFaultTime.Text = Globals.Sheet2.MFault1.Value
            InputRPI.Text = Globals.Sheet2.InputRPI.Value
            OutputNetwrkDlyMult.Text = Globals.Sheet2.OutNDM.Value * 100

        End If

    End Sub

    Private Sub RPI2RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles RPI2RadioButton.CheckedChanged

        If (RPI2RadioButton.Checked) Then

            NoFaultTime.Text = Globals.Sheet2.NoFault2.Value
            SingleFaultTime.Text = Globals.Sheet2.SglFault2.Value
            MultiFaultTime.Text = Globals.Sheet2.MFault2.Value
            InputRPI.Text = Globals.Sheet2.InputRPI2.Value
            OutputNetwrkDlyMult.Text = Globals.Sheet2.OutNDM2.Value * 100

        End If

    End Sub

    Private Sub RPI3RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles RPI3RadioButton.CheckedChanged

        If (RPI3RadioButton.Checked) Then

            NoFaultTime.Text = Globals.Sheet2.NoFault3.Value
            SingleFaultTime.Text = Globals.Sheet2.SglFault3.Value
            MultiFaultTime.Text = Globals.Sheet2.MFault3.Value
            InputRPI.Text = Globals.Sheet2.InputRPI3.Value
            OutputNetwrkDlyMult.Text = Globals.Sheet2.OutNDM3.Value * 100

        End If

    End Sub

    Private Sub RPI4RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles RPI4RadioButton.CheckedChanged

        If (RPI4RadioButton.Checked) Then

            NoFaultTime.Text = Globals.Sheet2.NoFault4.Value
            SingleFaultTime.Text = Globals.Sheet2.SglFault4.Value
            MultiFaultTime.Text = Globals.Sheet2.MFault4.Value
            InputRPI.Text = Globals.Sheet2.InputRPI4.Value
            OutputNetwrkDlyMult.Text = Globals.Sheet2.OutNDM4.Value * 100

        End If

    End Sub

    Private Sub RPI5RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles RPI5RadioButton.CheckedChanged

        If (RPI5RadioButton.Checked) Then
            NoFaultTime.Text = Globals.Sheet2.NoFault5.Value
            SingleFaultTime.Text = Globals.Sheet2.SglFault5.Value
            MultiFaultTime.Text = Globals.Sheet2.MFault5.Value
            InputRPI.Text = Globals.Sheet2.InputRPI5.Value
            OutputNetwrkDlyMult.Text = Globals.Sheet2.OutNDM5.Value * 100

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Disposing closes the form and releases its controls, so this instance cannot be shown
        ' again.
        Dispose()
    End Sub
End Class
