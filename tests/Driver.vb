''' <summary>
''' Drives form_Main's default instance as a user would, and writes the arm9.bin and overlay files
''' the tests open. Every call runs on the test thread, which owns the default instance.
''' </summary>
Module Driver

    ''' <summary>Nell's entry in the US table of list_CO.Load_CO_Offsets.</summary>
    Public Const Nell As Integer = 1390636
    Public Const ArmBase As Integer = &H2000000
    ''' <summary>The US overlay file is loaded at this address.</summary>
    Public Const OverlayBase As Integer = 36361568
    ''' <summary>Every pointer slot of Nell's entry leads here first: a row of zeros.</summary>
    Public Const Decoy As Integer = &H100

    ''' <summary>A fresh default instance, loaded and shown.</summary>
    Function NewMainForm() As form_Main
        MyProject.Forms.form_Main = Nothing
        Dim main As form_Main = MyProject.Forms.form_Main
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' Runs act, and hands the modal window it opens to reply, which must close it. Any later
    ''' modal window, such as the error message, is closed unread, so a failing test cannot hang.
    ''' </summary>
    Sub WhileModal(act As Action, reply As Action(Of Form))
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                Dim modal As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                If modal Is Nothing Then Return
                If reply Is Nothing Then modal.Close() : Return
                Dim answer As Action(Of Form) = reply
                reply = Nothing
                answer(modal)
            End Sub
        watch.Start()
        Try
            act()
        Finally
            watch.Dispose()
        End Try
    End Sub

    ''' <summary>The caption and text of the message box that act shows, after closing it.</summary>
    Function MessageShownBy(act As Action) As String
        Dim shown As String = Nothing
        WhileModal(act,
            Sub(box)
                Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                shown = box.Text & ": " & CStr(text.GetValue(box))
                box.Close()
            End Sub)
        Return shown
    End Function

    ''' <summary>Clicks menu and picks path in the file dialog it opens.</summary>
    Sub OpenWith(menu As ToolStripMenuItem, path As String)
        WhileModal(AddressOf menu.PerformClick,
            Sub(dialog)
                Dim nameBox As ComboBox = Controls(dialog).OfType(Of ComboBox)().
                    First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                nameBox.Text = path
                Controls(dialog).OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
            End Sub)
    End Sub

    Private Function Controls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    ''' <summary>
    ''' An arm9.bin of US size in which every pointer slot of Nell's entry leads to Decoy in
    ''' the file loaded at base: arm9.bin unless an overlay's base is given.
    ''' </summary>
    Function NewArm9(Optional base As Integer = ArmBase) As Byte()
        Dim arm(1449999) As Byte
        For slot As Integer = 205 To 497 Step 4
            SetPointer(arm, slot, base + Decoy)
        Next
        Return arm
    End Function

    ''' <summary>Writes pointer into Nell's slot at the 1-based position the editor uses.</summary>
    Sub SetPointer(file As Byte(), slot As Integer, pointer As Integer)
        BitConverter.GetBytes(pointer).CopyTo(file, Nell + slot - 1)
    End Sub

    ''' <summary>Row k's signed values: distinct, within the boxes' range, -56 at index 6.</summary>
    Function Values(Optional shift As Integer = 0) As Integer()
        Return Enumerable.Range(0, 32).Select(Function(k) 7 * k - 98 + shift).ToArray()
    End Function

    Sub SetRow(file As Byte(), offset As Integer, row As Integer())
        For k As Integer = 0 To 31
            file(offset + k) = CByte(row(k) And &HFF)
        Next
    End Sub

    ''' <summary>The 32 number boxes in the order of their bytes in a row.</summary>
    Function Boxes(main As form_Main) As NumericUpDown()
        Return {main.number_Unused1, main.number_Plain, main.number_River, main.number_Mountain,
            main.number_Forest, main.number_Road, main.number_City, main.number_Sea, main.number_HQ,
            main.number_Unused2, main.number_Airport, main.number_Port, main.number_Bridge,
            main.number_Shoal, main.number_Base, main.number_Pipe1, main.number_Pipe2,
            main.number_Silo1, main.number_Silo2, main.number_Reef, main.number_Lab,
            main.number_Unused3, main.number_Tower, main.number_Unused4, main.number_Unused5,
            main.number_Unused6, main.number_Unused7, main.number_Unused8, main.number_Unused9,
            main.number_Unused10, main.number_Unused11, main.number_Unused12}
    End Function

    Function Shown(main As form_Main) As Integer()
        Return Boxes(main).Select(Function(b) CInt(b.Value)).ToArray()
    End Function

    ''' <summary>Writes bytes to a file of that name in a new temporary folder.</summary>
    Function WriteTemp(name As String, bytes As Byte()) As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        Dim path As String = IO.Path.Combine(folder, name)
        IO.File.WriteAllBytes(path, bytes)
        Return path
    End Function

    ''' <summary>A new form that has opened arm as arm9.bin, written to path.</summary>
    Function Opened(arm As Byte(), Optional ByRef path As String = Nothing) As form_Main
        Dim main As form_Main = NewMainForm()
        path = WriteTemp("arm9.bin", arm)
        OpenWith(main.menu_Arm, path)
        Return main
    End Function
End Module
