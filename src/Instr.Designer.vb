<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Instr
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
        Me.HeadingLabel = New System.Windows.Forms.Label()
        Me.BodyLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'HeadingLabel
        '
        Me.HeadingLabel.AutoSize = True
        Me.HeadingLabel.Font = New System.Drawing.Font("Ubuntu Mono", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadingLabel.Location = New System.Drawing.Point(61, 76)
        Me.HeadingLabel.Name = "HeadingLabel"
        Me.HeadingLabel.Size = New System.Drawing.Size(87, 16)
        Me.HeadingLabel.TabIndex = 0
        Me.HeadingLabel.Text = "Instructions"
        '
        'BodyLabel
        '
        Me.BodyLabel.Location = New System.Drawing.Point(91, 102)
        Me.BodyLabel.Name = "BodyLabel"
        Me.BodyLabel.Size = New System.Drawing.Size(296, 67)
        Me.BodyLabel.TabIndex = 1
        Me.BodyLabel.Text = "Eventually this form will provide a better explaination of the program interface " & _
            "at the moment i am busy."
        '
        'Instr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(399, 584)
        Me.Controls.Add(Me.BodyLabel)
        Me.Controls.Add(Me.HeadingLabel)
        Me.Name = "Instr"
        Me.Text = "Instr"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HeadingLabel As System.Windows.Forms.Label
    Friend WithEvents BodyLabel As System.Windows.Forms.Label
End Class
