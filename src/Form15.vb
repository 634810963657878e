''' <summary>
''' An on-screen keypad that types digits, a decimal point, Enter and Backspace into another open
''' window. Each key handler first focuses whichever of Form2, Form5, Form7, Form9, Form12 and
''' Form13 are visible, then calls SendKeys, which delivers the key to whatever now has input focus.
''' The forms are checked in that fixed order, so the last visible one in the list ends up with
''' focus: with Form5 and Form12 both open, Form12 receives the keystroke. Button13 closes the
''' keypad without sending anything.
''' </summary>
Public Class Form15
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim param As CreateParams = MyBase.CreateParams
            ' &H208 combines the Win32 class styles CS_NOCLOSE (&H200), which disables the
            ' title-bar close button and the Close menu item, and CS_DBLCLKS (&H8), which lets the
            ' window receive double-click messages.
            param.ClassStyle = &H208
            Return param
        End Get
    End Property


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Focus has to move before SendKeys.Send, because SendKeys writes to the focused window.
        ' Without these lines the digit would go to this keypad's own button. Each later visible
        ' form takes focus from an earlier one.
        If Form2.Visible Then Form2.Focus()
        If Form5.Visible Then Form5.Focus()
        If Form7.Visible Then Form7.Focus()
        If Form9.Visible Then Form9.Focus()
        If Form12.Visible Then Form12.Focus()
        If Form13.Visible Then Form13.Focus()
        ' If none of the six forms is visible, focus stays on the keypad and the keystroke is
        ' delivered to it instead.
        SendKeys.Send("1")
    End Sub

    ''' <summary>
    ''' Moves focus to the target form at load, before any key is pressed, using the same order as
    ''' the key handlers.
    ''' </summary>
    Private Sub Form15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Form2.Visible Then Form2.Focus()
        If Form5.Visible Then Form5.Focus()
        If Form7.Visible Then Form7.Focus()
        If Form9.Visible Then Form9.Focus()
        If Form12.Visible Then Form12.Focus()
        If Form13.Visible Then Form13.Focus()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If Form2.Visible Then Form2.Focus()
        If Form5.Visible Then Form5.Focus()
        If Form7.Visible Then Form7.Focus()
        If Form9.Visible Then Form9.Focus()
        If Form12.Visible Then Form12.Focus()
        If Form13.Visible Then Form13.Focus()
        ' Braces mark a named key in SendKeys notation, so this sends the Enter key rather than
        ' the literal text.
        SendKeys.Send("{ENTER}")
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If Form2.Visible Then Form2.Focus()
        If Form5.Visible Then Form5.Focus()
        If Form7.Visible Then Form7.Focus()
        If Form9.Visible Then Form9.Focus()
        If Form12.Visible Then Form12.Focus()
        If Form13.Visible Then Form13.Focus()
        ' Sends the Backspace key itself, which removes one character from the focused input in
        ' the target form.
        SendKeys.Send("{BACKSPACE}")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Form2.Visible Then Form2.Focus()
        If Form5.Visible Then Form5.Focus()
        If Form7.Visible Then Form7.Focus()
        If Form9.Visible Then Form9.Focus()
        If Form12.Visible Then Form12.Focus()
        If Form13.Visible Then Form13.Focus()
        SendKeys.Send("2")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Form2.Visible Then Form2.Focus()
        If Form5.Visible Then Form5.Focus()
        If Form7.Visible Then Form7.Focus()
        If Form9.Visible Then Form9.Focus()
        If Form12.Visible Then Form12.Focus()
        If Form13.Visible Then Form13.Focus()
        SendKeys.Send("3")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Form2.Visible Then Form2.Focus()
        If Form5.Visible Then Form5.Focus()
        If Form7.Visible Then Form7.Focus()
        If Form9.Visible Then Form9.Focus()
        If Form12.Visible Then Form12.Focus()
        If Form13.Visible Then Form13.Focus()
        SendKeys.Send("4")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If Form2.Visible Then Form2.Focus()
        If Form5.Visible Then Form5.Focus()
        If Form7.Visible Then Form7.Focus()
        If Form9.Visible Then Form9.Focus()
        If Form12.Visible Then Form12.Focus()
        If Form13.Visible Then Form13.Focus()
        SendKeys.Send("5")
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If Form2.Visible Then Form2.Focus()
        If Form5.Visible Then Form5.Focus()
        If Form7.Visible Then Form7.Focus()
        If Form9.Visible Then Form9.Focus()
        If Form12.Visible Then Form12.Focus()
        If Form13.Visible Then Form13.Focus()
        SendKeys.Send("6")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If Form2.Visible Then Form2.Focus()
        If Form5.Visible Then Form5.Focus()
        If Form7.Visible Then Form7.Focus()
        If Form9.Visible Then Form9.Focus()
        If Form12.Visible Then Form12.Focus()
        If Form13.Visible Then Form13.Focus()
        SendKeys.Send("7")
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If Form2.Visible Then Form2.Focus()
        If Form5.Visible Then Form5.Focus()
        If Form7.Visible Then Form7.Focus()
        If Form9.Visible Then Form9.Focus()
        If Form12.Visible Then Form12.Focus()
        If Form13.Visible Then Form13.Focus()
        SendKeys.Send("8")
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If Form2.Visible Then Form2.Focus()
        If Form5.Visible Then Form5.Focus()
        If Form7.Visible Then Form7.Focus()
        If Form9.Visible Then Form9.Focus()
        If Form12.Visible Then Form12.Focus()
        If Form13.Visible Then Form13.Focus()
        SendKeys.Send("9")
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If Form2.Visible Then Form2.Focus()
        If Form5.Visible Then Form5.Focus()
        If Form7.Visible Then Form7.Focus()
        If Form9.Visible Then Form9.Focus()
        If Form12.Visible Then Form12.Focus()
        If Form13.Visible Then Form13.Focus()
        ' Button10 sends zero, so buttons 1 to 10 cover the digits 1 to 9 and then 0.
        SendKeys.Send("0")
    End Sub

    ''' <summary>
    ''' The class style disables the title-bar close button, so this button gives the user a way to
    ''' dismiss the keypad. It neither refocuses the other forms nor sends a key.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Me.Close()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If Form2.Visible Then Form2.Focus()
        If Form5.Visible Then Form5.Focus()
        If Form7.Visible Then Form7.Focus()
        If Form9.Visible Then Form9.Focus()
        If Form12.Visible Then Form12.Focus()
        If Form13.Visible Then Form13.Focus()
        ' A period has no special meaning in SendKeys, unlike +, ^, %, ~ and braces, so it is sent
        ' as a literal decimal point without escaping.
        SendKeys.Send(".")
    End Sub
End Class
