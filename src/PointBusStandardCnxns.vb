' Keeps a form of rack and direct connection choices for one point in step with two worksheets.
' Sheet8 supplies the available rack and direct counts and RPIs, and Sheet9 holds the point's
' recorded choices. Each time the form is activated, it rereads Sheet8, disables options that have
' nothing behind them and clears stale Sheet9 entries. It then restores the controls from Sheet9
' and from the DirectChk flags kept on Sheet8. The control handlers write each change straight
' back to the sheets, so the form holds no state of its own, and the checkbox handlers use the
' DirectChk flags to tell a reload from a user's click.
Partial Public Class PointBusStandardCnxns

    Private Sub GoBack_Click(sender As Object, e As EventArgs) Handles GoBack.Click

        ' Dispose closes the form with nothing left to save, because every handler has already
        ' written its change to the sheets.
        Me.Dispose()

    End Sub

    'Shows explanation of connection types.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A new instance is shown modelessly on each click, so several explanation windows can be
        ' open at once and this form stays usable.
        Dim connectiontypeform As New ConnectionTypes
        connectiontypeform.Show()

    End Sub

    ''' <summary>
    ''' Runs on every activation, for example when the user returns from the explanation window, so
    ''' the controls are rebuilt from the sheets each time, not only at load. Setting Text and
    ''' Checked here raises the handlers below, which write the same values back to the sheets.
    ''' </summary>
    Private Sub PointBusStandardCnxns_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        'Disables the rack connection choice if there are no configured rack connections.

        Globals.Sheet9.Activate()
        ' If all five rack counts are zero there is no rack connection to offer. The recorded
        ' choice is forced to 0, so the No button gets checked below. Val reads a count or RPI
        ' typed as text as the number it starts with, or 0, as the late-bound operators cannot.
        If Val(Globals.Sheet8.ROCnt1.Value) + Val(Globals.Sheet8.ROCnt2.Value) + Val(Globals.Sheet8.ROCnt3.Value) + Val(Globals.Sheet8.ROCnt4.Value) + Val(Globals.Sheet8.ROCnt5.Value) = 0 Then

            RackYesRadio.Enabled = False
            RackNoRadio.Enabled = False
            Globals.Sheet9.PointRackCnxn.Value = 0
        Else
            ' Example: counts 0,2,0,0,0 sum to 2, so both options are enabled and the recorded
            ' choice is kept as it was.
            RackYesRadio.Enabled = True
            RackNoRadio.Enabled = True
        End If

        'Sets the radio button values to comport with recorded value
        If Globals.Sheet9.PointRackCnxn.Value = 1 Then
            ' Checking Yes raises its handler, which writes 1 again. Any recorded value other than
            ' 1 falls to No, whose handler records 0.
            RackYesRadio.Checked = True
        Else
            RackNoRadio.Checked = True
        End If

        'Set enabling of connection types
        If Val(Globals.Sheet8.RORPI1.Value) = 0 Then
            ' Only the RPI is tested here, not the matching count, and a disabled option keeps its
            ' caption and checked state.
            RackRPI1.Enabled = False
        Else
            RackRPI1.Enabled = True
            ' The caption shows the RPI itself, so the user picks a rack connection by its RPI
            ' value.
            RackRPI1.Text = Globals.Sheet8.RORPI1.Value
            ' Example: a recorded rack RPI of 20 and an RORPI1 of 20 check this option, and its
            ' handler writes 20 back to Sheet9. Val compares numerically, so the text 20.0 also
            ' matches 20.
            If Val(Globals.Sheet9.PointRackRPI.Value) = Val(Globals.Sheet8.RORPI1.Value) Then RackRPI1.Checked = True
        End If
        If Val(Globals.Sheet8.RORPI2.Value) = 0 Then
            RackRPI2.Enabled = False
        Else
            RackRPI2.Enabled = True
            RackRPI2.Text = Globals.Sheet8.RORPI2.Value
            If Val(Globals.Sheet9.PointRackRPI.Value) = Val(Globals.Sheet8.RORPI2.Value) Then RackRPI2.Checked = True
        End If
        If Val(Globals.Sheet8.RORPI3.Value) = 0 Then
            RackRPI3.Enabled = False
        Else
            RackRPI3.Enabled = True
            RackRPI3.Text = Globals.Sheet8.RORPI3.Value
            If Val(Globals.Sheet9.PointRackRPI.Value) = Val(Globals.Sheet8.RORPI3.Value) Then RackRPI3.Checked = True
        End If
        If Val(Globals.Sheet8.RORPI4.Value) = 0 Then
            RackRPI4.Enabled = False
        Else
            RackRPI4.Enabled = True
            RackRPI4.Text = Globals.Sheet8.RORPI4.Value
            If Val(Globals.Sheet9.PointRackRPI.Value) = Val(Globals.Sheet8.RORPI4.Value) Then RackRPI4.Checked = True
        End If
        If Val(Globals.Sheet8.RORPI5.Value) = 0 Then
            RackRPI5.Enabled = False
        Else
            RackRPI5.Enabled = True
            RackRPI5.Text = Globals.Sheet8.RORPI5.Value
            ' The same test runs for each of the five options, so if two of them share the
            ' recorded RPI, each is checked in turn.
            If Val(Globals.Sheet9.PointRackRPI.Value) = Val(Globals.Sheet8.RORPI5.Value) Then RackRPI5.Checked = True
        End If


        'This is for an alternate means of interacting with the sheet. Clicking on the values off the sheet instead of typing in the values.

        DirectCnxnCnt1.Text = Globals.Sheet8.DCCnt1.Value
        If Val(Globals.Sheet8.DCCnt1.Value) = 0 Then 'sets both the envelope and the display table to zero to avoid having stale data. 
            Globals.Sheet9.PointDirectCnxn1.Value = 0
            ' Clearing the flag also keeps the recheck step at the end of this method from ticking
            ' the box for a slot with no connections.
            Globals.Sheet8.DirectChk1.Value = 0
        End If
        DirectCnxnCnt2.Text = Globals.Sheet8.DCCnt2.Value
        If Val(Globals.Sheet8.DCCnt2.Value) = 0 Then
            Globals.Sheet9.PointDirectCnxn2.Value = 0
            Globals.Sheet8.DirectChk2.Value = 0
        End If
        DirectCnxnCnt3.Text = Globals.Sheet8.DCCnt3.Value
        If Val(Globals.Sheet8.DCCnt3.Value) = 0 Then
            Globals.Sheet9.PointDirectCnxn3.Value = 0
            Globals.Sheet8.DirectChk3.Value = 0
        End If
        DirectCnxnCnt4.Text = Globals.Sheet8.DCCnt4.Value
        If Val(Globals.Sheet8.DCCnt4.Value) = 0 Then
            Globals.Sheet9.PointDirectCnxn4.Value = 0
            Globals.Sheet8.DirectChk4.Value = 0
        End If
        DirectCnxnCnt5.Text = Globals.Sheet8.DCCnt5.Value
        If Val(Globals.Sheet8.DCCnt5.Value) = 0 Then
            Globals.Sheet9.PointDirectCnxn5.Value = 0
            Globals.Sheet8.DirectChk5.Value = 0
        End If

        'sets the value of the RPI box to the Direct RPI value on sheet 8 automatically
        DirectRPI1.Text = Globals.Sheet8.DCRPI1.Value
        DirectRPI2.Text = Globals.Sheet8.DCRPI2.Value
        DirectRPI3.Text = Globals.Sheet8.DCRPI3.Value
        DirectRPI4.Text = Globals.Sheet8.DCRPI4.Value
        DirectRPI5.Text = Globals.Sheet8.DCRPI5.Value

        'reloads the values recorded on Sheet9 and rechecks the checkboxes
        DrctPntCnxns1.Text = Globals.Sheet9.PointDirectCnxn1.Value
        ' Each of these assignments raises that box's TextChanged handler, which writes the same
        ' value back to its Sheet9 cell.
        DrctPntCnxns2.Text = Globals.Sheet9.PointDirectCnxn2.Value
        DrctPntCnxns3.Text = Globals.Sheet9.PointDirectCnxn3.Value
        DrctPntCnxns4.Text = Globals.Sheet9.PointDirectCnxn4.Value
        DrctPntCnxns5.Text = Globals.Sheet9.PointDirectCnxn5.Value

        ' Checking a box that was unchecked raises its handler, normally on the first activation.
        ' The flag is already 1 then, so the handler keeps the count just loaded.
        If Globals.Sheet8.DirectChk1.Value = 1 Then DirectPointCheck1.Checked = True
        If Globals.Sheet8.DirectChk2.Value = 1 Then DirectPointCheck2.Checked = True
        If Globals.Sheet8.DirectChk3.Value = 1 Then DirectPointCheck3.Checked = True
        If Globals.Sheet8.DirectChk4.Value = 1 Then DirectPointCheck4.Checked = True
        If Globals.Sheet8.DirectChk5.Value = 1 Then DirectPointCheck5.Checked = True

    End Sub


    'RACK CONNECTION SECTION
    Private Sub RackNoRadio_CheckedChanged(sender As Object, e As EventArgs) Handles RackNoRadio.CheckedChanged

        ' Records 0 whenever the No option changes state; Activated reads this cell to restore the
        ' choice.
        Globals.Sheet9.PointRackCnxn.Value = 0

    End Sub

    Private Sub RackYesRadio_CheckedChanged(sender As Object, e As EventArgs) Handles RackYesRadio.CheckedChanged

        ' Records 1; on the next activation Activated checks Yes only when this cell holds exactly
        ' 1.
        Globals.Sheet9.PointRackCnxn.Value = 1


    End Sub
    'DIRECT CONNECTION SECTION

    Private Sub DirectPointCheck1_CheckedChanged(sender As Object, e As EventArgs) Handles DirectPointCheck1.CheckedChanged

        ' When checked, the available direct count on Sheet8 is copied as the point's count,
        ' unless the flag shows this is a reload. When unchecked, the count is zeroed on the form
        ' and on Sheet9 and the flag is cleared, so the next activation does not recheck the box.
        If DirectPointCheck1.Checked Then

            ' A flag already at 1 means Activated is rechecking the box, so the saved count stays.
            If Globals.Sheet8.DirectChk1.Value = 0 Then
                ' Setting the text raises DrctPntCnxns1_TextChanged, which writes the text, and
                ' the next line then writes the Sheet8 cell's value directly. Example: a DCCnt1 of
                ' 4 gives a point count of 4, which the user may then edit in the box.
                DrctPntCnxns1.Text = Globals.Sheet8.DCCnt1.Value
                Globals.Sheet9.PointDirectCnxn1.Value = Globals.Sheet8.DCCnt1.Value
            End If
            Globals.Sheet8.DirectChk1.Value = 1 'Used to recheck the checkbox later down the road.

        Else

            DrctPntCnxns1.Text = 0
            Globals.Sheet9.PointDirectCnxn1.Value = 0
            ' With the flag at 0, a later check copies the Sheet8 count afresh instead of keeping
            ' an edited count.
            Globals.Sheet8.DirectChk1.Value = 0

        End If

    End Sub

    Private Sub DrctPntCnxns1_TextChanged(sender As Object, e As EventArgs) Handles DrctPntCnxns1.TextChanged

        ' Every edit is written as text into the Sheet9 cell as it is typed, so a typed count
        ' replaces the copied one and is the value Activated reloads.
        Globals.Sheet9.PointDirectCnxn1.Value = DrctPntCnxns1.Text

    End Sub

    Private Sub DirectPointCheck2_CheckedChanged(sender As Object, e As EventArgs) Handles DirectPointCheck2.CheckedChanged

        ' Follows the same steps as box 1, using DCCnt2, PointDirectCnxn2 and the DirectChk2 flag.
        If DirectPointCheck2.Checked Then

            If Globals.Sheet8.DirectChk2.Value = 0 Then
                DrctPntCnxns2.Text = Globals.Sheet8.DCCnt2.Value
                Globals.Sheet9.PointDirectCnxn2.Value = Globals.Sheet8.DCCnt2.Value
            End If
            Globals.Sheet8.DirectChk2.Value = 1

        Else


            DrctPntCnxns2.Text = 0
            Globals.Sheet9.PointDirectCnxn2.Value = 0
            Globals.Sheet8.DirectChk2.Value = 0

        End If

    End Sub

    Private Sub DrctPntCnxns2_TextChanged(sender As Object, e As EventArgs) Handles DrctPntCnxns2.TextChanged

        ' Edits go straight to PointDirectCnxn2, as with box 1.
        Globals.Sheet9.PointDirectCnxn2.Value = DrctPntCnxns2.Text

    End Sub

    Private Sub DirectPointCheck3_CheckedChanged(sender As Object, e As EventArgs) Handles DirectPointCheck3.CheckedChanged

        ' Follows the same steps as box 1, using DCCnt3, PointDirectCnxn3 and the DirectChk3 flag.
        If DirectPointCheck3.Checked Then

            If Globals.Sheet8.DirectChk3.Value = 0 Then
                DrctPntCnxns3.Text = Globals.Sheet8.DCCnt3.Value
                Globals.Sheet9.PointDirectCnxn3.Value = Globals.Sheet8.DCCnt3.Value
            End If
            Globals.Sheet8.DirectChk3.Value = 1

        Else

            DrctPntCnxns3.Text = 0
            Globals.Sheet9.PointDirectCnxn3.Value = 0
            Globals.Sheet8.DirectChk3.Value = 0

        End If

    End Sub

    Private Sub DrctPntCnxns3_TextChanged(sender As Object, e As EventArgs) Handles DrctPntCnxns3.TextChanged

        ' Edits go straight to PointDirectCnxn3.
        Globals.Sheet9.PointDirectCnxn3.Value = DrctPntCnxns3.Text

    End Sub

    Private Sub DirectPointCheck4_CheckedChanged(sender As Object, e As EventArgs) Handles DirectPointCheck4.CheckedChanged

        ' Follows the same steps as box 1, using DCCnt4, PointDirectCnxn4 and the DirectChk4 flag.
        If DirectPointCheck4.Checked Then

            If Globals.Sheet8.DirectChk4.Value = 0 Then
                DrctPntCnxns4.Text = Globals.Sheet8.DCCnt4.Value
                Globals.Sheet9.PointDirectCnxn4.Value = Globals.Sheet8.DCCnt4.Value
            End If
            Globals.Sheet8.DirectChk4.Value = 1

        Else

            DrctPntCnxns4.Text = 0
            Globals.Sheet9.PointDirectCnxn4.Value = 0
            Globals.Sheet8.DirectChk4.Value = 0

        End If

    End Sub

    Private Sub DrctPntCnxns4_TextChanged(sender As Object, e As EventArgs) Handles DrctPntCnxns4.TextChanged

        ' Edits go straight to PointDirectCnxn4.
        Globals.Sheet9.PointDirectCnxn4.Value = DrctPntCnxns4.Text

    End Sub

    Private Sub DirectPointCheck5_CheckedChanged(sender As Object, e As EventArgs) Handles DirectPointCheck5.CheckedChanged

        ' Follows the same steps as box 1, using DCCnt5, PointDirectCnxn5 and the DirectChk5 flag.
        If DirectPointCheck5.Checked Then

            If Globals.Sheet8.DirectChk5.Value = 0 Then
                DrctPntCnxns5.Text = Globals.Sheet8.DCCnt5.Value
                Globals.Sheet9.PointDirectCnxn5.Value = Globals.Sheet8.DCCnt5.Value
            End If
            Globals.Sheet8.DirectChk5.Value = 1

        Else

            DrctPntCnxns5.Text = 0
            Globals.Sheet9.PointDirectCnxn5.Value = 0
            Globals.Sheet8.DirectChk5.Value = 0

        End If

    End Sub

    Private Sub DrctPntCnxns5_TextChanged(sender As Object, e As EventArgs) Handles DrctPntCnxns5.TextChanged

        ' Edits go straight to PointDirectCnxn5.
        Globals.Sheet9.PointDirectCnxn5.Value = DrctPntCnxns5.Text

    End Sub


    'RACK CONNECTION SECTION pt 2
    Private Sub RackRPI1_CheckedChanged(sender As Object, e As EventArgs) Handles RackRPI1.CheckedChanged

        ' Writes this option's RPI from Sheet8, not its caption, into the point's rack RPI.
        ' Activated matches against this value to recheck the option.
        Globals.Sheet9.PointRackRPI.Value = Globals.Sheet8.RORPI1.Value


    End Sub

    Private Sub RackRPI2_CheckedChanged(sender As Object, e As EventArgs) Handles RackRPI2.CheckedChanged

        ' Same as option 1, with RORPI2 as the source.
        Globals.Sheet9.PointRackRPI.Value = Globals.Sheet8.RORPI2.Value

    End Sub

    Private Sub RackRPI3_CheckedChanged(sender As Object, e As EventArgs) Handles RackRPI3.CheckedChanged

        ' Same as option 1, with RORPI3 as the source.
        Globals.Sheet9.PointRackRPI.Value = Globals.Sheet8.RORPI3.Value

    End Sub

    Private Sub RackRPI4_CheckedChanged(sender As Object, e As EventArgs) Handles RackRPI4.CheckedChanged

        ' Same as option 1, with RORPI4 as the source.
        Globals.Sheet9.PointRackRPI.Value = Globals.Sheet8.RORPI4.Value

    End Sub

    Private Sub RackRPI5_CheckedChanged(sender As Object, e As EventArgs) Handles RackRPI5.CheckedChanged

        ' Same as option 1, with RORPI5 as the source.
        Globals.Sheet9.PointRackRPI.Value = Globals.Sheet8.RORPI5.Value

    End Sub
End Class
