''' <summary>
''' Tests a first start with no stored date: the main window shows the tree under "Module" but stays
''' disabled beneath the trial dialog, which reports the full 30 days.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub FirstStartShowsTheTreeAndTheTrialDialogOverADisabledMainWindow()
        Ui.Run(Sub()
                   Ui.StartProgram()

                   With Ui.Forms.sn_main
                       Assert.True(.Visible)
                       Assert.Equal("Module", .tv_main.Nodes(0).Text)
                       Assert.False(.Enabled)
                   End With
                   Assert.True(Ui.Forms.sn_registration.Visible)
                   Assert.Equal("You have 30 days remaining!", Ui.Forms.sn_registration.lbl_trail.Text)
               End Sub)
    End Sub
End Class
