<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormat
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
        Me.FormatGroupBox = New System.Windows.Forms.GroupBox()
        Me.FadeRadioButton = New System.Windows.Forms.RadioButton()
        Me.DisplayRadioButton = New System.Windows.Forms.RadioButton()
        Me.SizeLabel = New System.Windows.Forms.Label()
        Me.HeightTextBox = New System.Windows.Forms.TextBox()
        Me.WidthTextBox = New System.Windows.Forms.TextBox()
        Me.Bl320sRadioButton = New System.Windows.Forms.RadioButton()
        Me.TerrainRadioButton = New System.Windows.Forms.RadioButton()
        Me.BackgroundSkyRadioButton = New System.Windows.Forms.RadioButton()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.FormatGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'FormatGroupBox
        '
        Me.FormatGroupBox.Controls.Add(Me.FadeRadioButton)
        Me.FormatGroupBox.Controls.Add(Me.DisplayRadioButton)
        Me.FormatGroupBox.Controls.Add(Me.SizeLabel)
        Me.FormatGroupBox.Controls.Add(Me.HeightTextBox)
        Me.FormatGroupBox.Controls.Add(Me.WidthTextBox)
        Me.FormatGroupBox.Controls.Add(Me.Bl320sRadioButton)
        Me.FormatGroupBox.Controls.Add(Me.TerrainRadioButton)
        Me.FormatGroupBox.Controls.Add(Me.BackgroundSkyRadioButton)
        Me.FormatGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.FormatGroupBox.Name = "FormatGroupBox"
        Me.FormatGroupBox.Size = New System.Drawing.Size(146, 261)
        Me.FormatGroupBox.TabIndex = 5
        Me.FormatGroupBox.TabStop = False
        Me.FormatGroupBox.Text = "Previewer"
        '
        'FadeRadioButton
        '
        Me.FadeRadioButton.AutoSize = True
        Me.FadeRadioButton.Location = New System.Drawing.Point(13, 121)
        Me.FadeRadioButton.Name = "FadeRadioButton"
        Me.FadeRadioButton.Size = New System.Drawing.Size(112, 17)
        Me.FadeRadioButton.TabIndex = 7
        Me.FadeRadioButton.Text = "Rainbow Fade"
        Me.FadeRadioButton.UseVisualStyleBackColor = True
        '
        'DisplayRadioButton
        '
        Me.DisplayRadioButton.AutoSize = True
        Me.DisplayRadioButton.Location = New System.Drawing.Point(13, 98)
        Me.DisplayRadioButton.Name = "DisplayRadioButton"
        Me.DisplayRadioButton.Size = New System.Drawing.Size(92, 17)
        Me.DisplayRadioButton.TabIndex = 6
        Me.DisplayRadioButton.Text = "Map_Viewer BG"
        Me.DisplayRadioButton.UseVisualStyleBackColor = True
        '
        'SizeLabel
        '
        Me.SizeLabel.AutoSize = True
        Me.SizeLabel.Location = New System.Drawing.Point(68, 231)
        Me.SizeLabel.Name = "SizeLabel"
        Me.SizeLabel.Size = New System.Drawing.Size(12, 13)
        Me.SizeLabel.TabIndex = 5
        Me.SizeLabel.Text = "x"
        '
        'HeightTextBox
        '
        Me.HeightTextBox.Location = New System.Drawing.Point(84, 228)
        Me.HeightTextBox.Name = "HeightTextBox"
        Me.HeightTextBox.Size = New System.Drawing.Size(50, 20)
        Me.HeightTextBox.TabIndex = 4
        Me.HeightTextBox.Text = "200"
        '
        'WidthTextBox
        '
        Me.WidthTextBox.Location = New System.Drawing.Point(16, 228)
        Me.WidthTextBox.Name = "WidthTextBox"
        Me.WidthTextBox.Size = New System.Drawing.Size(50, 20)
        Me.WidthTextBox.TabIndex = 3
        Me.WidthTextBox.Text = "320"
        '
        'Bl320sRadioButton
        '
        Me.Bl320sRadioButton.AutoSize = True
        Me.Bl320sRadioButton.Location = New System.Drawing.Point(12, 75)
        Me.Bl320sRadioButton.Name = "Bl320sRadioButton"
        Me.Bl320sRadioButton.Size = New System.Drawing.Size(113, 17)
        Me.Bl320sRadioButton.TabIndex = 2
        Me.Bl320sRadioButton.Text = "Start Screen .bmp"
        Me.Bl320sRadioButton.UseVisualStyleBackColor = True
        '
        'TerrainRadioButton
        '
        Me.TerrainRadioButton.AutoSize = True
        Me.TerrainRadioButton.Location = New System.Drawing.Point(12, 52)
        Me.TerrainRadioButton.Name = "TerrainRadioButton"
        Me.TerrainRadioButton.Size = New System.Drawing.Size(58, 17)
        Me.TerrainRadioButton.TabIndex = 1
        Me.TerrainRadioButton.Text = "Terrain"
        Me.TerrainRadioButton.UseVisualStyleBackColor = True
        '
        'BackgroundSkyRadioButton
        '
        Me.BackgroundSkyRadioButton.AutoSize = True
        Me.BackgroundSkyRadioButton.Checked = True
        Me.BackgroundSkyRadioButton.Location = New System.Drawing.Point(12, 29)
        Me.BackgroundSkyRadioButton.Name = "BackgroundSkyRadioButton"
        Me.BackgroundSkyRadioButton.Size = New System.Drawing.Size(112, 17)
        Me.BackgroundSkyRadioButton.TabIndex = 0
        Me.BackgroundSkyRadioButton.TabStop = True
        Me.BackgroundSkyRadioButton.Text = "Bckground n' Sky"
        Me.BackgroundSkyRadioButton.UseVisualStyleBackColor = True
        '
        'BrowseButton
        '
        Me.BrowseButton.Location = New System.Drawing.Point(95, 279)
        Me.BrowseButton.Name = "BrowseButton"
        Me.BrowseButton.Size = New System.Drawing.Size(63, 22)
        Me.BrowseButton.TabIndex = 6
        Me.BrowseButton.Text = "Open File"
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'frmFormat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(162, 313)
        Me.Controls.Add(Me.BrowseButton)
        Me.Controls.Add(Me.FormatGroupBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmFormat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Format"
        Me.FormatGroupBox.ResumeLayout(False)
        Me.FormatGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FormatGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DisplayRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SizeLabel As System.Windows.Forms.Label
    Friend WithEvents HeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bl320sRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TerrainRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents BackgroundSkyRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents FadeRadioButton As System.Windows.Forms.RadioButton
End Class
