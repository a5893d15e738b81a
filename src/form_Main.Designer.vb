Partial Class form_Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form_Main))
        Me.Pic_Terrain = New System.Windows.Forms.ImageList(Me.components)
        Me.Open_Overlay = New System.Windows.Forms.OpenFileDialog()
        Me.menu_File = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_Arm = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_Overlay = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_About = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Strip = New System.Windows.Forms.MenuStrip()
        Me.menu_Edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_Power = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_Movement = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_Region = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_US = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_EU = New System.Windows.Forms.ToolStripMenuItem()
        Me.menu_JP = New System.Windows.Forms.ToolStripMenuItem()
        Me.button_Save = New System.Windows.Forms.Button()
        Me.Open_Arm = New System.Windows.Forms.OpenFileDialog()
        Me.frame_Unit = New AWDS___CO_Terrain_Offense_Editor.CustomGroupBox()
        Me.text_Units = New System.Windows.Forms.Label()
        Me.text_Skills = New System.Windows.Forms.Label()
        Me.drop_Skills = New System.Windows.Forms.ComboBox()
        Me.list_Units = New System.Windows.Forms.ListBox()
        Me.frame_Pointer = New AWDS___CO_Terrain_Offense_Editor.CustomGroupBox()
        Me.tick_Only = New System.Windows.Forms.CheckBox()
        Me.list_When = New System.Windows.Forms.ListBox()
        Me.text_CO = New System.Windows.Forms.Label()
        Me.drop_CO = New System.Windows.Forms.ComboBox()
        Me.list_Convert = New System.Windows.Forms.ListBox()
        Me.text_Convert = New System.Windows.Forms.Label()
        Me.text_Offset = New System.Windows.Forms.Label()
        Me.box_Offset = New System.Windows.Forms.TextBox()
        Me.frame_Terrain = New AWDS___CO_Terrain_Offense_Editor.CustomGroupBox()
        Me.tab_Terrain = New System.Windows.Forms.TabControl()
        Me.tab_Page1 = New System.Windows.Forms.TabPage()
        Me.picture_Mountain = New System.Windows.Forms.PictureBox()
        Me.text_Mountain = New System.Windows.Forms.Label()
        Me.picture_Reef = New System.Windows.Forms.PictureBox()
        Me.text_Reef = New System.Windows.Forms.Label()
        Me.number_Reef = New System.Windows.Forms.NumericUpDown()
        Me.picture_River = New System.Windows.Forms.PictureBox()
        Me.text_River = New System.Windows.Forms.Label()
        Me.number_River = New System.Windows.Forms.NumericUpDown()
        Me.picture_Shoal = New System.Windows.Forms.PictureBox()
        Me.text_Shoal = New System.Windows.Forms.Label()
        Me.number_Shoal = New System.Windows.Forms.NumericUpDown()
        Me.picture_Sea = New System.Windows.Forms.PictureBox()
        Me.text_Sea = New System.Windows.Forms.Label()
        Me.number_Sea = New System.Windows.Forms.NumericUpDown()
        Me.picture_Bridge = New System.Windows.Forms.PictureBox()
        Me.text_Bridge = New System.Windows.Forms.Label()
        Me.number_Bridge = New System.Windows.Forms.NumericUpDown()
        Me.picture_Road = New System.Windows.Forms.PictureBox()
        Me.text_Road = New System.Windows.Forms.Label()
        Me.number_Road = New System.Windows.Forms.NumericUpDown()
        Me.number_Mountain = New System.Windows.Forms.NumericUpDown()
        Me.picture_Forest = New System.Windows.Forms.PictureBox()
        Me.text_Forest = New System.Windows.Forms.Label()
        Me.number_Forest = New System.Windows.Forms.NumericUpDown()
        Me.picture_Plain = New System.Windows.Forms.PictureBox()
        Me.text_Plain = New System.Windows.Forms.Label()
        Me.number_Plain = New System.Windows.Forms.NumericUpDown()
        Me.picture_Pipe2 = New System.Windows.Forms.PictureBox()
        Me.text_Pipe2 = New System.Windows.Forms.Label()
        Me.number_Pipe2 = New System.Windows.Forms.NumericUpDown()
        Me.picture_Pipe1 = New System.Windows.Forms.PictureBox()
        Me.text_Pipe1 = New System.Windows.Forms.Label()
        Me.number_Pipe1 = New System.Windows.Forms.NumericUpDown()
        Me.picture_Silo2 = New System.Windows.Forms.PictureBox()
        Me.text_Silo2 = New System.Windows.Forms.Label()
        Me.number_Silo2 = New System.Windows.Forms.NumericUpDown()
        Me.picture_Silo1 = New System.Windows.Forms.PictureBox()
        Me.text_Silo1 = New System.Windows.Forms.Label()
        Me.number_Silo1 = New System.Windows.Forms.NumericUpDown()
        Me.picture_Tower = New System.Windows.Forms.PictureBox()
        Me.text_Tower = New System.Windows.Forms.Label()
        Me.number_Tower = New System.Windows.Forms.NumericUpDown()
        Me.picture_Lab = New System.Windows.Forms.PictureBox()
        Me.text_Lab = New System.Windows.Forms.Label()
        Me.number_Lab = New System.Windows.Forms.NumericUpDown()
        Me.picture_Port = New System.Windows.Forms.PictureBox()
        Me.text_Port = New System.Windows.Forms.Label()
        Me.number_Port = New System.Windows.Forms.NumericUpDown()
        Me.picture_Airport = New System.Windows.Forms.PictureBox()
        Me.text_Airport = New System.Windows.Forms.Label()
        Me.number_Airport = New System.Windows.Forms.NumericUpDown()
        Me.picture_Base = New System.Windows.Forms.PictureBox()
        Me.text_Base = New System.Windows.Forms.Label()
        Me.number_Base = New System.Windows.Forms.NumericUpDown()
        Me.picture_City = New System.Windows.Forms.PictureBox()
        Me.text_City = New System.Windows.Forms.Label()
        Me.number_City = New System.Windows.Forms.NumericUpDown()
        Me.picture_HQ = New System.Windows.Forms.PictureBox()
        Me.text_HQ = New System.Windows.Forms.Label()
        Me.number_HQ = New System.Windows.Forms.NumericUpDown()
        Me.tab_Page2 = New System.Windows.Forms.TabPage()
        Me.text_Unused12 = New System.Windows.Forms.Label()
        Me.text_Unused11 = New System.Windows.Forms.Label()
        Me.text_Unused10 = New System.Windows.Forms.Label()
        Me.text_Unused9 = New System.Windows.Forms.Label()
        Me.text_Unused8 = New System.Windows.Forms.Label()
        Me.text_Unused7 = New System.Windows.Forms.Label()
        Me.number_Unused8 = New System.Windows.Forms.NumericUpDown()
        Me.number_Unused9 = New System.Windows.Forms.NumericUpDown()
        Me.number_Unused10 = New System.Windows.Forms.NumericUpDown()
        Me.number_Unused11 = New System.Windows.Forms.NumericUpDown()
        Me.number_Unused12 = New System.Windows.Forms.NumericUpDown()
        Me.number_Unused7 = New System.Windows.Forms.NumericUpDown()
        Me.text_Unused6 = New System.Windows.Forms.Label()
        Me.text_Unused5 = New System.Windows.Forms.Label()
        Me.text_Unused4 = New System.Windows.Forms.Label()
        Me.text_Unused3 = New System.Windows.Forms.Label()
        Me.text_Unused2 = New System.Windows.Forms.Label()
        Me.text_Unused1 = New System.Windows.Forms.Label()
        Me.number_Unused2 = New System.Windows.Forms.NumericUpDown()
        Me.number_Unused3 = New System.Windows.Forms.NumericUpDown()
        Me.number_Unused4 = New System.Windows.Forms.NumericUpDown()
        Me.number_Unused5 = New System.Windows.Forms.NumericUpDown()
        Me.number_Unused6 = New System.Windows.Forms.NumericUpDown()
        Me.number_Unused1 = New System.Windows.Forms.NumericUpDown()
        Me.Menu_Strip.SuspendLayout()
        Me.frame_Unit.SuspendLayout()
        Me.frame_Pointer.SuspendLayout()
        Me.frame_Terrain.SuspendLayout()
        Me.tab_Terrain.SuspendLayout()
        Me.tab_Page1.SuspendLayout()
        CType(Me.picture_Mountain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Reef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Reef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_River, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_River, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Shoal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Shoal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Sea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Sea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Bridge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Bridge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Road, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Road, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Mountain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Forest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Forest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Plain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Plain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Pipe2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Pipe2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Pipe1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Pipe1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Silo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Silo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Silo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Silo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Tower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Tower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Lab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Lab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Port, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Port, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Airport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Airport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_Base, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Base, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_City, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_City, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picture_HQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_HQ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_Page2.SuspendLayout()
        CType(Me.number_Unused8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Unused9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Unused10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Unused11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Unused12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Unused7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Unused2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Unused3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Unused4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Unused5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Unused6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.number_Unused1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Pic_Terrain
        Me.Pic_Terrain.ImageStream = CType(resources.GetObject("Pic_Terrain.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Pic_Terrain.TransparentColor = System.Drawing.Color.Transparent
        Me.Pic_Terrain.Images.SetKeyName(0, "Blank.gif")
        Me.Pic_Terrain.Images.SetKeyName(1, "Plain.gif")
        Me.Pic_Terrain.Images.SetKeyName(2, "Forest.gif")
        Me.Pic_Terrain.Images.SetKeyName(3, "Mountain.gif")
        Me.Pic_Terrain.Images.SetKeyName(4, "Road.gif")
        Me.Pic_Terrain.Images.SetKeyName(5, "Bridge.gif")
        Me.Pic_Terrain.Images.SetKeyName(6, "Sea.gif")
        Me.Pic_Terrain.Images.SetKeyName(7, "Shoal.gif")
        Me.Pic_Terrain.Images.SetKeyName(8, "Reef.gif")
        Me.Pic_Terrain.Images.SetKeyName(9, "River.gif")
        Me.Pic_Terrain.Images.SetKeyName(10, "HQ.gif")
        Me.Pic_Terrain.Images.SetKeyName(11, "City.gif")
        Me.Pic_Terrain.Images.SetKeyName(12, "Base.gif")
        Me.Pic_Terrain.Images.SetKeyName(13, "Airport.gif")
        Me.Pic_Terrain.Images.SetKeyName(14, "Port.gif")
        Me.Pic_Terrain.Images.SetKeyName(15, "Lab.gif")
        Me.Pic_Terrain.Images.SetKeyName(16, "Tower.gif")
        Me.Pic_Terrain.Images.SetKeyName(17, "Silo1.gif")
        Me.Pic_Terrain.Images.SetKeyName(18, "Silo2.gif")
        Me.Pic_Terrain.Images.SetKeyName(19, "Pipe1.gif")
        Me.Pic_Terrain.Images.SetKeyName(20, "Pipe2.gif")
        'Open_Overlay
        Me.Open_Overlay.FileName = "Over_Overlay"
        Me.Open_Overlay.Filter = "overlay (.bin) | overlay_0000.bin"
        'menu_File
        Me.menu_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_Arm, Me.menu_Overlay})
        Me.menu_File.Name = "menu_File"
        Me.menu_File.Size = New System.Drawing.Size(32, 27)
        Me.menu_File.Text = "F"
        'menu_Arm
        Me.menu_Arm.Name = "menu_Arm"
        Me.menu_Arm.Size = New System.Drawing.Size(107, 28)
        Me.menu_Arm.Text = "A"
        'menu_Overlay
        Me.menu_Overlay.Enabled = False
        Me.menu_Overlay.Name = "menu_Overlay"
        Me.menu_Overlay.Size = New System.Drawing.Size(107, 28)
        Me.menu_Overlay.Text = "O"
        'menu_About
        Me.menu_About.Name = "menu_About"
        Me.menu_About.Size = New System.Drawing.Size(35, 27)
        Me.menu_About.Text = "A"
        'Menu_Strip
        Me.Menu_Strip.Font = New System.Drawing.Font("Segoe UI", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu_Strip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Menu_Strip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_File, Me.menu_Edit, Me.menu_Region, Me.menu_About})
        Me.Menu_Strip.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Strip.Name = "Menu_Strip"
        Me.Menu_Strip.Size = New System.Drawing.Size(1258, 31)
        Me.Menu_Strip.TabIndex = 140
        Me.Menu_Strip.Text = "Menu_Strip"
        'menu_Edit
        Me.menu_Edit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_Power, Me.menu_Movement})
        Me.menu_Edit.Name = "menu_Edit"
        Me.menu_Edit.Size = New System.Drawing.Size(33, 27)
        Me.menu_Edit.Text = "E"
        'menu_Power
        Me.menu_Power.Name = "menu_Power"
        Me.menu_Power.Size = New System.Drawing.Size(109, 28)
        Me.menu_Power.Text = "P"
        'menu_Movement
        Me.menu_Movement.Name = "menu_Movement"
        Me.menu_Movement.Size = New System.Drawing.Size(109, 28)
        Me.menu_Movement.Text = "M"
        'menu_Region
        Me.menu_Region.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_US, Me.menu_EU, Me.menu_JP})
        Me.menu_Region.Name = "menu_Region"
        Me.menu_Region.Size = New System.Drawing.Size(34, 27)
        Me.menu_Region.Text = "R"
        'menu_US
        Me.menu_US.Name = "menu_US"
        Me.menu_US.Size = New System.Drawing.Size(115, 28)
        Me.menu_US.Text = "US"
        'menu_EU
        Me.menu_EU.Name = "menu_EU"
        Me.menu_EU.Size = New System.Drawing.Size(115, 28)
        Me.menu_EU.Text = "EU"
        'menu_JP
        Me.menu_JP.Name = "menu_JP"
        Me.menu_JP.Size = New System.Drawing.Size(115, 28)
        Me.menu_JP.Text = "JP"
        'button_Save
        Me.button_Save.Enabled = False
        Me.button_Save.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.button_Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_Save.Location = New System.Drawing.Point(8, 448)
        Me.button_Save.Name = "button_Save"
        Me.button_Save.Size = New System.Drawing.Size(448, 112)
        Me.button_Save.TabIndex = 201
        Me.button_Save.Text = "Save"
        Me.button_Save.UseVisualStyleBackColor = True
        'Open_Arm
        Me.Open_Arm.FileName = "Over_Arm"
        Me.Open_Arm.Filter = "arm9 (.bin) | arm9.bin"
        'frame_Unit
        Me.frame_Unit.BorderColor = System.Drawing.Color.Black
        Me.frame_Unit.Controls.Add(Me.text_Units)
        Me.frame_Unit.Controls.Add(Me.text_Skills)
        Me.frame_Unit.Controls.Add(Me.drop_Skills)
        Me.frame_Unit.Controls.Add(Me.list_Units)
        Me.frame_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frame_Unit.Location = New System.Drawing.Point(240, 40)
        Me.frame_Unit.Name = "frame_Unit"
        Me.frame_Unit.Size = New System.Drawing.Size(216, 400)
        Me.frame_Unit.TabIndex = 202
        Me.frame_Unit.TabStop = False
        Me.frame_Unit.Text = "Unit"
        'text_Units
        Me.text_Units.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Units.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Units.Location = New System.Drawing.Point(16, 128)
        Me.text_Units.Name = "text_Units"
        Me.text_Units.Size = New System.Drawing.Size(184, 31)
        Me.text_Units.TabIndex = 156
        Me.text_Units.Text = "Unit"
        'text_Skills
        Me.text_Skills.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Skills.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Skills.Location = New System.Drawing.Point(16, 32)
        Me.text_Skills.Name = "text_Skills"
        Me.text_Skills.Size = New System.Drawing.Size(184, 31)
        Me.text_Skills.TabIndex = 155
        Me.text_Skills.Text = "Skill"
        'drop_Skills
        Me.drop_Skills.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drop_Skills.Enabled = False
        Me.drop_Skills.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drop_Skills.FormattingEnabled = True
        Me.drop_Skills.Location = New System.Drawing.Point(16, 64)
        Me.drop_Skills.Name = "drop_Skills"
        Me.drop_Skills.Size = New System.Drawing.Size(184, 28)
        Me.drop_Skills.TabIndex = 152
        'list_Units
        Me.list_Units.Enabled = False
        Me.list_Units.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.list_Units.FormattingEnabled = True
        Me.list_Units.ItemHeight = 25
        Me.list_Units.Items.AddRange(New Object() {"T1", "T2", "T3", "T4", "T5", "T6", "T7", "T8", "T9"})
        Me.list_Units.Location = New System.Drawing.Point(16, 160)
        Me.list_Units.Name = "list_Units"
        Me.list_Units.Size = New System.Drawing.Size(184, 229)
        Me.list_Units.TabIndex = 154
        'frame_Pointer
        Me.frame_Pointer.BorderColor = System.Drawing.Color.Black
        Me.frame_Pointer.Controls.Add(Me.tick_Only)
        Me.frame_Pointer.Controls.Add(Me.list_When)
        Me.frame_Pointer.Controls.Add(Me.text_CO)
        Me.frame_Pointer.Controls.Add(Me.drop_CO)
        Me.frame_Pointer.Controls.Add(Me.list_Convert)
        Me.frame_Pointer.Controls.Add(Me.text_Convert)
        Me.frame_Pointer.Controls.Add(Me.text_Offset)
        Me.frame_Pointer.Controls.Add(Me.box_Offset)
        Me.frame_Pointer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frame_Pointer.Location = New System.Drawing.Point(8, 40)
        Me.frame_Pointer.Name = "frame_Pointer"
        Me.frame_Pointer.Size = New System.Drawing.Size(216, 400)
        Me.frame_Pointer.TabIndex = 200
        Me.frame_Pointer.TabStop = False
        Me.frame_Pointer.Text = "Loc"
        'tick_Only
        Me.tick_Only.AutoSize = True
        Me.tick_Only.Enabled = False
        Me.tick_Only.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tick_Only.Location = New System.Drawing.Point(16, 264)
        Me.tick_Only.Name = "tick_Only"
        Me.tick_Only.Size = New System.Drawing.Size(65, 24)
        Me.tick_Only.TabIndex = 204
        Me.tick_Only.Text = "Only"
        Me.tick_Only.UseVisualStyleBackColor = True
        'list_When
        Me.list_When.Enabled = False
        Me.list_When.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.list_When.FormattingEnabled = True
        Me.list_When.ItemHeight = 25
        Me.list_When.Items.AddRange(New Object() {"D", "P", "S"})
        Me.list_When.Location = New System.Drawing.Point(16, 104)
        Me.list_When.Name = "list_When"
        Me.list_When.Size = New System.Drawing.Size(184, 79)
        Me.list_When.TabIndex = 153
        'text_CO
        Me.text_CO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_CO.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_CO.Location = New System.Drawing.Point(16, 32)
        Me.text_CO.Name = "text_CO"
        Me.text_CO.Size = New System.Drawing.Size(184, 31)
        Me.text_CO.TabIndex = 152
        Me.text_CO.Text = "Co"
        'drop_CO
        Me.drop_CO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drop_CO.Enabled = False
        Me.drop_CO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drop_CO.FormattingEnabled = True
        Me.drop_CO.Location = New System.Drawing.Point(16, 64)
        Me.drop_CO.Name = "drop_CO"
        Me.drop_CO.Size = New System.Drawing.Size(184, 28)
        Me.drop_CO.TabIndex = 151
        'list_Convert
        Me.list_Convert.Enabled = False
        Me.list_Convert.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.list_Convert.FormattingEnabled = True
        Me.list_Convert.ItemHeight = 25
        Me.list_Convert.Items.AddRange(New Object() {"arm", "over"})
        Me.list_Convert.Location = New System.Drawing.Point(16, 336)
        Me.list_Convert.Name = "list_Convert"
        Me.list_Convert.Size = New System.Drawing.Size(184, 54)
        Me.list_Convert.TabIndex = 150
        'text_Convert
        Me.text_Convert.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Convert.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Convert.Location = New System.Drawing.Point(16, 304)
        Me.text_Convert.Name = "text_Convert"
        Me.text_Convert.Size = New System.Drawing.Size(184, 31)
        Me.text_Convert.TabIndex = 149
        Me.text_Convert.Text = "Type"
        'text_Offset
        Me.text_Offset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Offset.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Offset.Location = New System.Drawing.Point(16, 200)
        Me.text_Offset.Name = "text_Offset"
        Me.text_Offset.Size = New System.Drawing.Size(184, 31)
        Me.text_Offset.TabIndex = 148
        Me.text_Offset.Text = "Off"
        'box_Offset
        Me.box_Offset.Enabled = False
        Me.box_Offset.Font = New System.Drawing.Font("Consolas", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.box_Offset.Location = New System.Drawing.Point(16, 232)
        Me.box_Offset.MaxLength = 6
        Me.box_Offset.Name = "box_Offset"
        Me.box_Offset.Size = New System.Drawing.Size(184, 27)
        Me.box_Offset.TabIndex = 147
        Me.box_Offset.Text = "0"
        Me.box_Offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'frame_Terrain
        Me.frame_Terrain.BorderColor = System.Drawing.Color.Black
        Me.frame_Terrain.Controls.Add(Me.tab_Terrain)
        Me.frame_Terrain.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frame_Terrain.Location = New System.Drawing.Point(472, 40)
        Me.frame_Terrain.Name = "frame_Terrain"
        Me.frame_Terrain.Size = New System.Drawing.Size(775, 520)
        Me.frame_Terrain.TabIndex = 147
        Me.frame_Terrain.TabStop = False
        Me.frame_Terrain.Text = "Tiles"
        'tab_Terrain
        Me.tab_Terrain.Controls.Add(Me.tab_Page1)
        Me.tab_Terrain.Controls.Add(Me.tab_Page2)
        Me.tab_Terrain.Enabled = False
        Me.tab_Terrain.Location = New System.Drawing.Point(16, 32)
        Me.tab_Terrain.Name = "tab_Terrain"
        Me.tab_Terrain.SelectedIndex = 0
        Me.tab_Terrain.Size = New System.Drawing.Size(744, 480)
        Me.tab_Terrain.TabIndex = 200
        'tab_Page1
        Me.tab_Page1.Controls.Add(Me.picture_Mountain)
        Me.tab_Page1.Controls.Add(Me.text_Mountain)
        Me.tab_Page1.Controls.Add(Me.picture_Reef)
        Me.tab_Page1.Controls.Add(Me.text_Reef)
        Me.tab_Page1.Controls.Add(Me.number_Reef)
        Me.tab_Page1.Controls.Add(Me.picture_River)
        Me.tab_Page1.Controls.Add(Me.text_River)
        Me.tab_Page1.Controls.Add(Me.number_River)
        Me.tab_Page1.Controls.Add(Me.picture_Shoal)
        Me.tab_Page1.Controls.Add(Me.text_Shoal)
        Me.tab_Page1.Controls.Add(Me.number_Shoal)
        Me.tab_Page1.Controls.Add(Me.picture_Sea)
        Me.tab_Page1.Controls.Add(Me.text_Sea)
        Me.tab_Page1.Controls.Add(Me.number_Sea)
        Me.tab_Page1.Controls.Add(Me.picture_Bridge)
        Me.tab_Page1.Controls.Add(Me.text_Bridge)
        Me.tab_Page1.Controls.Add(Me.number_Bridge)
        Me.tab_Page1.Controls.Add(Me.picture_Road)
        Me.tab_Page1.Controls.Add(Me.text_Road)
        Me.tab_Page1.Controls.Add(Me.number_Road)
        Me.tab_Page1.Controls.Add(Me.number_Mountain)
        Me.tab_Page1.Controls.Add(Me.picture_Forest)
        Me.tab_Page1.Controls.Add(Me.text_Forest)
        Me.tab_Page1.Controls.Add(Me.number_Forest)
        Me.tab_Page1.Controls.Add(Me.picture_Plain)
        Me.tab_Page1.Controls.Add(Me.text_Plain)
        Me.tab_Page1.Controls.Add(Me.number_Plain)
        Me.tab_Page1.Controls.Add(Me.picture_Pipe2)
        Me.tab_Page1.Controls.Add(Me.text_Pipe2)
        Me.tab_Page1.Controls.Add(Me.number_Pipe2)
        Me.tab_Page1.Controls.Add(Me.picture_Pipe1)
        Me.tab_Page1.Controls.Add(Me.text_Pipe1)
        Me.tab_Page1.Controls.Add(Me.number_Pipe1)
        Me.tab_Page1.Controls.Add(Me.picture_Silo2)
        Me.tab_Page1.Controls.Add(Me.text_Silo2)
        Me.tab_Page1.Controls.Add(Me.number_Silo2)
        Me.tab_Page1.Controls.Add(Me.picture_Silo1)
        Me.tab_Page1.Controls.Add(Me.text_Silo1)
        Me.tab_Page1.Controls.Add(Me.number_Silo1)
        Me.tab_Page1.Controls.Add(Me.picture_Tower)
        Me.tab_Page1.Controls.Add(Me.text_Tower)
        Me.tab_Page1.Controls.Add(Me.number_Tower)
        Me.tab_Page1.Controls.Add(Me.picture_Lab)
        Me.tab_Page1.Controls.Add(Me.text_Lab)
        Me.tab_Page1.Controls.Add(Me.number_Lab)
        Me.tab_Page1.Controls.Add(Me.picture_Port)
        Me.tab_Page1.Controls.Add(Me.text_Port)
        Me.tab_Page1.Controls.Add(Me.number_Port)
        Me.tab_Page1.Controls.Add(Me.picture_Airport)
        Me.tab_Page1.Controls.Add(Me.text_Airport)
        Me.tab_Page1.Controls.Add(Me.number_Airport)
        Me.tab_Page1.Controls.Add(Me.picture_Base)
        Me.tab_Page1.Controls.Add(Me.text_Base)
        Me.tab_Page1.Controls.Add(Me.number_Base)
        Me.tab_Page1.Controls.Add(Me.picture_City)
        Me.tab_Page1.Controls.Add(Me.text_City)
        Me.tab_Page1.Controls.Add(Me.number_City)
        Me.tab_Page1.Controls.Add(Me.picture_HQ)
        Me.tab_Page1.Controls.Add(Me.text_HQ)
        Me.tab_Page1.Controls.Add(Me.number_HQ)
        Me.tab_Page1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab_Page1.Location = New System.Drawing.Point(4, 29)
        Me.tab_Page1.Name = "tab_Page1"
        Me.tab_Page1.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_Page1.Size = New System.Drawing.Size(736, 447)
        Me.tab_Page1.TabIndex = 0
        Me.tab_Page1.Text = "Tab 1"
        Me.tab_Page1.UseVisualStyleBackColor = True
        'picture_Mountain
        Me.picture_Mountain.Image = My.Resources.Resources.Blank
        Me.picture_Mountain.Location = New System.Drawing.Point(304, 16)
        Me.picture_Mountain.Name = "picture_Mountain"
        Me.picture_Mountain.Size = New System.Drawing.Size(32, 64)
        Me.picture_Mountain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Mountain.TabIndex = 241
        Me.picture_Mountain.TabStop = False
        'text_Mountain
        Me.text_Mountain.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Mountain.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Mountain.Location = New System.Drawing.Point(336, 16)
        Me.text_Mountain.Name = "text_Mountain"
        Me.text_Mountain.Size = New System.Drawing.Size(104, 32)
        Me.text_Mountain.TabIndex = 240
        Me.text_Mountain.Text = "Mt"
        Me.text_Mountain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'picture_Reef
        Me.picture_Reef.Image = My.Resources.Resources.Blank
        Me.picture_Reef.Location = New System.Drawing.Point(160, 104)
        Me.picture_Reef.Name = "picture_Reef"
        Me.picture_Reef.Size = New System.Drawing.Size(32, 64)
        Me.picture_Reef.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Reef.TabIndex = 259
        Me.picture_Reef.TabStop = False
        'text_Reef
        Me.text_Reef.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Reef.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Reef.Location = New System.Drawing.Point(192, 104)
        Me.text_Reef.Name = "text_Reef"
        Me.text_Reef.Size = New System.Drawing.Size(104, 32)
        Me.text_Reef.TabIndex = 258
        Me.text_Reef.Text = "Re"
        Me.text_Reef.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Reef
        Me.number_Reef.Enabled = False
        Me.number_Reef.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Reef.Location = New System.Drawing.Point(200, 136)
        Me.number_Reef.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Reef.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Reef.Name = "number_Reef"
        Me.number_Reef.Size = New System.Drawing.Size(88, 28)
        Me.number_Reef.TabIndex = 257
        Me.number_Reef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_River
        Me.picture_River.Image = My.Resources.Resources.Blank
        Me.picture_River.Location = New System.Drawing.Point(448, 104)
        Me.picture_River.Name = "picture_River"
        Me.picture_River.Size = New System.Drawing.Size(32, 64)
        Me.picture_River.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_River.TabIndex = 256
        Me.picture_River.TabStop = False
        'text_River
        Me.text_River.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_River.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_River.Location = New System.Drawing.Point(480, 104)
        Me.text_River.Name = "text_River"
        Me.text_River.Size = New System.Drawing.Size(104, 32)
        Me.text_River.TabIndex = 255
        Me.text_River.Text = "Ri"
        Me.text_River.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_River
        Me.number_River.Enabled = False
        Me.number_River.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_River.Location = New System.Drawing.Point(488, 136)
        Me.number_River.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_River.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_River.Name = "number_River"
        Me.number_River.Size = New System.Drawing.Size(88, 28)
        Me.number_River.TabIndex = 254
        Me.number_River.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Shoal
        Me.picture_Shoal.Image = My.Resources.Resources.Blank
        Me.picture_Shoal.Location = New System.Drawing.Point(304, 104)
        Me.picture_Shoal.Name = "picture_Shoal"
        Me.picture_Shoal.Size = New System.Drawing.Size(32, 64)
        Me.picture_Shoal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Shoal.TabIndex = 253
        Me.picture_Shoal.TabStop = False
        'text_Shoal
        Me.text_Shoal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Shoal.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Shoal.Location = New System.Drawing.Point(336, 104)
        Me.text_Shoal.Name = "text_Shoal"
        Me.text_Shoal.Size = New System.Drawing.Size(104, 32)
        Me.text_Shoal.TabIndex = 252
        Me.text_Shoal.Text = "Sh"
        Me.text_Shoal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Shoal
        Me.number_Shoal.Enabled = False
        Me.number_Shoal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Shoal.Location = New System.Drawing.Point(344, 136)
        Me.number_Shoal.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Shoal.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Shoal.Name = "number_Shoal"
        Me.number_Shoal.Size = New System.Drawing.Size(88, 28)
        Me.number_Shoal.TabIndex = 251
        Me.number_Shoal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Sea
        Me.picture_Sea.Image = My.Resources.Resources.Blank
        Me.picture_Sea.Location = New System.Drawing.Point(16, 104)
        Me.picture_Sea.Name = "picture_Sea"
        Me.picture_Sea.Size = New System.Drawing.Size(32, 64)
        Me.picture_Sea.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Sea.TabIndex = 250
        Me.picture_Sea.TabStop = False
        'text_Sea
        Me.text_Sea.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Sea.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Sea.Location = New System.Drawing.Point(48, 104)
        Me.text_Sea.Name = "text_Sea"
        Me.text_Sea.Size = New System.Drawing.Size(104, 32)
        Me.text_Sea.TabIndex = 249
        Me.text_Sea.Text = "S"
        Me.text_Sea.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Sea
        Me.number_Sea.Enabled = False
        Me.number_Sea.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Sea.Location = New System.Drawing.Point(56, 136)
        Me.number_Sea.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Sea.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Sea.Name = "number_Sea"
        Me.number_Sea.Size = New System.Drawing.Size(88, 28)
        Me.number_Sea.TabIndex = 248
        Me.number_Sea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Bridge
        Me.picture_Bridge.Image = My.Resources.Resources.Blank
        Me.picture_Bridge.Location = New System.Drawing.Point(592, 16)
        Me.picture_Bridge.Name = "picture_Bridge"
        Me.picture_Bridge.Size = New System.Drawing.Size(32, 64)
        Me.picture_Bridge.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Bridge.TabIndex = 247
        Me.picture_Bridge.TabStop = False
        'text_Bridge
        Me.text_Bridge.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Bridge.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Bridge.Location = New System.Drawing.Point(624, 16)
        Me.text_Bridge.Name = "text_Bridge"
        Me.text_Bridge.Size = New System.Drawing.Size(104, 32)
        Me.text_Bridge.TabIndex = 246
        Me.text_Bridge.Text = "Br"
        Me.text_Bridge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Bridge
        Me.number_Bridge.Enabled = False
        Me.number_Bridge.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Bridge.Location = New System.Drawing.Point(632, 48)
        Me.number_Bridge.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Bridge.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Bridge.Name = "number_Bridge"
        Me.number_Bridge.Size = New System.Drawing.Size(88, 28)
        Me.number_Bridge.TabIndex = 245
        Me.number_Bridge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Road
        Me.picture_Road.Image = My.Resources.Resources.Blank
        Me.picture_Road.Location = New System.Drawing.Point(448, 16)
        Me.picture_Road.Name = "picture_Road"
        Me.picture_Road.Size = New System.Drawing.Size(32, 64)
        Me.picture_Road.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Road.TabIndex = 244
        Me.picture_Road.TabStop = False
        'text_Road
        Me.text_Road.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Road.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Road.Location = New System.Drawing.Point(480, 16)
        Me.text_Road.Name = "text_Road"
        Me.text_Road.Size = New System.Drawing.Size(104, 32)
        Me.text_Road.TabIndex = 243
        Me.text_Road.Text = "R"
        Me.text_Road.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Road
        Me.number_Road.Enabled = False
        Me.number_Road.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Road.Location = New System.Drawing.Point(488, 48)
        Me.number_Road.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Road.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Road.Name = "number_Road"
        Me.number_Road.Size = New System.Drawing.Size(88, 28)
        Me.number_Road.TabIndex = 242
        Me.number_Road.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'number_Mountain
        Me.number_Mountain.Enabled = False
        Me.number_Mountain.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Mountain.Location = New System.Drawing.Point(344, 48)
        Me.number_Mountain.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Mountain.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Mountain.Name = "number_Mountain"
        Me.number_Mountain.Size = New System.Drawing.Size(88, 28)
        Me.number_Mountain.TabIndex = 239
        Me.number_Mountain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Forest
        Me.picture_Forest.Image = My.Resources.Resources.Blank
        Me.picture_Forest.Location = New System.Drawing.Point(160, 16)
        Me.picture_Forest.Name = "picture_Forest"
        Me.picture_Forest.Size = New System.Drawing.Size(32, 64)
        Me.picture_Forest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Forest.TabIndex = 238
        Me.picture_Forest.TabStop = False
        'text_Forest
        Me.text_Forest.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Forest.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Forest.Location = New System.Drawing.Point(192, 16)
        Me.text_Forest.Name = "text_Forest"
        Me.text_Forest.Size = New System.Drawing.Size(104, 32)
        Me.text_Forest.TabIndex = 237
        Me.text_Forest.Text = "F"
        Me.text_Forest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Forest
        Me.number_Forest.Enabled = False
        Me.number_Forest.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Forest.Location = New System.Drawing.Point(200, 48)
        Me.number_Forest.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Forest.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Forest.Name = "number_Forest"
        Me.number_Forest.Size = New System.Drawing.Size(88, 28)
        Me.number_Forest.TabIndex = 236
        Me.number_Forest.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Plain
        Me.picture_Plain.Image = My.Resources.Resources.Blank
        Me.picture_Plain.Location = New System.Drawing.Point(16, 16)
        Me.picture_Plain.Name = "picture_Plain"
        Me.picture_Plain.Size = New System.Drawing.Size(32, 64)
        Me.picture_Plain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Plain.TabIndex = 235
        Me.picture_Plain.TabStop = False
        'text_Plain
        Me.text_Plain.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Plain.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Plain.Location = New System.Drawing.Point(48, 16)
        Me.text_Plain.Name = "text_Plain"
        Me.text_Plain.Size = New System.Drawing.Size(104, 32)
        Me.text_Plain.TabIndex = 234
        Me.text_Plain.Text = "P"
        Me.text_Plain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Plain
        Me.number_Plain.Enabled = False
        Me.number_Plain.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Plain.Location = New System.Drawing.Point(56, 48)
        Me.number_Plain.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Plain.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Plain.Name = "number_Plain"
        Me.number_Plain.Size = New System.Drawing.Size(88, 28)
        Me.number_Plain.TabIndex = 233
        Me.number_Plain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Pipe2
        Me.picture_Pipe2.Image = My.Resources.Resources.Blank
        Me.picture_Pipe2.Location = New System.Drawing.Point(160, 368)
        Me.picture_Pipe2.Name = "picture_Pipe2"
        Me.picture_Pipe2.Size = New System.Drawing.Size(32, 64)
        Me.picture_Pipe2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Pipe2.TabIndex = 232
        Me.picture_Pipe2.TabStop = False
        'text_Pipe2
        Me.text_Pipe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Pipe2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Pipe2.Location = New System.Drawing.Point(192, 368)
        Me.text_Pipe2.Name = "text_Pipe2"
        Me.text_Pipe2.Size = New System.Drawing.Size(104, 32)
        Me.text_Pipe2.TabIndex = 231
        Me.text_Pipe2.Text = "P2"
        Me.text_Pipe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Pipe2
        Me.number_Pipe2.Enabled = False
        Me.number_Pipe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Pipe2.Location = New System.Drawing.Point(200, 400)
        Me.number_Pipe2.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Pipe2.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Pipe2.Name = "number_Pipe2"
        Me.number_Pipe2.Size = New System.Drawing.Size(88, 28)
        Me.number_Pipe2.TabIndex = 230
        Me.number_Pipe2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Pipe1
        Me.picture_Pipe1.Image = My.Resources.Resources.Blank
        Me.picture_Pipe1.Location = New System.Drawing.Point(16, 368)
        Me.picture_Pipe1.Name = "picture_Pipe1"
        Me.picture_Pipe1.Size = New System.Drawing.Size(32, 64)
        Me.picture_Pipe1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Pipe1.TabIndex = 229
        Me.picture_Pipe1.TabStop = False
        'text_Pipe1
        Me.text_Pipe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Pipe1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Pipe1.Location = New System.Drawing.Point(48, 368)
        Me.text_Pipe1.Name = "text_Pipe1"
        Me.text_Pipe1.Size = New System.Drawing.Size(104, 32)
        Me.text_Pipe1.TabIndex = 228
        Me.text_Pipe1.Text = "P1"
        Me.text_Pipe1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Pipe1
        Me.number_Pipe1.Enabled = False
        Me.number_Pipe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Pipe1.Location = New System.Drawing.Point(56, 400)
        Me.number_Pipe1.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Pipe1.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Pipe1.Name = "number_Pipe1"
        Me.number_Pipe1.Size = New System.Drawing.Size(88, 28)
        Me.number_Pipe1.TabIndex = 227
        Me.number_Pipe1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Silo2
        Me.picture_Silo2.Image = My.Resources.Resources.Blank
        Me.picture_Silo2.Location = New System.Drawing.Point(448, 280)
        Me.picture_Silo2.Name = "picture_Silo2"
        Me.picture_Silo2.Size = New System.Drawing.Size(32, 64)
        Me.picture_Silo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Silo2.TabIndex = 226
        Me.picture_Silo2.TabStop = False
        'text_Silo2
        Me.text_Silo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Silo2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Silo2.Location = New System.Drawing.Point(480, 280)
        Me.text_Silo2.Name = "text_Silo2"
        Me.text_Silo2.Size = New System.Drawing.Size(104, 32)
        Me.text_Silo2.TabIndex = 225
        Me.text_Silo2.Text = "S2"
        Me.text_Silo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Silo2
        Me.number_Silo2.Enabled = False
        Me.number_Silo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Silo2.Location = New System.Drawing.Point(488, 312)
        Me.number_Silo2.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Silo2.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Silo2.Name = "number_Silo2"
        Me.number_Silo2.Size = New System.Drawing.Size(88, 28)
        Me.number_Silo2.TabIndex = 224
        Me.number_Silo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Silo1
        Me.picture_Silo1.Image = My.Resources.Resources.Blank
        Me.picture_Silo1.Location = New System.Drawing.Point(304, 280)
        Me.picture_Silo1.Name = "picture_Silo1"
        Me.picture_Silo1.Size = New System.Drawing.Size(32, 64)
        Me.picture_Silo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Silo1.TabIndex = 223
        Me.picture_Silo1.TabStop = False
        'text_Silo1
        Me.text_Silo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Silo1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Silo1.Location = New System.Drawing.Point(336, 280)
        Me.text_Silo1.Name = "text_Silo1"
        Me.text_Silo1.Size = New System.Drawing.Size(104, 32)
        Me.text_Silo1.TabIndex = 222
        Me.text_Silo1.Text = "S1"
        Me.text_Silo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Silo1
        Me.number_Silo1.Enabled = False
        Me.number_Silo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Silo1.Location = New System.Drawing.Point(344, 312)
        Me.number_Silo1.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Silo1.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Silo1.Name = "number_Silo1"
        Me.number_Silo1.Size = New System.Drawing.Size(88, 28)
        Me.number_Silo1.TabIndex = 221
        Me.number_Silo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Tower
        Me.picture_Tower.Image = My.Resources.Resources.Blank
        Me.picture_Tower.Location = New System.Drawing.Point(160, 280)
        Me.picture_Tower.Name = "picture_Tower"
        Me.picture_Tower.Size = New System.Drawing.Size(32, 64)
        Me.picture_Tower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Tower.TabIndex = 220
        Me.picture_Tower.TabStop = False
        'text_Tower
        Me.text_Tower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Tower.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Tower.Location = New System.Drawing.Point(192, 280)
        Me.text_Tower.Name = "text_Tower"
        Me.text_Tower.Size = New System.Drawing.Size(104, 32)
        Me.text_Tower.TabIndex = 219
        Me.text_Tower.Text = "T"
        Me.text_Tower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Tower
        Me.number_Tower.Enabled = False
        Me.number_Tower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Tower.Location = New System.Drawing.Point(200, 312)
        Me.number_Tower.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Tower.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Tower.Name = "number_Tower"
        Me.number_Tower.Size = New System.Drawing.Size(88, 28)
        Me.number_Tower.TabIndex = 218
        Me.number_Tower.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Lab
        Me.picture_Lab.Image = My.Resources.Resources.Blank
        Me.picture_Lab.Location = New System.Drawing.Point(16, 280)
        Me.picture_Lab.Name = "picture_Lab"
        Me.picture_Lab.Size = New System.Drawing.Size(32, 64)
        Me.picture_Lab.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Lab.TabIndex = 217
        Me.picture_Lab.TabStop = False
        'text_Lab
        Me.text_Lab.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Lab.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Lab.Location = New System.Drawing.Point(48, 280)
        Me.text_Lab.Name = "text_Lab"
        Me.text_Lab.Size = New System.Drawing.Size(104, 32)
        Me.text_Lab.TabIndex = 216
        Me.text_Lab.Text = "L"
        Me.text_Lab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Lab
        Me.number_Lab.Enabled = False
        Me.number_Lab.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Lab.Location = New System.Drawing.Point(56, 312)
        Me.number_Lab.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Lab.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Lab.Name = "number_Lab"
        Me.number_Lab.Size = New System.Drawing.Size(88, 28)
        Me.number_Lab.TabIndex = 215
        Me.number_Lab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Port
        Me.picture_Port.Image = My.Resources.Resources.Blank
        Me.picture_Port.Location = New System.Drawing.Point(592, 192)
        Me.picture_Port.Name = "picture_Port"
        Me.picture_Port.Size = New System.Drawing.Size(32, 64)
        Me.picture_Port.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Port.TabIndex = 214
        Me.picture_Port.TabStop = False
        'text_Port
        Me.text_Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Port.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Port.Location = New System.Drawing.Point(624, 192)
        Me.text_Port.Name = "text_Port"
        Me.text_Port.Size = New System.Drawing.Size(104, 32)
        Me.text_Port.TabIndex = 213
        Me.text_Port.Text = "Po"
        Me.text_Port.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Port
        Me.number_Port.Enabled = False
        Me.number_Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Port.Location = New System.Drawing.Point(632, 224)
        Me.number_Port.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Port.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Port.Name = "number_Port"
        Me.number_Port.Size = New System.Drawing.Size(88, 28)
        Me.number_Port.TabIndex = 212
        Me.number_Port.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Airport
        Me.picture_Airport.Image = My.Resources.Resources.Blank
        Me.picture_Airport.Location = New System.Drawing.Point(448, 192)
        Me.picture_Airport.Name = "picture_Airport"
        Me.picture_Airport.Size = New System.Drawing.Size(32, 64)
        Me.picture_Airport.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Airport.TabIndex = 211
        Me.picture_Airport.TabStop = False
        'text_Airport
        Me.text_Airport.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Airport.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Airport.Location = New System.Drawing.Point(480, 192)
        Me.text_Airport.Name = "text_Airport"
        Me.text_Airport.Size = New System.Drawing.Size(104, 32)
        Me.text_Airport.TabIndex = 210
        Me.text_Airport.Text = "Air"
        Me.text_Airport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Airport
        Me.number_Airport.Enabled = False
        Me.number_Airport.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Airport.Location = New System.Drawing.Point(488, 224)
        Me.number_Airport.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Airport.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Airport.Name = "number_Airport"
        Me.number_Airport.Size = New System.Drawing.Size(88, 28)
        Me.number_Airport.TabIndex = 209
        Me.number_Airport.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_Base
        Me.picture_Base.Image = My.Resources.Resources.Blank
        Me.picture_Base.Location = New System.Drawing.Point(304, 192)
        Me.picture_Base.Name = "picture_Base"
        Me.picture_Base.Size = New System.Drawing.Size(32, 64)
        Me.picture_Base.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_Base.TabIndex = 208
        Me.picture_Base.TabStop = False
        'text_Base
        Me.text_Base.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Base.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Base.Location = New System.Drawing.Point(336, 192)
        Me.text_Base.Name = "text_Base"
        Me.text_Base.Size = New System.Drawing.Size(104, 32)
        Me.text_Base.TabIndex = 207
        Me.text_Base.Text = "Ba"
        Me.text_Base.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_Base
        Me.number_Base.Enabled = False
        Me.number_Base.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Base.Location = New System.Drawing.Point(344, 224)
        Me.number_Base.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Base.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Base.Name = "number_Base"
        Me.number_Base.Size = New System.Drawing.Size(88, 28)
        Me.number_Base.TabIndex = 206
        Me.number_Base.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_City
        Me.picture_City.Image = My.Resources.Resources.Blank
        Me.picture_City.Location = New System.Drawing.Point(160, 192)
        Me.picture_City.Name = "picture_City"
        Me.picture_City.Size = New System.Drawing.Size(32, 64)
        Me.picture_City.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_City.TabIndex = 205
        Me.picture_City.TabStop = False
        'text_City
        Me.text_City.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_City.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_City.Location = New System.Drawing.Point(192, 192)
        Me.text_City.Name = "text_City"
        Me.text_City.Size = New System.Drawing.Size(104, 32)
        Me.text_City.TabIndex = 204
        Me.text_City.Text = "C"
        Me.text_City.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_City
        Me.number_City.Enabled = False
        Me.number_City.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_City.Location = New System.Drawing.Point(200, 224)
        Me.number_City.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_City.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_City.Name = "number_City"
        Me.number_City.Size = New System.Drawing.Size(88, 28)
        Me.number_City.TabIndex = 203
        Me.number_City.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'picture_HQ
        Me.picture_HQ.Image = My.Resources.Resources.Blank
        Me.picture_HQ.Location = New System.Drawing.Point(16, 192)
        Me.picture_HQ.Name = "picture_HQ"
        Me.picture_HQ.Size = New System.Drawing.Size(32, 64)
        Me.picture_HQ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picture_HQ.TabIndex = 202
        Me.picture_HQ.TabStop = False
        'text_HQ
        Me.text_HQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_HQ.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_HQ.Location = New System.Drawing.Point(48, 192)
        Me.text_HQ.Name = "text_HQ"
        Me.text_HQ.Size = New System.Drawing.Size(104, 32)
        Me.text_HQ.TabIndex = 201
        Me.text_HQ.Text = "H"
        Me.text_HQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'number_HQ
        Me.number_HQ.Enabled = False
        Me.number_HQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_HQ.Location = New System.Drawing.Point(56, 224)
        Me.number_HQ.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_HQ.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_HQ.Name = "number_HQ"
        Me.number_HQ.Size = New System.Drawing.Size(88, 28)
        Me.number_HQ.TabIndex = 200
        Me.number_HQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tab_Page2
        Me.tab_Page2.Controls.Add(Me.text_Unused12)
        Me.tab_Page2.Controls.Add(Me.text_Unused11)
        Me.tab_Page2.Controls.Add(Me.text_Unused10)
        Me.tab_Page2.Controls.Add(Me.text_Unused9)
        Me.tab_Page2.Controls.Add(Me.text_Unused8)
        Me.tab_Page2.Controls.Add(Me.text_Unused7)
        Me.tab_Page2.Controls.Add(Me.number_Unused8)
        Me.tab_Page2.Controls.Add(Me.number_Unused9)
        Me.tab_Page2.Controls.Add(Me.number_Unused10)
        Me.tab_Page2.Controls.Add(Me.number_Unused11)
        Me.tab_Page2.Controls.Add(Me.number_Unused12)
        Me.tab_Page2.Controls.Add(Me.number_Unused7)
        Me.tab_Page2.Controls.Add(Me.text_Unused6)
        Me.tab_Page2.Controls.Add(Me.text_Unused5)
        Me.tab_Page2.Controls.Add(Me.text_Unused4)
        Me.tab_Page2.Controls.Add(Me.text_Unused3)
        Me.tab_Page2.Controls.Add(Me.text_Unused2)
        Me.tab_Page2.Controls.Add(Me.text_Unused1)
        Me.tab_Page2.Controls.Add(Me.number_Unused2)
        Me.tab_Page2.Controls.Add(Me.number_Unused3)
        Me.tab_Page2.Controls.Add(Me.number_Unused4)
        Me.tab_Page2.Controls.Add(Me.number_Unused5)
        Me.tab_Page2.Controls.Add(Me.number_Unused6)
        Me.tab_Page2.Controls.Add(Me.number_Unused1)
        Me.tab_Page2.Location = New System.Drawing.Point(4, 29)
        Me.tab_Page2.Name = "tab_Page2"
        Me.tab_Page2.Padding = New System.Windows.Forms.Padding(3)
        Me.tab_Page2.Size = New System.Drawing.Size(736, 447)
        Me.tab_Page2.TabIndex = 1
        Me.tab_Page2.Text = "Tab 2"
        Me.tab_Page2.UseVisualStyleBackColor = True
        'text_Unused12
        Me.text_Unused12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Unused12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Unused12.Location = New System.Drawing.Point(480, 328)
        Me.text_Unused12.Name = "text_Unused12"
        Me.text_Unused12.Size = New System.Drawing.Size(240, 32)
        Me.text_Unused12.TabIndex = 258
        Me.text_Unused12.Text = "U12"
        Me.text_Unused12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'text_Unused11
        Me.text_Unused11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Unused11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Unused11.Location = New System.Drawing.Point(480, 280)
        Me.text_Unused11.Name = "text_Unused11"
        Me.text_Unused11.Size = New System.Drawing.Size(240, 32)
        Me.text_Unused11.TabIndex = 257
        Me.text_Unused11.Text = "U11"
        Me.text_Unused11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'text_Unused10
        Me.text_Unused10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Unused10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Unused10.Location = New System.Drawing.Point(480, 232)
        Me.text_Unused10.Name = "text_Unused10"
        Me.text_Unused10.Size = New System.Drawing.Size(240, 32)
        Me.text_Unused10.TabIndex = 256
        Me.text_Unused10.Text = "U10"
        Me.text_Unused10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'text_Unused9
        Me.text_Unused9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Unused9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Unused9.Location = New System.Drawing.Point(480, 184)
        Me.text_Unused9.Name = "text_Unused9"
        Me.text_Unused9.Size = New System.Drawing.Size(240, 32)
        Me.text_Unused9.TabIndex = 255
        Me.text_Unused9.Text = "U9"
        Me.text_Unused9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'text_Unused8
        Me.text_Unused8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Unused8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Unused8.Location = New System.Drawing.Point(480, 136)
        Me.text_Unused8.Name = "text_Unused8"
        Me.text_Unused8.Size = New System.Drawing.Size(240, 32)
        Me.text_Unused8.TabIndex = 254
        Me.text_Unused8.Text = "U8"
        Me.text_Unused8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'text_Unused7
        Me.text_Unused7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Unused7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Unused7.Location = New System.Drawing.Point(480, 88)
        Me.text_Unused7.Name = "text_Unused7"
        Me.text_Unused7.Size = New System.Drawing.Size(240, 32)
        Me.text_Unused7.TabIndex = 253
        Me.text_Unused7.Text = "U7"
        Me.text_Unused7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'number_Unused8
        Me.number_Unused8.Enabled = False
        Me.number_Unused8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Unused8.Location = New System.Drawing.Point(384, 136)
        Me.number_Unused8.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Unused8.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Unused8.Name = "number_Unused8"
        Me.number_Unused8.Size = New System.Drawing.Size(88, 28)
        Me.number_Unused8.TabIndex = 252
        Me.number_Unused8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'number_Unused9
        Me.number_Unused9.Enabled = False
        Me.number_Unused9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Unused9.Location = New System.Drawing.Point(384, 184)
        Me.number_Unused9.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Unused9.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Unused9.Name = "number_Unused9"
        Me.number_Unused9.Size = New System.Drawing.Size(88, 28)
        Me.number_Unused9.TabIndex = 251
        Me.number_Unused9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'number_Unused10
        Me.number_Unused10.Enabled = False
        Me.number_Unused10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Unused10.Location = New System.Drawing.Point(384, 232)
        Me.number_Unused10.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Unused10.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Unused10.Name = "number_Unused10"
        Me.number_Unused10.Size = New System.Drawing.Size(88, 28)
        Me.number_Unused10.TabIndex = 250
        Me.number_Unused10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'number_Unused11
        Me.number_Unused11.Enabled = False
        Me.number_Unused11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Unused11.Location = New System.Drawing.Point(384, 280)
        Me.number_Unused11.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Unused11.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Unused11.Name = "number_Unused11"
        Me.number_Unused11.Size = New System.Drawing.Size(88, 28)
        Me.number_Unused11.TabIndex = 249
        Me.number_Unused11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'number_Unused12
        Me.number_Unused12.Enabled = False
        Me.number_Unused12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Unused12.Location = New System.Drawing.Point(384, 328)
        Me.number_Unused12.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Unused12.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Unused12.Name = "number_Unused12"
        Me.number_Unused12.Size = New System.Drawing.Size(88, 28)
        Me.number_Unused12.TabIndex = 248
        Me.number_Unused12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'number_Unused7
        Me.number_Unused7.Enabled = False
        Me.number_Unused7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Unused7.Location = New System.Drawing.Point(384, 88)
        Me.number_Unused7.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Unused7.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Unused7.Name = "number_Unused7"
        Me.number_Unused7.Size = New System.Drawing.Size(88, 28)
        Me.number_Unused7.TabIndex = 247
        Me.number_Unused7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'text_Unused6
        Me.text_Unused6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Unused6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Unused6.Location = New System.Drawing.Point(120, 328)
        Me.text_Unused6.Name = "text_Unused6"
        Me.text_Unused6.Size = New System.Drawing.Size(240, 32)
        Me.text_Unused6.TabIndex = 246
        Me.text_Unused6.Text = "U6"
        Me.text_Unused6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'text_Unused5
        Me.text_Unused5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Unused5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Unused5.Location = New System.Drawing.Point(120, 280)
        Me.text_Unused5.Name = "text_Unused5"
        Me.text_Unused5.Size = New System.Drawing.Size(240, 32)
        Me.text_Unused5.TabIndex = 245
        Me.text_Unused5.Text = "U5"
        Me.text_Unused5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'text_Unused4
        Me.text_Unused4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Unused4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Unused4.Location = New System.Drawing.Point(120, 232)
        Me.text_Unused4.Name = "text_Unused4"
        Me.text_Unused4.Size = New System.Drawing.Size(240, 32)
        Me.text_Unused4.TabIndex = 244
        Me.text_Unused4.Text = "U4"
        Me.text_Unused4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'text_Unused3
        Me.text_Unused3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Unused3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Unused3.Location = New System.Drawing.Point(120, 184)
        Me.text_Unused3.Name = "text_Unused3"
        Me.text_Unused3.Size = New System.Drawing.Size(240, 32)
        Me.text_Unused3.TabIndex = 243
        Me.text_Unused3.Text = "U3"
        Me.text_Unused3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'text_Unused2
        Me.text_Unused2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Unused2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Unused2.Location = New System.Drawing.Point(120, 136)
        Me.text_Unused2.Name = "text_Unused2"
        Me.text_Unused2.Size = New System.Drawing.Size(240, 32)
        Me.text_Unused2.TabIndex = 242
        Me.text_Unused2.Text = "U2"
        Me.text_Unused2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'text_Unused1
        Me.text_Unused1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.text_Unused1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.text_Unused1.Location = New System.Drawing.Point(120, 88)
        Me.text_Unused1.Name = "text_Unused1"
        Me.text_Unused1.Size = New System.Drawing.Size(240, 32)
        Me.text_Unused1.TabIndex = 240
        Me.text_Unused1.Text = "U1"
        Me.text_Unused1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'number_Unused2
        Me.number_Unused2.Enabled = False
        Me.number_Unused2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Unused2.Location = New System.Drawing.Point(24, 136)
        Me.number_Unused2.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Unused2.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Unused2.Name = "number_Unused2"
        Me.number_Unused2.Size = New System.Drawing.Size(88, 28)
        Me.number_Unused2.TabIndex = 239
        Me.number_Unused2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'number_Unused3
        Me.number_Unused3.Enabled = False
        Me.number_Unused3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Unused3.Location = New System.Drawing.Point(24, 184)
        Me.number_Unused3.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Unused3.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Unused3.Name = "number_Unused3"
        Me.number_Unused3.Size = New System.Drawing.Size(88, 28)
        Me.number_Unused3.TabIndex = 238
        Me.number_Unused3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'number_Unused4
        Me.number_Unused4.Enabled = False
        Me.number_Unused4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Unused4.Location = New System.Drawing.Point(24, 232)
        Me.number_Unused4.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Unused4.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Unused4.Name = "number_Unused4"
        Me.number_Unused4.Size = New System.Drawing.Size(88, 28)
        Me.number_Unused4.TabIndex = 237
        Me.number_Unused4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'number_Unused5
        Me.number_Unused5.Enabled = False
        Me.number_Unused5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Unused5.Location = New System.Drawing.Point(24, 280)
        Me.number_Unused5.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Unused5.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Unused5.Name = "number_Unused5"
        Me.number_Unused5.Size = New System.Drawing.Size(88, 28)
        Me.number_Unused5.TabIndex = 236
        Me.number_Unused5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'number_Unused6
        Me.number_Unused6.Enabled = False
        Me.number_Unused6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Unused6.Location = New System.Drawing.Point(24, 328)
        Me.number_Unused6.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Unused6.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Unused6.Name = "number_Unused6"
        Me.number_Unused6.Size = New System.Drawing.Size(88, 28)
        Me.number_Unused6.TabIndex = 235
        Me.number_Unused6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'number_Unused1
        Me.number_Unused1.Enabled = False
        Me.number_Unused1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_Unused1.Location = New System.Drawing.Point(24, 88)
        Me.number_Unused1.Maximum = New Decimal(New Integer() {125, 0, 0, 0})
        Me.number_Unused1.Minimum = New Decimal(New Integer() {125, 0, 0, -2147483648})
        Me.number_Unused1.Name = "number_Unused1"
        Me.number_Unused1.Size = New System.Drawing.Size(88, 28)
        Me.number_Unused1.TabIndex = 234
        Me.number_Unused1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'form_Main
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1258, 572)
        Me.Controls.Add(Me.frame_Unit)
        Me.Controls.Add(Me.button_Save)
        Me.Controls.Add(Me.frame_Pointer)
        Me.Controls.Add(Me.frame_Terrain)
        Me.Controls.Add(Me.Menu_Strip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.Menu_Strip
        Me.MaximizeBox = False
        Me.Name = "form_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AWDS"
        Me.Menu_Strip.ResumeLayout(False)
        Me.Menu_Strip.PerformLayout()
        Me.frame_Unit.ResumeLayout(False)
        Me.frame_Pointer.ResumeLayout(False)
        Me.frame_Pointer.PerformLayout()
        Me.frame_Terrain.ResumeLayout(False)
        Me.tab_Terrain.ResumeLayout(False)
        Me.tab_Page1.ResumeLayout(False)
        CType(Me.picture_Mountain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Reef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Reef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_River, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_River, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Shoal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Shoal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Sea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Sea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Bridge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Bridge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Road, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Road, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Mountain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Forest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Forest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Plain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Plain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Pipe2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Pipe2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Pipe1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Pipe1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Silo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Silo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Silo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Silo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Tower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Tower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Lab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Lab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Port, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Port, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Airport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Airport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_Base, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Base, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_City, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_City, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picture_HQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_HQ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_Page2.ResumeLayout(False)
        CType(Me.number_Unused8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Unused9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Unused10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Unused11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Unused12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Unused7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Unused2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Unused3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Unused4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Unused5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Unused6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.number_Unused1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
