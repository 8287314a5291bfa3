''' <summary>
''' Tests the main window by typing into its controls, clicking its buttons through the Driver
''' helpers, and checking the resulting text boxes and message box texts. Started gives each test a
''' fresh shown form, and Convert sets the input and returns the messages that the Convert click
''' raised. The exit test instead runs the form under Application.Run on a separate thread, so that
''' clicking the first File menu item can end that message loop.
''' </summary>
Public Class MainFormTests

    Private Shared Function Started() As frmMain
        Dim main As New frmMain
        main.Show()
        Return main
    End Function

    Private Shared Function Convert(main As frmMain, input As String) As List(Of String)
        Find(Of TextBox)(main, "txtInput").Text = input
        ' No inputs are passed, so only message boxes are expected, and an empty list means the
        ' conversion reported no error.
        Return Answering(AddressOf Find(Of Button)(main, "cmdConvert").PerformClick)
    End Function

    <Fact>
    Public Sub OpensInToCharacterMode()
        Using main As frmMain = Started()
            Assert.True(Find(Of RadioButton)(main, "rdbCharacter").Checked)
            Assert.Equal("ASCII", Find(Of Label)(main, "lblInput").Text)
            Assert.Equal(3, Find(Of TextBox)(main, "txtInput").MaxLength)
        End Using
    End Sub

    <Fact>
    Public Sub ConvertsCodeToCharacter()
        Using main As frmMain = Started()
            Assert.Empty(Convert(main, "65"))
            Assert.Equal("A", Find(Of TextBox)(main, "txtOutput").Text)
        End Using
    End Sub

    <Fact>
    Public Sub RejectsEmptyInputAndCodeAbove255()
        Using main As frmMain = Started()
            Assert.Equal({"Input error: No input found"}, Convert(main, ""))
            ' Converting 66 first puts "B" in the output, so the later checks show that the
            ' rejected 256 leaves both the input and the earlier output unchanged.
            Convert(main, "66")
            Assert.Equal({"Input error: ASCII number to high"}, Convert(main, "256"))
            Assert.Equal("256", Find(Of TextBox)(main, "txtInput").Text)
            Assert.Equal("B", Find(Of TextBox)(main, "txtOutput").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConvertsCharacterToCode()
        Using main As frmMain = Started()
            ' Text is typed before switching mode, so the check that follows shows that the switch
            ' clears the input.
            Find(Of TextBox)(main, "txtInput").Text = "12"
            Find(Of RadioButton)(main, "rdbASCII").PerformClick()
            Assert.Equal("Character", Find(Of Label)(main, "lblInput").Text)
            Assert.Equal(1, Find(Of TextBox)(main, "txtInput").MaxLength)
            Assert.Equal("", Find(Of TextBox)(main, "txtInput").Text)
            Assert.Empty(Convert(main, "A"))
            Assert.Equal("65", Find(Of TextBox)(main, "txtOutput").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' Run as the program's Sub Main runs it, on a thread of its own, where Application.Exit ends the loop.
        Dim main As frmMain = Nothing
        Dim program As New Threading.Thread(
            Sub()
                main = New frmMain
                ' The menu click waits for Shown, so it runs only once the form is visible and its
                ' message loop is running.
                AddHandler main.Shown, Sub() MenuItem(main, 0, 0).PerformClick()
                Application.Run(main)
            End Sub)
        ' As a background thread, a hung loop cannot keep the test process alive after the
        ' assertion fails.
        program.IsBackground = True
        program.Start()
        ' Join returns False if the loop is still running after 10000 ms.
        Assert.True(program.Join(10000))
        Assert.True(main.IsDisposed)
    End Sub
End Class
