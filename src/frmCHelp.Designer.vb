Partial Class frmCHelp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents txtHelp As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtHelp = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtHelp
        '
        Me.txtHelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHelp.Multiline = True
        Me.txtHelp.Name = "txtHelp"
        Me.txtHelp.ReadOnly = True
        Me.txtHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHelp.TabIndex = 0
        Me.txtHelp.Text = "0 to 9 add their digit to the display. The display can also be typed into." & vbCrLf & vbCrLf & _
            "+ - x / and x^ (power): enter a number, press the key, enter a second number, then press =." & vbCrLf & vbCrLf & _
            "x² squares, v takes the square root and % divides by 100: enter a number, press the key, then press =." & vbCrLf & vbCrLf & _
            "= again repeats the last operation, with the first number and the shown result." & vbCrLf & vbCrLf & _
            "C clears the display." & vbCrLf & vbCrLf & _
            "MS stores the display in the memory and clears the display; M shows while a value is stored. " & _
            "MR shows the stored value. M+ adds the display to it. MC sets it back to 0 and hides the M."
        '
        'frmCHelp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(360, 280)
        Me.Controls.Add(Me.txtHelp)
        Me.Name = "frmCHelp"
        Me.Text = "Calculator Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
