''' <summary>
''' Walks the wizard from the license gate through the welcome screen, the calculator, the system
''' estimator and its help windows. Each step is a button click, and the test asserts which forms
''' are shown, disposed or gone from Application.OpenForms. The license test records agreement state
''' in Sheet6 cells, and that state decides whether later RunWizard clicks show the agreement again.
''' </summary>
Public Class WizardTests

    <Fact>
    Public Sub TheAgreementGatesTheWizardUntilIAgree()
        Run(Sub()
                Globals.Sheet2.RunWizard.PerformClick()
                ' Disagreeing must leave Agreed at 0, leave LicenseAgreedTo empty and close both
                ' forms.
                Shown(Of LicenseAgreement)().DisagreeButton.PerformClick()
                Assert.Equal(0.0, Globals.Sheet6.Agreed.Value)
                Assert.Null(Globals.Sheet6.LicenseAgreedTo.Value)
                Assert.Empty(Application.OpenForms.OfType(Of Form)().Where(Function(f) TypeOf f Is LicenseAgreement OrElse TypeOf f Is WizardMainScreen))

                Globals.Sheet2.RunWizard.PerformClick()
                Shown(Of LicenseAgreement)().AgreeButton.PerformClick()
                Shown(Of WizardMainScreen)().ReturnButton.PerformClick()
                Assert.Equal(1.0, Globals.Sheet6.Agreed.Value)
                ' Agreeing records the current Windows user name, and the next RunWizard click
                ' skips the agreement entirely.
                Assert.Equal(Environment.UserName, Globals.Sheet6.LicenseAgreedTo.Value)

                Globals.Sheet2.RunWizard.PerformClick()
                Shown(Of WizardMainScreen)()
                Assert.Empty(Application.OpenForms.OfType(Of LicenseAgreement)())
            End Sub)
    End Sub

    <Fact>
    Public Sub NextOnTheWelcomeScreenOpensTheReactionTimeCalculator()
        Run(Sub()
                Dim welcome As WizardMainScreen = OpenWizard()
                welcome.NextButton.PerformClick()
                Dim calculator As ReactionLoops = Shown(Of ReactionLoops)()
                ' Next replaces the welcome screen rather than stacking over it, and the
                ' calculator shows the sheet's InputFilterTime as text.
                Assert.True(welcome.IsDisposed)
                Assert.Equal(CStr(Globals.Sheet2.InputFilterTime.Value2), calculator.PointDelay.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheSystemEstimatorOpensEachOfItsDialogs()
        Run(Sub()
                Dim estimator As SystemEstimator = OpenEstimator()
                estimator.EtherNetButton.PerformClick()
                Shown(Of EtherNetStdCnctns)().GoBack.PerformClick()
                estimator.PointBusButton.PerformClick()
                Shown(Of PointBusStandardCnxns)().GoBack.PerformClick()
                estimator.RemoteRackButton.PerformClick()
                ' RemoteRack closes through Button1, while the other two dialogs close through
                ' GoBack.
                Shown(Of RemoteRack)().Button1.PerformClick()
                Assert.Empty(Application.OpenForms.OfType(Of Form)().Where(Function(f) TypeOf f Is EtherNetStdCnctns OrElse TypeOf f Is PointBusStandardCnxns OrElse TypeOf f Is RemoteRack))

                estimator.ModuleButton.PerformClick()
                ' ModuleButton disposes the estimator, so the SystemEstimator found after GoBack
                ' is a new instance.
                Assert.True(estimator.IsDisposed)
                Shown(Of IOSizeForm)().GoBack.PerformClick()
                Shown(Of SystemEstimator)().RatiosButton.PerformClick()
                Shown(Of Ratios)().GoBack.PerformClick()
                Shown(Of SystemEstimator)().CloseButton.PerformClick()
                Assert.Empty(Application.OpenForms.OfType(Of SystemEstimator)())
            End Sub)
    End Sub

    <Fact>
    Public Sub TheHelpButtonsOpenTheirWindows()
        Run(Sub()
                Dim calculator As ReactionLoops = OpenCalculator()
                calculator.HelpBtn.PerformClick()
                ' The help window must have a loaded image.
                Assert.NotNull(Shown(Of ReactionImage)().PictureBox1.Image)
                calculator.NextButton.PerformClick()
                Dim estimator As SystemEstimator = Shown(Of SystemEstimator)()
                estimator.EtherNetButton.PerformClick()
                ' On both connection dialogs, Button1 opens ConnectionTypes.
                Shown(Of EtherNetStdCnctns)().Button1.PerformClick()
                Shown(Of ConnectionTypes)().CloseButton.PerformClick()
                estimator.PointBusButton.PerformClick()
                Shown(Of PointBusStandardCnxns)().Button1.PerformClick()
                Shown(Of ConnectionTypes)()
            End Sub)
    End Sub

End Class
