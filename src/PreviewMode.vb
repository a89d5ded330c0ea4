''' <summary>
''' The previewer's layouts. Each Format preset is another name for the layout whose box suits its size.
''' </summary>
Public Enum PreviewMode
    Tiles1By1
    Tiles1By3
    Tiles1By4
    Tiles2By3
    Tiles3By4
    BL320x200 = Tiles1By1
    BL640x480 = Tiles1By3
    Mod320x512 = Tiles1By4
    Mod320x192 = Tiles2By3
    Fade256x64 = Tiles3By4
End Enum
