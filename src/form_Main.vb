' Declares part of the main window class, a Windows Forms form that holds public state fields
' which other code can read and set: dialog titles and message texts, size and offset numbers, and
' one byte per map tile kind. No field gets a value here, so each string starts as Nothing and
' each number as zero until it is assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class form_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Error, load, save and about texts come in title and message pairs; Loaded_Data and
    ''' Only_Message have no partner.
    ''' </summary>
    Public Loaded_Data, Error_Title, Error_Message, Load_Title, Load_Message, Save_Title, Save_Message, Only_Message As String
    Public About_Title, About_Message As String
    ''' <summary>
    ''' These are 64-bit Long values, while the offsets below are 32-bit Integer values.
    ''' </summary>
    Public Overlay_Region, Overlay_Size, Arm_Size As Long
    Public CO_Offset, Offset_RAM, Offset_Data As Integer

    ''' <summary>
    ''' Each tile field is one Byte, so a tile code must lie in 0 to 255. All of them start at 0, so
    ''' every tile kind holds the same code until it is set.
    ''' </summary>
    Public tile_Plain As Byte
    Public tile_River As Byte
    Public tile_Mountain As Byte
    Public tile_Forest As Byte
    Public tile_Road As Byte
    Public tile_City As Byte
    Public tile_Sea As Byte
    Public tile_HQ As Byte
    Public tile_Airport As Byte
    Public tile_Port As Byte
    Public tile_Bridge As Byte
    Public tile_Shoal As Byte
    Public tile_Base As Byte

    Public tile_Pipe1 As Byte
    Public tile_Pipe2 As Byte
    Public tile_Silo1 As Byte
    Public tile_Silo2 As Byte
    Public tile_Reef As Byte

    Public tile_Lab As Byte
    Public tile_Tower As Byte

    'Unused tiles
    Public tile_Unused1 As Byte
    Public tile_Unused2 As Byte
    Public tile_Unused3 As Byte
    Public tile_Unused4 As Byte
    Public tile_Unused5 As Byte
    Public tile_Unused6 As Byte
    Public tile_Unused7 As Byte
    Public tile_Unused8 As Byte
    Public tile_Unused9 As Byte
    Public tile_Unused10 As Byte
    Public tile_Unused11 As Byte
    Public tile_Unused12 As Byte

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
