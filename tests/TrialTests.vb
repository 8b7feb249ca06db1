''' <summary>
''' Tests the trial and registration flow: days left counted from a stored start date, an expired
''' trial that only lets the user leave, and refusal of a wrong e-mail and code pair. It also covers
''' the dropping of a stored wrong code, Help &gt; Registration and File &gt; Exit.
''' </summary>
Public Class TrialTests

    <Fact>
    Public Sub TrialLetsTheUserInAndKeepsTheDaysLeft()
        Ui.Run(Sub()
                   Ui.StartProgram()
                   With Ui.Forms.sn_registration
                       Assert.True(.btn_ok.Visible)
                       Assert.Equal("Trial", .btn_ok.Text)
                       Assert.False(.btn_exit.Visible)

                       .btn_ok.PerformClick()
                   End With

                   Assert.True(Ui.Forms.sn_main.Enabled)
                   ' After Trial is pressed, gi_days keeps the full count that f_date_checker set
                   ' on the first start.
                   Assert.Equal(30, Ui.Forms.sn_main.gi_days)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheDaysLeftCountFromTheStoredInstallDate()
        Ui.Run(Sub()
                   Ui.StartProgram(Sub() Ui.Store("InitDateSNM", Today.AddDays(-10)))

                   ' A start date ten days back gives 30 − 10 = 20 through the TotalDays
                   ' difference in f_date_checker.
                   Assert.Equal("You have 20 days remaining!", Ui.Forms.sn_registration.lbl_trail.Text)
                   Assert.False(Ui.Forms.sn_main.Enabled)
               End Sub)
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub AnExpiredTrialOffersOnlyExitAndClosingTheDialogEndsTheProgram(ByVal pressExit As Boolean)
        Ui.Run(Sub()
                   ' A date 31 days back exceeds the 30-day trial because the check is strictly
                   ' greater; 30 days back would still pass with 0 days left.
                   Ui.StartProgram(Sub() Ui.Store("InitDateSNM", Today.AddDays(-31)))
                   With Ui.Forms.sn_registration
                       Assert.Equal("Your trial period has expired!", .lbl_trail.Text)
                       Assert.True(.btn_exit.Visible)
                       Assert.False(.btn_ok.Visible)
                       Assert.False(Ui.Forms.sn_main.Enabled)

                       If pressExit Then .btn_exit.PerformClick() Else .Close()
                   End With
                   ' DoEvents lets the pending close and exit messages run before the assertion,
                   ' so no form may stay open whichever way the dialog is left.
                   Application.DoEvents()

                   Assert.Empty(Application.OpenForms)
               End Sub)
    End Sub

    <Fact>
    Public Sub RegisterRefusesAnEmptyFieldAndAWrongPairAndStoresNothing()
        Ui.Run(Sub()
                   Ui.StartProgram()
                   With Ui.Forms.sn_registration
                       .txt_email.Text = "user@example.com"
                       ' The pair is refused with the code box empty, and again below with a wrong
                       ' code. Neither attempt writes anything to the registry.
                       Assert.StartsWith("The combination of Email and Code is invalid!", Ui.AnswerMessageBox(AddressOf .btn_register.PerformClick))

                       .txt_code.Text = "not the code"
                       Assert.StartsWith("The combination of Email and Code is invalid!", Ui.AnswerMessageBox(AddressOf .btn_register.PerformClick))

                       Assert.True(.Visible)
                       Assert.False(Ui.Forms.sn_main.Enabled)
                   End With
                   Assert.Equal("", Ui.Forms.sn_main.f_get_registry_key("RegCodeSNM"))
                   Assert.Equal("", Ui.Forms.sn_main.f_get_registry_key("RegEmailSNM"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AStoredWrongPairIsNoRegistrationAndItsCodeIsDropped()
        Ui.Run(Sub()
                   Ui.StartProgram(Sub()
                                       ' This stored pair fails f_reg_key_ok, so f_is_registered
                                       ' deletes the code value and f_date_checker starts the full
                                       ' trial.
                                       Ui.Store("RegEmailSNM", "user@example.comSNM")
                                       Ui.Store("RegCodeSNM", "not the code")
                                   End Sub)

                   Assert.Equal("You have 30 days remaining!", Ui.Forms.sn_registration.lbl_trail.Text)
                   Assert.False(Ui.Forms.sn_main.Enabled)
                   Assert.Equal("", Ui.Forms.sn_main.f_get_registry_key("RegCodeSNM"))
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpRegistrationShowsTheDaysLeftDuringTheTrial()
        Ui.Run(Sub()
                   Ui.StartTrial()

                   ' During the trial the menu shows the days left and both the code and register
                   ' buttons, with OK in place of Trial.
                   Ui.Forms.sn_main.tsmi_registration.PerformClick()

                   With Ui.Forms.sn_registration
                       Assert.True(.Visible)
                       Assert.Equal("You have 30 days remaining!", .lbl_trail.Text)
                       Assert.True(.btn_code.Visible)
                       Assert.True(.btn_register.Visible)
                       Assert.Equal("OK", .btn_ok.Text)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        Ui.Run(Sub()
                   Ui.StartTrial()

                   Ui.Forms.sn_main.tsmi_exit.PerformClick()
                   ' Application.Exit closes the main window and every other open form once the
                   ' messages are processed.
                   Application.DoEvents()

                   Assert.Empty(Application.OpenForms)
               End Sub)
    End Sub
End Class
