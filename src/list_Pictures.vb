''' <summary>
''' Fills each terrain picture box on form_Main with an image taken by position from its Pic_Terrain
''' collection, so that collection must already be loaded.
''' </summary>
Module list_Pictures

    ''' <summary>
    ''' Each box is bound to a fixed index, from 1 for plain to 20 for the second pipe, so inserting
    ''' or reordering images in Pic_Terrain moves every later box onto the wrong picture.
    ''' </summary>
    Sub load_Pictures()
        ' Index 0 is never read here, so the collection needs at least 21 entries.
        form_Main.picture_Plain.Image = form_Main.Pic_Terrain.Images(1)
        form_Main.picture_Forest.Image = form_Main.Pic_Terrain.Images(2)
        form_Main.picture_Mountain.Image = form_Main.Pic_Terrain.Images(3)
        form_Main.picture_Road.Image = form_Main.Pic_Terrain.Images(4)
        form_Main.picture_Bridge.Image = form_Main.Pic_Terrain.Images(5)
        form_Main.picture_Sea.Image = form_Main.Pic_Terrain.Images(6)
        form_Main.picture_Shoal.Image = form_Main.Pic_Terrain.Images(7)
        form_Main.picture_Reef.Image = form_Main.Pic_Terrain.Images(8)
        form_Main.picture_River.Image = form_Main.Pic_Terrain.Images(9)
        form_Main.picture_HQ.Image = form_Main.Pic_Terrain.Images(10)
        form_Main.picture_City.Image = form_Main.Pic_Terrain.Images(11)
        form_Main.picture_Base.Image = form_Main.Pic_Terrain.Images(12)
        form_Main.picture_Airport.Image = form_Main.Pic_Terrain.Images(13)
        form_Main.picture_Port.Image = form_Main.Pic_Terrain.Images(14)
        form_Main.picture_Lab.Image = form_Main.Pic_Terrain.Images(15)
        form_Main.picture_Tower.Image = form_Main.Pic_Terrain.Images(16)
        form_Main.picture_Silo1.Image = form_Main.Pic_Terrain.Images(17)
        form_Main.picture_Silo2.Image = form_Main.Pic_Terrain.Images(18)
        form_Main.picture_Pipe1.Image = form_Main.Pic_Terrain.Images(19)
        ' Highest index used.
        form_Main.picture_Pipe2.Image = form_Main.Pic_Terrain.Images(20)
    End Sub

End Module
