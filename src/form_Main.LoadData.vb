Partial Public Class form_Main
    Inherits Form


#Region "Load CO Tile Data"

    ''' <summary>
    ''' Reads the selected CO's pointer, turns it into a file offset, then reads one 32-byte row and
    ''' shows each byte as a signed value. Exits early with every field zeroed when the row does not
    ''' lie wholly within the file.
    ''' </summary>
    Private Sub Load_CO_Data()

        ' Save is enabled before the pointer is read or any range check runs, so it becomes
        ' available from the first load onward.
        button_Save.Enabled = True


        ' The caption is rebuilt on every load from drop_CO's current text followed by
        ' Loaded_Data, so it tracks whichever CO is selected.
        frame_Terrain.Text = drop_CO.Text & Loaded_Data


#Region "Load Offsets"

        ' This call comes before CO_Offset is first used by the pointer reads below.
        list_CO.Load_CO_Offsets()

#End Region


#Region "Convert CO Data Flag -> Offset"

        ' Assigning the Integer 0 to Text goes through implicit conversion and gives "0". When
        ' list_Convert is 1 or 2, the box is overwritten further down with the hex offset, so the
        ' 0 only survives for other values.
        If String.IsNullOrEmpty(box_Offset.Text) = True Then
            box_Offset.Text = 0
        End If

        ' File number 1 is also used by the tile reads below, so it must be closed before the file
        ' is opened again.
        FileOpen(1, Open_Arm.FileName, OpenMode.Binary, OpenAccess.Read)

#Region "Read Pointer"


#Region "Power"


        ' The menu click handlers keep menu_Power and menu_Movement mutually exclusive, so at most
        ' one of the two pointer blocks below runs.
        If menu_Power.Checked = True Then

            ' Value is resolved late-bound on the selected item. A value outside 1 to 3 matches no
            ' case, and Offset_RAM keeps its previous contents.
            Select Case list_When.SelectedItem.Value

                ' These read positions are the same ones the save handler writes for each When
                ' value, so a pointer that was saved is read back from the same four-byte slot.
                Case 1
                    ' In Binary mode FileGet positions count from 1, so CO_Offset + 205 reads the
                    ' byte at zero-based CO_Offset + 204. Each list_When step moves 128 bytes:
                    ' 205, 333, 461.
                    FileGet(1, Offset_RAM, CO_Offset + 205)

                Case 2
                    ' When 2 reads the second slot, 128 bytes after the first. For example, with
                    ' CO_Offset 1000 the read starts at position 1333, which is zero-based byte
                    ' 1332.
                    FileGet(1, Offset_RAM, CO_Offset + 333)

                Case 3
                    FileGet(1, Offset_RAM, CO_Offset + 461)

            End Select

        End If

#End Region


#Region "Movement"

        ' If neither menu item is checked, Offset_RAM keeps whatever it held from the previous
        ' load.
        If menu_Movement.Checked = True Then

            ' drop_Skills picks one of four slots, and list_When then picks one of three copies of
            ' it. That gives twelve possible pointer positions in movement mode.
            Select Case drop_Skills.SelectedItem.Value

                Case 1

                    ' Skills sit 4 bytes apart (229, 233, 237, 241), and each list_When step again
                    ' adds 128. For example, skill 3 with When 2 reads at CO_Offset + 365.
                    Select Case list_When.SelectedItem.Value

                        Case 1
                            FileGet(1, Offset_RAM, CO_Offset + 229)

                        Case 2
                            FileGet(1, Offset_RAM, CO_Offset + 357)

                        Case 3
                            FileGet(1, Offset_RAM, CO_Offset + 485)

                    End Select

                Case 2

                    Select Case list_When.SelectedItem.Value

                        Case 1
                            FileGet(1, Offset_RAM, CO_Offset + 233)

                        Case 2
                            FileGet(1, Offset_RAM, CO_Offset + 361)

                        Case 3
                            FileGet(1, Offset_RAM, CO_Offset + 489)

                    End Select

                Case 3

                    Select Case list_When.SelectedItem.Value

                        Case 1
                            FileGet(1, Offset_RAM, CO_Offset + 237)

                        Case 2
                            FileGet(1, Offset_RAM, CO_Offset + 365)

                        Case 3
                            FileGet(1, Offset_RAM, CO_Offset + 493)

                    End Select

                Case 4

                    Select Case list_When.SelectedItem.Value

                        Case 1
                            ' Skill 4 is three steps of 4 past skill 1: 229 + 12 = 241. Adding 128
                            ' then gives 369 and 497.
                            FileGet(1, Offset_RAM, CO_Offset + 241)

                        Case 2
                            FileGet(1, Offset_RAM, CO_Offset + 369)

                        Case 3
                            FileGet(1, Offset_RAM, CO_Offset + 497)

                    End Select

            End Select

        End If

#End Region

#End Region


        ' The pointer has been read, so the file is closed before the tile reads reopen file
        ' number 1.
        FileClose(1)

        ' The save handler reverses this step. It parses the hex text and adds the same base back,
        ' so an offset that is shown here and saved unedited becomes the original pointer again.
        Select Case list_Convert.SelectedItem.Value

            ' A pointer of 33558528 (&H2001000) gives offset 4096, shown as "1000". A pointer
            ' below the base gives a negative offset. Hex then shows it in two's-complement form,
            ' for example "FE000000" for a pointer of 0, and the range check below zeroes the
            ' fields.
            Case 1

                ' Subtracts 33554432 (&H2000000) from the pointer to get an offset into Open_Arm.
                Offset_Data = Offset_RAM - 33554432
                ' box_Offset shows the offset before the unit row is added below.
                box_Offset.Text = Hex(Offset_Data)

            Case 2

                ' Subtracts Overlay_Region from the pointer to get an offset into Open_Overlay.
                Offset_Data = Offset_RAM - Overlay_Region
                ' Overlay_Region is read here but not set, so whatever base it holds when this
                ' runs decides the offset.
                box_Offset.Text = Hex(Offset_Data)

        End Select

#Region "Select Unit"

        ' Each unit has its own 32-byte row, so unit n starts (n - 1) * 32 bytes in. Unit 9 starts
        ' at +256. Power data has a single row, so no unit offset is added.
        If menu_Movement.Checked = True Then

            ' In power mode list_Units is ignored even if it has a selection, because the whole
            ' block is skipped.
            Select Case list_Units.SelectedItem.Value

                Case 1
                    ' Unit 1 keeps the pointer-derived offset, so its row starts exactly where the
                    ' pointer leads.
                    Offset_Data += 0

                Case 2
                    Offset_Data += 32

                Case 3
                    Offset_Data = Offset_Data + 64

                Case 4
                    Offset_Data = Offset_Data + 96

                Case 5
                    Offset_Data = Offset_Data + 128

                Case 6
                    Offset_Data = Offset_Data + 160

                Case 7
                    Offset_Data = Offset_Data + 192

                Case 8
                    Offset_Data = Offset_Data + 224

                Case 9
                    ' Unit 9's row ends 287 bytes past the unshifted offset. The range check below
                    ' therefore fails for it sooner than for unit 1.
                    Offset_Data = Offset_Data + 256

            End Select

        End If

#End Region

#End Region


        ' The same selection is tested again, now with the unit shift applied. It decides which
        ' size bounds the row and which file is read.
        Select Case list_Convert.SelectedItem.Value

#Region "ARM"

            ' Worked bound: with Arm_Size 1000, an offset of 969 gives a last byte at 1000, which
            ' passes. An offset of 970 gives 1001, which fails.
            Case 1

                ' A row, unit shift included, that starts before the file or whose last byte lies
                ' beyond Arm_Size zeroes every field and returns without reading, but Save stays
                ' enabled.
                If Offset_Data < 0 OrElse Offset_Data + 31 > Arm_Size Then


#Region "Clear Data"

                    ' Setting a control that held a non-zero value raises its ValueChanged
                    ' handler. That handler converts the 0 back and stores it in the matching
                    ' tile_ field. A control that already showed 0 raises no event, and its tile_
                    ' field is left as it was.
                    number_Plain.Value = 0
                    number_Forest.Value = 0
                    number_Mountain.Value = 0
                    number_Road.Value = 0
                    number_Bridge.Value = 0
                    number_Sea.Value = 0
                    number_Shoal.Value = 0
                    number_Reef.Value = 0
                    number_River.Value = 0
                    number_HQ.Value = 0
                    number_City.Value = 0
                    number_Base.Value = 0
                    number_Airport.Value = 0
                    number_Port.Value = 0
                    number_Lab.Value = 0
                    number_Tower.Value = 0
                    number_Silo1.Value = 0
                    number_Silo2.Value = 0
                    number_Pipe1.Value = 0
                    number_Pipe2.Value = 0

                    number_Unused1.Value = 0
                    number_Unused2.Value = 0
                    number_Unused3.Value = 0
                    number_Unused4.Value = 0
                    number_Unused5.Value = 0
                    number_Unused6.Value = 0
                    number_Unused7.Value = 0
                    number_Unused8.Value = 0
                    number_Unused9.Value = 0
                    number_Unused10.Value = 0
                    number_Unused11.Value = 0
                    number_Unused12.Value = 0

#End Region

                    ' File number 1 is already closed at this point, so leaving here holds no file
                    ' open. Offset_Data and box_Offset keep the values computed above.
                    Exit Sub

                End If

                ' Case 1 reads Open_Arm, the same file the pointer came from.
                FileOpen(1, Open_Arm.FileName, OpenMode.Binary, OpenAccess.Read)


#Region "Normal Terrain"


                ' Positions start at 1, so Offset_Data + 2 is the row's second byte (index 1). The
                ' 32 reads cover indexes 0 to 31, one byte per terrain.
                FileGet(1, tile_Plain, Offset_Data + 2)

                ' The byte order in the row differs from the on-screen order. River comes right
                ' after Plain, and Forest comes after Mountain.
                FileGet(1, tile_River, Offset_Data + 3)

                FileGet(1, tile_Mountain, Offset_Data + 4)

                FileGet(1, tile_Forest, Offset_Data + 5)

                FileGet(1, tile_Road, Offset_Data + 6)

                FileGet(1, tile_City, Offset_Data + 7)

                FileGet(1, tile_Sea, Offset_Data + 8)

                FileGet(1, tile_HQ, Offset_Data + 9)

                ' Position +10 is skipped here because it belongs to tile_Unused2.
                FileGet(1, tile_Airport, Offset_Data + 11)

                FileGet(1, tile_Port, Offset_Data + 12)

                FileGet(1, tile_Bridge, Offset_Data + 13)

                FileGet(1, tile_Shoal, Offset_Data + 14)

                FileGet(1, tile_Base, Offset_Data + 15)

                FileGet(1, tile_Pipe1, Offset_Data + 16)

                FileGet(1, tile_Pipe2, Offset_Data + 17)

                FileGet(1, tile_Silo1, Offset_Data + 18)

                FileGet(1, tile_Silo2, Offset_Data + 19)

                FileGet(1, tile_Reef, Offset_Data + 20)

                FileGet(1, tile_Lab, Offset_Data + 21)

                ' Tower sits at +23. Position +22 between Lab and Tower is read into tile_Unused3.
                FileGet(1, tile_Tower, Offset_Data + 23)

#End Region


#Region "Unused Terrain"

                ' The unused bytes fill the gaps in the row: indexes 0, 9, 21 and 23 to 31.
                FileGet(1, tile_Unused1, Offset_Data + 1)

                ' Each FileGet seeks to its own position, so reading the unused bytes after the
                ' named ones gives the same result as reading them in file order.
                FileGet(1, tile_Unused2, Offset_Data + 10)

                FileGet(1, tile_Unused3, Offset_Data + 22)

                FileGet(1, tile_Unused4, Offset_Data + 24)

                FileGet(1, tile_Unused5, Offset_Data + 25)

                FileGet(1, tile_Unused6, Offset_Data + 26)

                FileGet(1, tile_Unused7, Offset_Data + 27)

                FileGet(1, tile_Unused8, Offset_Data + 28)

                FileGet(1, tile_Unused9, Offset_Data + 29)

                FileGet(1, tile_Unused10, Offset_Data + 30)

                FileGet(1, tile_Unused11, Offset_Data + 31)

                FileGet(1, tile_Unused12, Offset_Data + 32)

#End Region

                ' The file is closed before the conversion below, which works only on the fields
                ' already read.
                FileClose(1)

#End Region

#Region "Overlay"

            Case 2

                ' Case 2 checks against Overlay_Size and reads Open_Overlay, using the same row
                ' layout as case 1.
                If Offset_Data < 0 OrElse Offset_Data + 31 > Overlay_Size Then


#Region "Clear Data"

                    number_Plain.Value = 0
                    number_Forest.Value = 0
                    number_Mountain.Value = 0
                    number_Road.Value = 0
                    number_Bridge.Value = 0
                    number_Sea.Value = 0
                    number_Shoal.Value = 0
                    number_Reef.Value = 0
                    number_River.Value = 0
                    number_HQ.Value = 0
                    number_City.Value = 0
                    number_Base.Value = 0
                    number_Airport.Value = 0
                    number_Port.Value = 0
                    number_Lab.Value = 0
                    number_Tower.Value = 0
                    number_Silo1.Value = 0
                    number_Silo2.Value = 0
                    number_Pipe1.Value = 0
                    number_Pipe2.Value = 0

                    number_Unused1.Value = 0
                    number_Unused2.Value = 0
                    number_Unused3.Value = 0
                    number_Unused4.Value = 0
                    number_Unused5.Value = 0
                    number_Unused6.Value = 0
                    number_Unused7.Value = 0
                    number_Unused8.Value = 0
                    number_Unused9.Value = 0
                    number_Unused10.Value = 0
                    number_Unused11.Value = 0
                    number_Unused12.Value = 0

#End Region

                    Exit Sub

                End If

                ' The overlay file is opened only after the range check passes, so a row outside
                ' Overlay_Size never opens it.
                FileOpen(1, Open_Overlay.FileName, OpenMode.Binary, OpenAccess.Read)


#Region "Normal Terrain"


                FileGet(1, tile_Plain, Offset_Data + 2)

                FileGet(1, tile_River, Offset_Data + 3)

                FileGet(1, tile_Mountain, Offset_Data + 4)

                FileGet(1, tile_Forest, Offset_Data + 5)

                FileGet(1, tile_Road, Offset_Data + 6)

                FileGet(1, tile_City, Offset_Data + 7)

                FileGet(1, tile_Sea, Offset_Data + 8)

                FileGet(1, tile_HQ, Offset_Data + 9)

                FileGet(1, tile_Airport, Offset_Data + 11)

                FileGet(1, tile_Port, Offset_Data + 12)

                FileGet(1, tile_Bridge, Offset_Data + 13)

                FileGet(1, tile_Shoal, Offset_Data + 14)

                FileGet(1, tile_Base, Offset_Data + 15)

                FileGet(1, tile_Pipe1, Offset_Data + 16)

                FileGet(1, tile_Pipe2, Offset_Data + 17)

                FileGet(1, tile_Silo1, Offset_Data + 18)

                FileGet(1, tile_Silo2, Offset_Data + 19)

                FileGet(1, tile_Reef, Offset_Data + 20)

                FileGet(1, tile_Lab, Offset_Data + 21)

                FileGet(1, tile_Tower, Offset_Data + 23)

#End Region


#Region "Unused Terrain"

                FileGet(1, tile_Unused1, Offset_Data + 1)

                FileGet(1, tile_Unused2, Offset_Data + 10)

                FileGet(1, tile_Unused3, Offset_Data + 22)

                FileGet(1, tile_Unused4, Offset_Data + 24)

                FileGet(1, tile_Unused5, Offset_Data + 25)

                FileGet(1, tile_Unused6, Offset_Data + 26)

                FileGet(1, tile_Unused7, Offset_Data + 27)

                FileGet(1, tile_Unused8, Offset_Data + 28)

                FileGet(1, tile_Unused9, Offset_Data + 29)

                FileGet(1, tile_Unused10, Offset_Data + 30)

                FileGet(1, tile_Unused11, Offset_Data + 31)

                FileGet(1, tile_Unused12, Offset_Data + 32)

#End Region

                FileClose(1)

#End Region

        End Select


#Region "unsigned to signed"

#Region "Normal Terrain"

        ' Unsigned_to_Signed works on the shared fields Number_Byte and Number_SByte. Each value
        ' must be set, converted and copied out before the next one is set.
        Number_Byte = tile_Plain

        Unsigned_to_Signed()

        ' Assigning Value raises number_Plain's ValueChanged handler when the number changes. The
        ' handler reuses Number_SByte and Number_Byte. No harm follows, because Number_Byte is set
        ' afresh for the next tile. Setting Value outside the control's Minimum to Maximum range
        ' throws ArgumentOutOfRangeException.
        number_Plain.Value = Number_SByte

        Number_Byte = tile_River

        Unsigned_to_Signed()

        number_River.Value = Number_SByte

        Number_Byte = tile_Mountain

        Unsigned_to_Signed()

        number_Mountain.Value = Number_SByte

        Number_Byte = tile_Forest

        Unsigned_to_Signed()

        number_Forest.Value = Number_SByte

        Number_Byte = tile_Road

        Unsigned_to_Signed()

        number_Road.Value = Number_SByte


        Number_Byte = tile_City

        Unsigned_to_Signed()

        number_City.Value = Number_SByte


        Number_Byte = tile_Sea

        Unsigned_to_Signed()

        number_Sea.Value = Number_SByte


        Number_Byte = tile_HQ

        Unsigned_to_Signed()

        number_HQ.Value = Number_SByte

        Number_Byte = tile_Airport

        Unsigned_to_Signed()

        number_Airport.Value = Number_SByte

        Number_Byte = tile_Port

        Unsigned_to_Signed()

        number_Port.Value = Number_SByte

        Number_Byte = tile_Bridge

        Unsigned_to_Signed()

        number_Bridge.Value = Number_SByte

        Number_Byte = tile_Shoal

        Unsigned_to_Signed()

        number_Shoal.Value = Number_SByte

        Number_Byte = tile_Base

        Unsigned_to_Signed()

        number_Base.Value = Number_SByte

        Number_Byte = tile_Pipe1

        Unsigned_to_Signed()

        number_Pipe1.Value = Number_SByte

        Number_Byte = tile_Pipe2

        Unsigned_to_Signed()

        number_Pipe2.Value = Number_SByte


        Number_Byte = tile_Silo1

        Unsigned_to_Signed()

        number_Silo1.Value = Number_SByte

        Number_Byte = tile_Silo2

        Unsigned_to_Signed()

        number_Silo2.Value = Number_SByte

        Number_Byte = tile_Reef

        Unsigned_to_Signed()

        number_Reef.Value = Number_SByte

        Number_Byte = tile_Lab

        Unsigned_to_Signed()

        number_Lab.Value = Number_SByte

        Number_Byte = tile_Tower

        Unsigned_to_Signed()

        number_Tower.Value = Number_SByte


#End Region


#End Region


#Region "Unused Terrain"

        ' The twelve unused bytes get the same set, convert and copy sequence. Their controls
        ' therefore show signed values, and Save writes back whatever those controls then hold.
        Number_Byte = tile_Unused1

        Unsigned_to_Signed()

        number_Unused1.Value = Number_SByte

        Number_Byte = tile_Unused2

        Unsigned_to_Signed()

        number_Unused2.Value = Number_SByte

        Number_Byte = tile_Unused3

        Unsigned_to_Signed()

        number_Unused3.Value = Number_SByte

        Number_Byte = tile_Unused4

        Unsigned_to_Signed()

        number_Unused4.Value = Number_SByte

        Number_Byte = tile_Unused5

        Unsigned_to_Signed()

        number_Unused5.Value = Number_SByte

        Number_Byte = tile_Unused6

        Unsigned_to_Signed()

        number_Unused6.Value = Number_SByte

        Number_Byte = tile_Unused7

        Unsigned_to_Signed()

        number_Unused7.Value = Number_SByte

        Number_Byte = tile_Unused8

        Unsigned_to_Signed()

        number_Unused8.Value = Number_SByte

        Number_Byte = tile_Unused9

        Unsigned_to_Signed()

        number_Unused9.Value = Number_SByte

        Number_Byte = tile_Unused10

        Unsigned_to_Signed()

        number_Unused10.Value = Number_SByte

        Number_Byte = tile_Unused11

        Unsigned_to_Signed()

        number_Unused11.Value = Number_SByte

        Number_Byte = tile_Unused12

        Unsigned_to_Signed()

        ' After this last assignment, every control shows the row that was just read, and Save
        ' will write from the values they hold.
        number_Unused12.Value = Number_SByte


#End Region

    End Sub

#End Region

End Class
