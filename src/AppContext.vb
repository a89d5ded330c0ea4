''' <summary>
''' The program's start: runs the workshop window and serves the other windows from My.Forms,
''' so that one closed with its X opens again on the next call.
''' </summary>
Public Module AppContext

    Public Sub Main()
        Application.EnableVisualStyles()
        Application.Run(Workshpfrm)
    End Sub

    ''' <summary>The running workshop window, whose palette boxes and preview box the other parts use.</summary>
    Public ReadOnly Property Workshpfrm() As Form1
        Get
            Return My.Forms.Form1
        End Get
    End Property

    Public Class Forms

        Public Shared ReadOnly Property SpriteWorkshop() As frmFormat
            Get
                Return My.Forms.frmFormat
            End Get
        End Property

        Public Shared ReadOnly Property AboutBox() As frmAbout
            Get
                Return My.Forms.frmAbout
            End Get
        End Property

        Public Shared ReadOnly Property Instr() As Instr
            Get
                Return My.Forms.Instr
            End Get
        End Property

    End Class

End Module
