''' <summary>
''' Drives the program's forms as a user does: controls by name, menu items by position, and the
''' modal boxes that a click opens answered by a timer.
''' </summary>
Module Driver

    Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ' Menu(0) is File, Menu(1) Extra, Menu(2) Help.
    Function MenuItem(form As Form, menu As Integer, item As Integer) As MenuItem
        Return form.Menu.MenuItems(menu).MenuItems(item)
    End Function

    ' Runs click; each modal box that opens meanwhile is answered in turn: an InputBox gets the next
    ' of inputs and OK, a message box is closed. Returns the message boxes' texts.
    Function Answering(click As Action, ParamArray inputs As String()) As List(Of String)
        Dim messages As New List(Of String)
        Dim answered As New List(Of Form)
        Dim nextInput As Integer = 0
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso Not answered.Contains(f))
                If box Is Nothing Then Exit Sub
                answered.Add(box)
                Dim input As TextBox = box.Controls.OfType(Of TextBox)().FirstOrDefault()
                If input Is Nothing Then
                    messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                    box.Close()
                Else
                    input.Text = inputs(nextInput)
                    nextInput += 1
                    box.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                End If
            End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return messages
    End Function
End Module
