' Saves one edited 32-position data row and its pointer back into the open binary files. Each
' number_ control converts its value through the shared Number_SByte and Number_Byte fields and
' Signed_to_Unsigned into a tile_ field, and the Save button later writes all of these tile_
' fields as one row. On save, the hex text in box_Offset becomes two values: Offset_RAM, stored as
' a pointer in the Open_Arm file, and Offset_Data, the file position of the row. With tick_Only
' checked, only the pointer is written and Load_CO_Data is called. Otherwise the row goes into the
' Open_Arm or the Open_Overlay file, as list_Convert selects, and the KeyPress and TextChanged
' handlers keep box_Offset down to hex digits so the base-16 parse can read it.
Partial Public Class form_Main
    Inherits System.Windows.Forms.Form

    Private Sub button_Save_Click(sender As Object, e As EventArgs) Handles button_Save.Click
        ' An empty box is given the text "0" so the hex parse below has a digit to read; setting
        ' Text here also runs box_Offset_TextChanged, which lets "0" through unchanged.
        If String.IsNullOrEmpty(box_Offset.Text) Then : box_Offset.Text = 0 : End If
        ' Both cases parse the text as hex and add a base to get Offset_RAM, then subtract the
        ' same base again, so Offset_Data is the typed value itself and only Offset_RAM carries
        ' the base. Any other Value leaves both fields holding whatever an earlier save left in
        ' them.
        Select Case CType(list_Convert.SelectedItem, ItemData.ValueDescriptionPair).Value
            ' Example: text 1A0 parses to 416, so Offset_RAM is 416 + 33554432 = 33554848 and
            ' Offset_Data is 416.
            Case 1 : Offset_RAM = Convert.ToInt32(box_Offset.Text, 16) + 33554432 : Offset_Data = Offset_RAM - 33554432
            ' Same rule with Overlay_Region as the base, so the pointer written later holds the
            ' typed value plus Overlay_Region.
            Case 2 : Offset_RAM = Convert.ToInt32(box_Offset.Text, 16) + Overlay_Region : Offset_Data = Offset_RAM - Overlay_Region
        End Select
        ' Unit n moves only Offset_Data forward, by (n - 1) * 32, one 32-position row per unit,
        ' while Offset_RAM keeps the unshifted value. Example: Offset_Data 416 with unit 3 becomes
        ' 480, but the pointer written below still holds 33554848.
        If menu_Movement.Checked = True Then
            Select Case CType(list_Units.SelectedItem, ItemData.ValueDescriptionPair).Value
                Case 1 : Offset_Data += 0
                Case 2 : Offset_Data += 32
                Case 3 : Offset_Data += 64
                Case 4 : Offset_Data += 96
                Case 5 : Offset_Data += 128
                Case 6 : Offset_Data += 160
                Case 7 : Offset_Data += 192
                Case 8 : Offset_Data += 224
                Case 9 : Offset_Data += 256
            End Select
        End If
        ' The pointer slots are always written into the Open_Arm file, whichever source
        ' list_Convert selects.
        FileOpen(1, Open_Arm.FileName, OpenMode.Binary, OpenAccess.Write)
        ' FilePut positions are 1-based, and Offset_RAM is an Integer, so each pointer occupies
        ' four bytes starting at CO_Offset plus the given amount. The Day to Day, CO Power and
        ' CO Super / Tag slots sit 128 apart.
        If menu_Power.Checked = True Then
            ' list_When picks which of the three slots receives the pointer, and a Value outside 1
            ' to 3 writes nothing. This block and the movement block are independent, so with both
            ' menus checked both get a pointer.
            Select Case CType(list_When.SelectedItem, ItemData.ValueDescriptionPair).Value
                Case 1 : FilePut(1, Offset_RAM, CO_Offset + 205) '(Day to Day)
                Case 2 : FilePut(1, Offset_RAM, CO_Offset + 333) '(CO Power)
                Case 3 : FilePut(1, Offset_RAM, CO_Offset + 461) '(CO Super / Tag)
            End Select
        End If
        ' The skills for one power are 4 positions apart (None, Prairie Dog, Pathfinder, Prairie &
        ' Path), which matches the four-byte Integer pointer. The three power states of one skill
        ' are again 128 apart.
        If menu_Movement.Checked = True Then
            ' Slot = CO_Offset + 229 + 4 * (skill - 1) + 128 * (when - 1). Example: Pathfinder (3)
            ' at CO Power (2) gives 229 + 8 + 128 = 365. Nothing is written if either selection
            ' falls outside the listed cases.
            Select Case CType(drop_Skills.SelectedItem, ItemData.ValueDescriptionPair).Value
                Case 1 'None
                    Select Case CType(list_When.SelectedItem, ItemData.ValueDescriptionPair).Value
                        Case 1 : FilePut(1, Offset_RAM, CO_Offset + 229) '(Day to Day)
                        Case 2 : FilePut(1, Offset_RAM, CO_Offset + 357) '(CO Power)
                        Case 3 : FilePut(1, Offset_RAM, CO_Offset + 485) '(CO Super / Tag)
                    End Select
                Case 2 'Prairie Dog
                    Select Case CType(list_When.SelectedItem, ItemData.ValueDescriptionPair).Value
                        Case 1 : FilePut(1, Offset_RAM, CO_Offset + 233) '(Day to Day)
                        Case 2 : FilePut(1, Offset_RAM, CO_Offset + 361) '(CO Power)
                        Case 3 : FilePut(1, Offset_RAM, CO_Offset + 489) '(CO Super / Tag)
                    End Select
                Case 3 'Pathfinder
                    Select Case CType(list_When.SelectedItem, ItemData.ValueDescriptionPair).Value
                        Case 1 : FilePut(1, Offset_RAM, CO_Offset + 237) '(Day to Day)
                        Case 2 : FilePut(1, Offset_RAM, CO_Offset + 365) '(CO Power)
                        Case 3 : FilePut(1, Offset_RAM, CO_Offset + 493) '(CO Super / Tag)
                    End Select
                Case 4 'Prairie & Path
                    Select Case CType(list_When.SelectedItem, ItemData.ValueDescriptionPair).Value
                        Case 1 : FilePut(1, Offset_RAM, CO_Offset + 241) '(Day to Day)
                        Case 2 : FilePut(1, Offset_RAM, CO_Offset + 369) '(CO Power)
                        Case 3 : FilePut(1, Offset_RAM, CO_Offset + 497) '(CO Super / Tag)
                    End Select
            End Select
        End If
        ' The pointer write is closed before any bounds check below, so it stays in the file even
        ' when the row is later refused.
        FileClose(1)
        If tick_Only.Checked = True Then
            ' Pointer-only mode: Load_CO_Data runs after FileClose(1), once the pointer is on
            ' disk. The checkbox is then cleared, so the next save writes the row again unless it
            ' is ticked anew.
            Load_CO_Data() : tick_Only.Checked = False
            MessageBox.Show(Only_Message, Save_Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Select Case CType(list_Convert.SelectedItem, ItemData.ValueDescriptionPair).Value
                Case 1 'ARM
                    ' The whole row, unit shift included, must lie within the file: it may not
                    ' start before it, and its last byte may not lie beyond Arm_Size.
                    If Offset_Data < 0 OrElse Offset_Data + 31 > Arm_Size Then
                        ' A refused row shows Only_Message, the same text as pointer-only mode,
                        ' and exits before Save_Message. The pointer written above remains.
                        MessageBox.Show(Only_Message, Save_Title, MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub
                    Else
                        FileOpen(1, Open_Arm.FileName, OpenMode.Binary, OpenAccess.Write)
                        ' FilePut positions are 1-based, so Offset_Data + 1 through Offset_Data +
                        ' 32 are zero-based bytes Offset_Data through Offset_Data + 31, the range
                        ' the check above allows. Each of the 32 positions receives exactly one
                        ' tile_ value, so the out-of-order writes never overlap. Example:
                        ' Offset_Data 480 puts tile_Plain at position 482.
                        FilePut(1, tile_Plain, Offset_Data + 2)
                        FilePut(1, tile_River, Offset_Data + 3)
                        FilePut(1, tile_Mountain, Offset_Data + 4)
                        FilePut(1, tile_Forest, Offset_Data + 5)
                        FilePut(1, tile_Road, Offset_Data + 6)
                        FilePut(1, tile_City, Offset_Data + 7)
                        FilePut(1, tile_Sea, Offset_Data + 8)
                        FilePut(1, tile_HQ, Offset_Data + 9)
                        FilePut(1, tile_Airport, Offset_Data + 11)
                        FilePut(1, tile_Port, Offset_Data + 12)
                        FilePut(1, tile_Bridge, Offset_Data + 13)
                        FilePut(1, tile_Shoal, Offset_Data + 14)
                        FilePut(1, tile_Base, Offset_Data + 15)
                        FilePut(1, tile_Pipe1, Offset_Data + 16)
                        FilePut(1, tile_Pipe2, Offset_Data + 17)
                        FilePut(1, tile_Silo1, Offset_Data + 18)
                        FilePut(1, tile_Silo2, Offset_Data + 19)
                        FilePut(1, tile_Reef, Offset_Data + 20)
                        FilePut(1, tile_Lab, Offset_Data + 21)
                        FilePut(1, tile_Tower, Offset_Data + 23)
                        ' These writes fill the remaining positions, so a save overwrites the
                        ' whole row, not just the named tiles.
                        FilePut(1, tile_Unused1, Offset_Data + 1)
                        FilePut(1, tile_Unused2, Offset_Data + 10)
                        FilePut(1, tile_Unused3, Offset_Data + 22)
                        FilePut(1, tile_Unused4, Offset_Data + 24)
                        FilePut(1, tile_Unused5, Offset_Data + 25)
                        FilePut(1, tile_Unused6, Offset_Data + 26)
                        FilePut(1, tile_Unused7, Offset_Data + 27)
                        FilePut(1, tile_Unused8, Offset_Data + 28)
                        FilePut(1, tile_Unused9, Offset_Data + 29)
                        FilePut(1, tile_Unused10, Offset_Data + 30)
                        FilePut(1, tile_Unused11, Offset_Data + 31)
                        FilePut(1, tile_Unused12, Offset_Data + 32)
                        FileClose(1)
                    End If
                Case 2 'Overlay
                    ' Same layout as the ARM branch, but it writes into the Open_Overlay file and
                    ' is bounded by Overlay_Size.
                    If Offset_Data < 0 OrElse Offset_Data + 31 > Overlay_Size Then
                        MessageBox.Show(Only_Message, Save_Title, MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub
                    Else
                        ' Reusing file number 1 works because the pointer file was closed with
                        ' FileClose(1) before this branch.
                        FileOpen(1, Open_Overlay.FileName, OpenMode.Binary, OpenAccess.Write)
                        FilePut(1, tile_Plain, Offset_Data + 2)
                        FilePut(1, tile_River, Offset_Data + 3)
                        FilePut(1, tile_Mountain, Offset_Data + 4)
                        FilePut(1, tile_Forest, Offset_Data + 5)
                        FilePut(1, tile_Road, Offset_Data + 6)
                        FilePut(1, tile_City, Offset_Data + 7)
                        FilePut(1, tile_Sea, Offset_Data + 8)
                        FilePut(1, tile_HQ, Offset_Data + 9)
                        FilePut(1, tile_Airport, Offset_Data + 11)
                        FilePut(1, tile_Port, Offset_Data + 12)
                        FilePut(1, tile_Bridge, Offset_Data + 13)
                        FilePut(1, tile_Shoal, Offset_Data + 14)
                        FilePut(1, tile_Base, Offset_Data + 15)
                        FilePut(1, tile_Pipe1, Offset_Data + 16)
                        FilePut(1, tile_Pipe2, Offset_Data + 17)
                        FilePut(1, tile_Silo1, Offset_Data + 18)
                        FilePut(1, tile_Silo2, Offset_Data + 19)
                        FilePut(1, tile_Reef, Offset_Data + 20)
                        FilePut(1, tile_Lab, Offset_Data + 21)
                        FilePut(1, tile_Tower, Offset_Data + 23)
                        FilePut(1, tile_Unused1, Offset_Data + 1)
                        FilePut(1, tile_Unused2, Offset_Data + 10)
                        FilePut(1, tile_Unused3, Offset_Data + 22)
                        FilePut(1, tile_Unused4, Offset_Data + 24)
                        FilePut(1, tile_Unused5, Offset_Data + 25)
                        FilePut(1, tile_Unused6, Offset_Data + 26)
                        FilePut(1, tile_Unused7, Offset_Data + 27)
                        FilePut(1, tile_Unused8, Offset_Data + 28)
                        FilePut(1, tile_Unused9, Offset_Data + 29)
                        FilePut(1, tile_Unused10, Offset_Data + 30)
                        FilePut(1, tile_Unused11, Offset_Data + 31)
                        FilePut(1, tile_Unused12, Offset_Data + 32)
                        FileClose(1)
                    End If
            End Select
            ' Reached after either branch writes its row, and also when list_Convert holds a Value
            ' other than 1 or 2, in which case no row is written at all.
            MessageBox.Show(Save_Message, Save_Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    ''' <summary>
    ''' Every number_ handler follows this order: store the control's value in the shared
    ''' Number_SByte, call Signed_to_Unsigned, then copy the shared Number_Byte into the matching
    ''' tile_ field that button_Save_Click writes. Reordering these steps would store a stale
    ''' Number_Byte. Convert.ToSByte rounds the Decimal and throws OverflowException outside -128 to
    ''' 127, so the control's range has to stay within that.
    ''' </summary>
    Private Sub number_Plain_ValueChanged(sender As Object, e As EventArgs) Handles number_Plain.ValueChanged
        Number_SByte = Convert.ToSByte(number_Plain.Value) : Signed_to_Unsigned() : tile_Plain = Number_Byte
    End Sub
    Private Sub number_Forest_ValueChanged(sender As Object, e As EventArgs) Handles number_Forest.ValueChanged
        Number_SByte = Convert.ToSByte(number_Forest.Value) : Signed_to_Unsigned() : tile_Forest = Number_Byte
    End Sub
    Private Sub number_Mountain_ValueChanged(sender As Object, e As EventArgs) Handles number_Mountain.ValueChanged
        Number_SByte = Convert.ToSByte(number_Mountain.Value) : Signed_to_Unsigned() : tile_Mountain = Number_Byte
    End Sub
    Private Sub number_Road_ValueChanged(sender As Object, e As EventArgs) Handles number_Road.ValueChanged
        Number_SByte = Convert.ToSByte(number_Road.Value) : Signed_to_Unsigned() : tile_Road = Number_Byte
    End Sub
    Private Sub number_Bridge_ValueChanged(sender As Object, e As EventArgs) Handles number_Bridge.ValueChanged
        Number_SByte = Convert.ToSByte(number_Bridge.Value) : Signed_to_Unsigned() : tile_Bridge = Number_Byte
    End Sub
    Private Sub number_Sea_ValueChanged(sender As Object, e As EventArgs) Handles number_Sea.ValueChanged
        Number_SByte = Convert.ToSByte(number_Sea.Value) : Signed_to_Unsigned() : tile_Sea = Number_Byte
    End Sub
    Private Sub number_Shoal_ValueChanged(sender As Object, e As EventArgs) Handles number_Shoal.ValueChanged
        Number_SByte = Convert.ToSByte(number_Shoal.Value) : Signed_to_Unsigned() : tile_Shoal = Number_Byte
    End Sub
    Private Sub number_Reef_ValueChanged(sender As Object, e As EventArgs) Handles number_Reef.ValueChanged
        Number_SByte = Convert.ToSByte(number_Reef.Value) : Signed_to_Unsigned() : tile_Reef = Number_Byte
    End Sub
    Private Sub number_River_ValueChanged(sender As Object, e As EventArgs) Handles number_River.ValueChanged
        Number_SByte = Convert.ToSByte(number_River.Value) : Signed_to_Unsigned() : tile_River = Number_Byte
    End Sub
    Private Sub number_HQ_ValueChanged(sender As Object, e As EventArgs) Handles number_HQ.ValueChanged
        Number_SByte = Convert.ToSByte(number_HQ.Value) : Signed_to_Unsigned() : tile_HQ = Number_Byte
    End Sub
    Private Sub number_City_ValueChanged(sender As Object, e As EventArgs) Handles number_City.ValueChanged
        Number_SByte = Convert.ToSByte(number_City.Value) : Signed_to_Unsigned() : tile_City = Number_Byte
    End Sub
    Private Sub number_Base_ValueChanged(sender As Object, e As EventArgs) Handles number_Base.ValueChanged
        Number_SByte = Convert.ToSByte(number_Base.Value) : Signed_to_Unsigned() : tile_Base = Number_Byte
    End Sub
    Private Sub number_Airport_ValueChanged(sender As Object, e As EventArgs) Handles number_Airport.ValueChanged
        Number_SByte = Convert.ToSByte(number_Airport.Value) : Signed_to_Unsigned() : tile_Airport = Number_Byte
    End Sub
    Private Sub number_Port_ValueChanged(sender As Object, e As EventArgs) Handles number_Port.ValueChanged
        Number_SByte = Convert.ToSByte(number_Port.Value) : Signed_to_Unsigned() : tile_Port = Number_Byte
    End Sub
    Private Sub number_Lab_ValueChanged(sender As Object, e As EventArgs) Handles number_Lab.ValueChanged
        Number_SByte = Convert.ToSByte(number_Lab.Value) : Signed_to_Unsigned() : tile_Lab = Number_Byte
    End Sub
    Private Sub number_Tower_ValueChanged(sender As Object, e As EventArgs) Handles number_Tower.ValueChanged
        Number_SByte = Convert.ToSByte(number_Tower.Value) : Signed_to_Unsigned() : tile_Tower = Number_Byte
    End Sub
    Private Sub number_Silo1_ValueChanged(sender As Object, e As EventArgs) Handles number_Silo1.ValueChanged
        Number_SByte = Convert.ToSByte(number_Silo1.Value) : Signed_to_Unsigned() : tile_Silo1 = Number_Byte
    End Sub
    Private Sub number_Silo2_ValueChanged(sender As Object, e As EventArgs) Handles number_Silo2.ValueChanged
        Number_SByte = Convert.ToSByte(number_Silo2.Value) : Signed_to_Unsigned() : tile_Silo2 = Number_Byte
    End Sub
    Private Sub number_Pipe1_ValueChanged(sender As Object, e As EventArgs) Handles number_Pipe1.ValueChanged
        Number_SByte = Convert.ToSByte(number_Pipe1.Value) : Signed_to_Unsigned() : tile_Pipe1 = Number_Byte
    End Sub
    Private Sub number_Pipe2_ValueChanged(sender As Object, e As EventArgs) Handles number_Pipe2.ValueChanged
        Number_SByte = Convert.ToSByte(number_Pipe2.Value) : Signed_to_Unsigned() : tile_Pipe2 = Number_Byte
    End Sub
    ''' <summary>
    ''' The Unused handlers work the same way, and their tile_ fields are still saved, at row
    ''' positions 1, 10, 22 and 24 to 32.
    ''' </summary>
    Private Sub number_Unused1_ValueChanged(sender As Object, e As EventArgs) Handles number_Unused1.ValueChanged
        Number_SByte = Convert.ToSByte(number_Unused1.Value) : Signed_to_Unsigned() : tile_Unused1 = Number_Byte
    End Sub
    Private Sub number_Unused2_ValueChanged(sender As Object, e As EventArgs) Handles number_Unused2.ValueChanged
        Number_SByte = Convert.ToSByte(number_Unused2.Value) : Signed_to_Unsigned() : tile_Unused2 = Number_Byte
    End Sub
    Private Sub number_Unused3_ValueChanged(sender As Object, e As EventArgs) Handles number_Unused3.ValueChanged
        Number_SByte = Convert.ToSByte(number_Unused3.Value) : Signed_to_Unsigned() : tile_Unused3 = Number_Byte
    End Sub
    Private Sub number_Unused4_ValueChanged(sender As Object, e As EventArgs) Handles number_Unused4.ValueChanged
        Number_SByte = Convert.ToSByte(number_Unused4.Value) : Signed_to_Unsigned() : tile_Unused4 = Number_Byte
    End Sub
    Private Sub number_Unused5_ValueChanged(sender As Object, e As EventArgs) Handles number_Unused5.ValueChanged
        Number_SByte = Convert.ToSByte(number_Unused5.Value) : Signed_to_Unsigned() : tile_Unused5 = Number_Byte
    End Sub
    Private Sub number_Unused6_ValueChanged(sender As Object, e As EventArgs) Handles number_Unused6.ValueChanged
        Number_SByte = Convert.ToSByte(number_Unused6.Value) : Signed_to_Unsigned() : tile_Unused6 = Number_Byte
    End Sub
    Private Sub number_Unused7_ValueChanged(sender As Object, e As EventArgs) Handles number_Unused7.ValueChanged
        Number_SByte = Convert.ToSByte(number_Unused7.Value) : Signed_to_Unsigned() : tile_Unused7 = Number_Byte
    End Sub
    Private Sub number_Unused8_ValueChanged(sender As Object, e As EventArgs) Handles number_Unused8.ValueChanged
        Number_SByte = Convert.ToSByte(number_Unused8.Value) : Signed_to_Unsigned() : tile_Unused8 = Number_Byte
    End Sub
    Private Sub number_Unused9_ValueChanged(sender As Object, e As EventArgs) Handles number_Unused9.ValueChanged
        Number_SByte = Convert.ToSByte(number_Unused9.Value) : Signed_to_Unsigned() : tile_Unused9 = Number_Byte
    End Sub
    Private Sub number_Unused10_ValueChanged(sender As Object, e As EventArgs) Handles number_Unused10.ValueChanged
        Number_SByte = Convert.ToSByte(number_Unused10.Value) : Signed_to_Unsigned() : tile_Unused10 = Number_Byte
    End Sub
    Private Sub number_Unused11_ValueChanged(sender As Object, e As EventArgs) Handles number_Unused11.ValueChanged
        Number_SByte = Convert.ToSByte(number_Unused11.Value) : Signed_to_Unsigned() : tile_Unused11 = Number_Byte
    End Sub
    Private Sub number_Unused12_ValueChanged(sender As Object, e As EventArgs) Handles number_Unused12.ValueChanged
        Number_SByte = Convert.ToSByte(number_Unused12.Value) : Signed_to_Unsigned() : tile_Unused12 = Number_Byte
    End Sub
    Private Sub box_Offset_KeyPress(sender As Object, e As KeyPressEventArgs) Handles box_Offset.KeyPress
        ' Only hex digits in either case and Backspace get through; any other key is swallowed by
        ' setting Handled and answered with a beep. Pasted or assigned text does not pass through
        ' KeyPress, which is why box_Offset_TextChanged filters again.
        If Not (("0123456789ABCDEF").Contains(Char.ToUpper(e.KeyChar)) OrElse (e.KeyChar = vbBack)) Then
            e.Handled = True : System.Media.SystemSounds.Beep.Play()
        End If
    End Sub
    ''' <summary>
    ''' Strips anything that is not a hex digit after every change, such as pasted text, and tries
    ''' to keep the caret near where it was.
    ''' </summary>
    Private Sub box_Offset_TextChanged(sender As Object, e As EventArgs) Handles box_Offset.TextChanged
        ' Setting box.Text below raises this event again. The second pass finds nothing to
        ' strip, so removeNumber stays 0 and the caret is left in place.
        Dim box As TextBox = DirectCast(sender, TextBox)
        Dim allowed As String = "0123456789ABCDEFabcdef"
        ' getText is edited while the loop keeps reading box.Text, so the loop indices stay valid
        ' against the unchanged original string.
        Dim getText As String = box.Text
        Dim getCheck As String
        ' The caret is saved first because assigning box.Text below resets the selection.
        Dim getstart As Integer = box.SelectionStart
        Dim removeNumber As Integer
        For loopCount As Integer = 0 To box.Text.Length - 1
            'Checks each character of source text against the "allowed" characters string.
            'if anything other than allowed characters is found, it is removed from getText
            getCheck = box.Text.Substring(loopCount, 1)
            If Not allowed.Contains(getCheck) Then
                getText = getText.Replace(getCheck, String.Empty)
                ' Replace drops every copy of the bad character at once, and removeNumber is only
                ' a flag, so the caret moves back by one however many characters went. Example:
                ' caret 3 after typing into 1G2 gives text 12 and caret 2.
                removeNumber = 1
            End If
        Next
        box.Text = getText
        box.Select(getstart - removeNumber, 0)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when the designer created none. The Finally makes the base
            ' Form disposal run even if disposing them throws.
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
