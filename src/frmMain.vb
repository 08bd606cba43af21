''' <summary>
''' Main window. Choosing a category in cboClass fills cboItem with that category's item keys.
''' btnCraft then maps the chosen key to a title and a recipe picture in Form2.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Reads only cboItem.Text, which holds a key that cboClass_SelectedIndexChanged put in the
    ''' list, and looks it up in the Select Case below. A match writes a display title into
    ''' Form2.lblItemTitle, loads the matching image from the project resources into
    ''' Form2.PictureBox1, and shows Form2. For example, choosing Food in cboClass and then Stew in
    ''' cboItem reaches the "Stew" case, which sets the title "Mushroom stew:" and the picture
    ''' My.Resources.Stew. frmMain stores nothing between clicks, so Form2's controls hold the only
    ''' record of the last pick.
    ''' </summary>
    Private Sub btnCraft_Click(sender As System.Object, e As System.EventArgs) Handles btnCraft.Click

        ' Execution carries on into the Select after this message. Neither "<Select>" nor ""
        ' matches a Case there, so Form2 keeps whatever it showed before.
        If cboItem.Text = "<Select>" Or cboItem.Text = "" Then
            ' The message box is modal, so the Select Case below runs only after the user
            ' dismisses it.
            MessageBox.Show("Please choose an item to craft.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        ' Every Case string must equal, character for character, a key added in
        ' cboClass_SelectedIndexChanged. A key that matches no Case shows nothing and gives no
        ' message. cboItem is also editable, so typed text works only if it equals a key exactly.
        Select Case cboItem.Text

            ' Each case ties together three separate strings: the key, which must equal a list
            ' entry; the title, which is free text ending in a colon; and the resource name, which
            ' must be a property of My.Resources. The compiler checks the resource name, so a
            ' misspelled one stops the build. A misspelled key or title still compiles and only
            ' changes what the user sees or whether the case is ever reached.
            Case "Helmets"
                ' Form2 is used by its type name, so Visual Basic supplies its default instance.
                ' Each pick rewrites and reshows the same window instead of opening another, and a
                ' closed window is recreated on next use. The label and picture are set before
                ' Show so the window appears with the new item.
                Form2.lblItemTitle.Text = "Helmets:"
                ' Nothing here resizes the image. How it fits the box depends on PictureBox1's own
                ' settings, so pictures of different sizes are shown as that control decides.
                Form2.PictureBox1.Image = My.Resources.Helmets
                ' Show does not block, so this handler returns at once and frmMain stays usable. A
                ' second pick while Form2 is open updates the same window in place.
                Form2.Show()

            ' Every case follows the same three steps. The order of the cases does not matter,
            ' because every key is distinct and Select Case runs only the first matching case.
            Case "Chestplates"
                Form2.lblItemTitle.Text = "Chestplates:"
                Form2.PictureBox1.Image = My.Resources.Chestplates
                Form2.Show()

            Case "Leggings"
                Form2.lblItemTitle.Text = "Leggings:"
                Form2.PictureBox1.Image = My.Resources.Leggings
                Form2.Show()

            Case "Boots"
                Form2.lblItemTitle.Text = "Boots:"
                Form2.PictureBox1.Image = My.Resources.Boots
                Form2.Show()

            ' "Wood" through "Chest" are the Basic category's keys, and each of their titles is
            ' the key followed by a colon.
            Case "Wood"
                Form2.lblItemTitle.Text = "Wood:"
                Form2.PictureBox1.Image = My.Resources.Wood
                Form2.Show()

            Case "Sticks"
                Form2.lblItemTitle.Text = "Sticks:"
                Form2.PictureBox1.Image = My.Resources.Sticks
                Form2.Show()

            Case "Torches"
                Form2.lblItemTitle.Text = "Torches:"
                ' The key is "Torches" but the resource is Torch, so a resource name cannot be
                ' derived from its key and has to be written out for each case.
                Form2.PictureBox1.Image = My.Resources.Torch
                Form2.Show()

            Case "Workbench"
                Form2.lblItemTitle.Text = "Workbench:"
                ' Here too the resource name differs from the key: Workbench reads Workbenchcraft.
                Form2.PictureBox1.Image = My.Resources.Workbenchcraft
                Form2.Show()

            Case "Furnace"
                Form2.lblItemTitle.Text = "Furnace:"
                Form2.PictureBox1.Image = My.Resources.Furnace
                Form2.Show()

            Case "Chest"
                Form2.lblItemTitle.Text = "Chest:"
                Form2.PictureBox1.Image = My.Resources.Chest
                Form2.Show()

            Case "Ores"
                Form2.lblItemTitle.Text = "Ores:"
                Form2.PictureBox1.Image = My.Resources.Ores
                Form2.Show()

            Case "Glowstone"
                Form2.lblItemTitle.Text = "Glowstone:"
                Form2.PictureBox1.Image = My.Resources.Glowstone
                Form2.Show()

            ' "Wool" is a key in the Blocks list. It is separate from the bare colour keys of the
            ' Wools category, which have their own cases further down.
            Case "Wool"
                Form2.lblItemTitle.Text = "Wool:"
                Form2.PictureBox1.Image = My.Resources.Wool
                Form2.Show()

            Case "Sandstone"
                Form2.lblItemTitle.Text = "Sandstone:"
                ' Sandstone's picture comes from the resource SandstoneBlock, not from one named
                ' after the key.
                Form2.PictureBox1.Image = My.Resources.SandstoneBlock
                Form2.Show()

            Case "TNT"
                Form2.lblItemTitle.Text = "TNT:"
                Form2.PictureBox1.Image = My.Resources.TNT
                Form2.Show()

            Case "Slabs"
                ' One key covers all four slab kinds named in this title. Unlike most cases here,
                ' the title says more than the key.
                Form2.lblItemTitle.Text = "Slabs(Cobblestone, Stone, Wood or Sandstone):"
                Form2.PictureBox1.Image = My.Resources.slabs
                Form2.Show()

            Case "Stairs"
                Form2.lblItemTitle.Text = "Stairs:"
                Form2.PictureBox1.Image = My.Resources.stairs
                Form2.Show()

            Case "Snow"
                Form2.lblItemTitle.Text = "Snow:"
                ' Snow reads Snow_block. Underscores in resource names are part of the resource
                ' file's names and do not appear in the keys.
                Form2.PictureBox1.Image = My.Resources.Snow_block
                Form2.Show()

            Case "Clay"
                Form2.lblItemTitle.Text = "Clay:"
                Form2.PictureBox1.Image = My.Resources.Clay
                Form2.Show()

            Case "Brick"
                Form2.lblItemTitle.Text = "Brick:"
                Form2.PictureBox1.Image = My.Resources.Brick
                Form2.Show()

            Case "Bookshelf"
                Form2.lblItemTitle.Text = "Bookshelf:"
                Form2.PictureBox1.Image = My.Resources.Bookshelf
                Form2.Show()

            Case "Jukebox"
                Form2.lblItemTitle.Text = "Jukebox:"
                Form2.PictureBox1.Image = My.Resources.jukebox
                Form2.Show()

            ' The key "JO lantern" is added under Blocks and differs from the displayed title
            ' "Jack O' lantern:". The title can be reworded freely, but the key must stay equal to
            ' that Add.
            Case "JO lantern"
                Form2.lblItemTitle.Text = "Jack O' lantern:"
                Form2.PictureBox1.Image = My.Resources.JOlantern
                Form2.Show()

            Case "Bowl"
                Form2.lblItemTitle.Text = "Bowl:"
                Form2.PictureBox1.Image = My.Resources.Bowl
                Form2.Show()

            Case "Cookie"
                Form2.lblItemTitle.Text = "Cookie:"
                Form2.PictureBox1.Image = My.Resources.Cookie
                Form2.Show()

            ' "Stew" is a Food key, and its title adds the word Mushroom that the key leaves out.
            Case "Stew"
                Form2.lblItemTitle.Text = "Mushroom stew:"
                Form2.PictureBox1.Image = My.Resources.Stew
                Form2.Show()

            Case "Bread"
                Form2.lblItemTitle.Text = "Bread:"
                Form2.PictureBox1.Image = My.Resources.Bread
                Form2.Show()

            Case "Doors"
                Form2.lblItemTitle.Text = "Doors:"
                Form2.PictureBox1.Image = My.Resources.Doors
                Form2.Show()

            ' The key has a space, but the resource name GoldApple does not.
            Case "Gold apple"
                Form2.lblItemTitle.Text = "Gold apple:"
                Form2.PictureBox1.Image = My.Resources.GoldApple
                Form2.Show()

            Case "Pressure plates"
                Form2.lblItemTitle.Text = "Pressure plates:"
                Form2.PictureBox1.Image = My.Resources.pressureplatesNEW
                Form2.Show()

            Case "Button"
                ' The key is just "Button"; the material appears only in the displayed title.
                Form2.lblItemTitle.Text = "Button (stone):"
                Form2.PictureBox1.Image = My.Resources.Button
                Form2.Show()

            Case "Redstone torch"
                Form2.lblItemTitle.Text = "Redstone torch:"
                Form2.PictureBox1.Image = My.Resources.Redstone_Torch
                Form2.Show()

            Case "Lever"
                Form2.lblItemTitle.Text = "Lever:"
                Form2.PictureBox1.Image = My.Resources.Lever
                Form2.Show()

            ' "Minerals" is added under Misc, not under Blocks with "Ores", so the two are reached
            ' from different categories.
            Case "Minerals"
                Form2.lblItemTitle.Text = "Minerals:"
                Form2.PictureBox1.Image = My.Resources.Minerals
                Form2.Show()

            Case "Painting"
                Form2.lblItemTitle.Text = "Painting:"
                Form2.PictureBox1.Image = My.Resources.Painting
                Form2.Show()

            Case "Sign"
                Form2.lblItemTitle.Text = "Sign:"
                Form2.PictureBox1.Image = My.Resources.Sign
                Form2.Show()

            Case "Ladder"
                Form2.lblItemTitle.Text = "Ladder:"
                Form2.PictureBox1.Image = My.Resources.Ladder
                Form2.Show()

            Case "Paper"
                Form2.lblItemTitle.Text = "Paper:"
                Form2.PictureBox1.Image = My.Resources.Paper
                Form2.Show()

            Case "Book"
                Form2.lblItemTitle.Text = "Book:"
                Form2.PictureBox1.Image = My.Resources.Book
                Form2.Show()

            Case "Fence"
                Form2.lblItemTitle.Text = "Fence:"
                Form2.PictureBox1.Image = My.Resources.Fence
                Form2.Show()

            Case "Shears"
                Form2.lblItemTitle.Text = "Shears:"
                Form2.PictureBox1.Image = My.Resources.shears
                Form2.Show()

            Case "Axes"
                Form2.lblItemTitle.Text = "Axes:"
                Form2.PictureBox1.Image = My.Resources.Axes
                Form2.Show()

            Case "Pickaxes"
                Form2.lblItemTitle.Text = "Pickaxes:"
                Form2.PictureBox1.Image = My.Resources.PickAxes
                Form2.Show()

            Case "Shovels"
                Form2.lblItemTitle.Text = "Shovels:"
                Form2.PictureBox1.Image = My.Resources.Shovels
                Form2.Show()

            Case "Hoes"
                Form2.lblItemTitle.Text = "Hoes:"
                Form2.PictureBox1.Image = My.Resources.Hoes
                Form2.Show()

            ' A ComboBox item shows an ampersand as typed, so the key must match "Flint & steel"
            ' literally. Only the title spells out "and".
            Case "Flint & steel"
                Form2.lblItemTitle.Text = "Flint and steel:"
                Form2.PictureBox1.Image = My.Resources.Flints
                Form2.Show()

            Case "Bucket"
                Form2.lblItemTitle.Text = "Bucket:"
                Form2.PictureBox1.Image = My.Resources.Bucket
                Form2.Show()

            Case "Compass"
                Form2.lblItemTitle.Text = "Compass:"
                Form2.PictureBox1.Image = My.Resources.Compass
                Form2.Show()

            Case "Clock"
                Form2.lblItemTitle.Text = "Clock:"
                Form2.PictureBox1.Image = My.Resources.Clock
                Form2.Show()

            ' Fishing rod reads the resource Rod, and Map below reads Maps. Key and resource names
            ' again differ.
            Case "Fishing rod"
                Form2.lblItemTitle.Text = "Fishing rod:"
                Form2.PictureBox1.Image = My.Resources.Rod
                Form2.Show()

            Case "Map"
                Form2.lblItemTitle.Text = "Map:"
                Form2.PictureBox1.Image = My.Resources.Maps
                Form2.Show()

            Case "Minecart"
                Form2.lblItemTitle.Text = "Minecart:"
                Form2.PictureBox1.Image = My.Resources.Minecart
                Form2.Show()

            ' The cart keys are shortened forms: "Powered cart" and "Storage cart" display
            ' "Powered minecart:" and "Storage minecart:".
            Case "Powered cart"
                Form2.lblItemTitle.Text = "Powered minecart:"
                Form2.PictureBox1.Image = My.Resources.PoweredCart
                Form2.Show()

            Case "Note block"
                Form2.lblItemTitle.Text = "Note block:"
                Form2.PictureBox1.Image = My.Resources.Note_Block
                Form2.Show()

            Case "Storage cart"
                Form2.lblItemTitle.Text = "Storage minecart:"
                Form2.PictureBox1.Image = My.Resources.Storagecart
                Form2.Show()

            Case "Tracks"
                Form2.lblItemTitle.Text = "Tracks:"
                Form2.PictureBox1.Image = My.Resources.Tracks
                Form2.Show()

            ' The keys say tracks, but the resources say rail: PoweredRail here and Detector_Rail
            ' below.
            Case "Powered tracks"
                Form2.lblItemTitle.Text = "Powered tracks:"
                Form2.PictureBox1.Image = My.Resources.PoweredRail
                Form2.Show()

            Case "Detector tracks"
                Form2.lblItemTitle.Text = "Detector tracks:"
                Form2.PictureBox1.Image = My.Resources.Detector_Rail
                Form2.Show()

            Case "Trap doors"
                Form2.lblItemTitle.Text = "Trap doors:"
                Form2.PictureBox1.Image = My.Resources.TrapDoors
                Form2.Show()

            ' Piston and Sticky piston are separate keys. Select Case compares whole strings, so
            ' "Piston" never matches "Sticky piston".
            Case "Piston"
                Form2.lblItemTitle.Text = "Piston:"
                Form2.PictureBox1.Image = My.Resources.piston
                Form2.Show()

            Case "Sticky piston"
                Form2.lblItemTitle.Text = "Sticky piston:"
                Form2.PictureBox1.Image = My.Resources.stickypiston
                Form2.Show()

            Case "Boat"
                Form2.lblItemTitle.Text = "Boat:"
                Form2.PictureBox1.Image = My.Resources.boat
                Form2.Show()

            Case "Swords"
                Form2.lblItemTitle.Text = "Swords:"
                Form2.PictureBox1.Image = My.Resources.Swords
                Form2.Show()

            Case "Bow"
                Form2.lblItemTitle.Text = "Bow:"
                Form2.PictureBox1.Image = My.Resources.Bow
                Form2.Show()

            Case "Arrows"
                Form2.lblItemTitle.Text = "Arrows:"
                Form2.PictureBox1.Image = My.Resources.Arrows
                Form2.Show()

            Case "Sugar"
                Form2.lblItemTitle.Text = "Sugar:"
                Form2.PictureBox1.Image = My.Resources.Sugar
                Form2.Show()

            Case "Cake"
                Form2.lblItemTitle.Text = "Cake:"
                Form2.PictureBox1.Image = My.Resources.Cake
                Form2.Show()

            Case "Dispenser"
                Form2.lblItemTitle.Text = "Dispenser:"
                Form2.PictureBox1.Image = My.Resources.Dispenser
                Form2.Show()

            ' The dye keys end in " dye", so they never match the bare colour keys from the Wools
            ' list even though both use the same colour words.
            Case "Cyan dye"
                Form2.lblItemTitle.Text = "Cyan dye:"
                Form2.PictureBox1.Image = My.Resources.Cyan_dye
                Form2.Show()

            Case "Gray dye"
                Form2.lblItemTitle.Text = "Gray dye:"
                Form2.PictureBox1.Image = My.Resources.Gray_dye
                Form2.Show()

            Case "Light blue dye"
                Form2.lblItemTitle.Text = "Light blue dye:"
                Form2.PictureBox1.Image = My.Resources.Light_blue_dye
                Form2.Show()

            Case "Light gray dye"
                Form2.lblItemTitle.Text = "Light gray dye:"
                Form2.PictureBox1.Image = My.Resources.Light_gray_dye
                Form2.Show()

            Case "Lime dye"
                Form2.lblItemTitle.Text = "Lime dye:"
                Form2.PictureBox1.Image = My.Resources.Lime_dye
                Form2.Show()

            ' The key here, the Add in the Dyes case, and the Magneta_dye resource all use this
            ' exact spelling, so changing one means changing the others.
            Case "Magneta dye"
                Form2.lblItemTitle.Text = "Magneta dye:"
                Form2.PictureBox1.Image = My.Resources.Magneta_dye
                Form2.Show()

            Case "Orange dye"
                Form2.lblItemTitle.Text = "Orange dye:"
                Form2.PictureBox1.Image = My.Resources.Orange_dye
                Form2.Show()

            Case "Pink dye"
                Form2.lblItemTitle.Text = "Pink dye:"
                Form2.PictureBox1.Image = My.Resources.Pink_dye
                Form2.Show()

            Case "Purple dye"
                Form2.lblItemTitle.Text = "Purple dye:"
                Form2.PictureBox1.Image = My.Resources.Purple_dye
                Form2.Show()

            Case "Red dye"
                Form2.lblItemTitle.Text = "Red dye:"
                Form2.PictureBox1.Image = My.Resources.Red_dye
                Form2.Show()

            Case "White dye"
                Form2.lblItemTitle.Text = "White dye:"
                Form2.PictureBox1.Image = My.Resources.White_dye
                Form2.Show()

            Case "Yellow dye"
                Form2.lblItemTitle.Text = "Yellow dye:"
                Form2.PictureBox1.Image = My.Resources.Yellow_dye
                Form2.Show()

            ' Bone meal has no " dye" suffix, but it is added in the Dyes list, so it is reached
            ' from that category.
            Case "Bone meal"
                Form2.lblItemTitle.Text = "Bone meal:"
                Form2.PictureBox1.Image = My.Resources.Bone_Meal
                Form2.Show()

            ' From here to "Green", the keys are bare colour words from the Wools list, and each
            ' title appends " wool:". For example, picking Wools then Cyan reaches this case and
            ' shows "Cyan wool:" with My.Resources.Cyan. Picking Dyes then Cyan dye reaches the
            ' earlier "Cyan dye" case instead.
            Case "Cyan"
                Form2.lblItemTitle.Text = "Cyan wool:"
                Form2.PictureBox1.Image = My.Resources.Cyan
                Form2.Show()

            Case "Light blue"
                Form2.lblItemTitle.Text = "Light blue wool:"
                Form2.PictureBox1.Image = My.Resources.Light_Blue
                Form2.Show()

            Case "Light gray"
                Form2.lblItemTitle.Text = "Light gray wool:"
                Form2.PictureBox1.Image = My.Resources.Light_gray
                Form2.Show()

            Case "Lime"
                Form2.lblItemTitle.Text = "Lime wool:"
                Form2.PictureBox1.Image = My.Resources.Lime
                Form2.Show()

            Case "Magneta"
                Form2.lblItemTitle.Text = "Magneta wool:"
                Form2.PictureBox1.Image = My.Resources.Magneta
                Form2.Show()

            Case "Orange"
                Form2.lblItemTitle.Text = "Orange wool:"
                Form2.PictureBox1.Image = My.Resources.Orange
                Form2.Show()

            Case "Pink"
                Form2.lblItemTitle.Text = "Pink wool:"
                Form2.PictureBox1.Image = My.Resources.Pink
                Form2.Show()

            Case "Purple"
                Form2.lblItemTitle.Text = "Purple wool:"
                Form2.PictureBox1.Image = My.Resources.Purple
                Form2.Show()

            Case "Red"
                Form2.lblItemTitle.Text = "Red wool:"
                Form2.PictureBox1.Image = My.Resources.Red
                Form2.Show()

            Case "Yellow"
                Form2.lblItemTitle.Text = "Yellow wool:"
                Form2.PictureBox1.Image = My.Resources.Yellow
                Form2.Show()

            Case "Black"
                Form2.lblItemTitle.Text = "Black wool:"
                ' Names in Visual Basic are not case-sensitive, so black here and gray below
                ' resolve to the resource properties whatever their letter case. Those properties
                ' must still exist in the resource file.
                Form2.PictureBox1.Image = My.Resources.black
                Form2.Show()

            Case "Brown"
                Form2.lblItemTitle.Text = "Brown wool:"
                Form2.PictureBox1.Image = My.Resources.Brown
                Form2.Show()

            Case "Blue"
                Form2.lblItemTitle.Text = "Blue wool:"
                Form2.PictureBox1.Image = My.Resources.Blue
                Form2.Show()

            Case "Gray"
                Form2.lblItemTitle.Text = "Gray wool:"
                Form2.PictureBox1.Image = My.Resources.gray
                Form2.Show()

            Case "Green"
                Form2.lblItemTitle.Text = "Green wool:"
                Form2.PictureBox1.Image = My.Resources.Green
                Form2.Show()

            ' The remaining cases come from several lists: Redstone repeater, Glass pane and Iron
            ' bars from Mechanism, Bed and Fence gate from Misc, and Stone brick from Blocks.
            Case "Redstone repeater"
                Form2.lblItemTitle.Text = "Redstone repeater:"
                Form2.PictureBox1.Image = My.Resources.RedstoneRepeater
                Form2.Show()

            Case "Bed"
                Form2.lblItemTitle.Text = "Bed:"
                Form2.PictureBox1.Image = My.Resources.Bed
                Form2.Show()

            Case "Stone brick"
                Form2.lblItemTitle.Text = "Stone brick:"
                Form2.PictureBox1.Image = My.Resources.Stone_brick
                Form2.Show()

            Case "Glass pane"
                Form2.lblItemTitle.Text = "Glass pane:"
                Form2.PictureBox1.Image = My.Resources.glass_pane
                Form2.Show()

            Case "Iron bars"
                Form2.lblItemTitle.Text = "Iron bars:"
                Form2.PictureBox1.Image = My.Resources.iron_bars
                Form2.Show()

            Case "Fence gate"
                Form2.lblItemTitle.Text = "Fence gate:"
                Form2.PictureBox1.Image = My.Resources.Fence_gate
                Form2.Show()

        End Select

    End Sub

    ''' <summary>
    ''' Each Case string must equal one of the eleven entries the designer adds to cboClass. Both
    ''' combo boxes are Sorted, so the lists show alphabetically whatever order the Adds below use.
    ''' </summary>
    Private Sub cboClass_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboClass.SelectedIndexChanged

        ' The handler branches on cboClass.Text, not on an index, so each Case must equal the
        ' designer's entry exactly. Any other text falls to Case Else.
        Select Case cboClass.Text

            ' Every category case repeats the same steps: show the four controls, clear cboItem,
            ' set the placeholder, then add that category's keys. A new category needs all of
            ' these steps, plus a case in btnCraft_Click for each key it adds.
            Case "Basic"
                ' These four controls start hidden in the designer. Any valid category shows them,
                ' and btnReset_Click hides them again.
                lblItem.Visible = True
                cboItem.Visible = True
                btnCraft.Visible = True
                btnReset.Visible = True
                ' The list is cleared first so that switching category never leaves keys from the
                ' previous one. The placeholder text is set after clearing. btnCraft_Click and
                ' btnCraft_MouseHover both test for "<Select>" literally, so every spelling of it
                ' must stay the same.
                cboItem.Items.Clear()
                cboItem.Text = "<Select>"
                ' These six keys match the cases from "Wood" to "Chest" in btnCraft_Click.
                cboItem.Items.Add("Wood")
                cboItem.Items.Add("Sticks")
                cboItem.Items.Add("Torches")
                cboItem.Items.Add("Workbench")
                cboItem.Items.Add("Furnace")
                cboItem.Items.Add("Chest")

            ' The Blocks keys have cases scattered through btnCraft_Click. Stone brick's case sits
            ' near the end, after the wool colours.
            Case "Blocks"
                lblItem.Visible = True
                cboItem.Visible = True
                btnCraft.Visible = True
                btnReset.Visible = True
                cboItem.Items.Clear()
                cboItem.Text = "<Select>"
                cboItem.Items.Add("Ores")
                cboItem.Items.Add("Glowstone")
                cboItem.Items.Add("Wool")
                cboItem.Items.Add("TNT")
                cboItem.Items.Add("Slabs")
                cboItem.Items.Add("Stairs")
                cboItem.Items.Add("Snow")
                cboItem.Items.Add("Clay")
                cboItem.Items.Add("Brick")
                cboItem.Items.Add("Bookshelf")
                ' The "JO lantern" key lives in this list, not under Food.
                cboItem.Items.Add("JO lantern")
                cboItem.Items.Add("Sandstone")
                cboItem.Items.Add("Stone brick")

            ' Every key in this list ends in " dye" except Bone meal. That suffix keeps these keys
            ' apart from the Wools keys.
            Case "Dyes"
                lblItem.Visible = True
                cboItem.Visible = True
                btnCraft.Visible = True
                btnReset.Visible = True
                cboItem.Items.Clear()
                cboItem.Text = "<Select>"
                cboItem.Items.Add("Cyan dye")
                cboItem.Items.Add("Gray dye")
                cboItem.Items.Add("Light blue dye")
                cboItem.Items.Add("Light gray dye")
                cboItem.Items.Add("Lime dye")
                cboItem.Items.Add("Orange dye")
                cboItem.Items.Add("Pink dye")
                cboItem.Items.Add("Purple dye")
                cboItem.Items.Add("Red dye")
                cboItem.Items.Add("White dye")
                cboItem.Items.Add("Yellow dye")
                cboItem.Items.Add("Magneta dye")
                cboItem.Items.Add("Bone meal")

            ' Only Swords, Bow and Arrows are offered here, and each matches a case of the same
            ' name.
            Case "Weapons"
                lblItem.Visible = True
                cboItem.Visible = True
                btnCraft.Visible = True
                btnReset.Visible = True
                cboItem.Items.Clear()
                cboItem.Text = "<Select>"
                cboItem.Items.Add("Swords")
                cboItem.Items.Add("Bow")
                cboItem.Items.Add("Arrows")

            ' These four keys match the first four cases in btnCraft_Click.
            Case "Armor"
                lblItem.Visible = True
                cboItem.Visible = True
                btnCraft.Visible = True
                btnReset.Visible = True
                cboItem.Items.Clear()
                cboItem.Text = "<Select>"
                cboItem.Items.Add("Helmets")
                cboItem.Items.Add("Chestplates")
                cboItem.Items.Add("Leggings")
                cboItem.Items.Add("Boots")

            ' Each key here is a bare colour word handled by the wool cases. The single "Wool" key
            ' belongs to Blocks, not to this list.
            Case "Wools"
                lblItem.Visible = True
                cboItem.Visible = True
                btnCraft.Visible = True
                btnReset.Visible = True
                cboItem.Items.Clear()
                cboItem.Text = "<Select>"
                cboItem.Items.Add("Black")
                cboItem.Items.Add("Blue")
                cboItem.Items.Add("Brown")
                cboItem.Items.Add("Cyan")
                cboItem.Items.Add("Gray")
                cboItem.Items.Add("Green")
                cboItem.Items.Add("Light blue")
                cboItem.Items.Add("Light gray")
                cboItem.Items.Add("Lime")
                cboItem.Items.Add("Magneta")
                cboItem.Items.Add("Orange")
                cboItem.Items.Add("Pink")
                cboItem.Items.Add("Purple")
                cboItem.Items.Add("Red")
                cboItem.Items.Add("Yellow")

            ' "Powered cart" and "Storage cart" must match their shortened case keys, not the
            ' longer titles those cases display.
            Case "Transport"
                lblItem.Visible = True
                cboItem.Visible = True
                btnCraft.Visible = True
                btnReset.Visible = True
                cboItem.Items.Clear()
                cboItem.Text = "<Select>"
                cboItem.Items.Add("Minecart")
                cboItem.Items.Add("Powered cart")
                cboItem.Items.Add("Storage cart")
                cboItem.Items.Add("Tracks")
                cboItem.Items.Add("Boat")
                cboItem.Items.Add("Powered tracks")
                cboItem.Items.Add("Detector tracks")

            Case "Tools"
                lblItem.Visible = True
                cboItem.Visible = True
                btnCraft.Visible = True
                btnReset.Visible = True
                cboItem.Items.Clear()
                cboItem.Text = "<Select>"
                cboItem.Items.Add("Axes")
                cboItem.Items.Add("Pickaxes")
                cboItem.Items.Add("Shovels")
                cboItem.Items.Add("Hoes")
                cboItem.Items.Add("Flint & steel")
                cboItem.Items.Add("Bucket")
                cboItem.Items.Add("Compass")
                cboItem.Items.Add("Clock")
                cboItem.Items.Add("Fishing rod")
                cboItem.Items.Add("Map")
                cboItem.Items.Add("Shears")

            ' Fence and Fence gate are separate keys. Whole-string matching in btnCraft_Click
            ' keeps them apart.
            Case "Misc"
                lblItem.Visible = True
                cboItem.Visible = True
                btnCraft.Visible = True
                btnReset.Visible = True
                cboItem.Items.Clear()
                cboItem.Text = "<Select>"
                cboItem.Items.Add("Minerals")
                cboItem.Items.Add("Painting")
                cboItem.Items.Add("Sign")
                cboItem.Items.Add("Ladder")
                cboItem.Items.Add("Paper")
                cboItem.Items.Add("Book")
                cboItem.Items.Add("Fence")
                cboItem.Items.Add("Bed")
                cboItem.Items.Add("Fence gate")

            ' Besides redstone parts, this list also holds Glass pane and Iron bars, so those
            ' items are reached through Mechanism.
            Case "Mechanism"
                lblItem.Visible = True
                cboItem.Visible = True
                btnCraft.Visible = True
                btnReset.Visible = True
                cboItem.Items.Clear()
                cboItem.Text = "<Select>"
                cboItem.Items.Add("Doors")
                cboItem.Items.Add("Pressure plates")
                cboItem.Items.Add("Button")
                cboItem.Items.Add("Redstone torch")
                cboItem.Items.Add("Redstone repeater")
                cboItem.Items.Add("Jukebox")
                cboItem.Items.Add("Note block")
                cboItem.Items.Add("Lever")
                cboItem.Items.Add("Dispenser")
                cboItem.Items.Add("Trap doors")
                cboItem.Items.Add("Piston")
                cboItem.Items.Add("Sticky piston")
                cboItem.Items.Add("Glass pane")
                cboItem.Items.Add("Iron bars")

            ' Stew is listed here under its short key, and btnCraft_Click expands it to "Mushroom
            ' stew:" in the title.
            Case "Food"
                lblItem.Visible = True
                cboItem.Visible = True
                btnCraft.Visible = True
                btnReset.Visible = True
                cboItem.Items.Clear()
                cboItem.Text = "<Select>"
                cboItem.Items.Add("Bowl")
                cboItem.Items.Add("Stew")
                cboItem.Items.Add("Bread")
                cboItem.Items.Add("Cookie")
                cboItem.Items.Add("Gold apple")
                cboItem.Items.Add("Sugar")
                cboItem.Items.Add("Cake")

            ' Reached for any text that is not one of the categories, including the "<Select>"
            ' placeholder.
            Case Else
                ' Only a message is shown. The four controls and cboItem's current list are left
                ' as they were, so after an invalid category the previous category's items can
                ' still be crafted.
                MessageBox.Show("No valid class selected", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Select
    End Sub

    ''' <summary>
    ''' Asks for confirmation and acts only on a Yes answer.
    ''' </summary>
    Private Sub btnReset_Click(sender As System.Object, e As System.EventArgs) Handles btnReset.Click

        ' With YesNo buttons the dialog returns Yes or No, so the Else branch below handles the No
        ' answer.
        Dim DR As DialogResult = MessageBox.Show("Are you sure you'd like to reset the fields?", "Confirm reset", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If DR = DialogResult.Yes Then

            ' Only cboClass's text and the visibility of four controls are reset. cboItem keeps
            ' its items and text until the next category pick replaces them. btnReset hides itself
            ' and comes back only when a valid category is chosen.
            cboClass.Text = "<Select>"
            cboItem.Visible = False
            lblItem.Visible = False
            btnCraft.Visible = False
            btnReset.Visible = False
            ' This confirmation appears after the controls are already hidden, so the user sees
            ' the reset form behind it.
            MessageBox.Show("Fields were reset.", "Successful", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else

            ' The No branch changes nothing, so every field stays as it was.
            MessageBox.Show("Reset cancelled, inputs recovered.", "Cancelled", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    ''' <summary>
    ''' Load does nothing, so the form opens in exactly the state the designer gives it.
    ''' </summary>
    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The page opens in a separate process, and this handler returns without waiting for it.
    ''' </summary>
    Private Sub DonateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DonateToolStripMenuItem.Click

        ' Process.Start hands the URI to the shell, which opens whatever is registered for its
        ' scheme. If no handler is registered it throws, and nothing here catches the exception.
        System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID")

    End Sub

    ''' <summary>
    ''' Builds one modal message by joining lines with Environment.NewLine; a doubled NewLine leaves
    ''' a blank line. The numbered steps in the text follow the order the handlers require: category
    ''' first, then item, then the craft button.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        ' The version text here must match the one in UpdateToolStripMenuItem_Click.
        MessageBox.Show("This Minecraft application was created by Jordan Reeves." & Environment.NewLine & "v1.8" & Environment.NewLine & Environment.NewLine & _
                        "Instructions:" & Environment.NewLine & _
                        "1. Select your item class, e.g. Tools." & Environment.NewLine & _
                        "2. Select your item, e.g. Axe." & Environment.NewLine & _
                        "3. Press the craft button." & Environment.NewLine & Environment.NewLine & _
                        "If you would like to ask questions, have queries or any other issues, please contact me via the 'contact' tab." & Environment.NewLine & Environment.NewLine & _
                        "All images, icons, and information used are for entertainment purposes only and i do not intend to break any copyright laws.", "About - Minecraft - Craft guide", MessageBoxButtons.OK, MessageBoxIcon.Question)

    End Sub

    ''' <summary>
    ''' Does nothing. Each menu item's own Click handler carries its action.
    ''' </summary>
    Private Sub MenuStrip1_ItemClicked(sender As Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    ''' <summary>
    ''' Clicking Contact opens its dropdown through the menu strip itself. The Email, Skype and Blog
    ''' items carry the actions.
    ''' </summary>
    Private Sub ContactToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ContactToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' The address is passed as a mailto URI, so the mail program opens a new message to it, with
    ''' no subject or body added.
    ''' </summary>
    Private Sub EmailToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EmailToolStripMenuItem.Click

        ' Needs a handler registered for mailto; otherwise Process.Start throws, as in
        ' DonateToolStripMenuItem_Click.
        System.Diagnostics.Process.Start("mailto:jordan.reeves@mail.example")

    End Sub

    ''' <summary>
    ''' Uses the same shell launch as DonateToolStripMenuItem_Click, here with an http address, so
    ''' it has the same need for a registered handler.
    ''' </summary>
    Private Sub BlogToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BlogToolStripMenuItem.Click

        System.Diagnostics.Process.Start("http://www.jordanreeves.example")

    End Sub

    Private Sub Sollenia1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub SkypeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SkypeToolStripMenuItem.Click

        ' The skype scheme opens only if an application has registered it; otherwise Process.Start
        ' throws, as in DonateToolStripMenuItem_Click.
        System.Diagnostics.Process.Start("skype:jordanreeves?call")

    End Sub

    ''' <summary>
    ''' Nothing here reads or compares a version. The dialog shows fixed text and, on Yes, only
    ''' opens a page.
    ''' </summary>
    Private Sub UpdateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UpdateToolStripMenuItem.Click

        ' The version text "v1.8" also appears in the About message, so change both together.
        Dim DR As DialogResult = MessageBox.Show("Current version: v1.8 Minecraft crafting guide." & Environment.NewLine & Environment.NewLine & "Check for updates?", "Update the current version", MessageBoxButtons.YesNo)

        If DR = DialogResult.Yes Then

            ' Only a Yes answer opens the page. Any other result leaves the application as it is.
            System.Diagnostics.Process.Start("http://www.mediafire.com/minecraftapp")

        End If

    End Sub

    ''' <summary>
    ''' Runs when the pointer rests over btnCraft, so the tip reflects cboItem's text at that moment
    ''' rather than when the item was chosen.
    ''' </summary>
    Private Sub btnCraft_MouseHover(sender As Object, e As System.EventArgs) Handles btnCraft.MouseHover

        ' With no item chosen only btnCraft's tip is removed, so btnReset's tip stays on ToolTip1.
        If cboItem.Text = "<Select>" Or cboItem.Text = "" Then

            ' Passing Nothing removes btnCraft's entry from ToolTip1, so no hint appears while no
            ' item is chosen.
            ToolTip1.SetToolTip(btnCraft, Nothing)

        Else

            ' This runs on every hover. Setting the same text again replaces the earlier entry for
            ' btnCraft and adds nothing new.
            ToolTip1.SetToolTip(btnCraft, "Press to get crafting details!")

        End If

    End Sub

    ''' <summary>
    ''' Unlike btnCraft's handler, this one has no condition, so btnReset gets the same tip on every
    ''' hover whatever the fields hold.
    ''' </summary>
    Private Sub btnReset_MouseHover(sender As Object, e As System.EventArgs) Handles btnReset.MouseHover

        ' The tip is registered on the first hover.
        ToolTip1.SetToolTip(btnReset, "Press to reset the items.")

    End Sub

End Class
