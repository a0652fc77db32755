''' <summary>
''' A Windows form that shows and edits the reaction-time inputs held in named cells on Sheet2 of
''' the workbook, with one tab page per group of values. Boxes are filled from the sheet when the
''' form is activated and again when each tab is entered. Edits in the editable boxes are written
''' straight back to their cells. Loading a box raises its TextChanged handler whenever the text
''' changes, so each load also writes the same value back to the sheet. The execution-time box also
''' re-reads the derived task times and warns when the watchdog time exceeds the safety task period.
''' </summary>
Public Class ReactionLoops

    
    ''' <summary>
    ''' Disposes the form outright rather than hiding it, so the next visit builds a new instance
    ''' and reloads everything from the sheet on activation.
    ''' </summary>
    Private Sub ReturnButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnButton.Click
        Me.Dispose()
    End Sub

    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        ' The next form is shown before this one is disposed.
        Dim SystemEstimator As New SystemEstimator
        SystemEstimator.Show()
        Me.Dispose()
    End Sub

    Private Sub ReactionLoops_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        'Set values to match spreadsheet
        Globals.Sheet2.Activate()
        Me.BringToFront()

        ' Each assignment below raises the box's TextChanged handler when the text changes,
        ' writing the value straight back to the same cell.
        PointDelay.Text = Globals.Sheet2.InputFilterTime.Value2
        ModuleDelay.Text = Globals.Sheet2.InputModuleDelay.Value2
        FaultDelay.Text = Globals.Sheet2.InputFaultDelay.Value2
        OutNormalDelay.Text = Globals.Sheet2.OutputModuleDelay.Value2
        OutFaultDelay.Text = Globals.Sheet2.OutputFaultDelay.Value2
        ' SafetyTaskPeriod feeds both SafetyOutputRate, which is editable and writes back, and
        ' OutputRate on the last tab.
        SafetyOutputRate.Text = Globals.Sheet2.SafetyTaskPeriod.Value2
        'from estimator loops
        RPI1.Text = Globals.Sheet2.InputRPI1.Value2
        RPI2.Text = Globals.Sheet2.InputRPI2.Value2
        RPI3.Text = Globals.Sheet2.InputRPI3.Value2
        RPI4.Text = Globals.Sheet2.InputRPI4.Value2
        RPI5.Text = Globals.Sheet2.InputRPI5.Value2

        NoFault1.Text = Globals.Sheet2.NoFault1.Value2
        NoFault2.Text = Globals.Sheet2.NoFault2.Value2
        NoFault3.Text = Globals.Sheet2.NoFault3.Value2
        NoFault4.Text = Globals.Sheet2.NoFault4.Value2
        NoFault5.Text = Globals.Sheet2.NoFault5.Value2

        SglFault1.Text = Globals.Sheet2.SglFault1.Value2
        SglFault2.Text = Globals.Sheet2.SglFault2.Value2
        SglFault3.Text = Globals.Sheet2.SglFault3.Value2
        SglFault4.Text = Globals.Sheet2.SglFault4.Value2
        SglFault5.Text = Globals.Sheet2.SglFault5.Value2

        MFault1.Text = Globals.Sheet2.MFault1.Value2
        MFault2.Text = Globals.Sheet2.MFault2.Value2
        MFault3.Text = Globals.Sheet2.MFault3.Value2
        MFault4.Text = Globals.Sheet2.MFault4.Value2
        MFault5.Text = Globals.Sheet2.MFault5.Value2

        ' Setting this box runs SafetyTaskRate_TextChanged when the text changes, which may raise
        ' the watchdog warning box during activation.
        SafetyTaskRate.Text = Globals.Sheet2.STaskExecutionTime.Value2
        OutputRate.Text = Globals.Sheet2.SafetyTaskPeriod.Value2
        StandardLogicTime.Text = Globals.Sheet2.StandardTaskTime.Value2
        WatchdogTime.Text = Globals.Sheet2.SafetyTaskWatchdog.Value2

    End Sub


    Private Sub PointDelay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PointDelay.TextChanged
        ' The box's text is stored as-is with no parsing, so whatever is typed, blank or
        ' non-numeric included, lands in the cell.
        Globals.Sheet2.InputFilterTime.Value2 = PointDelay.Text
    End Sub

    Private Sub ModuleDelay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModuleDelay.TextChanged
        Globals.Sheet2.InputModuleDelay.Value2 = ModuleDelay.Text
    End Sub

    Private Sub FaultDelay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaultDelay.TextChanged
        Globals.Sheet2.InputFaultDelay.Value2 = FaultDelay.Text
    End Sub

    Private Sub SafetyOutputRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SafetyOutputRate.TextChanged
        ' OutputRate on the last tab is not updated here; it picks up the new period only when
        ' that tab is entered or the form is next activated.
        Globals.Sheet2.SafetyTaskPeriod.Value2 = SafetyOutputRate.Text
    End Sub

    Private Sub OutNormalDelay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutNormalDelay.TextChanged
        Globals.Sheet2.OutputModuleDelay.Value2 = OutNormalDelay.Text
    End Sub

    Private Sub OutFaultDelay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutFaultDelay.TextChanged
        Globals.Sheet2.OutputFaultDelay.Value2 = OutFaultDelay.Text
    End Sub

    Private Sub OptimizeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptimizeButton.Click
        ' Each click opens another window while this form stays open.
        Dim TweakMultipliers As New TweakMultipliers
        TweakMultipliers.Show()
    End Sub

    Private Sub SafetyTaskRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SafetyTaskRate.TextChanged
        Globals.Sheet2.STaskExecutionTime.Value2 = SafetyTaskRate.Text
        ' The derived times are read back only after the new execution time has been stored, so
        ' they show what the sheet holds with the new value in place.
        StandardLogicTime.Text = Globals.Sheet2.StandardTaskTime.Value2
        WatchdogTime.Text = Globals.Sheet2.SafetyTaskWatchdog.Value2

        ' Value2 comes back as Object, so this comparison is late-bound on whatever the two cells
        ' hold. A period typed as text is no number to compare with, so it raises no warning.
        If Not TypeOf Globals.Sheet2.SafetyTaskPeriod.Value2 Is String AndAlso Globals.Sheet2.SafetyTaskWatchdog.Value2 > Globals.Sheet2.SafetyTaskPeriod.Value2 Then
            ' The red colour and the label stay until a later change to this box passes the check,
            ' which resets both.
            SafetyTaskRate.BackColor = Color.Red
            MsgBox("Set your Execution Time so the Watchdog time is less than the Safety Task Rate", MsgBoxStyle.OkOnly, "Warning")
            Warning.Visible = True
        Else
            SafetyTaskRate.BackColor = Color.White
            Warning.Visible = False
        End If


    End Sub

    Private Sub TabPage4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.Enter

        'from estimator loops
        RPI1.Text = Globals.Sheet2.InputRPI1.Value2
        RPI2.Text = Globals.Sheet2.InputRPI2.Value2
        RPI3.Text = Globals.Sheet2.InputRPI3.Value2
        RPI4.Text = Globals.Sheet2.InputRPI4.Value2
        RPI5.Text = Globals.Sheet2.InputRPI5.Value2

        NoFault1.Text = Globals.Sheet2.NoFault1.Value2
        NoFault2.Text = Globals.Sheet2.NoFault2.Value2
        NoFault3.Text = Globals.Sheet2.NoFault3.Value2
        NoFault4.Text = Globals.Sheet2.NoFault4.Value2
        NoFault5.Text = Globals.Sheet2.NoFault5.Value2

        SglFault1.Text = Globals.Sheet2.SglFault1.Value2
        SglFault2.Text = Globals.Sheet2.SglFault2.Value2
        SglFault3.Text = Globals.Sheet2.SglFault3.Value2
        SglFault4.Text = Globals.Sheet2.SglFault4.Value2
        SglFault5.Text = Globals.Sheet2.SglFault5.Value2

        MFault1.Text = Globals.Sheet2.MFault1.Value2
        MFault2.Text = Globals.Sheet2.MFault2.Value2
        MFault3.Text = Globals.Sheet2.MFault3.Value2
        MFault4.Text = Globals.Sheet2.MFault4.Value2
        MFault5.Text = Globals.Sheet2.MFault5.Value2
    End Sub

    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        PointDelay.Text = Globals.Sheet2.InputFilterTime.Value2
        ModuleDelay.Text = Globals.Sheet2.InputModuleDelay.Value2
        FaultDelay.Text = Globals.Sheet2.InputFaultDelay.Value2
    End Sub

    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        SafetyOutputRate.Text = Globals.Sheet2.SafetyTaskPeriod.Value2
    End Sub

    Private Sub TabPage3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        OutNormalDelay.Text = Globals.Sheet2.OutputModuleDelay.Value2
        OutFaultDelay.Text = Globals.Sheet2.OutputFaultDelay.Value2
    End Sub

    Private Sub TabPage5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.Enter
        ' Setting this text can run the TextChanged check and its warning again. StandardLogicTime
        ' and WatchdogTime are then reloaded from the sheet.
        SafetyTaskRate.Text = Globals.Sheet2.STaskExecutionTime.Value2
        OutputRate.Text = Globals.Sheet2.SafetyTaskPeriod.Value2
        StandardLogicTime.Text = Globals.Sheet2.StandardTaskTime.Value2
        WatchdogTime.Text = Globals.Sheet2.SafetyTaskWatchdog.Value2
    End Sub

    Private Sub HelpBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpBtn.Click
        ' A new help window is opened on each click, and this form stays open.
        Dim ReactionImage As New ReactionImage
        ReactionImage.Show()
    End Sub


    Public LastPage As Integer = 3

    Private Sub ControllerSettingBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ControllerSettingBtn.Click
        ' Like the other opener buttons, a new settings window is created on every click without
        ' closing this form.
        Dim ControllerSettings As New ControllerSettings
        ControllerSettings.Show()
    End Sub
End Class
