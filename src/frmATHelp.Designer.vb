Partial Public Class frmATHelp
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents lblHelp As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblHelp = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(8, 8)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(264, 112)
        Me.lblHelp.TabIndex = 0
        Me.lblHelp.Text = "To character: type an ASCII code up to 255 and click Convert." & vbNewLine & vbNewLine & _
            "To ASCII: type one character and click Convert." & vbNewLine & vbNewLine & _
            "Extra > ASCII list: give a start and an end value between 32 and 255 to list the characters from start to end."
        '
        'frmATHelp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(280, 128)
        Me.Controls.Add(Me.lblHelp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmATHelp"
        Me.Text = "ASCIItran help"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
