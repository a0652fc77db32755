''' <summary>
''' Runs each test on the one thread that owns the forms, in a workbook that the start has just
''' opened from the document, as when the program starts; closes what the test left open.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
Friend Module Desktop

    Private ReadOnly Owner As Control = StartThread()
    Friend Excel As Start

    Private Function StartThread() As Control
        Dim ready As New ManualResetEventSlim()
        Dim owner As Control = Nothing
        Dim thread As New Thread(Sub()
                                     owner = New Control()
                                     owner.CreateControl()
                                     ready.Set()
                                     Application.Run()
                                 End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        ready.Wait()
        Return owner
    End Function

    Friend Sub Run(ByVal test As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Owner.Invoke(Sub()
                         Try
                             For Each slot As Reflection.FieldInfo In GetType(Globals).GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
                                 slot.SetValue(Nothing, Nothing)
                             Next
                             Excel = Start.Open(AppDomain.CurrentDomain.BaseDirectory)
                             Excel.Window.Show()
                             test()
                         Catch ex As Exception
                             failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                         Finally
                             For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                 form.Dispose()
                             Next
                         End Try
                     End Sub)
        failure?.Throw()
    End Sub

    ''' <summary>
    ''' Waits for the newest open form of that type and, where the window manager has not made it
    ''' the active window, clicks into it as a user does; returns it once it has handled that.
    ''' </summary>
    Friend Function Shown(Of T As Form)() As T
        Dim newest As T = Nothing
        WaitFor(Function()
                    newest = Application.OpenForms.OfType(Of T)().LastOrDefault()
                    Return newest IsNot Nothing
                End Function)
        If Form.ActiveForm IsNot newest Then newest.Activate()
        WaitFor(Function() Form.ActiveForm Is newest)
        Return newest
    End Function

    ''' <summary>
    ''' Makes the workbook window the active one, then clicks back into the form, as a user does.
    ''' </summary>
    Friend Sub ComeBackTo(ByVal dialog As Form)
        Excel.Window.Activate()
        WaitFor(Function() Form.ActiveForm Is Excel.Window)
        dialog.Activate()
        WaitFor(Function() Form.ActiveForm Is dialog)
    End Sub

    ''' <summary>
    ''' Clicks Sheet2's button as a user does, on Sheet2, answering I Agree where the agreement opens.
    ''' </summary>
    Friend Function OpenWizard() As WizardMainScreen
        Globals.Sheet2.RunWizard.PerformClick()
        Application.OpenForms.OfType(Of LicenseAgreement)().SingleOrDefault()?.AgreeButton.PerformClick()
        Return Shown(Of WizardMainScreen)()
    End Function

    Friend Function OpenCalculator() As ReactionLoops
        OpenWizard().NextButton.PerformClick()
        Return Shown(Of ReactionLoops)()
    End Function

    Friend Function OpenEstimator() As SystemEstimator
        OpenCalculator().NextButton.PerformClick()
        Return Shown(Of SystemEstimator)()
    End Function

    Friend Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do Until condition()
            If Date.Now > deadline Then Throw New TimeoutException(String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name & If(f Is Form.ActiveForm, "*", "") & If(f.Visible, "", "(hidden)"))))
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs the action, closing each message box that it opens; returns their captions.
    ''' </summary>
    Friend Function Answering(ByVal action As Action) As List(Of String)
        Dim captions As New List(Of String)
        Using timer As New System.Windows.Forms.Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                           captions.Add(box.Text)
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return captions
    End Function

End Module
