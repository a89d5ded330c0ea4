''' <summary>
''' Builds the main editor window: a 16 by 16 grid of palette swatches, a preview area that can
''' scroll, and a File menu. At load time the form creates the swatches in code. Clicking a swatch
''' stores its colour in one of two colour fields, picked by mouse button. Palette loading and
''' bitmap import or export go through file dialogs to PaletteImporter and Previewer. After each
''' use, the dialog's FileName is cleared so that a later cancel leaves it empty.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Indexed as (column, row), so PalBoxes(3, 0) is the fourth swatch on the top row.
    ''' </summary>
    Public PalBoxes(15, 15) As PictureBox

    Private C1 As System.Drawing.Color
    Private C2 As System.Drawing.Color

#Region "Initialization"

    ''' <summary>
    ''' A left click copies the swatch's BackColor into C1 and a right click copies it into C2.
    ''' Other buttons change neither field.
    ''' </summary>
    Private Sub ChangePaletteColors(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim CurBox As PictureBox = CType(sender, PictureBox)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            C1 = CurBox.BackColor
        End If
        If e.Button = Windows.Forms.MouseButtons.Right Then
            C2 = CurBox.BackColor
        End If
    End Sub

    Private Sub LoadPalButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadPalButton.Click
        OpenPalDialog.Filter = "Palette Files (*.pal)|*.pal"
        ' The DialogResult is not checked. A cancel is detected by FileName still being empty,
        ' which depends on the reset after the call.
        OpenPalDialog.ShowDialog()
        If Not OpenPalDialog.FileName = String.Empty Then
            PaletteImporter.ImportPaletteFromPALFile(OpenPalDialog.FileName)
        End If
        ' FileName persists between ShowDialog calls, so without this reset a later cancel would
        ' load the previous file again.
        OpenPalDialog.FileName = String.Empty
    End Sub

    Private Sub MakePaletteBoxes()
        'Make all 256 squares in the palette
        Dim xx, yy As Integer
        ' Each swatch is 8 pixels square and placed at (xx*8, yy*8), so the grid fills 128 by 128
        ' pixels of PalettePanel. For example, box (2, 5) sits at Left 16, Top 40.
        For xx = 0 To 15
            For yy = 0 To 15
                PalBoxes(xx, yy) = New PictureBox
                PalBoxes(xx, yy).Parent = Me.PalettePanel
                PalBoxes(xx, yy).Width = 8
                PalBoxes(xx, yy).Height = 8
                PalBoxes(xx, yy).Left = xx * 8
                PalBoxes(xx, yy).Top = yy * 8
                PalBoxes(xx, yy).Cursor = Cursors.Cross
                ' The handler is attached at creation, so each of the 256 swatches shares one
                ' handler and tells them apart through sender.
                AddHandler PalBoxes(xx, yy).Click, AddressOf ChangePaletteColors
            Next
        Next
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MakePaletteBoxes()
    End Sub

    Private Sub ShowSpriteWorkshop(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AppContext.Forms.SpriteWorkshop.Visible = True
    End Sub

    Private Sub PreviewScroller_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles PreviewScroller.Scroll
        ' The box sits 15 pixels from the top when the scroller is at 0. At a Value of 100, Top
        ' becomes -85, which slides the image upward.
        Me.PreviewBox.Top = 15 - Me.PreviewScroller.Value
    End Sub


#End Region

#Region "File Menu Strip"

    Public Sub SetPreviewerSize(ByVal Mode As PreviewMode)
        ' The scroller is shown only for the two tall modes (heights 717 and 1024). A mode not
        ' matched here leaves the box size and scroller unchanged.
        Select Case Mode
            Case PreviewMode.Tiles1By1
                Me.PreviewBox.Height = 717
                Me.PreviewBox.Width = 452
                Me.PreviewScroller.Visible = True
            Case PreviewMode.Tiles1By3
                Me.PreviewBox.Height = 317
                Me.PreviewBox.Width = 452
                Me.PreviewScroller.Visible = False
            Case PreviewMode.Tiles1By4
                Me.PreviewScroller.Visible = True
                Me.PreviewBox.Height = 1024
                Me.PreviewBox.Width = 256
            Case PreviewMode.Tiles2By3
                Me.PreviewBox.Height = 317
                Me.PreviewBox.Width = 317
                Me.PreviewScroller.Visible = False
            Case PreviewMode.Tiles3By4
                Me.PreviewBox.Width = 256
                Me.PreviewBox.Height = 64
                Me.PreviewScroller.Visible = False
        End Select
    End Sub

    Private Sub SaveDatAsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveDatAsMenuItem.Click
        ' The save dialog is shared across both export commands, so the filter is set again on
        ' every use.
        Me.SavePalDialog.Filter = "Bitmaps (*.bmp)|*.bmp"
        Me.SavePalDialog.ShowDialog()
        If Not Me.SavePalDialog.FileName = String.Empty Then
            Previewer.Export2PopDat(SavePalDialog.FileName)
        End If
        Me.SavePalDialog.FileName = String.Empty
    End Sub

    Private Sub SaveAsPopTbDatMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsPopTbDatMenuItem.Click
        Me.SavePalDialog.Filter = "PopTB Dat Files (*.dat)|*.dat"
        Me.SavePalDialog.ShowDialog()
        If Not Me.SavePalDialog.FileName = String.Empty Then
            Previewer.Export2PopTBDat(SavePalDialog.FileName)
        End If
        Me.SavePalDialog.FileName = String.Empty
    End Sub

    Private Sub ImportBitmapMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportBitmapMenuItem.Click
        Me.OpenPalDialog.Filter = "Bitmaps (*.bmp)|*.bmp"
        Me.OpenPalDialog.ShowDialog()
        If Not Me.OpenPalDialog.FileName = String.Empty Then
            Previewer.ImportBitmap(OpenPalDialog.FileName)
        End If
        Me.OpenPalDialog.FileName = String.Empty
    End Sub

    Private Sub ShowPreviewMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowPreviewMenuItem.Click
        AppContext.Forms.SpriteWorkshop.Visible = True
    End Sub

    ''' <summary>
    ''' End stops the program at once, without running the forms' closing events.
    ''' </summary>
    Private Sub ExitMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenuItem.Click
        End
    End Sub

    Private Sub AboutMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenuItem.Click
        AppContext.Forms.AboutBox.Visible = True
    End Sub

    Private Sub HowToMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToMenuItem.Click
        AppContext.Forms.Instr.Visible = True
    End Sub

#End Region

End Class
