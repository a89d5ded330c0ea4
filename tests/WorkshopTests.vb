' The forms share one thread's My.Forms instances and Mono's one windowing driver: no test runs beside another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Checks the workshop window and the windows reached through AppContext.Forms: the palette panel's
''' boxes, the Format presets' sizes and preview layout, and the menu items that open the How-to and
''' About windows, including About coming back after its X.
''' </summary>
Public Class WorkshopTests

    <Fact>
    Public Sub MainWindowComesUpWithItsPaletteBoxes()
        Workshpfrm.Show()
        ' 16 by 16 boxes give 256 controls.
        Assert.Equal(256, Workshpfrm.PalettePanel.Controls.Count)
        Assert.Same(Workshpfrm.PalettePanel, Workshpfrm.PalBoxes(15, 15).Parent)
    End Sub

    <Fact>
    Public Sub FormatPresetsFillTheSizeAndResizeThePreview()
        Workshpfrm.Show()
        Dim Format As frmFormat = AppContext.Forms.SpriteWorkshop
        Format.Show()
        Format.TerrainRadioButton.PerformClick()
        Assert.Equal("256x1152", Format.WidthTextBox.Text & "x" & Format.HeightTextBox.Text)
        Assert.Equal(717, Workshpfrm.PreviewBox.Height)
        ' BL320x200 shares its value with Tiles1By1, so either passes.
        Assert.Equal(PreviewMode.BL320x200, Previewer.CurrentPicBoxZoom)
        Format.FadeRadioButton.PerformClick()
        Assert.Equal("256x64", Format.WidthTextBox.Text & "x" & Format.HeightTextBox.Text)
        Assert.Equal(New Size(256, 64), Workshpfrm.PreviewBox.Size)
    End Sub

    <Fact>
    Public Sub AboutAndHowToOpenAndAboutOpensAgainAfterItIsClosed()
        Workshpfrm.Show()
        Workshpfrm.HowToMenuItem.PerformClick()
        Assert.True(AppContext.Forms.Instr.Visible)
        Workshpfrm.AboutMenuItem.PerformClick()
        Dim First As frmAbout = AppContext.Forms.AboutBox
        Assert.True(First.Visible)
        First.Close()
        Workshpfrm.AboutMenuItem.PerformClick()
        ' Closing disposed First, so AboutBox now returns a fresh instance.
        Assert.True(First.IsDisposed)
        Assert.True(AppContext.Forms.AboutBox.Visible)
    End Sub

End Class
