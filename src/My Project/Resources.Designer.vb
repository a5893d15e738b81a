Namespace My.Resources

    ''' <summary>
    ''' Reads the images kept in Resources.resx.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("AWDS___CO_Terrain_Offense_Editor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Blank() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Blank"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
