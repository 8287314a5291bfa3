Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIATHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIContact As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIInfo As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbCharacter As System.Windows.Forms.RadioButton
    Friend WithEvents rdbASCII As System.Windows.Forms.RadioButton
    Friend WithEvents lblInput As System.Windows.Forms.Label
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents cmdConvert As System.Windows.Forms.Button
    Friend WithEvents txtOutput As System.Windows.Forms.TextBox
    Friend WithEvents mnuExtra As System.Windows.Forms.MenuItem
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents mnuIASCIIList As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuIExit = New System.Windows.Forms.MenuItem
        Me.mnuExtra = New System.Windows.Forms.MenuItem
        Me.mnuIASCIIList = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuIATHelp = New System.Windows.Forms.MenuItem
        Me.mnuIContact = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuIInfo = New System.Windows.Forms.MenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdbCharacter = New System.Windows.Forms.RadioButton
        Me.rdbASCII = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblInput = New System.Windows.Forms.Label
        Me.txtInput = New System.Windows.Forms.TextBox
        Me.cmdConvert = New System.Windows.Forms.Button
        Me.txtOutput = New System.Windows.Forms.TextBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuExtra, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuIExit})
        Me.mnuFile.Text = "File"
        '
        'mnuIExit
        '
        Me.mnuIExit.Index = 0
        Me.mnuIExit.Text = "Exit"
        '
        'mnuExtra
        '
        Me.mnuExtra.Index = 1
        Me.mnuExtra.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuIASCIIList})
        Me.mnuExtra.Text = "Extra"
        '
        'mnuIASCIIList
        '
        Me.mnuIASCIIList.Index = 0
        Me.mnuIASCIIList.Text = "ASCII list"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 2
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuIATHelp, Me.mnuIContact, Me.MenuItem3, Me.mnuIInfo})
        Me.mnuHelp.Text = "Help"
        '
        'mnuIATHelp
        '
        Me.mnuIATHelp.Index = 0
        Me.mnuIATHelp.Text = "ASCIItran help"
        '
        'mnuIContact
        '
        Me.mnuIContact.Index = 1
        Me.mnuIContact.Text = "Contact"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Text = "-"
        '
        'mnuIInfo
        '
        Me.mnuIInfo.Index = 3
        Me.mnuIInfo.Text = "Info"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdbCharacter)
        Me.GroupBox1.Controls.Add(Me.rdbASCII)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(112, 80)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Conversion"
        '
        'rdbCharacter
        '
        Me.rdbCharacter.Location = New System.Drawing.Point(16, 24)
        Me.rdbCharacter.Name = "rdbCharacter"
        Me.rdbCharacter.Size = New System.Drawing.Size(88, 24)
        Me.rdbCharacter.TabIndex = 0
        Me.rdbCharacter.Text = "To character"
        '
        'rdbASCII
        '
        Me.rdbASCII.Location = New System.Drawing.Point(16, 48)
        Me.rdbASCII.Name = "rdbASCII"
        Me.rdbASCII.Size = New System.Drawing.Size(88, 24)
        Me.rdbASCII.TabIndex = 1
        Me.rdbASCII.Text = "To ASCII"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblInput)
        Me.GroupBox2.Controls.Add(Me.txtInput)
        Me.GroupBox2.Location = New System.Drawing.Point(141, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(112, 80)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Input"
        '
        'lblInput
        '
        Me.lblInput.Location = New System.Drawing.Point(16, 24)
        Me.lblInput.Name = "lblInput"
        Me.lblInput.Size = New System.Drawing.Size(88, 23)
        Me.lblInput.TabIndex = 2
        Me.lblInput.Text = "Character"
        Me.lblInput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtInput
        '
        Me.txtInput.Location = New System.Drawing.Point(16, 48)
        Me.txtInput.MaxLength = 3
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(88, 20)
        Me.txtInput.TabIndex = 2
        '
        'cmdConvert
        '
        Me.cmdConvert.Location = New System.Drawing.Point(8, 96)
        Me.cmdConvert.Name = "cmdConvert"
        Me.cmdConvert.Size = New System.Drawing.Size(75, 23)
        Me.cmdConvert.TabIndex = 2
        Me.cmdConvert.Text = "Convert"
        '
        'txtOutput
        '
        Me.txtOutput.Location = New System.Drawing.Point(88, 96)
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.Size = New System.Drawing.Size(32, 20)
        Me.txtOutput.TabIndex = 3
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(138, 103)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(74, 13)
        Me.LinkLabel1.TabIndex = 4
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Calmeno.example"
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(265, 127)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.txtOutput)
        Me.Controls.Add(Me.cmdConvert)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.Text = "CalmeNo ASCIITran 2.0.0.1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
