''' <summary>
''' Tests what the main window shows for a tree choice: only the matching tab page in tc_main, the
''' status text and the HTML written into the page's browser. It also checks the stretch
''' descriptions from the form's resources, the animation windows and Help &gt; About.
''' </summary>
Public Class PageTests

    <Fact>
    Public Sub TheStartShowsStretchTipsWithItsPage()
        Ui.Run(Sub()
                   Ui.StartTrial()

                   With Ui.Forms.sn_main
                       Assert.Equal(New TabPage() {.tp_stretch_tips}, .tc_main.TabPages.Cast(Of TabPage))
                       Assert.Equal("Stretch Tips", .tssl_main.Text)
                       ' DocumentText returns the HTML that was written into the page, so it must
                       ' equal the Stretch_Tips resource.
                       Assert.Equal(Global.ZenraRen.My.Resources.Stretch_Tips, .wb_stretch_tips.DocumentText)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingANodeShowsExactlyItsPageAndItsTextInTheStatusBar()
        Ui.Run(Sub()
                   Ui.StartTrial()

                   Ui.Choose("Stretch", "Back")

                   With Ui.Forms.sn_main
                       Assert.Equal(New TabPage() {.tp_back}, .tc_main.TabPages.Cast(Of TabPage))
                       ' With 32 pages left in tc_hidden and one in tc_main, this pins the number
                       ' of tab pages the form has.
                       Assert.Equal(32, .tc_hidden.TabPages.Count)
                       Assert.Equal("Back", .tssl_main.Text)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub ASectionNodeShowsItsFirstPageWithItsHtml()
        Ui.Run(Sub()
                   Ui.StartTrial()

                   Ui.Choose("Supplements")

                   With Ui.Forms.sn_main
                       Assert.Equal(New TabPage() {.tp_body_tone}, .tc_main.TabPages.Cast(Of TabPage))
                       ' A section node puts its own name in the status bar while showing its
                       ' first page.
                       Assert.Equal("Supplements", .tssl_main.Text)
                       Assert.Equal(Global.ZenraRen.My.Resources.Body_Tone, .wb_body_tone.DocumentText)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub AStretchPageShowsTheDescriptionsOfItsResources()
        Ui.Run(Sub()
                   Ui.StartTrial()

                   Ui.Choose("Stretch", "Back")

                   Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Global.ZenraRen.sn_main))
                   Assert.Equal(resources.GetString("RichTextBox14.Text"), Ui.Forms.sn_main.RichTextBox14.Text)
                   ' NotEmpty keeps the equality above from passing with both texts empty.
                   Assert.NotEmpty(Ui.Forms.sn_main.RichTextBox14.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnimationLinksOpenTheWindowOfTheirSizeWithTheirGif()
        Ui.Run(Sub()
                   Ui.StartTrial()

                   ' Each link opens the window whose size matches its animation and puts the
                   ' animation's name in the status label. The picture box takes the window's
                   ' orientation.
                   Ui.ClickLink(Ui.Forms.sn_main.ll_cardio_4_a)
                   With Ui.Forms.sn_animation_288x216
                       Assert.True(.Visible)
                       Assert.Equal("Rower", .tssl_288x216.Text)
                       Assert.Equal(New System.Drawing.Size(288, 216), .local_pic.Size)
                   End With

                   Ui.ClickLink(Ui.Forms.sn_main.ll_cardio_1_a)
                   With Ui.Forms.sn_animation_216x288
                       Assert.True(.Visible)
                       Assert.Equal("Cross Trainer", .tssl_216x288.Text)
                       Assert.Equal(New System.Drawing.Size(216, 288), .local_pic.Size)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpAboutShowsTheAboutWindow()
        Ui.Run(Sub()
                   Ui.StartTrial()

                   Ui.Forms.sn_main.tsmi_about.PerformClick()

                   Assert.True(Ui.Forms.sn_about.Visible)
                   ' The label holds "Version " followed by the assembly version, as set in
                   ' sn_about_Load.
                   Assert.StartsWith("Version ", Ui.Forms.sn_about.lbl_version.Text)
               End Sub)
    End Sub
End Class
