''' <summary>
''' The tests build an arm9.bin, and sometimes an overlay file, in which Nell's pointer slots lead
''' to rows of 32 signed values. They open the files through the menus and pick power, skill and
''' unit to check which slot and row the editor reads. They then press Save and compare the whole
''' written file with bytes built by the same Driver helpers. Any slot a test does not set leads to
''' a zero row at Decoy, so reading the wrong slot shows zeros instead of the expected values.
''' </summary>
Public Class DataTests

    <Fact>
    Sub CoPowerReadsThePointerAt333()
        Dim arm As Byte() = NewArm9()
        SetPointer(arm, 333, ArmBase + &H2000)
        SetRow(arm, &H2000, Values())
        Dim main As form_Main = Opened(arm)

        ' Index 1 reads slot 333, which is 128 bytes after slot 205, the slot read on opening. The
        ' offset box shows the pointer minus ArmBase in hex, so ArmBase + &H2000 shows as 2000.
        main.list_When.SelectedIndex = 1
        Assert.Equal("2000", main.box_Offset.Text)
        Assert.Equal(Values(), Shown(main))
    End Sub

    <Fact>
    Sub MovementCostsFollowSkillPowerAndUnit()
        Dim arm As Byte() = NewArm9()
        ' Pathfinder (skill 3) with CO Super / Tag (power 3): 229 + 4 x 2 + 128 x 2 = 493.
        SetPointer(arm, 493, ArmBase + &H3000)
        ' Values(3) differs from the unit row written next, so the test can tell which of the two
        ' rows is shown.
        SetRow(arm, &H3000, Values(3))
        ' Tires is unit 4: its row is 96 bytes on.
        SetRow(arm, &H3000 + 96, Values())
        Dim main As form_Main = NewMainForm()
        main.menu_Movement.PerformClick()
        OpenWith(main.menu_Arm, WriteTemp("arm9.bin", arm))
        Assert.True(main.list_Units.Enabled)

        main.drop_Skills.SelectedIndex = 2
        main.list_When.SelectedIndex = 2
        Assert.Equal(Values(3), Shown(main))
        ' Index 3 is the fourth unit, so its row starts 3 x 32 = 96 bytes after the pointer. The
        ' offset box still shows the pointer itself.
        main.list_Units.SelectedIndex = 3
        Assert.Equal("3000", main.box_Offset.Text)
        Assert.Equal(Values(), Shown(main))
    End Sub

    <Fact>
    Sub OverlayLoadsFromTheOverlayFileUntilArm9IsChosenAgain()
        Dim arm As Byte() = NewArm9()
        SetPointer(arm, 205, OverlayBase + &H400)
        Dim overlay(&H1000) As Byte
        SetRow(overlay, &H400, Values())
        Dim main As form_Main = Opened(arm)

        OpenWith(main.menu_Overlay, WriteTemp("overlay_0000.bin", overlay))
        ' Opening the overlay switches list_Convert to index 1, which shows offsets relative to
        ' OverlayBase: the pointer OverlayBase + &H400 shows as 400.
        Assert.Equal(1, main.list_Convert.SelectedIndex)
        Assert.Equal("400", main.box_Offset.Text)
        Assert.Equal(Values(), Shown(main))

        ' Index 0 converts back to arm9 addresses, so the same pointer now shows as OverlayBase +
        ' &H400 - ArmBase in hex.
        main.list_Convert.SelectedIndex = 0
        Assert.Equal(Hex(OverlayBase + &H400 - ArmBase), main.box_Offset.Text)
    End Sub

    <Fact>
    Sub OffsetPastTheFileShowsZerosAndSavesOnlyThePointer()
        Dim arm As Byte() = NewArm9()
        SetPointer(arm, 205, ArmBase + &H2000)
        SetRow(arm, &H2000, Values())
        ' An offset of 1,600,000 lies past the 1,450,000-byte file, so slot 333's row cannot be
        ' read and the boxes show zeros.
        SetPointer(arm, 333, ArmBase + 1600000)
        Dim path As String = Nothing
        Dim main As form_Main = Opened(arm, path)

        main.list_When.SelectedIndex = 1
        Assert.All(Shown(main), Sub(v) Assert.Equal(0, v))

        ' &H180000 is 1,572,864, which is still past the file, so Save writes only the pointer and
        ' no row bytes.
        main.box_Offset.Text = "180000"
        Assert.Equal("Data Saved: Only the offset has been saved!",
                     MessageShownBy(AddressOf main.button_Save.PerformClick))
        SetPointer(arm, 333, ArmBase + &H180000)
        Assert.Equal(arm, IO.File.ReadAllBytes(path))
    End Sub

    <Fact>
    Sub SaveWritesThePointerAndTheEditedRow()
        Dim arm As Byte() = NewArm9()
        Dim path As String = Nothing
        Dim main As form_Main = Opened(arm, path)
        ' Index 2 targets slot 461, which is 256 bytes after slot 205.
        main.list_When.SelectedIndex = 2

        Dim edited As NumericUpDown() = Boxes(main)
        For k As Integer = 0 To 31
            edited(k).Value = Values()(k)
        Next
        main.box_Offset.Text = "4A00"
        Assert.Equal("Data Saved: The selected data has been saved!",
                     MessageShownBy(AddressOf main.button_Save.PerformClick))

        SetPointer(arm, 461, ArmBase + &H4A00)
        SetRow(arm, &H4A00, Values())
        ' The value -56 at index 6 is stored as its unsigned byte, -56 + 256 = 200.
        Assert.Equal(200, arm(&H4A00 + 6))
        Assert.Equal(arm, IO.File.ReadAllBytes(path))
    End Sub

    <Fact>
    Sub MovementSaveWritesThePointerAndTheUnitRowIntoTheOverlay()
        Dim arm As Byte() = NewArm9(OverlayBase)
        ' Pathfinder (skill 3) with CO Super / Tag (power 3): 229 + 4 x 2 + 128 x 2 = 493.
        SetPointer(arm, 493, OverlayBase + &H400)
        Dim overlay(&H1000) As Byte
        ' Tires is unit 4: its row is 96 bytes on.
        SetRow(overlay, &H400 + 96, Values())
        Dim main As form_Main = NewMainForm()
        main.menu_Movement.PerformClick()
        Dim armPath As String = WriteTemp("arm9.bin", arm)
        OpenWith(main.menu_Arm, armPath)
        Dim overlayPath As String = WriteTemp("overlay_0000.bin", overlay)
        OpenWith(main.menu_Overlay, overlayPath)

        main.drop_Skills.SelectedIndex = 2
        main.list_When.SelectedIndex = 2
        main.list_Units.SelectedIndex = 3
        Assert.Equal(Values(), Shown(main))
        ' Once the overlay is loaded, the offset box is overlay-relative. Typing "800" therefore
        ' saves the pointer OverlayBase + &H800 into arm9.bin and writes the edited unit row into
        ' the overlay at &H800 + 96.
        main.number_City.Value = 100
        main.box_Offset.Text = "800"
        Assert.Equal("Data Saved: The selected data has been saved!",
                     MessageShownBy(AddressOf main.button_Save.PerformClick))

        SetPointer(arm, 493, OverlayBase + &H800)
        Assert.Equal(arm, IO.File.ReadAllBytes(armPath))
        Dim saved As Integer() = Values()
        saved(6) = 100
        Assert.Equal(saved, Shown(main))
        ' The old row at &H400 + 96 is left in place; only the new location is written.
        SetRow(overlay, &H800 + 96, saved)
        Assert.Equal(overlay, IO.File.ReadAllBytes(overlayPath))
    End Sub

    <Fact>
    Sub OnlySaveOffsetWritesThePointerAndReloads()
        Dim arm As Byte() = NewArm9()
        SetRow(arm, &H5000, Values())
        Dim path As String = Nothing
        Dim main As form_Main = Opened(arm, path)
        main.number_Plain.Value = 9

        ' The edit to Plain is lost. With the tick set, Save stores only the pointer, clears the
        ' tick and reloads the row from &H5000, which is why Shown matches Values().
        main.tick_Only.Checked = True
        main.box_Offset.Text = "5000"
        Assert.Equal("Data Saved: Only the offset has been saved!",
                     MessageShownBy(AddressOf main.button_Save.PerformClick))

        Assert.False(main.tick_Only.Checked)
        Assert.Equal(Values(), Shown(main))
        SetPointer(arm, 205, ArmBase + &H5000)
        Assert.Equal(arm, IO.File.ReadAllBytes(path))
    End Sub
End Class
