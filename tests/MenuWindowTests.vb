''' <summary>
''' Tests the Extra and Help menus of the main window. The constructor shows a fresh main window for
''' each test, and Dispose closes every open form afterwards, so that windows opened by one test do
''' not reach the next. Opened returns the only open window of a given type, or Nothing when none is
''' open. List answers the two prompts of the ASCII list item with a start value and an end value.
''' </summary>
Public Class MenuWindowTests
    Implements IDisposable

    Private ReadOnly main As New frmMain

    Public Sub New()
        main.Show()
    End Sub

    ' Closes the main window and every window that a test opened from it.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy first, because disposing a form removes it from OpenForms during the
        ' loop.
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

    Private Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    ' Extra > ASCII list, answered with start and ending; returns the message boxes' texts.
    Private Function List(start As String, ending As String) As List(Of String)
        Return Answering(AddressOf MenuItem(main, 1, 0).PerformClick, start, ending)
    End Function

    <Fact>
    Public Sub ListsOnlyTheLinesOfEachRange()
        Assert.Empty(List("65", "67"))
        Dim first As frmList = Opened(Of frmList)()
        ' The range 65 to 67 includes both ends, so it gives three lines, each ending in
        ' vbNewLine.
        Assert.Equal("65 = A" & vbNewLine & "66 = B" & vbNewLine & "67 = C" & vbNewLine, Find(Of TextBox)(first, "txtList").Text)
        ' The first list is disposed so that SingleOrDefault in Opened sees only the second list
        ' and does not throw on two matches.
        first.Dispose()
        List("70", "70")
        Assert.Equal("70 = F" & vbNewLine, Find(Of TextBox)(Opened(Of frmList)(), "txtList").Text)
    End Sub

    <Fact>
    Public Sub RejectsAStartThatIsNoNumber()
        Assert.Equal({"This value is not correct"}, List("x", "70"))
        ' A rejected start value gives one message and opens no list window.
        Assert.Null(Opened(Of frmList)())
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpWindow()
        MenuItem(main, 2, 0).PerformClick()
        Dim help As frmATHelp = Opened(Of frmATHelp)()
        Assert.Equal("ASCIItran help", help.Text)
        Assert.Contains("To ASCII: type one character", Find(Of Label)(help, "lblHelp").Text)
    End Sub

    <Fact>
    Public Sub InfoOpensTheInfoWindow()
        MenuItem(main, 2, 3).PerformClick()
        Dim info As frmInfo = Opened(Of frmInfo)()
        Assert.Equal("Info", info.Text)
        Assert.Equal("Version 2.0.0.1", Find(Of Label)(info, "lblVersion").Text)
    End Sub
End Class
