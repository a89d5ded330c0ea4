Public Class PreviewerTests

    ''' <summary>
    ''' Writes a 2x2 bitmap file, imports it with the given call and deletes it: a palette grey, a colour
    ''' the palette lacks (nearest grey 40), the blue of both 200 and 201 (the lower wins), and another grey.
    ''' </summary>
    Private Shared Sub ImportTestBitmap(ByVal Import As Action(Of String))
        Dim FileName As String = IO.Path.GetTempFileName()
        Using Picture As New Bitmap(2, 2)
            Picture.SetPixel(0, 0, Color.FromArgb(7, 7, 7))
            Picture.SetPixel(1, 0, Color.FromArgb(30, 40, 50))
            Picture.SetPixel(0, 1, Color.FromArgb(0, 0, 255))
            Picture.SetPixel(1, 1, Color.FromArgb(250, 250, 250))
            Picture.Save(FileName, Imaging.ImageFormat.Bmp)
        End Using
        Import(FileName)
        IO.File.Delete(FileName)
    End Sub

    ''' <summary>Loads the test palette, imports the test bitmap, and returns a file name to save to.</summary>
    Private Shared Function ImportTestBitmapAgainstTestPalette() As String
        PaletteTests.LoadTestPalette(4)
        ImportTestBitmap(AddressOf Previewer.ImportBitmap)
        Return IO.Path.GetTempFileName()
    End Function

    ''' <summary>Picks the file for the Format window's Open File and clicks it, closing each dialog that opens.</summary>
    Private Shared Sub OpenInFormat(ByVal FileName As String)
        Workshpfrm.OpenPalDialog.FileName = FileName
        Using Closer As New Windows.Forms.Timer With {.Interval = 300}
            AddHandler Closer.Tick, Sub()
                                        For Each Open As Windows.Forms.Form In Windows.Forms.Application.OpenForms
                                            If Open.Modal Then Open.Close() : Exit For
                                        Next
                                    End Sub
            Closer.Start()
            AppContext.Forms.SpriteWorkshop.Show()
            AppContext.Forms.SpriteWorkshop.BrowseButton.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub MenuImportKeepsTheFileSizeAndFormatImportTakesTheTypedSizeAndNoneWhenBlank()
        Workshpfrm.Show()
        ImportTestBitmap(AddressOf Previewer.ImportBitmap)
        Assert.Equal(New Size(2, 2), Workshpfrm.PreviewBox.BackgroundImage.Size)
        Dim Format As frmFormat = AppContext.Forms.SpriteWorkshop
        Format.WidthTextBox.Text = "5"
        Format.HeightTextBox.Text = "3"
        ImportTestBitmap(AddressOf OpenInFormat)
        Assert.Equal(New Size(5, 3), Workshpfrm.PreviewBox.BackgroundImage.Size)
        Format.WidthTextBox.Text = ""
        ImportTestBitmap(AddressOf OpenInFormat)
        Assert.Equal(New Size(5, 3), Workshpfrm.PreviewBox.BackgroundImage.Size)
    End Sub

    <Fact>
    Public Sub PopTBDatHoldsTheNearestIndicesInRowOrder()
        Dim FileName As String = ImportTestBitmapAgainstTestPalette()
        Previewer.Export2PopTBDat(FileName)
        Assert.Equal(New Byte() {7, 40, 200, 250}, IO.File.ReadAllBytes(FileName))
        IO.File.Delete(FileName)
    End Sub

    <Fact>
    Public Sub PopDatIsAn8BitBitmapInThePalettesColours()
        Dim FileName As String = ImportTestBitmapAgainstTestPalette()
        Previewer.Export2PopDat(FileName)
        Using Saved As New Bitmap(FileName)
            Assert.Equal(Imaging.PixelFormat.Format8bppIndexed, Saved.PixelFormat)
            Assert.Equal(Color.FromArgb(40, 40, 40).ToArgb(), Saved.GetPixel(1, 0).ToArgb())
            Assert.Equal(Color.FromArgb(0, 0, 255).ToArgb(), Saved.GetPixel(0, 1).ToArgb())
            Assert.Equal(PaletteTests.TestColour(17).ToArgb(), Saved.Palette.Entries(17).ToArgb())
        End Using
        IO.File.Delete(FileName)
    End Sub

End Class
