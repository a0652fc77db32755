''' <summary>
''' Shows and edits a worksheet's timeout multipliers, reaction-time optimization flag and output
''' network delay multipliers. Each activation reloads the controls from the sheet cells, and the
''' change handlers write edits straight back, so nothing is saved on close. Toggling the optimize
''' box copies either the suggested or the default delays into the applied cells and redraws them.
''' </summary>
Public Class TweakMultipliers

    Private Sub PreviousButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousButton.Click
        ' No save step is needed because each edit has already been written to the sheet.
        Me.Dispose()
    End Sub

    Private Sub TweakMultipliers_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'Set the values of the multipliers to their current values 
        InputTimeoutMult.Text = Globals.Sheet2.InTimeoutMult.Value2
        OutputTOM.Text = Globals.Sheet2.OutTimeoutMult.Value2

        'Determine if optimize reaction time checkbox should be checked
        If Globals.Sheet2.OptimizeRT.Value = 1 Then
            OptimizeChkBox.Checked = True
        Else
            OptimizeChkBox.Checked = False
        End If

        'Set the suggested RPI
        RPI1.Text = Globals.Sheet2.InputRPI.Value2
        RPI2.Text = Globals.Sheet2.InputRPI2.Value2
        RPI3.Text = Globals.Sheet2.InputRPI3.Value2
        RPI4.Text = Globals.Sheet2.InputRPI4.Value2
        RPI5.Text = Globals.Sheet2.InputRPI5.Value2

        'Set current Out Network Delay
        AsOutDM1.Text = Globals.Sheet2.OutNDM.Value2 * 100
        AsOutDM2.Text = Globals.Sheet2.OutNDM2.Value2 * 100
        AsOutDM3.Text = Globals.Sheet2.OutNDM3.Value2 * 100
        AsOutDM4.Text = Globals.Sheet2.OutNDM4.Value2 * 100
        AsOutDM5.Text = Globals.Sheet2.OutNDM5.Value2 * 100

        'Set suggested Out Network Delay
        SugOutDM1.Text = Globals.Sheet2.SugOutNDM.Value2 * 100
        SugOutDM2.Text = Globals.Sheet2.SugOutNDM2.Value2 * 100
        SugOutDM3.Text = Globals.Sheet2.SugOutNDM3.Value2 * 100
        SugOutDM4.Text = Globals.Sheet2.SugOutNDM4.Value2 * 100
        SugOutDm5.Text = Globals.Sheet2.SugOutNDM5.Value2 * 100

    End Sub

    Private Sub OutputTOM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputTOM.TextChanged
        ' Each keystroke stores the raw text, so partial or empty input reaches the cell as typed.
        Globals.Sheet2.OutTimeoutMult.Value2 = OutputTOM.Text
    End Sub

    Private Sub InputTimeoutMult_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputTimeoutMult.TextChanged
        Globals.Sheet2.InTimeoutMult.Value2 = InputTimeoutMult.Text
    End Sub

    Private Sub OptimizeChkBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptimizeChkBox.CheckedChanged
        If OptimizeChkBox.Checked Then
            ' Activated reads this flag to restore the box; the suggested delays then become the
            ' applied ones.
            Globals.Sheet2.OptimizeRT.Value = 1
            Globals.Sheet2.OutNDM.Value2 = Globals.Sheet2.SugOutNDM.Value2
            Globals.Sheet2.OutNDM2.Value2 = Globals.Sheet2.SugOutNDM2.Value2
            Globals.Sheet2.OutNDM3.Value2 = Globals.Sheet2.SugOutNDM3.Value2
            Globals.Sheet2.OutNDM4.Value2 = Globals.Sheet2.SugOutNDM4.Value2
            Globals.Sheet2.OutNDM5.Value2 = Globals.Sheet2.SugOutNDM5.Value2

            AsOutDM1.Text = Globals.Sheet2.OutNDM.Value2 * 100
            AsOutDM2.Text = Globals.Sheet2.OutNDM2.Value2 * 100
            AsOutDM3.Text = Globals.Sheet2.OutNDM3.Value2 * 100
            AsOutDM4.Text = Globals.Sheet2.OutNDM4.Value2 * 100
            AsOutDM5.Text = Globals.Sheet2.OutNDM5.Value2 * 100
        Else
            ' Unchecking reverts all five applied delays to the default cells.
            Globals.Sheet2.OptimizeRT.Value = 0
            Globals.Sheet2.OutNDM.Value2 = Globals.Sheet2.DefOutNDM.Value
            Globals.Sheet2.OutNDM2.Value2 = Globals.Sheet2.DefOutNDM2.Value2
            Globals.Sheet2.OutNDM3.Value2 = Globals.Sheet2.DefOutNDM3.Value2
            Globals.Sheet2.OutNDM4.Value2 = Globals.Sheet2.DefOutNDM4.Value2
            Globals.Sheet2.OutNDM5.Value2 = Globals.Sheet2.DefOutNDM5.Value2

            AsOutDM1.Text = Globals.Sheet2.OutNDM.Value2 * 100
            AsOutDM2.Text = Globals.Sheet2.OutNDM2.Value2 * 100
            AsOutDM3.Text = Globals.Sheet2.OutNDM3.Value2 * 100
            AsOutDM4.Text = Globals.Sheet2.OutNDM4.Value2 * 100
            AsOutDM5.Text = Globals.Sheet2.OutNDM5.Value2 * 100
        End If

    End Sub
End Class
