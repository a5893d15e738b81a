''' <summary>
''' The first test starts the application through its own Run and checks the main window's startup
''' state, including the terrain pictures. The second opens a built arm9.bin and checks that Nell's
''' first row fills the boxes and enables Save.
''' </summary>
Public Class StartTests

    <Fact>
    Sub StartOpensTheMainWindowWithItsTextsAndPictures()
        Dim main As form_Main = Nothing
        Dim pictureSizes As Size() = Nothing
        ' Run blocks until the main window closes. A timer on the same thread therefore reads the
        ' shown form, then closes it so Run can return.
        Dim shut As New Timer With {.Interval = 50}
        AddHandler shut.Tick,
            Sub()
                shut.Stop()
                main = MyProject.Forms.form_Main
                ' Read before Close disposes the pictures.
                pictureSizes = {main.picture_Plain, main.picture_Forest, main.picture_Mountain,
                    main.picture_Road, main.picture_Bridge, main.picture_Sea, main.picture_Shoal,
                    main.picture_Reef, main.picture_River, main.picture_HQ, main.picture_City,
                    main.picture_Base, main.picture_Airport, main.picture_Port, main.picture_Lab,
                    main.picture_Tower, main.picture_Silo1, main.picture_Silo2, main.picture_Pipe1,
                    main.picture_Pipe2}.Select(Function(p) p.Image.Size).ToArray()
                main.Close()
            End Sub
        shut.Start()
        ' Clearing the default instance makes Run build a new form instead of reusing one left
        ' behind by another test.
        MyProject.Forms.form_Main = Nothing
        MyProject.Application.Run(New String() {})
        shut.Dispose()

        Assert.Equal("Advance Wars: Dual Strike - Firepower on Terrain Editor", main.Text)
        Assert.True(main.menu_US.Checked)
        Assert.Equal("Region (USA)", main.menu_Region.Text)
        ' There are 28 entries, matching the 28 CO values used in the USA table, 0 to 27.
        Assert.Equal(28, main.drop_CO.Items.Count)
        ' Pic_Terrain's images, not the designer's 1 x 1 blank.
        Assert.All(pictureSizes, Sub(s) Assert.Equal(New Size(16, 16), s))
    End Sub

    <Fact>
    Sub OpeningArm9ShowsTheFirstCOsRow()
        Dim arm As Byte() = NewArm9()
        ' Opening arm9.bin shows Nell at power index 0, so slot 205 is read and its row at &H1230
        ' fills the boxes. The -56 checked below is Values()(6).
        SetPointer(arm, 205, ArmBase + &H1230)
        SetRow(arm, &H1230, Values())
        Dim main As form_Main = Opened(arm)

        Assert.Equal("Nell's Data", main.frame_Terrain.Text)
        Assert.Equal("1230", main.box_Offset.Text)
        Assert.Equal(-56, main.number_City.Value)
        Assert.Equal(Values(), Shown(main))
        Assert.True(main.button_Save.Enabled)
    End Sub
End Class
