''' <summary>
''' Holds the bitmap being worked on, shows it in the workshop's preview box, and saves it as
''' indices into the palette of the workshop's palette boxes.
''' </summary>
Public Module Previewer

    ''' <summary>The layout that the Format window's last preset chose.</summary>
    Public CurrentPicBoxZoom As PreviewMode

    Private WorkImage As Bitmap

    ''' <summary>Imports a bitmap at its own size.</summary>
    Public Sub ImportBitmap(ByVal FileName As String)
        Using Loaded As New Bitmap(FileName)
            ShowImage(New Bitmap(Loaded))
        End Using
    End Sub

    ''' <summary>Imports a bitmap scaled to the given size.</summary>
    Public Sub ImportBitmapAtSize(ByVal FileName As String, ByVal Width As Integer, ByVal Height As Integer)
        Using Loaded As New Bitmap(FileName)
            ShowImage(New Bitmap(Loaded, Width, Height))
        End Using
    End Sub

    Private Sub ShowImage(ByVal Picture As Bitmap)
        WorkImage = Picture
        Workshpfrm.PreviewBox.BackgroundImage = Picture
    End Sub

    ''' <summary>Writes one palette index a pixel, top row first, and nothing else.</summary>
    Public Sub Export2PopTBDat(ByVal FileName As String)
        IO.File.WriteAllBytes(FileName, PaletteIndices(ReadPalette()))
    End Sub

    ''' <summary>Writes the palette indices as an 8-bit bitmap whose colour table is the palette.</summary>
    Public Sub Export2PopDat(ByVal FileName As String)
        Dim Palette() As Color = ReadPalette()
        Dim Indices() As Byte = PaletteIndices(Palette)
        Dim W As Integer = WorkImage.Width
        Using Indexed As New Bitmap(W, WorkImage.Height, Imaging.PixelFormat.Format8bppIndexed)
            Dim Table As Imaging.ColorPalette = Indexed.Palette
            Palette.CopyTo(Table.Entries, 0)
            Indexed.Palette = Table
            Dim Data As Imaging.BitmapData = Indexed.LockBits(New Rectangle(0, 0, W, WorkImage.Height), Imaging.ImageLockMode.WriteOnly, Imaging.PixelFormat.Format8bppIndexed)
            For y As Integer = 0 To WorkImage.Height - 1
                Runtime.InteropServices.Marshal.Copy(Indices, y * W, IntPtr.Add(Data.Scan0, y * Data.Stride), W)
            Next
            Indexed.UnlockBits(Data)
            Indexed.Save(FileName, Imaging.ImageFormat.Bmp)
        End Using
    End Sub

    ''' <summary>Colour i of the palette is the colour of box (i Mod 16, i \ 16).</summary>
    Private Function ReadPalette() As Color()
        Dim Palette(255) As Color
        For i As Integer = 0 To 255
            Palette(i) = Workshpfrm.PalBoxes(i Mod 16, i \ 16).BackColor
        Next
        Return Palette
    End Function

    ''' <summary>
    ''' For each pixel, top row first and left to right, the index of the nearest palette colour:
    ''' least sum of squared red, green and blue differences, the lower index on a tie.
    ''' </summary>
    Private Function PaletteIndices(ByVal Palette() As Color) As Byte()
        Dim W As Integer = WorkImage.Width
        Dim Indices(W * WorkImage.Height - 1) As Byte
        For y As Integer = 0 To WorkImage.Height - 1
            For x As Integer = 0 To W - 1
                Dim Pixel As Color = WorkImage.GetPixel(x, y)
                Dim BestDistance As Integer = Integer.MaxValue
                For i As Integer = 0 To 255
                    Dim R As Integer = CInt(Pixel.R) - Palette(i).R
                    Dim G As Integer = CInt(Pixel.G) - Palette(i).G
                    Dim B As Integer = CInt(Pixel.B) - Palette(i).B
                    Dim Distance As Integer = R * R + G * G + B * B
                    If Distance < BestDistance Then
                        BestDistance = Distance
                        Indices(y * W + x) = CByte(i)
                    End If
                Next
            Next
        Next
        Return Indices
    End Function

End Module
