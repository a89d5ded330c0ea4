Public Class PaletteTests

    ''' <summary>Colour i of the test palette; 200 and 201 are both pure blue, the rest grey.</summary>
    Friend Shared Function TestColour(ByVal i As Integer) As Color
        If i = 200 OrElse i = 201 Then Return Color.FromArgb(0, 0, 255)
        Return Color.FromArgb(i, i, i)
    End Function

    ''' <summary>Writes the test palette with the given bytes a colour and loads it through PaletteImporter.</summary>
    Friend Shared Sub LoadTestPalette(ByVal BytesPerColour As Integer)
        Dim PalBytes(256 * BytesPerColour - 1) As Byte
        For i As Integer = 0 To 255
            PalBytes(i * BytesPerColour) = TestColour(i).R
            PalBytes(i * BytesPerColour + 1) = TestColour(i).G
            PalBytes(i * BytesPerColour + 2) = TestColour(i).B
        Next
        Dim FileName As String = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(FileName, PalBytes)
        Workshpfrm.Show()
        PaletteImporter.ImportPaletteFromPALFile(FileName)
        IO.File.Delete(FileName)
    End Sub

    <Theory>
    <InlineData(4)>
    <InlineData(3)>
    Public Sub PaletteFileLandsInTheBoxesColumnThenRow(ByVal BytesPerColour As Integer)
        LoadTestPalette(BytesPerColour)
        Assert.Equal(TestColour(17).ToArgb(), Workshpfrm.PalBoxes(1, 1).BackColor.ToArgb())
        Assert.Equal(TestColour(201).ToArgb(), Workshpfrm.PalBoxes(9, 12).BackColor.ToArgb())
        Assert.Equal(TestColour(18).ToArgb(), Workshpfrm.PalBoxes(2, 1).BackColor.ToArgb())
    End Sub

End Class
