''' <summary>
''' Converts an ASCII code to a character or a character to its code, with the direction set by two
''' radio buttons, and builds a code table for a chosen range. The radio handlers set the input
''' label and length before cmdConvert_Click reads txtInput, so Load checks rdbCharacter first. The
''' list command checks two InputBox values, writes the table into the module's strList, then opens
''' frmList. Other menu items open help and info forms, start the mail client or browser, or exit.
''' </summary>
Public Class frmMain

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub mnuIExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIExit.Click
        Application.Exit()
    End Sub

    Private Sub mnuIATHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIATHelp.Click
        Dim frmATHelp As New frmATHelp
        frmATHelp.Show()
    End Sub

    Private Sub mnuIContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIContact.Click
        System.Diagnostics.Process.Start("mailto:info@calmeno.example?subject=ASCIItran")
    End Sub

    Private Sub mnuIInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIInfo.Click
        Dim frmInfo As New frmInfo
        frmInfo.Show()
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fires rdbCharacter_CheckedChanged, so the form starts in code-to-character mode with a
        ' three-digit input limit.
        rdbCharacter.Checked = True
    End Sub

    Private Sub rdbCharacter_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbCharacter.CheckedChanged
        lblInput.Text = "ASCII"
        ' Three digits are enough for 255 but still allow values up to 999.
        txtInput.MaxLength = 3
        txtInput.Clear()
    End Sub

    Private Sub rdbASCII_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbASCII.CheckedChanged
        lblInput.Text = "Character"
        ' Neither handler tests its button's Checked state, so a switch runs both, and the last
        ' one to run sets the label and length.
        txtInput.MaxLength = 1
        txtInput.Clear()
    End Sub

    Private Sub cmdConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConvert.Click
        Try
            If txtInput.Text = "" Then
                MessageBox.Show("Input error: No input found", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If rdbCharacter.Checked Then
                ' The inner handler catches any failure here, including non-numeric text, so these
                ' errors show its message rather than the outer one; for example "65" gives "A".
                Try
                    txtOutput.Text = Chr(CInt(txtInput.Text))
                Catch ex As Exception
                    MessageBox.Show("Input error: ASCII number to high", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            Else
                ' Asc reads only the first character, which MaxLength keeps single; "A" gives
                ' "65".
                txtOutput.Text = CStr(Asc(txtInput.Text))
            End If
        Catch ex As InvalidCastException
            MessageBox.Show("Input error!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtInput.Clear()
            txtOutput.Clear()
        End Try
    End Sub

    Private Sub mnuIASCIIList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIASCIIList.Click
        ' A cancelled InputBox returns an empty string, which fails IsNumeric and ends the
        ' command.
        Dim StartInput As String = InputBox("Give a starting value between 32 and 255", "Start")
        If Not IsNumeric(StartInput) Then
            MessageBox.Show("This value is not correct", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' CInt rounds decimal text, so "40.6" becomes 41 before the range check.
        Dim Starter As Integer = CInt(StartInput)
        If Starter < 32 Or Starter > 255 Then
            MessageBox.Show("This value is not correct", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim EndInput As String = InputBox("Give an ending value between " & Starter & " and 255", "End")
        If Not IsNumeric(EndInput) Then
            MessageBox.Show("This value is not correct", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim Ender As Integer = CInt(EndInput)
        If Ender < Starter Or Ender > 255 Then
            MessageBox.Show("This value is not correct", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim sList As Integer
        ' Cleared first because strList is shared module state and would otherwise keep an earlier
        ' list.
        strList = ""
        For sList = Starter To Ender
            ' Starter 65 and Ender 67 give three lines: "65 = A", "66 = B", "67 = C".
            strList += sList & " = " & Chr(sList) & vbNewLine
        Next

        Dim frmList As New frmList
        frmList.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.calmeno.example")
    End Sub
End Class
