Partial Public Class frmList
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents txtList As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtList = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtList
        '
        Me.txtList.Location = New System.Drawing.Point(8, 8)
        Me.txtList.Multiline = True
        Me.txtList.Name = "txtList"
        Me.txtList.ReadOnly = True
        Me.txtList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtList.Size = New System.Drawing.Size(160, 240)
        Me.txtList.TabIndex = 0
        '
        'frmList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(176, 256)
        Me.Controls.Add(Me.txtList)
        Me.Name = "frmList"
        Me.Text = "ASCII list"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
