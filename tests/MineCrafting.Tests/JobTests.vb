''' <summary>
''' One short test a job, through frmMain and Form2 as the program joins them.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub StartOpensFrmMainAsTheMainForm()
        ' My.Application.Run blocks in the message loop until the main form closes. So this test
        ' reads the form inside a timer tick on that loop and asserts only after Run has returned.
        Dim app = MineCrafting.My.Application
        Dim isDefault, visible, pictures As Boolean
        Dim title As String = Nothing
        ' A 20 ms interval lets the tick come soon after Run has created and shown the main form.
        Using timer As New Timer With {.Interval = 20}
            AddHandler timer.Tick,
                Sub()
                    ' The timer is stopped first so the tick cannot fire again while the form is
                    ' closing.
                    timer.Stop()
                    ' MainForm is read from the context that Run built. Comparing it with the
                    ' default frmMain instance checks that the startup form is the same shared
                    ' instance the Ui helpers drive.
                    Dim main As frmMain = CType(app.ApplicationContext.MainForm, frmMain)
                    isDefault = main Is MineCrafting.My.Forms.frmMain
                    visible = main.Visible
                    title = main.Text
                    pictures = main.BackgroundImage IsNot Nothing AndAlso main.Icon IsNot Nothing AndAlso main.PictureBox1.Image IsNot Nothing
                    ' Closing the main form ends Run, which lets the Using block finish and the
                    ' asserts below run.
                    main.Close()
                End Sub
            timer.Start()
            app.Run(New String() {})
        End Using
        ' The asserts run here, not in the tick, so a failure is raised on the test thread and not
        ' inside the message loop.
        Assert.True(isDefault)
        Assert.True(visible)
        Assert.Equal("Crafting guide", title)
        Assert.True(pictures)
    End Sub

    <Fact>
    Public Sub ChoosingACategoryFillsItsItemsAndShowsTheItemControls()
        Dim main As frmMain = Choose("Armor")
        ' The items are compared in order, so they must appear in exactly this sequence.
        Assert.Equal({"Boots", "Chestplates", "Helmets", "Leggings"}, main.cboItem.Items.Cast(Of String)())
        Assert.Equal("<Select>", main.cboItem.Text)
        Assert.Equal({True, True, True, True}, ItemControlsVisible(main))
    End Sub

    <Fact>
    Public Sub CraftShowsTheItemsTitleAndPictureInForm2()
        Dim main As frmMain = Choose("Food", "Stew")
        ' With btnCraft as AcceptButton, pressing Enter on frmMain crafts.
        Assert.Same(main.btnCraft, main.AcceptButton)
        ' Craft returns the default Form2 instance, so these checks read the same form that
        ' frmMain showed.
        Dim info As Form2 = Craft(main)
        Assert.True(info.Visible)
        Assert.Equal("Item information", info.Text)
        ' The title shows the full name with a colon, not the item text chosen in the combo box.
        Assert.Equal("Mushroom stew:", info.lblItemTitle.Text)
        Assert.NotNull(info.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub HoveringTheButtonsShowsTheirTips()
        Dim main As frmMain = Choose("Tools", "Bucket")
        ' Hover raises MouseHover through reflection before the tips are read, so tips set on
        ' hover are in place.
        Hover(main.btnCraft)
        Hover(main.btnReset)
        Assert.True(main.ToolTip1.Active)
        Assert.Equal("Press to get crafting details!", main.ToolTip1.GetToolTip(main.btnCraft))
        Assert.Equal("Press to reset the items.", main.ToolTip1.GetToolTip(main.btnReset))
        ' Form2's tips are checked only after Craft has shown that form.
        Dim info As Form2 = Craft(main)
        Hover(info.btnClose)
        Hover(info.btnCloseOnly)
        Assert.Equal("Press to close and clear item selection.", info.ToolTip1.GetToolTip(info.btnClose))
        Assert.Equal("Press to close and keep item selection.", info.ToolTip1.GetToolTip(info.btnCloseOnly))
    End Sub

    <Fact>
    Public Sub ResetYesClearsTheClassAndHidesTheItemControls()
        Dim main As frmMain = Choose("Basic")
        ' "Yes" answers the confirmation, and the success notice that follows gets OK by default.
        Dim boxes = Answering(AddressOf main.btnReset.PerformClick, "Yes")
        Assert.Equal({"Confirm reset: Are you sure you'd like to reset the fields?", "Successful: Fields were reset."}, boxes)
        Assert.Equal("<Select>", main.cboClass.Text)
        Assert.Equal({False, False, False, False}, ItemControlsVisible(main))
    End Sub

    <Fact>
    Public Sub Form2CloseAndResetYesResetsFrmMainAndCloses()
        Dim main As frmMain = Choose("Weapons", "Bow")
        Dim info As Form2 = Craft(main)
        ' Only one box is expected here: unlike frmMain's reset, closing with reset shows no
        ' success notice after "Yes".
        Dim boxes = Answering(AddressOf info.btnClose.PerformClick, "Yes")
        Assert.Equal({"Exit - Reset yes/no?: Would you also like to reset your inputs?"}, boxes)
        Assert.Equal("<Select>", main.cboClass.Text)
        Assert.Equal("<Select>", main.cboItem.Text)
        Assert.Equal({False, False, False, False}, ItemControlsVisible(main))
        ' IsDisposed shows Form2 was closed rather than hidden, so the next My.Forms.Form2 access
        ' gives a new instance.
        Assert.True(info.IsDisposed)
    End Sub

    <Fact>
    Public Sub Form2CloseKeepsTheChoices()
        Dim main As frmMain = Choose("Misc", "Sign")
        Dim info As Form2 = Craft(main)
        ' No box is expected; any box would be answered OK, recorded, and fail this check.
        Assert.Empty(Answering(AddressOf info.btnCloseOnly.PerformClick))
        Assert.True(info.IsDisposed)
        Assert.Equal("Misc", main.cboClass.Text)
        Assert.Equal("Sign", main.cboItem.Text)
        Assert.True(main.btnCraft.Visible)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAboutAndInstructions()
        Dim main As frmMain = ShownMain()
        ' The single box is answered OK by default.
        Dim boxes = Answering(AddressOf main.AboutToolStripMenuItem.PerformClick)
        Assert.Single(boxes)
        Assert.StartsWith("About - Minecraft - Craft guide: This Minecraft application", boxes(0))
        Assert.Contains("Instructions:", boxes(0))
    End Sub

    <Fact>
    Public Sub UpdateAsksAndNoDoesNothing()
        Dim main As frmMain = ShownMain()
        Dim boxes = Answering(AddressOf main.UpdateToolStripMenuItem.PerformClick, "No")
        ' After "No" the list holds only the question, so declining opens nothing further.
        Assert.Equal({"Update the current version: Current version: v1.8 Minecraft crafting guide." & Environment.NewLine & Environment.NewLine & "Check for updates?"}, boxes)
    End Sub

End Class
