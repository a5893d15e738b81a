''' <summary>
''' Sets every user-facing string of the main form from one place: one call to text_Form writes menu
''' captions, frame and label texts, tab titles and dialog texts into form_Main, and rebuilds its
''' five lists. Some strings go straight onto controls. Others go into fields of form_Main, such as
''' the titles, region names and messages, which are read from there when they are shown. Each list
''' is cleared before it is filled, so calling text_Form again resets the texts without duplicating
''' any list entries.
''' </summary>
Module text_English
    ''' <summary>
    ''' All the text to be used in the main form and dialogs.
    ''' </summary>
    Sub text_Form()
        ''' <summary>
        ''' Region Titles
        ''' </summary>
        form_Main.Region_Title(1) = "Advance Wars: Dual Strike - Firepower on Terrain Editor"
        ' Together with the line above, this fills slots 1 and 2 of Region_Title. Slot 0 is left
        ' untouched here.
        form_Main.Region_Title(2) = "Advance Wars: Dual Strike - Unit Movement Cost Editor"

        ''' <summary>
        ''' The top menu bar
        ''' </summary>
        form_Main.menu_File.Text = "File"
        form_Main.menu_Edit.Text = "Editor"

        ' Region_Selected is also filled from slot 1, one slot per region, in the same order as
        ' the three region menu entries set below: 1 USA, 2 Europe, 3 Japan.
        form_Main.Region_Selected(1) = "Region (USA)"
        form_Main.Region_Selected(2) = "Region (Europe)"
        form_Main.Region_Selected(3) = "Region (Japan)"

        form_Main.menu_About.Text = "About"
        form_Main.menu_Arm.Text = "Open arm9.bin"
        form_Main.menu_Overlay.Text = "Open overlay.bin"

        form_Main.menu_Power.Text = "Firepower on Terrain"
        form_Main.menu_Movement.Text = "Unit Movement Cost"

        form_Main.menu_US.Text = "USA (ARSE)"
        form_Main.menu_EU.Text = "Europe (ARSP)"
        form_Main.menu_JP.Text = "Japan (AWRJ)"

        ''' <summary>
        ''' Frames and text in the form
        ''' </summary>
        form_Main.frame_Terrain.Text = "No Data Loaded"
        ' Loaded_Data holds only a suffix that begins with an apostrophe, so it reads correctly
        ' only when joined after another string.
        form_Main.Loaded_Data = "'s Data"

        form_Main.frame_Pointer.Text = "Data Location"

        form_Main.frame_Unit.Text = "Unit Data"
        form_Main.text_CO.Text = "CO:"
        form_Main.text_Offset.Text = "Offset:"

        form_Main.tick_Only.Text = "Only Save Offset"

        form_Main.text_Convert.Text = "File Type:"

        form_Main.text_Units.Text = "Unit Type:"
        form_Main.text_Skills.Text = "Skills Attached:"

        ' vbCrLf splits the button caption over two lines.
        form_Main.button_Save.Text = "Save Selected" & vbCrLf & "Data"

        ''' <summary>
        ''' The drop downs in the form
        ''' </summary>
        form_Main.drop_CO.Items.Clear()
        ' Each entry pairs a number with the shown name. The display order is not the numeric
        ' order: Sami is the fourth entry (index 3) but carries 5, and Hachi is the fifth (index
        ' 4) but carries 16. Code must therefore read the paired number, not the list position.
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(1, "Nell"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(2, "Andy"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(3, "Max"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(5, "Sami"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(16, "Hachi"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(20, "Jake"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(21, "Rachel"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(4, "Olaf"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(6, "Grit"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(17, "Colin"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(22, "Sasha"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(9, "Eagle"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(10, "Drake"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(18, "Jess"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(23, "Javier"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(7, "Kanbei"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(8, "Sonja"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(19, "Sensei"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(24, "Grimm"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(15, "Hawke"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(26, "Flak"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(13, "Lash"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(27, "Adder"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(11, "Von Bolt"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(12, "Jugger"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(14, "Koal"))
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(25, "Kindle"))

        ' The 27 named entries above use each value from 1 to 27 exactly once. No CO takes 0 and
        ' sits last, at index 27.
        form_Main.drop_CO.Items.Add(New ItemData.ValueDescriptionPair(0, "No CO"))

        form_Main.list_When.Items.Clear()
        ' Values here run from 1 to 3 in display order, so for this list the value is the index
        ' plus one.
        form_Main.list_When.Items.Add(New ItemData.ValueDescriptionPair(1, "Day to Day"))
        form_Main.list_When.Items.Add(New ItemData.ValueDescriptionPair(2, "CO Power"))
        form_Main.list_When.Items.Add(New ItemData.ValueDescriptionPair(3, "CO Super / Tag"))

        form_Main.list_Convert.Items.Clear()
        ' arm9.bin is 1 and overlay.bin is 2, which is the same order as the two Open menu
        ' entries.
        form_Main.list_Convert.Items.Add(New ItemData.ValueDescriptionPair(1, "arm9.bin"))
        form_Main.list_Convert.Items.Add(New ItemData.ValueDescriptionPair(2, "overlay.bin"))

        form_Main.list_Units.Items.Clear()
        ' Values 1 to 9 follow the display order, so index 0 maps to 1 and index 8 maps to 9.
        form_Main.list_Units.Items.Add(New ItemData.ValueDescriptionPair(1, "Infanty"))
        form_Main.list_Units.Items.Add(New ItemData.ValueDescriptionPair(2, "Mech"))
        form_Main.list_Units.Items.Add(New ItemData.ValueDescriptionPair(3, "Tread"))
        form_Main.list_Units.Items.Add(New ItemData.ValueDescriptionPair(4, "Tires"))
        form_Main.list_Units.Items.Add(New ItemData.ValueDescriptionPair(5, "Air"))
        form_Main.list_Units.Items.Add(New ItemData.ValueDescriptionPair(6, "Ships"))
        form_Main.list_Units.Items.Add(New ItemData.ValueDescriptionPair(7, "Trans"))
        form_Main.list_Units.Items.Add(New ItemData.ValueDescriptionPair(8, "Pipeline"))
        form_Main.list_Units.Items.Add(New ItemData.ValueDescriptionPair(9, "Oozium"))

        form_Main.drop_Skills.Items.Clear()
        ' Unlike No CO in the CO list, the empty choice None here carries 1, not 0. Entry 4 names
        ' the skills of entries 2 and 3 together.
        form_Main.drop_Skills.Items.Add(New ItemData.ValueDescriptionPair(1, "None"))
        form_Main.drop_Skills.Items.Add(New ItemData.ValueDescriptionPair(2, "Prairie Dog"))
        form_Main.drop_Skills.Items.Add(New ItemData.ValueDescriptionPair(3, "Pathfinder"))
        form_Main.drop_Skills.Items.Add(New ItemData.ValueDescriptionPair(4, "Prairie & Path"))

        ''' <summary>
        ''' The tabs in the form
        ''' </summary>
        form_Main.tab_Page1.Text = "Terrain"
        ' Tab captions are the only texts set for the two pages themselves; the labels on them
        ' follow.
        form_Main.tab_Page2.Text = "Unused"

        ''' The Labels in the two tabs
        form_Main.text_Plain.Text = "Plain"
        form_Main.text_Forest.Text = "Wood"
        form_Main.text_Mountain.Text = "Mountain"
        form_Main.text_Road.Text = "Road"
        form_Main.text_Bridge.Text = "Bridge"
        form_Main.text_Sea.Text = "Sea"
        form_Main.text_Shoal.Text = "Shoal"
        form_Main.text_Reef.Text = "Reef"
        form_Main.text_River.Text = "River"

        form_Main.text_HQ.Text = "HQ"
        form_Main.text_City.Text = "City"
        form_Main.text_Base.Text = "Base"
        form_Main.text_Airport.Text = "Airport"
        form_Main.text_Port.Text = "Port"
        form_Main.text_Lab.Text = "Lab"
        form_Main.text_Tower.Text = "Tower"
        form_Main.text_Silo1.Text = "Silo"
        form_Main.text_Silo2.Text = "No Silo"
        form_Main.text_Pipe1.Text = "Pipe"
        form_Main.text_Pipe2.Text = "Seam"


        ' Entries whose name is not known are labelled with a question mark rather than left
        ' blank, so every label still shows some text.
        form_Main.text_Unused1.Text = "?"
        form_Main.text_Unused2.Text = "UMI (Under Multi-Tile)"
        form_Main.text_Unused3.Text = "Minicannon"
        form_Main.text_Unused4.Text = "Black Crystal"
        form_Main.text_Unused5.Text = "Grand Bolt"
        form_Main.text_Unused6.Text = "?"
        form_Main.text_Unused7.Text = "Black Cannon"
        form_Main.text_Unused8.Text = "Volcano"
        form_Main.text_Unused9.Text = "Obelisk"
        form_Main.text_Unused10.Text = "?"
        form_Main.text_Unused11.Text = "Fortess / Mega Missile"
        form_Main.text_Unused12.Text = "?"

        ''' <summary>
        ''' Dialogue text
        ''' </summary>
        form_Main.Load_Title = "Data Loaded"
        form_Main.Save_Title = "Data Saved"
        form_Main.Error_Title = "!!ERROR!!"

        ' Save_Message and Only_Message are two different save outcomes. The wording of the second
        ' matches the Only Save Offset checkbox captioned above.
        form_Main.Save_Message = "The selected data has been saved!"
        form_Main.Only_Message = "Only the offset has been saved!"
        ' The message is joined with & and vbCrLf into a heading line, two bullet lines, a blank
        ' line and a closing line. This routine only stores the text.
        form_Main.Error_Message = "You have either:" & vbCrLf &
            "- opened the incorrect overlay file." & vbCrLf &
            "- have the overlay opened in another utility." & vbCrLf &
            vbCrLf &
            "The utility will now close."
        form_Main.About_Title = "About"
        ' The about text splits the title across two lines and puts blank lines around the version
        ' line.
        form_Main.About_Message = "Advance Wars: Dual Strike - Firepower on Terrain /" & vbCrLf &
            "Unit Movement Cost Editor" & vbCrLf &
            vbCrLf &
            "Version 2.0" & vbCrLf &
            vbCrLf &
            "Created by ToolAuthor"

    End Sub
End Module
