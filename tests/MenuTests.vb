''' <summary>
''' Each test clicks a menu item on a fresh default form and checks what it changes: the title and
''' check marks for the editor mode, the region checks, caption and overlay filter for Europe, and
''' the message box shown by About.
''' </summary>
Public Class MenuTests

    <Fact>
    Sub EditorModeSwitchesTitleAndCheck()
        Dim main As form_Main = NewMainForm()
        main.menu_Movement.PerformClick()
        Assert.Equal("Advance Wars: Dual Strike - Unit Movement Cost Editor", main.Text)
        Assert.True(main.menu_Movement.Checked)
        Assert.False(main.menu_Power.Checked)

        main.menu_Power.PerformClick()
        Assert.Equal("Advance Wars: Dual Strike - Firepower on Terrain Editor", main.Text)
        Assert.True(main.menu_Power.Checked)
        Assert.False(main.menu_Movement.Checked)
    End Sub

    <Fact>
    Sub EuropeChecksOnlyEuAndFiltersItsOverlay()
        Dim main As form_Main = NewMainForm()
        main.menu_EU.PerformClick()
        Assert.True(main.menu_EU.Checked)
        Assert.False(main.menu_US.Checked)
        Assert.False(main.menu_JP.Checked)
        Assert.Equal("Region (Europe)", main.menu_Region.Text)
        ' The Europe overlay is overlay_0005.bin, so the open dialog's filter offers only that
        ' file name.
        Assert.Equal("Bin File |overlay_0005.bin", main.Open_Overlay.Filter)
    End Sub

    <Fact>
    Sub AboutShowsTheAboutMessage()
        Dim main As form_Main = NewMainForm()
        Assert.Equal("About: " & main.About_Message, MessageShownBy(AddressOf main.menu_About.PerformClick))
    End Sub
End Class
