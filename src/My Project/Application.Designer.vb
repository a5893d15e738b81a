Namespace My

    Partial Friend Class MyApplication

        ' The main window is form_Main's default instance, which the modules fill and read.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AWDS___CO_Terrain_Offense_Editor.form_Main
        End Sub
    End Class
End Namespace
