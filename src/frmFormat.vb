''' <summary>
''' Lets the user pick a preset image format and then browse for a bitmap to import at the width and
''' height in the two text boxes. Each preset handler fills both boxes and resizes the previewer on
''' Workshpfrm, and most of them also set Previewer.CurrentPicBoxZoom. The browse handler reads the
''' boxes back, so a preset must be chosen or a size typed before browsing. After every browse the
''' form hides itself, whether or not a file was imported.
''' </summary>
Public Class frmFormat

    Private Sub Bl320sRadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bl320sRadioButton.Click
        ' The integer is turned into text by implicit conversion, and BrowseButton_Click parses it
        ' back with CInt.
        WidthTextBox.Text = 256
        HeightTextBox.Text = 1024
        Workshpfrm.SetPreviewerSize(PreviewMode.Mod320x512)
        Previewer.CurrentPicBoxZoom = PreviewMode.Mod320x512
    End Sub

    Private Sub TerrainRadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TerrainRadioButton.Click
        WidthTextBox.Text = 256
        HeightTextBox.Text = 1152
        Workshpfrm.SetPreviewerSize(PreviewMode.BL320x200)
        Previewer.CurrentPicBoxZoom = PreviewMode.BL320x200
    End Sub

    Private Sub BackgroundSkyRadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackgroundSkyRadioButton.Click
        WidthTextBox.Text = 640
        HeightTextBox.Text = 480
        Workshpfrm.SetPreviewerSize(PreviewMode.BL640x480)
        Previewer.CurrentPicBoxZoom = PreviewMode.BL640x480
    End Sub

    Private Sub DisplayRadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayRadioButton.Click
        WidthTextBox.Text = 256
        HeightTextBox.Text = 256
        Workshpfrm.SetPreviewerSize(PreviewMode.Mod320x192)
        Previewer.CurrentPicBoxZoom = PreviewMode.Mod320x192
    End Sub

    Private Sub BrowseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
        Workshpfrm.OpenPalDialog.Filter = "Bitmaps|*.bmp"
        Workshpfrm.OpenPalDialog.ShowDialog()

        If Not Workshpfrm.OpenPalDialog.FileName = String.Empty Then
            ' Both text boxes must hold numbers above 0, or nothing is imported.
            If IsNumeric(WidthTextBox.Text) AndAlso IsNumeric(HeightTextBox.Text) _
                    AndAlso CInt(WidthTextBox.Text) > 0 AndAlso CInt(HeightTextBox.Text) > 0 Then
                Previewer.ImportBitmapAtSize(Workshpfrm.OpenPalDialog.FileName, _
                                    CInt(WidthTextBox.Text), _
                                    CInt(HeightTextBox.Text))
            Else
                MsgBox("The width and height must be numbers above 0.")
            End If
        End If
        ' Clearing the shared dialog's file name means that a later browse the user cancels finds
        ' it empty and imports nothing, rather than importing this file again.
        Workshpfrm.OpenPalDialog.FileName = String.Empty
        Me.Visible = False
    End Sub

    Private Sub FadeRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FadeRadioButton.CheckedChanged
        WidthTextBox.Text = 256
        HeightTextBox.Text = 64

        ' This handler runs on CheckedChanged, so it fires both when the button is checked and
        ' when it is unchecked. Unlike the Click handlers above, it leaves
        ' Previewer.CurrentPicBoxZoom unchanged.
        Workshpfrm.SetPreviewerSize(PreviewMode.Fade256x64)
    End Sub
End Class
