''' <summary>
''' The rules, branches and error paths that the jobs rest on.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub SwitchingCategoryLeavesNoItemOfThePreviousOne()
        Dim main As frmMain = Choose("Armor")
        ' Choosing again on the same default frmMain must replace the Armor items, not add to
        ' them.
        Choose("Weapons")
        Assert.Equal({"Arrows", "Bow", "Swords"}, main.cboItem.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub ATextThatIsNoCategoryGivesTheErrorAndFillsNothing()
        ' Choose asserts no box, so typing a text that is no category shows no error by itself.
        Dim main As frmMain = Choose("Dyes")
        Dim items = main.cboItem.Items.Cast(Of String)().ToList()
        ' Clearing the selection index is what brings up the error box. The item list captured
        ' before it must stay unchanged.
        Dim boxes = Answering(Sub() main.cboClass.SelectedIndex = -1)
        Assert.Equal({"Error: No valid class selected"}, boxes)
        Assert.Equal(items, main.cboItem.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub EveryItemOfEveryCategoryCraftsATitleAndAPicture()
        Dim main As frmMain = ShownMain()
        Dim crafted As Integer = 0
        ' ToList copies each list, so the loops read a fixed snapshot while Choose and crafting
        ' change the combo boxes.
        For Each category As String In main.cboClass.Items.Cast(Of String)().ToList()
            For Each item As String In Choose(category).cboItem.Items.Cast(Of String)().ToList()
                Dim info As Form2 = MineCrafting.My.Forms.Form2
                ' Title and picture are cleared before each craft, so the checks below see what
                ' this craft set, not what the previous item left.
                info.lblItemTitle.Text = ""
                info.PictureBox1.Image = Nothing
                main.cboItem.Text = item
                Craft(main)
                Assert.True(info.lblItemTitle.Text.EndsWith(":"), category & "/" & item)
                Assert.NotNull(info.PictureBox1.Image)
                crafted += 1
            Next
        Next
        ' 102 is the total of items over all categories. A lost category or item lowers this
        ' count.
        Assert.Equal(102, crafted)
    End Sub

    <Fact>
    Public Sub CraftWithNoItemGivesTheErrorAndShowsNoNewItem()
        Dim main As frmMain = Choose("Transport", "Boat")
        Dim info As Form2 = Craft(main)
        ' Both the placeholder and an empty text count as no item chosen.
        For Each text As String In {"<Select>", ""}
            main.cboItem.Text = text
            Assert.Equal({"Error: Please choose an item to craft."}, Answering(AddressOf main.btnCraft.PerformClick))
            ' The title is still "Boat:", which proves the failed craft left Form2 untouched.
            Assert.Equal("Boat:", info.lblItemTitle.Text)
        Next
    End Sub

    <Fact>
    Public Sub CraftTipIsOffWithNoItemChosenAndResetTipStays()
        Dim main As frmMain = Choose("Blocks", "Clay")
        For Each text As String In {"<Select>", ""}
            ' The tip is first shown with a valid item, then the item is cleared and the button
            ' hovered again. The craft tip must then be empty while the ToolTip stays active for
            ' reset.
            Hover(main.btnCraft)
            main.cboItem.Text = text
            Hover(main.btnCraft)
            Hover(main.btnReset)
            Assert.Equal("", main.ToolTip1.GetToolTip(main.btnCraft))
            Assert.True(main.ToolTip1.Active)
            Assert.Equal("Press to reset the items.", main.ToolTip1.GetToolTip(main.btnReset))
            ' "Clay" is restored so the next pass starts from a valid item again.
            main.cboItem.Text = "Clay"
        Next
    End Sub

    <Fact>
    Public Sub ResetNoChangesNothing()
        Dim main As frmMain = Choose("Mechanism", "Lever")
        ' "No" answers the confirmation, and the cancellation notice after it gets OK, giving two
        ' boxes.
        Dim boxes = Answering(AddressOf main.btnReset.PerformClick, "No")
        Assert.Equal("Cancelled: Reset cancelled, inputs recovered.", boxes.Last())
        Assert.Equal(2, boxes.Count)
        Assert.Equal("Mechanism", main.cboClass.Text)
        Assert.Equal("Lever", main.cboItem.Text)
        Assert.Equal({True, True, True, True}, ItemControlsVisible(main))
    End Sub

    <Fact>
    Public Sub Form2CloseAndResetNoOnlyCloses()
        Dim main As frmMain = Choose("Wools", "Lime")
        Dim info As Form2 = Craft(main)
        ' Declining the reset shows no further box and only closes Form2.
        Assert.Single(Answering(AddressOf info.btnClose.PerformClick, "No"))
        Assert.True(info.IsDisposed)
        Assert.Equal("Wools", main.cboClass.Text)
        Assert.Equal("Lime", main.cboItem.Text)
        Assert.True(main.btnCraft.Visible)
    End Sub

End Class
