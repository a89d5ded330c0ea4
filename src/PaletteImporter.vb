''' <summary>
''' Reads a .pal file into the workshop's palette boxes, which are the palette itself.
''' </summary>
Public Module PaletteImporter

    ''' <summary>
    ''' Colour i is red, green, blue at i times the bytes a colour (file length \ 256: 4 in PopTB's
    ''' palettes, whose fourth byte is unused, 3 in a plain one) and goes to box (i Mod 16, i \ 16).
    ''' </summary>
    Public Sub ImportPaletteFromPALFile(ByVal FileName As String)
        Dim PalBytes() As Byte = IO.File.ReadAllBytes(FileName)
        Dim BytesPerColour As Integer = PalBytes.Length \ 256
        For i As Integer = 0 To 255
            Dim At As Integer = i * BytesPerColour
            Workshpfrm.PalBoxes(i Mod 16, i \ 16).BackColor = Color.FromArgb(PalBytes(At), PalBytes(At + 1), PalBytes(At + 2))
        Next
    End Sub

End Module
