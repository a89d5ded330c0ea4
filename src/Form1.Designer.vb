<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PalettePanel = New System.Windows.Forms.Panel()
        Me.LoadPalButton = New System.Windows.Forms.Button()
        Me.OpenPalDialog = New System.Windows.Forms.OpenFileDialog()
        Me.PaletteGroupBox = New System.Windows.Forms.GroupBox()
        Me.PreviewBox = New System.Windows.Forms.PictureBox()
        Me.SavePalDialog = New System.Windows.Forms.SaveFileDialog()
        Me.PreviewGroupBox = New System.Windows.Forms.GroupBox()
        Me.PreviewScroller = New System.Windows.Forms.VScrollBar()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportBitmapMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowPreviewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveAsPopTbDatMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveDatAsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaletteGroupBox.SuspendLayout()
        CType(Me.PreviewBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PreviewGroupBox.SuspendLayout()
        Me.MainMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'PalettePanel
        '
        Me.PalettePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PalettePanel.Location = New System.Drawing.Point(6, 21)
        Me.PalettePanel.Name = "PalettePanel"
        Me.PalettePanel.Size = New System.Drawing.Size(178, 175)
        Me.PalettePanel.TabIndex = 2
        '
        'LoadPalButton
        '
        Me.LoadPalButton.Location = New System.Drawing.Point(6, 202)
        Me.LoadPalButton.Name = "LoadPalButton"
        Me.LoadPalButton.Size = New System.Drawing.Size(67, 20)
        Me.LoadPalButton.TabIndex = 3
        Me.LoadPalButton.Text = "Load Pal"
        Me.LoadPalButton.UseVisualStyleBackColor = True
        '
        'OpenPalDialog
        '
        Me.OpenPalDialog.Filter = "Pallette Files (*.pal)|*.pal"
        '
        'PaletteGroupBox
        '
        Me.PaletteGroupBox.Controls.Add(Me.LoadPalButton)
        Me.PaletteGroupBox.Controls.Add(Me.PalettePanel)
        Me.PaletteGroupBox.Location = New System.Drawing.Point(12, 31)
        Me.PaletteGroupBox.Name = "PaletteGroupBox"
        Me.PaletteGroupBox.Size = New System.Drawing.Size(201, 229)
        Me.PaletteGroupBox.TabIndex = 5
        Me.PaletteGroupBox.TabStop = False
        Me.PaletteGroupBox.Text = "Palette:"
        '
        'PreviewBox
        '
        Me.PreviewBox.BackColor = System.Drawing.SystemColors.ControlText
        Me.PreviewBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PreviewBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PreviewBox.Location = New System.Drawing.Point(15, 19)
        Me.PreviewBox.Name = "PreviewBox"
        Me.PreviewBox.Size = New System.Drawing.Size(452, 317)
        Me.PreviewBox.TabIndex = 6
        Me.PreviewBox.TabStop = False
        '
        'PreviewGroupBox
        '
        Me.PreviewGroupBox.Controls.Add(Me.PreviewScroller)
        Me.PreviewGroupBox.Controls.Add(Me.PreviewBox)
        Me.PreviewGroupBox.Location = New System.Drawing.Point(219, 31)
        Me.PreviewGroupBox.Name = "PreviewGroupBox"
        Me.PreviewGroupBox.Size = New System.Drawing.Size(488, 345)
        Me.PreviewGroupBox.TabIndex = 10
        Me.PreviewGroupBox.TabStop = False
        Me.PreviewGroupBox.Text = "Preview:"
        '
        'PreviewScroller
        '
        Me.PreviewScroller.Location = New System.Drawing.Point(470, 16)
        Me.PreviewScroller.Maximum = 1000
        Me.PreviewScroller.Name = "PreviewScroller"
        Me.PreviewScroller.Size = New System.Drawing.Size(15, 320)
        Me.PreviewScroller.TabIndex = 7
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem, Me.HelpMenuItem})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(714, 24)
        Me.MainMenu.TabIndex = 11
        Me.MainMenu.Text = "MainMenu"
        '
        'FileMenuItem
        '
        Me.FileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportBitmapMenuItem, Me.ShowPreviewMenuItem, Me.ImportSeparator, Me.SaveAsPopTbDatMenuItem, Me.SaveSeparator, Me.SaveDatAsMenuItem, Me.ExitSeparator, Me.ExitMenuItem})
        Me.FileMenuItem.Name = "FileMenuItem"
        Me.FileMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileMenuItem.Text = "File"
        '
        'ImportBitmapMenuItem
        '
        Me.ImportBitmapMenuItem.Name = "ImportBitmapMenuItem"
        Me.ImportBitmapMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ImportBitmapMenuItem.Text = "Import Bitmap"
        '
        'ShowPreviewMenuItem
        '
        Me.ShowPreviewMenuItem.Name = "ShowPreviewMenuItem"
        Me.ShowPreviewMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ShowPreviewMenuItem.Text = "Show Preview"
        '
        'ImportSeparator
        '
        Me.ImportSeparator.Name = "ImportSeparator"
        Me.ImportSeparator.Size = New System.Drawing.Size(167, 6)
        '
        'SaveAsPopTbDatMenuItem
        '
        Me.SaveAsPopTbDatMenuItem.Name = "SaveAsPopTbDatMenuItem"
        Me.SaveAsPopTbDatMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.SaveAsPopTbDatMenuItem.Text = "Save as PopTB Dat"
        '
        'SaveSeparator
        '
        Me.SaveSeparator.Name = "SaveSeparator"
        Me.SaveSeparator.Size = New System.Drawing.Size(167, 6)
        '
        'SaveDatAsMenuItem
        '
        Me.SaveDatAsMenuItem.Name = "SaveDatAsMenuItem"
        Me.SaveDatAsMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.SaveDatAsMenuItem.Text = "Save Dat as ""Mursaat"""
        '
        'ExitSeparator
        '
        Me.ExitSeparator.Name = "ExitSeparator"
        Me.ExitSeparator.Size = New System.Drawing.Size(167, 6)
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Name = "ExitMenuItem"
        Me.ExitMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ExitMenuItem.Text = "Exit"
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToMenuItem, Me.HelpSeparator, Me.AboutMenuItem})
        Me.HelpMenuItem.Name = "HelpMenuItem"
        Me.HelpMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpMenuItem.Text = "Help"
        '
        'HowToMenuItem
        '
        Me.HowToMenuItem.Name = "HowToMenuItem"
        Me.HowToMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.HowToMenuItem.Text = "How To"
        '
        'HelpSeparator
        '
        Me.HelpSeparator.Name = "HelpSeparator"
        Me.HelpSeparator.Size = New System.Drawing.Size(107, 6)
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.Name = "AboutMenuItem"
        Me.AboutMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutMenuItem.Text = "About.."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(714, 388)
        Me.Controls.Add(Me.PreviewGroupBox)
        Me.Controls.Add(Me.PaletteGroupBox)
        Me.Controls.Add(Me.MainMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MainMenu
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Hackintosh Graphic Utility"
        Me.PaletteGroupBox.ResumeLayout(False)
        CType(Me.PreviewBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PreviewGroupBox.ResumeLayout(False)
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PalettePanel As System.Windows.Forms.Panel
    Friend WithEvents LoadPalButton As System.Windows.Forms.Button
    Friend WithEvents OpenPalDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PaletteGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PreviewBox As System.Windows.Forms.PictureBox
    Friend WithEvents SavePalDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PreviewGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportBitmapMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveAsPopTbDatMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveDatAsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowPreviewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviewScroller As System.Windows.Forms.VScrollBar

End Class
