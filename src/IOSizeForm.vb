''' <summary>
''' Lets the user pick a module type and its input and output assembly choices, and fills in the
''' input and output data sizes that go with each pick. State lives in the form's controls and is
''' mirrored to named values on Sheet4: Load reads them in, and GoBack writes them back and hands
''' control to a new SystemEstimator form. Choosing a module refills both choice lists from the
''' string arrays, and choosing an entry in either list looks the size up in a nested table keyed by
''' module index and entry index. Setting a SelectedIndex in code raises the same change handlers,
''' so each selection made in code also rewrites the sizes, and the order of assignments in Load and
''' ResetToDefault decides which values end up shown.
''' </summary>
Public Class IOSizeForm

    ''' <summary>
    ''' Entry lists for the assembly choice boxes; the size handlers and Sheet4 use an entry's
    ''' position, not its text, so reordering or inserting entries shifts every size lookup and
    ''' every stored selection. IB8xobv4In has eight entries, so its last one is reached only
    ''' through the Case Else branch of InputMix_SelectedIndexChanged.
    ''' </summary>
    Dim IB8xobv4In() As String = {"Safety", "Safety + Combined Status + Muting", "Safety + SI Pt.Status", "Safety + SI Pt.Status + Muting", "Safety + Pt.Status + Muting", "Safety + Readbk + Pt.Status + Muting", "Safety+SI Pt.Status+Muting+Test Outs", "Safety+Readbk+Pt.Status+Muting+Test Outs"}
    Dim IB16In() As String = {"Safety", "Safety + Combined Status + Muting", "Safety + Pt.Status", "Safety + Pt.Status + Muting", "Safety+Pt.Status+Muting+Test Outs"}
    Dim IB8xob8In() As String = {"Safety", "Safety + Combined Status + Muting", "Safety + Pt.Status + Muting", "Safety + Readbk + Pt.Status + Muting", "Safety+Readbk+Pt.Status+Muting+Test Outs"}
    Dim IB12In() As String = {"Safety", "Small Safety + Pt.Status", "Safety + Pt.Status", "Safety + Combined Status + Muting", "Safety + Pt.Status + Muting", "Safety + Pt.Status + Muting + Test Outs"}
    ''' <summary>
    ''' With IB8xob8Out, index 3 (None) falls to Case Else in OutputMix_SelectedIndexChanged and
    ''' gets size 0, and index 1 (None) of IB12Out also gives 0 for modules 0 and 5.
    ''' </summary>
    Dim IB8xob8Out() As String = {"Test", "Safety", "Combined", "None"}
    Dim IB12Out() As String = {"Test", "None"}

    ''' <summary>
    ''' Load runs once, when the form is first shown, so the choices are read from the sheet then and
    ''' edits made since are kept when the form regains focus.
    ''' </summary>
    Private Sub IOSizeForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BringToFront()
        ' These sizes are loaded first but are replaced by table values when the mix entries are
        ' selected further down, because each selection of an index of 0 or more raises the mix
        ' change handlers.
        InputDataSize.Value = Globals.Sheet4.InputDataSize.Value
        OutputDataSize.Value = Globals.Sheet4.OutputDataSize.Value
        ' If this changes the index it raises ModuleType_SelectedIndexChanged, which fills both
        ' lists and selects entry 0, briefly writing the entry-0 sizes.
        ModuleType.SelectedIndex = Globals.Sheet4.ModuleTypeSelection.Value
        ' Refills the lists without choosing an entry, so entry 0 does not replace the saved
        ' selections; it has to run before the mix indices are set, because the lists must already
        ' hold the entries those indices point to.
        Process_ModuleType_Change()
        InputMix.SelectedIndex = Globals.Sheet4.InputAssemblyType.Value
        OutputMix.SelectedIndex = Globals.Sheet4.OutputAssemblyType.Value
    End Sub

    Private Sub GoBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoBack.Click
        ' Values are written back before Dispose, since the controls can't be read once the form
        ' is disposed; ResetToDefault never writes to the sheet, so only this handler saves.
        Globals.Sheet4.InputDataSize.Value = InputDataSize.Value
        Globals.Sheet4.OutputDataSize.Value = OutputDataSize.Value
        Globals.Sheet4.ModuleTypeSelection.Value = ModuleType.SelectedIndex
        Globals.Sheet4.InputAssemblyType.Value = InputMix.SelectedIndex
        Globals.Sheet4.OutputAssemblyType.Value = OutputMix.SelectedIndex

        Dim SystemEstimator As New SystemEstimator
        SystemEstimator.Show()
        ' The values just saved to Sheet4 are what the next IOSizeForm's Load reads back.
        Me.Dispose()

    End Sub

    Private Sub InputDataSize_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputDataSize.ValueChanged
        ' Keeps the size within 0 to 32 whichever code or user sets it; for example 40 becomes 32
        ' and -3 becomes 0. The size tables never go above 7.
        If InputDataSize.Value > 32 Then
            InputDataSize.Value = 32
        End If
        If InputDataSize.Value < 0 Then
            InputDataSize.Value = 0
        End If
    End Sub

    Private Sub OutputDataSize_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputDataSize.ValueChanged

        ' Same 0 to 32 bound as for the input size.
        If OutputDataSize.Value > 32 Then
            OutputDataSize.Value = 32
        End If
        If OutputDataSize.Value < 0 Then
            OutputDataSize.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Fills the lists for the current module without selecting anything, so a caller can restore a
    ''' saved selection afterwards, as Load does. An index outside 0 to 5, such as -1 with nothing
    ''' chosen, leaves both lists as they were. The module-to-array mapping must stay the same as in
    ''' ModuleType_SelectedIndexChanged.
    ''' </summary>
    Private Sub Process_ModuleType_Change()
        If ModuleType.SelectedIndex = 0 Then
            ' Clearing first keeps entries from piling up across module changes and leaves the box
            ' with no selection.
            InputMix.Items.Clear()
            InputMix.Items.AddRange(IB12In)
            OutputMix.Items.Clear()
            OutputMix.Items.AddRange(IB12Out)
        Else
            If ModuleType.SelectedIndex = 1 Then
                InputMix.Items.Clear()
                InputMix.Items.AddRange(IB8xob8In)
                OutputMix.Items.Clear()
                OutputMix.Items.AddRange(IB8xob8Out)
            Else
                If ModuleType.SelectedIndex = 2 Then
                    InputMix.Items.Clear()
                    InputMix.Items.AddRange(IB8xob8In)
                    OutputMix.Items.Clear()
                    OutputMix.Items.AddRange(IB8xob8Out)
                Else
                    If ModuleType.SelectedIndex = 3 Then
                        InputMix.Items.Clear()
                        InputMix.Items.AddRange(IB8xobv4In)
                        OutputMix.Items.Clear()
                        OutputMix.Items.AddRange(IB8xob8Out)
                    Else
                        If ModuleType.SelectedIndex = 4 Then
                            InputMix.Items.Clear()
                            InputMix.Items.AddRange(IB8xobv4In)
                            OutputMix.Items.Clear()
                            OutputMix.Items.AddRange(IB8xob8Out)
                        Else
                            If ModuleType.SelectedIndex = 5 Then
                                InputMix.Items.Clear()
                                InputMix.Items.AddRange(IB16In)
                                OutputMix.Items.Clear()
                                OutputMix.Items.AddRange(IB12Out)
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picking a module refills both lists and selects their first entries so the data sizes follow
    ''' at once. Index 0 uses IB12In and IB12Out, 1 and 2 use IB8xob8In and IB8xob8Out, 3 and 4 use
    ''' IB8xobv4In with IB8xob8Out, and 5 uses IB16In with IB12Out. This mapping must match
    ''' Process_ModuleType_Change and the size tables.
    ''' </summary>
    Private Sub ModuleType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModuleType.SelectedIndexChanged
        ' After Clear nothing is selected, so setting index 0 counts as a change and the size
        ' handlers run even when the new module uses the same arrays, for example going from
        ' module 1 to module 2.
        If ModuleType.SelectedIndex = 0 Then
            InputMix.Items.Clear()
            InputMix.Items.AddRange(IB12In)
            InputMix.SelectedIndex = 0
            OutputMix.Items.Clear()
            OutputMix.Items.AddRange(IB12Out)
            OutputMix.SelectedIndex = 0
        Else
            If ModuleType.SelectedIndex = 1 Then
                InputMix.Items.Clear()
                InputMix.Items.AddRange(IB8xob8In)
                InputMix.SelectedIndex = 0
                OutputMix.Items.Clear()
                OutputMix.Items.AddRange(IB8xob8Out)
                OutputMix.SelectedIndex = 0
            Else
                If ModuleType.SelectedIndex = 2 Then
                    InputMix.Items.Clear()
                    InputMix.Items.AddRange(IB8xob8In)
                    InputMix.SelectedIndex = 0
                    OutputMix.Items.Clear()
                    OutputMix.Items.AddRange(IB8xob8Out)
                    OutputMix.SelectedIndex = 0
                Else
                    If ModuleType.SelectedIndex = 3 Then
                        InputMix.Items.Clear()
                        InputMix.Items.AddRange(IB8xobv4In)
                        InputMix.SelectedIndex = 0
                        OutputMix.Items.Clear()
                        OutputMix.Items.AddRange(IB8xob8Out)
                        OutputMix.SelectedIndex = 0
                    Else
                        If ModuleType.SelectedIndex = 4 Then
                            InputMix.Items.Clear()
                            InputMix.Items.AddRange(IB8xobv4In)
                            InputMix.SelectedIndex = 0
                            OutputMix.Items.Clear()
                            OutputMix.Items.AddRange(IB8xob8Out)
                            OutputMix.SelectedIndex = 0
                        Else
                            If ModuleType.SelectedIndex = 5 Then
                                InputMix.Items.Clear()
                                InputMix.Items.AddRange(IB16In)
                                InputMix.SelectedIndex = 0
                                OutputMix.Items.Clear()
                                OutputMix.Items.AddRange(IB12Out)
                                OutputMix.SelectedIndex = 0
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets InputDataSize from a table keyed by the input entry index (the Case) and the module
    ''' index (the inner branches). For example module 5, whose list is IB16In, with entry 4
    ''' (Safety+Pt.Status+Muting+Test Outs) gives 7, and module 2 with entry 3 (Safety + Readbk +
    ''' Pt.Status + Muting) gives 5. A module index outside 0 to 5 leaves the size unchanged, and
    ''' cells past the end of a module's list hold 0.
    ''' </summary>
    Private Sub InputMix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputMix.SelectedIndexChanged

        Select Case InputMix.SelectedIndex
            Case 0
                If ModuleType.SelectedIndex = 0 Then
                    InputDataSize.Value = 2
                Else
                    If ModuleType.SelectedIndex = 1 Then
                        InputDataSize.Value = 1
                    Else
                        If ModuleType.SelectedIndex = 2 Then
                            InputDataSize.Value = 1
                        Else

                            If ModuleType.SelectedIndex = 3 Then
                                InputDataSize.Value = 1
                            Else
                                If ModuleType.SelectedIndex = 4 Then
                                    InputDataSize.Value = 1
                                Else
                                    If ModuleType.SelectedIndex = 5 Then
                                        InputDataSize.Value = 2
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            ' Modules 1 and 2 share IB8xob8In yet differ here (1 versus 2) and again at entry 2 (2
            ' versus 4), so the table tells the two modules apart even where their lists match.
            Case 1
                If ModuleType.SelectedIndex = 0 Then
                    InputDataSize.Value = 2
                Else
                    If ModuleType.SelectedIndex = 1 Then
                        InputDataSize.Value = 1
                    Else
                        If ModuleType.SelectedIndex = 2 Then
                            InputDataSize.Value = 2
                        Else
                            If ModuleType.SelectedIndex = 3 Then
                                InputDataSize.Value = 2
                            Else
                                If ModuleType.SelectedIndex = 4 Then
                                    InputDataSize.Value = 2
                                Else
                                    If ModuleType.SelectedIndex = 5 Then
                                        InputDataSize.Value = 3
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Case 2
                If ModuleType.SelectedIndex = 0 Then
                    InputDataSize.Value = 3
                Else
                    If ModuleType.SelectedIndex = 1 Then
                        InputDataSize.Value = 2
                    Else
                        If ModuleType.SelectedIndex = 2 Then
                            InputDataSize.Value = 4
                        Else
                            If ModuleType.SelectedIndex = 3 Then
                                InputDataSize.Value = 2
                            Else
                                If ModuleType.SelectedIndex = 4 Then
                                    InputDataSize.Value = 2
                                Else
                                    If ModuleType.SelectedIndex = 5 Then
                                        InputDataSize.Value = 4
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Case 3
                If ModuleType.SelectedIndex = 0 Then
                    InputDataSize.Value = 2
                Else
                    If ModuleType.SelectedIndex = 1 Then
                        InputDataSize.Value = 3
                    Else
                        If ModuleType.SelectedIndex = 2 Then
                            InputDataSize.Value = 5
                        Else
                            If ModuleType.SelectedIndex = 3 Then
                                InputDataSize.Value = 3
                            Else
                                If ModuleType.SelectedIndex = 4 Then
                                    InputDataSize.Value = 3
                                Else
                                    If ModuleType.SelectedIndex = 5 Then
                                        InputDataSize.Value = 5
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Case 4
                If ModuleType.SelectedIndex = 0 Then
                    InputDataSize.Value = 4
                Else
                    If ModuleType.SelectedIndex = 1 Then
                        InputDataSize.Value = 3
                    Else
                        If ModuleType.SelectedIndex = 2 Then
                            InputDataSize.Value = 5
                        Else
                            If ModuleType.SelectedIndex = 3 Then
                                InputDataSize.Value = 4
                            Else
                                If ModuleType.SelectedIndex = 4 Then
                                    InputDataSize.Value = 4
                                Else
                                    If ModuleType.SelectedIndex = 5 Then
                                        InputDataSize.Value = 7
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            ' Entry 5 exists only in IB12In (module 0, size 4) and IB8xobv4In (modules 3 and 4,
            ' size 5); the other modules get 0.
            Case 5
                If ModuleType.SelectedIndex = 0 Then
                    InputDataSize.Value = 4
                Else
                    If ModuleType.SelectedIndex = 1 Then
                        InputDataSize.Value = 0
                    Else
                        If ModuleType.SelectedIndex = 2 Then
                            InputDataSize.Value = 0
                        Else
                            If ModuleType.SelectedIndex = 3 Then
                                InputDataSize.Value = 5
                            Else
                                If ModuleType.SelectedIndex = 4 Then
                                    InputDataSize.Value = 5
                                Else
                                    If ModuleType.SelectedIndex = 5 Then
                                        InputDataSize.Value = 0
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Case 6
                If ModuleType.SelectedIndex = 0 Then
                    InputDataSize.Value = 0
                Else
                    If ModuleType.SelectedIndex = 1 Then
                        InputDataSize.Value = 0
                    Else
                        If ModuleType.SelectedIndex = 2 Then
                            InputDataSize.Value = 0
                        Else
                            If ModuleType.SelectedIndex = 3 Then
                                InputDataSize.Value = 4
                            Else
                                If ModuleType.SelectedIndex = 4 Then
                                    InputDataSize.Value = 4
                                Else
                                    If ModuleType.SelectedIndex = 5 Then
                                        InputDataSize.Value = 0
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            ' Covers entry 7, the last IB8xobv4In entry, which gives 6 for modules 3 and 4, and
            ' also any other index, including -1 when nothing is selected, which gives 6 for
            ' modules 3 and 4 and 0 for the rest.
            Case Else
                If ModuleType.SelectedIndex = 0 Then
                    InputDataSize.Value = 0
                Else
                    If ModuleType.SelectedIndex = 1 Then
                        InputDataSize.Value = 0
                    Else
                        If ModuleType.SelectedIndex = 2 Then
                            InputDataSize.Value = 0
                        Else
                            If ModuleType.SelectedIndex = 3 Then
                                InputDataSize.Value = 6
                            Else
                                If ModuleType.SelectedIndex = 4 Then
                                    InputDataSize.Value = 6
                                Else
                                    If ModuleType.SelectedIndex = 5 Then
                                        InputDataSize.Value = 0
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Sets OutputDataSize the same way, keyed by output entry index and module index. For example
    ''' module 5 with Test gives 2, and Combined gives 1 for module 1 but 2 for modules 2 to 4. A
    ''' module index outside 0 to 5 leaves the size unchanged.
    ''' </summary>
    Private Sub OutputMix_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputMix.SelectedIndexChanged

        Select Case OutputMix.SelectedIndex
            Case 0

                If ModuleType.SelectedIndex = 0 Then
                    OutputDataSize.Value = 1
                Else
                    If ModuleType.SelectedIndex = 1 Then
                        OutputDataSize.Value = 1
                    Else
                        If ModuleType.SelectedIndex = 2 Then
                            OutputDataSize.Value = 1
                        Else
                            If ModuleType.SelectedIndex = 3 Then
                                OutputDataSize.Value = 1
                            Else
                                If ModuleType.SelectedIndex = 4 Then
                                    OutputDataSize.Value = 1
                                Else
                                    If ModuleType.SelectedIndex = 5 Then
                                        OutputDataSize.Value = 2
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            ' Index 1 is None in IB12Out (modules 0 and 5, size 0) but Safety in IB8xob8Out
            ' (modules 1 to 4, size 1).
            Case 1

                If ModuleType.SelectedIndex = 0 Then
                    OutputDataSize.Value = 0
                Else
                    If ModuleType.SelectedIndex = 1 Then
                        OutputDataSize.Value = 1
                    Else
                        If ModuleType.SelectedIndex = 2 Then
                            OutputDataSize.Value = 1
                        Else
                            If ModuleType.SelectedIndex = 3 Then
                                OutputDataSize.Value = 1
                            Else
                                If ModuleType.SelectedIndex = 4 Then
                                    OutputDataSize.Value = 1
                                Else
                                    If ModuleType.SelectedIndex = 5 Then
                                        OutputDataSize.Value = 0
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Case 2

                If ModuleType.SelectedIndex = 0 Then
                    OutputDataSize.Value = 0
                Else
                    If ModuleType.SelectedIndex = 1 Then
                        OutputDataSize.Value = 1
                    Else
                        If ModuleType.SelectedIndex = 2 Then
                            OutputDataSize.Value = 2
                        Else
                            If ModuleType.SelectedIndex = 3 Then
                                OutputDataSize.Value = 2
                            Else
                                If ModuleType.SelectedIndex = 4 Then
                                    OutputDataSize.Value = 2
                                Else
                                    If ModuleType.SelectedIndex = 5 Then
                                        OutputDataSize.Value = 0
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            ' Gives 0 for every module; it covers None at index 3 of IB8xob8Out and any index with
            ' nothing selected.
            Case Else
                If ModuleType.SelectedIndex = 0 Then
                    OutputDataSize.Value = 0
                Else
                    If ModuleType.SelectedIndex = 1 Then
                        OutputDataSize.Value = 0
                    Else
                        If ModuleType.SelectedIndex = 2 Then
                            OutputDataSize.Value = 0
                        Else
                            If ModuleType.SelectedIndex = 3 Then
                                OutputDataSize.Value = 0
                            Else
                                If ModuleType.SelectedIndex = 4 Then
                                    OutputDataSize.Value = 0
                                Else
                                    If ModuleType.SelectedIndex = 5 Then
                                        OutputDataSize.Value = 0
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Restores module 2 with input entry 1 (Safety + Combined Status + Muting) and output entry 2
    ''' (Combined). Nothing reaches Sheet4 until GoBack runs.
    ''' </summary>
    Private Sub ResetToDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToDefault.Click
        ' If the index changes this raises ModuleType_SelectedIndexChanged, which fills the lists
        ' and selects entry 0; the refill below gives the same lists whether or not that handler
        ' ran.
        ModuleType.SelectedIndex = 2
        InputMix.Items.Clear()
        InputMix.Items.AddRange(IB8xob8In)
        ' After the refill nothing is selected, so this counts as a change and
        ' InputMix_SelectedIndexChanged sets the input size.
        InputMix.SelectedIndex = 1
        OutputMix.Items.Clear()
        OutputMix.Items.AddRange(IB8xob8Out)
        OutputMix.SelectedIndex = 2

        ' These match the table values for the selections above (module 2 with input entry 1 gives
        ' 2, and with output entry 2 gives 2), so the defaults here and the tables must change
        ' together.
        InputDataSize.Value = 2
        OutputDataSize.Value = 2
    End Sub

End Class
