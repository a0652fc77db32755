''' <summary>
''' Edits five connection counts and five RPI values for one of four connection categories, writing
''' each change straight into cells on Globals.Sheet8 and reading the recalculated totals back. The
''' Std_IO_Cnxn_Type index picks the category: 0 uses the RO cells, 1 the DC cells, 2 the PT cells,
''' and any other index the CT cells. Each text-change handler writes one cell, reloads that
''' category's PPS total into CnxnBandwidth, then reloads StdMsgBW into TotalBW and marks it red,
''' with helpBtn shown, when it exceeds AvailableBandwidth. Activation resets the category to 0 and
''' reloads every field from the sheet.
''' </summary>
Public Class EtherNetStdCnctns
    Private Sub GoBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoBack.Click
        ' Dispose closes and releases the form; nothing has to be saved first, because every edit
        ' was already written to Sheet8 when its text changed.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Runs each time the form gains focus, not only when it first appears, so sheet values changed
    ''' while the form was in the background are reloaded; it also discards the user's current
    ''' category choice by forcing index 0.
    ''' </summary>
    Private Sub EtherNetStdCnctns_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' The over-budget check here is repeated in all ten text-change handlers, so any change to
        ' the rule must be made in every copy. Example: with StdMsgBW 12000 and AvailableBandwidth
        ' 10000 the box turns red and help appears; at exactly 10000 the strict greater-than
        ' leaves it transparent.
        TotalBW.Text = Globals.Sheet8.StdMsgBW.Value
        If Globals.Sheet8.StdMsgBW.Value > Globals.Sheet8.AvailableBandwidth.Value Then
            TotalBW.BackColor = Color.Red
            helpBtn.Visible = True
        Else
            TotalBW.BackColor = Color.Transparent
            helpBtn.Visible = False
        End If
        ' Setting index 0 raises SelectedIndexChanged only when the index was different, which
        ' loads the RO fields; the assignments below load the same RO cells again so the fields
        ' are filled even when the index was already 0.
        Std_IO_Cnxn_Type.SelectedIndex = 0
        ' Assigning a text box can raise its TextChanged handler, which writes the value back into
        ' the cell it came from and recomputes the totals; the index is already 0 here, so the
        ' write-back targets the same RO cell that was just read.
        CnxnBandwidth.Text = Globals.Sheet8.ROPPSTotal.Value
        NumCnxns1.Text = Globals.Sheet8.ROCnt1.Value
        NumCnxns2.Text = Globals.Sheet8.ROCnt2.Value
        NumCnxns3.Text = Globals.Sheet8.ROCnt3.Value
        NumCnxns4.Text = Globals.Sheet8.ROCnt4.Value
        NumCnxns5.Text = Globals.Sheet8.ROCnt5.Value
        RPI1.Text = Globals.Sheet8.RORPI1.Value
        RPI2.Text = Globals.Sheet8.RORPI2.Value
        RPI3.Text = Globals.Sheet8.RORPI3.Value
        RPI4.Text = Globals.Sheet8.RORPI4.Value
        RPI5.Text = Globals.Sheet8.RORPI5.Value

    End Sub

    ''' <summary>
    ''' Swaps all eleven displayed values to the chosen category's cells. SelectedIndex already
    ''' holds the new value when this runs, so the TextChanged handlers raised by these assignments
    ''' write each value back into the new category's cells, not the previous one's.
    ''' </summary>
    Private Sub Std_IO_Cnxn_Type_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Std_IO_Cnxn_Type.SelectedIndexChanged

        Select Case Std_IO_Cnxn_Type.SelectedIndex
            Case 0
                CnxnBandwidth.Text = Globals.Sheet8.ROPPSTotal.Value
                NumCnxns1.Text = Globals.Sheet8.ROCnt1.Value
                NumCnxns2.Text = Globals.Sheet8.ROCnt2.Value
                NumCnxns3.Text = Globals.Sheet8.ROCnt3.Value
                NumCnxns4.Text = Globals.Sheet8.ROCnt4.Value
                NumCnxns5.Text = Globals.Sheet8.ROCnt5.Value
                RPI1.Text = Globals.Sheet8.RORPI1.Value
                RPI2.Text = Globals.Sheet8.RORPI2.Value
                RPI3.Text = Globals.Sheet8.RORPI3.Value
                RPI4.Text = Globals.Sheet8.RORPI4.Value
                RPI5.Text = Globals.Sheet8.RORPI5.Value

            Case 1

                CnxnBandwidth.Text = Globals.Sheet8.DCPPSTotal.Value
                NumCnxns1.Text = Globals.Sheet8.DCCnt1.Value
                NumCnxns2.Text = Globals.Sheet8.DCCnt2.Value
                NumCnxns3.Text = Globals.Sheet8.DCCnt3.Value
                NumCnxns4.Text = Globals.Sheet8.DCCnt4.Value
                NumCnxns5.Text = Globals.Sheet8.DCCnt5.Value
                RPI1.Text = Globals.Sheet8.DCRPI1.Value
                RPI2.Text = Globals.Sheet8.DCRPI2.Value
                RPI3.Text = Globals.Sheet8.DCRPI3.Value
                RPI4.Text = Globals.Sheet8.DCRPI4.Value
                RPI5.Text = Globals.Sheet8.DCRPI5.Value

            Case 2

                CnxnBandwidth.Text = Globals.Sheet8.PTPPSTotal.Value
                NumCnxns1.Text = Globals.Sheet8.PTCnt1.Value
                NumCnxns2.Text = Globals.Sheet8.PTCnt2.Value
                NumCnxns3.Text = Globals.Sheet8.PTCnt3.Value
                NumCnxns4.Text = Globals.Sheet8.PTCnt4.Value
                NumCnxns5.Text = Globals.Sheet8.PTCnt5.Value
                RPI1.Text = Globals.Sheet8.PTRPI1.Value
                RPI2.Text = Globals.Sheet8.PTRPI2.Value
                RPI3.Text = Globals.Sheet8.PTRPI3.Value
                RPI4.Text = Globals.Sheet8.PTRPI4.Value
                RPI5.Text = Globals.Sheet8.PTRPI5.Value

            ' Case Else covers index 3 and also -1 (no selection) or any further item, all of
            ' which map to the CT cells; the ten edit handlers apply the same rule.
            Case Else

                CnxnBandwidth.Text = Globals.Sheet8.CTPPSTotal.Value
                NumCnxns1.Text = Globals.Sheet8.CTCnt1.Value
                NumCnxns2.Text = Globals.Sheet8.CTCnt2.Value
                NumCnxns3.Text = Globals.Sheet8.CTCnt3.Value
                NumCnxns4.Text = Globals.Sheet8.CTCnt4.Value
                NumCnxns5.Text = Globals.Sheet8.CTCnt5.Value
                RPI1.Text = Globals.Sheet8.CTRPI1.Value
                RPI2.Text = Globals.Sheet8.CTRPI2.Value
                RPI3.Text = Globals.Sheet8.CTRPI3.Value
                RPI4.Text = Globals.Sheet8.CTRPI4.Value
                RPI5.Text = Globals.Sheet8.CTRPI5.Value

        End Select

    End Sub

    ''' <summary>
    ''' Pushes the first count row into the selected category's cell, then reads back the category
    ''' PPS total and StdMsgBW. Reading them right after the write relies on the sheet recalculating
    ''' them from the changed cell. The text is stored without parsing, so an empty or non-numeric
    ''' entry reaches the sheet as typed.
    ''' </summary>
    Private Sub NumCnxns1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumCnxns1.TextChanged

        ' This index-to-prefix mapping must stay in step with SelectedIndexChanged (0 RO, 1 DC, 2
        ' PT, otherwise CT); if they differed, typed values would land in a category other than
        ' the one displayed.
        Select Case Std_IO_Cnxn_Type.SelectedIndex
            Case 0
                Globals.Sheet8.ROCnt1.Value = NumCnxns1.Text
                CnxnBandwidth.Text = Globals.Sheet8.ROPPSTotal.Value
            Case 1
                Globals.Sheet8.DCCnt1.Value = NumCnxns1.Text
                CnxnBandwidth.Text = Globals.Sheet8.DCPPSTotal.Value
            Case 2
                Globals.Sheet8.PTCnt1.Value = NumCnxns1.Text
                CnxnBandwidth.Text = Globals.Sheet8.PTPPSTotal.Value
            Case Else
                Globals.Sheet8.CTCnt1.Value = NumCnxns1.Text
                CnxnBandwidth.Text = Globals.Sheet8.CTPPSTotal.Value
        End Select
        ' TextChanged fires on every keystroke, so typing 25 writes 2 and then 25, and the total
        ' and red warning are recomputed after each.
        TotalBW.Text = Globals.Sheet8.StdMsgBW.Value
        If Globals.Sheet8.StdMsgBW.Value > Globals.Sheet8.AvailableBandwidth.Value Then
            TotalBW.BackColor = Color.Red
            helpBtn.Visible = True
        Else
            TotalBW.BackColor = Color.Transparent
            helpBtn.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Same write-and-refresh path as row 1, aimed at the second count cell of the selected
    ''' category.
    ''' </summary>
    Private Sub NumCnxns2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumCnxns2.TextChanged

        Select Case Std_IO_Cnxn_Type.SelectedIndex
            Case 0
                Globals.Sheet8.ROCnt2.Value = NumCnxns2.Text
                CnxnBandwidth.Text = Globals.Sheet8.ROPPSTotal.Value
            Case 1
                Globals.Sheet8.DCCnt2.Value = NumCnxns2.Text
                CnxnBandwidth.Text = Globals.Sheet8.DCPPSTotal.Value
            Case 2
                Globals.Sheet8.PTCnt2.Value = NumCnxns2.Text
                CnxnBandwidth.Text = Globals.Sheet8.PTPPSTotal.Value
            Case Else
                Globals.Sheet8.CTCnt2.Value = NumCnxns2.Text
                CnxnBandwidth.Text = Globals.Sheet8.CTPPSTotal.Value
        End Select
        TotalBW.Text = Globals.Sheet8.StdMsgBW.Value
        If Globals.Sheet8.StdMsgBW.Value > Globals.Sheet8.AvailableBandwidth.Value Then
            TotalBW.BackColor = Color.Red
            helpBtn.Visible = True
        Else
            TotalBW.BackColor = Color.Transparent
            helpBtn.Visible = False
        End If


    End Sub


    ''' <summary>
    ''' Same write-and-refresh path as row 1, aimed at the third count cell of the selected
    ''' category.
    ''' </summary>
    Private Sub NumCnxns3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumCnxns3.TextChanged

        Select Case Std_IO_Cnxn_Type.SelectedIndex
            Case 0
                Globals.Sheet8.ROCnt3.Value = NumCnxns3.Text
                CnxnBandwidth.Text = Globals.Sheet8.ROPPSTotal.Value
            Case 1
                Globals.Sheet8.DCCnt3.Value = NumCnxns3.Text
                CnxnBandwidth.Text = Globals.Sheet8.DCPPSTotal.Value
            Case 2
                Globals.Sheet8.PTCnt3.Value = NumCnxns3.Text
                CnxnBandwidth.Text = Globals.Sheet8.PTPPSTotal.Value
            Case Else
                Globals.Sheet8.CTCnt3.Value = NumCnxns3.Text
                CnxnBandwidth.Text = Globals.Sheet8.CTPPSTotal.Value
        End Select
        TotalBW.Text = Globals.Sheet8.StdMsgBW.Value
        If Globals.Sheet8.StdMsgBW.Value > Globals.Sheet8.AvailableBandwidth.Value Then
            TotalBW.BackColor = Color.Red
            helpBtn.Visible = True
        Else
            TotalBW.BackColor = Color.Transparent
            helpBtn.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Same write-and-refresh path as row 1, aimed at the fourth count cell of the selected
    ''' category.
    ''' </summary>
    Private Sub NumCnxns4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumCnxns4.TextChanged
        Select Case Std_IO_Cnxn_Type.SelectedIndex
            Case 0
                Globals.Sheet8.ROCnt4.Value = NumCnxns4.Text
                CnxnBandwidth.Text = Globals.Sheet8.ROPPSTotal.Value
            Case 1
                Globals.Sheet8.DCCnt4.Value = NumCnxns4.Text
                CnxnBandwidth.Text = Globals.Sheet8.DCPPSTotal.Value
            Case 2
                Globals.Sheet8.PTCnt4.Value = NumCnxns4.Text
                CnxnBandwidth.Text = Globals.Sheet8.PTPPSTotal.Value
            Case Else
                Globals.Sheet8.CTCnt4.Value = NumCnxns4.Text
                CnxnBandwidth.Text = Globals.Sheet8.CTPPSTotal.Value
        End Select
        TotalBW.Text = Globals.Sheet8.StdMsgBW.Value
        If Globals.Sheet8.StdMsgBW.Value > Globals.Sheet8.AvailableBandwidth.Value Then
            TotalBW.BackColor = Color.Red
            helpBtn.Visible = True
        Else
            TotalBW.BackColor = Color.Transparent
            helpBtn.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Same write-and-refresh path as row 1, aimed at the fifth count cell of the selected
    ''' category.
    ''' </summary>
    Private Sub NumCnxns5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumCnxns5.TextChanged
        Select Case Std_IO_Cnxn_Type.SelectedIndex
            Case 0
                Globals.Sheet8.ROCnt5.Value = NumCnxns5.Text
                CnxnBandwidth.Text = Globals.Sheet8.ROPPSTotal.Value
            Case 1
                Globals.Sheet8.DCCnt5.Value = NumCnxns5.Text
                CnxnBandwidth.Text = Globals.Sheet8.DCPPSTotal.Value
            Case 2
                Globals.Sheet8.PTCnt5.Value = NumCnxns5.Text
                CnxnBandwidth.Text = Globals.Sheet8.PTPPSTotal.Value
            Case Else
                Globals.Sheet8.CTCnt5.Value = NumCnxns5.Text
                CnxnBandwidth.Text = Globals.Sheet8.CTPPSTotal.Value
        End Select
        TotalBW.Text = Globals.Sheet8.StdMsgBW.Value
        If Globals.Sheet8.StdMsgBW.Value > Globals.Sheet8.AvailableBandwidth.Value Then
            TotalBW.BackColor = Color.Red
            helpBtn.Visible = True
        Else
            TotalBW.BackColor = Color.Transparent
            helpBtn.Visible = False
        End If


    End Sub


    ''' <summary>
    ''' RPI edits follow the same path as counts: the selected category's row-1 RPI cell is
    ''' overwritten with the raw text, then its PPS total and StdMsgBW are reread. Raising an RPI is
    ''' one of the remedies the help message suggests, so the red state can clear from here.
    ''' </summary>
    Private Sub RPI1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RPI1.TextChanged
        Select Case Std_IO_Cnxn_Type.SelectedIndex
            Case 0
                Globals.Sheet8.RORPI1.Value = RPI1.Text
                CnxnBandwidth.Text = Globals.Sheet8.ROPPSTotal.Value
            Case 1
                Globals.Sheet8.DCRPI1.Value = RPI1.Text
                CnxnBandwidth.Text = Globals.Sheet8.DCPPSTotal.Value
            Case 2
                Globals.Sheet8.PTRPI1.Value = RPI1.Text
                CnxnBandwidth.Text = Globals.Sheet8.PTPPSTotal.Value
            Case Else
                Globals.Sheet8.CTRPI1.Value = RPI1.Text
                CnxnBandwidth.Text = Globals.Sheet8.CTPPSTotal.Value
        End Select
        TotalBW.Text = Globals.Sheet8.StdMsgBW.Value
        If Globals.Sheet8.StdMsgBW.Value > Globals.Sheet8.AvailableBandwidth.Value Then
            TotalBW.BackColor = Color.Red
            helpBtn.Visible = True
        Else
            TotalBW.BackColor = Color.Transparent
            helpBtn.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Same RPI write-and-refresh path as row 1, aimed at the second RPI cell of the selected
    ''' category.
    ''' </summary>
    Private Sub RPI2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RPI2.TextChanged
        Select Case Std_IO_Cnxn_Type.SelectedIndex
            Case 0
                Globals.Sheet8.RORPI2.Value = RPI2.Text
                CnxnBandwidth.Text = Globals.Sheet8.ROPPSTotal.Value
            Case 1
                Globals.Sheet8.DCRPI2.Value = RPI2.Text
                CnxnBandwidth.Text = Globals.Sheet8.DCPPSTotal.Value
            Case 2
                Globals.Sheet8.PTRPI2.Value = RPI2.Text
                CnxnBandwidth.Text = Globals.Sheet8.PTPPSTotal.Value
            Case Else
                Globals.Sheet8.CTRPI2.Value = RPI2.Text
                CnxnBandwidth.Text = Globals.Sheet8.CTPPSTotal.Value
        End Select
        TotalBW.Text = Globals.Sheet8.StdMsgBW.Value
        If Globals.Sheet8.StdMsgBW.Value > Globals.Sheet8.AvailableBandwidth.Value Then
            TotalBW.BackColor = Color.Red
            helpBtn.Visible = True
        Else
            TotalBW.BackColor = Color.Transparent
            helpBtn.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Same RPI write-and-refresh path as row 1, aimed at the third RPI cell of the selected
    ''' category.
    ''' </summary>
    Private Sub RPI3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RPI3.TextChanged
        Select Case Std_IO_Cnxn_Type.SelectedIndex
            Case 0
                Globals.Sheet8.RORPI3.Value = RPI3.Text
                CnxnBandwidth.Text = Globals.Sheet8.ROPPSTotal.Value
            Case 1
                Globals.Sheet8.DCRPI3.Value = RPI3.Text
                CnxnBandwidth.Text = Globals.Sheet8.DCPPSTotal.Value
            Case 2
                Globals.Sheet8.PTRPI3.Value = RPI3.Text
                CnxnBandwidth.Text = Globals.Sheet8.PTPPSTotal.Value
            Case Else
                Globals.Sheet8.CTRPI3.Value = RPI3.Text
                CnxnBandwidth.Text = Globals.Sheet8.CTPPSTotal.Value
        End Select
        TotalBW.Text = Globals.Sheet8.StdMsgBW.Value
        If Globals.Sheet8.StdMsgBW.Value > Globals.Sheet8.AvailableBandwidth.Value Then
            TotalBW.BackColor = Color.Red
            helpBtn.Visible = True
        Else
            TotalBW.BackColor = Color.Transparent
            helpBtn.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Same RPI write-and-refresh path as row 1, aimed at the fourth RPI cell of the selected
    ''' category.
    ''' </summary>
    Private Sub RPI4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RPI4.TextChanged
        Select Case Std_IO_Cnxn_Type.SelectedIndex
            Case 0
                Globals.Sheet8.RORPI4.Value = RPI4.Text
                CnxnBandwidth.Text = Globals.Sheet8.ROPPSTotal.Value
            Case 1
                Globals.Sheet8.DCRPI4.Value = RPI4.Text
                CnxnBandwidth.Text = Globals.Sheet8.DCPPSTotal.Value
            Case 2
                Globals.Sheet8.PTRPI4.Value = RPI4.Text
                CnxnBandwidth.Text = Globals.Sheet8.PTPPSTotal.Value
            Case Else
                Globals.Sheet8.CTRPI4.Value = RPI4.Text
                CnxnBandwidth.Text = Globals.Sheet8.CTPPSTotal.Value
        End Select
        TotalBW.Text = Globals.Sheet8.StdMsgBW.Value
        If Globals.Sheet8.StdMsgBW.Value > Globals.Sheet8.AvailableBandwidth.Value Then
            TotalBW.BackColor = Color.Red
            helpBtn.Visible = True
        Else
            TotalBW.BackColor = Color.Transparent
            helpBtn.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Same RPI write-and-refresh path as row 1, aimed at the fifth RPI cell of the selected
    ''' category.
    ''' </summary>
    Private Sub RPI5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RPI5.TextChanged
        Select Case Std_IO_Cnxn_Type.SelectedIndex
            Case 0
                Globals.Sheet8.RORPI5.Value = RPI5.Text
                CnxnBandwidth.Text = Globals.Sheet8.ROPPSTotal.Value
            Case 1
                Globals.Sheet8.DCRPI5.Value = RPI5.Text
                CnxnBandwidth.Text = Globals.Sheet8.DCPPSTotal.Value
            Case 2
                Globals.Sheet8.PTRPI5.Value = RPI5.Text
                CnxnBandwidth.Text = Globals.Sheet8.PTPPSTotal.Value
            Case Else
                Globals.Sheet8.CTRPI5.Value = RPI5.Text
                CnxnBandwidth.Text = Globals.Sheet8.CTPPSTotal.Value
        End Select
        TotalBW.Text = Globals.Sheet8.StdMsgBW.Value
        If Globals.Sheet8.StdMsgBW.Value > Globals.Sheet8.AvailableBandwidth.Value Then
            TotalBW.BackColor = Color.Red
            helpBtn.Visible = True
        Else
            TotalBW.BackColor = Color.Transparent
            helpBtn.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Each click opens another modeless ConnectionTypes window; earlier ones stay open, and this
    ''' form stays usable alongside them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ConnectionTypes As New ConnectionTypes
        ConnectionTypes.Show()
    End Sub

    ''' <summary>
    ''' The help button is visible only while the total exceeds the available bandwidth.
    ''' </summary>
    Private Sub helpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBtn.Click
        ' The message only informs the user. Lowering a count or raising an RPI runs the edit
        ' handlers, and these hide the button once StdMsgBW no longer exceeds AvailableBandwidth.
        MsgBox("You have exceeded the bandwidth available from the bridge, reduce the number of connections and/or increase the RPIs")

    End Sub
End Class
