''' <summary>
''' The tests check the form's shared rules directly, without opening any files. These are the byte
''' to signed-value conversions in both directions, the hex-only filter on the offset box, and the
''' offsets that Load_CO_Offsets picks for each region and CO value.
''' </summary>
Public Class RuleTests

    <Fact>
    Sub EveryByteRoundTripsThroughItsSignedValue()
        For value As Integer = 0 To 255
            Number_Byte = CByte(value)
            Unsigned_to_Signed()
            ' Bytes above 127 map to negative values, so 200 becomes 200 - 256 = -56. Number_Byte
            ' is then reset to 0, so the next check proves that Signed_to_Unsigned sets it rather
            ' than leaving the old value.
            Assert.Equal(If(value > 127, value - 256, value), CInt(Number_SByte))
            Number_Byte = 0
            Signed_to_Unsigned()
            Assert.Equal(value, CInt(Number_Byte))
        Next
    End Sub

    <Fact>
    Sub OffsetBoxTakesOnlyHexDigits()
        Dim main As form_Main = NewMainForm()
        Dim press As MethodInfo = GetType(Control).GetMethod("OnKeyPress",
            BindingFlags.NonPublic Or BindingFlags.Instance)
        ' Letters past F, space and minus are marked Handled, meaning rejected. Digits, a to f, A
        ' to F and backspace pass through.
        For Each key As Char In "g Z-"
            Dim typed As New KeyPressEventArgs(key)
            press.Invoke(main.box_Offset, {typed})
            Assert.True(typed.Handled, key)
        Next
        For Each key As Char In "09afAF" & vbBack
            Dim typed As New KeyPressEventArgs(key)
            press.Invoke(main.box_Offset, {typed})
            Assert.False(typed.Handled, key)
        Next

        main.box_Offset.Text = ""
        ' Setting SelectedText raises no KeyPress, so the box must also filter text changes:
        ' "1g2Z" keeps only "12".
        main.box_Offset.SelectedText = "1g2Z"
        Assert.Equal("12", main.box_Offset.Text)
    End Sub

    <Fact>
    Sub CoOffsetsFollowTheCheckedRegionAndTheCOsValue()
        Dim main As form_Main = NewMainForm()
        ' "No CO" (value 0) in the USA, Adder (value 27) in Europe, Sami (value 5) in Japan.
        main.drop_CO.SelectedIndex = 27
        list_CO.Load_CO_Offsets()
        ' The four values are checked together: CO_Offset, overlay base, overlay size and arm9
        ' size. The USA overlay base equals Driver's OverlayBase.
        Assert.Equal({1390092L, 36361568L, 667071L, 1528227L},
                     {main.CO_Offset, main.Overlay_Region, main.Overlay_Size, main.Arm_Size})

        main.menu_EU.PerformClick()
        main.drop_CO.SelectedIndex = 22
        list_CO.Load_CO_Offsets()
        Assert.Equal({1522708L, 36930752L, 270175L, 1652355L},
                     {main.CO_Offset, main.Overlay_Region, main.Overlay_Size, main.Arm_Size})

        main.menu_JP.PerformClick()
        main.drop_CO.SelectedIndex = 3
        list_CO.Load_CO_Offsets()
        Assert.Equal({1422412L, 36457280L, 614911L, 1624451L},
                     {main.CO_Offset, main.Overlay_Region, main.Overlay_Size, main.Arm_Size})
    End Sub
End Class
