' Runs the main window's menus and selection lists: load sets the starting region, display mode
' and list positions, the Arm open enables the editors and loads data, and the overlay open
' enables conversion. File_Open is the shared gate: until menu_Arm_Click sets it, every selection
' handler returns early, so setup can set indexes without loading anything. After that, each
' change to the CO, timing, conversion, unit or skill selection reloads through Load_CO_Data.
Partial Public Class form_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays 0 until an Arm file opens; nothing shown here sets it back to 0.
    ''' </summary>
    Public File_Open As Byte = 0
    Public Region_Title(2) As String
    ''' <summary>
    ''' Only indexes 1 to 3 are read here, one per region menu, and Region_Title uses only 1 and 2.
    ''' </summary>
    Public Region_Selected(3) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Bind Controls to set on load
    Private Sub form_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        text_English.text_Form()
        list_Pictures.load_Pictures()
        ' PerformClick runs the Click handlers, which set the checks, the overlay filter, the
        ' region text and the window title.
        menu_US.PerformClick()
        menu_Power.PerformClick()
        ' File_Open is still 0, so the change events raised by these assignments return without
        ' loading data.
        list_Convert.SelectedIndex = 0
        drop_CO.SelectedIndex = 0
        list_When.SelectedIndex = 0
        list_Units.SelectedIndex = 0
        drop_Skills.SelectedIndex = 0

    End Sub 'Form_Main Load


    'Display Functions
    Private Sub menu_Power_Click(sender As Object, e As EventArgs) Handles menu_Power.Click
        ' Power and Movement act as an exclusive pair; the Movement check is read when an Arm file
        ' opens.
        menu_Power.Checked = True 'Set Checked on Terrain Option
        menu_Movement.Checked = False
        Text = Region_Title(1)
    End Sub

    Private Sub menu_Movement_Click(sender As Object, e As EventArgs) Handles menu_Movement.Click
        menu_Power.Checked = False  'Set Checked on Movement Option
        menu_Movement.Checked = True
        Text = Region_Title(2)
    End Sub

    'Region functions
    Private Sub US_Click(sender As Object, e As EventArgs) Handles menu_US.Click
        menu_US.Checked = True  'US tick
        menu_EU.Checked = False
        menu_JP.Checked = False
        ' The filter is a description and a pattern, so the dialog lists only a file with this
        ' exact name; US and JP use the same name and EU uses a different one.
        Open_Overlay.Filter = "Bin File |overlay_0000.bin" 'Overlay name filter
        menu_Region.Text = Region_Selected(1)
    End Sub

    Private Sub EU_Click(sender As Object, e As EventArgs) Handles menu_EU.Click
        menu_US.Checked = False
        menu_EU.Checked = True  'EU tick
        menu_JP.Checked = False
        Open_Overlay.Filter = "Bin File |overlay_0005.bin" 'Overlay name filter
        menu_Region.Text = Region_Selected(2)
    End Sub

    Private Sub JP_Click(sender As Object, e As EventArgs) Handles menu_JP.Click
        menu_US.Checked = False
        menu_EU.Checked = False
        menu_JP.Checked = True  'JP tick
        Open_Overlay.Filter = "Bin File |overlay_0000.bin" 'Overlay name filter
        menu_Region.Text = Region_Selected(3)
    End Sub

    'About
    Private Sub menu_About_Click(sender As Object, e As EventArgs) Handles menu_About.Click
        MessageBox.Show(About_Message, About_Title,
        MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    'Open
    Private Sub menu_Arm_Click(sender As Object, e As EventArgs) Handles menu_Arm.Click
        ' Cancel returns before any control or flag changes.
        If Open_Arm.ShowDialog() = DialogResult.Cancel Then Return
        Try
            ' Set first, so the change handlers load data from now on instead of returning early.
            File_Open = 1
            drop_CO.Enabled = True
            list_When.Enabled = True
            box_Offset.Enabled = True
            tick_Only.Enabled = True
            tab_Terrain.Enabled = True
            number_Plain.Enabled = True
            number_Forest.Enabled = True
            number_Mountain.Enabled = True
            number_Road.Enabled = True
            number_Bridge.Enabled = True
            number_Sea.Enabled = True
            number_Reef.Enabled = True
            number_Shoal.Enabled = True
            number_River.Enabled = True
            number_HQ.Enabled = True
            number_City.Enabled = True
            number_Base.Enabled = True
            number_Airport.Enabled = True
            number_Port.Enabled = True
            number_Lab.Enabled = True
            number_Tower.Enabled = True
            number_Silo1.Enabled = True
            number_Silo2.Enabled = True
            number_Pipe1.Enabled = True
            number_Pipe2.Enabled = True
            number_Unused1.Enabled = True
            number_Unused2.Enabled = True
            number_Unused3.Enabled = True
            number_Unused4.Enabled = True
            number_Unused5.Enabled = True
            number_Unused6.Enabled = True
            number_Unused7.Enabled = True
            number_Unused8.Enabled = True
            number_Unused9.Enabled = True
            number_Unused10.Enabled = True
            number_Unused11.Enabled = True
            number_Unused12.Enabled = True
            menu_Overlay.Enabled = True

            ' The unit and skill lists are enabled only in Movement mode, and only at this point.
            If menu_Movement.Checked = True Then
                list_Units.Enabled = True
                drop_Skills.Enabled = True
            Else
                list_Units.Enabled = False
                drop_Skills.Enabled = False
            End If

            ' Once a file is open, opening another Arm file, the Edit menu and a region change are
            ' all blocked.
            menu_Arm.Enabled = False
            menu_Edit.Enabled = False
            menu_Region.Enabled = False
            ' drop_CO is still at index 0, so setting it again raises no change event: the
            ' selected CO's data is loaded here instead.
            Load_CO_Data()
        Catch ex As Exception
            ' Closes file number 1, shows the error message and ends the application.
            FileClose(1)
            MessageBox.Show(Error_Message, Error_Title,
            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()
        End Try
    End Sub

    Private Sub menu_Overlay_Click(sender As Object, e As EventArgs) Handles menu_Overlay.Click
        ' menu_Overlay is enabled only after an Arm file opens, so File_Open is already 1 here.
        If Open_Overlay.ShowDialog() = DialogResult.Cancel Then Return
        Try
            list_Convert.Enabled = True
            ' Choosing index 1 raises the conversion handler, which reloads the data.
            list_Convert.SelectedIndex = 1
            menu_File.Enabled = False
            ' If another CO is selected, this switches back to the first one and its handler
            ' reloads the data; if the first is already selected, no event is raised.
            drop_CO.SelectedIndex = 0
        Catch ex As Exception
            FileClose(1)
            MessageBox.Show(Error_Message, Error_Title,
            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()
        End Try
    End Sub

    'List Actions
    Private Sub drop_CO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles drop_CO.SelectedIndexChanged
        If File_Open = 0 Then Return
        ' If list_When was not at 0, its own handler loads the data here, and the next line loads
        ' it a second time.
        list_When.SelectedIndex = 0
        Call Load_CO_Data()
    End Sub

    Private Sub list_When_SelectedIndexChanged(sender As Object, e As EventArgs) Handles list_When.SelectedIndexChanged
        If File_Open = 0 Then Return
        Call Load_CO_Data()
    End Sub

    ''' <summary>
    ''' The conversion choice changes what Load_CO_Data reads, so any change reloads the data.
    ''' </summary>
    Private Sub list_Convert_SelectedIndexChanged(sender As Object, e As EventArgs) Handles list_Convert.SelectedIndexChanged
        If File_Open = 0 Then Return
        Call Load_CO_Data()
    End Sub

    Private Sub drop_Skills_SelectedIndexChanged(sender As Object, e As EventArgs) Handles drop_Skills.SelectedIndexChanged
        If File_Open = 0 Then Return
        Call Load_CO_Data()
    End Sub

    ''' <summary>
    ''' Unit and skill changes can reach this only when those lists are enabled, which happens in
    ''' Movement mode.
    ''' </summary>
    Private Sub list_Units_SelectedIndexChanged(sender As Object, e As EventArgs) Handles list_Units.SelectedIndexChanged
        If File_Open = 0 Then Return
        Call Load_CO_Data()
    End Sub

End Class
