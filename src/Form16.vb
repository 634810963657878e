Public Class Form16
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim param As CreateParams = MyBase.CreateParams
            ' &H200 is CS_NOCLOSE, which removes the close box, and &H8 is CS_DBLCLKS.
            param.ClassStyle = &H208
            Return param
        End Get
    End Property

    ''' <summary>
    ''' Hands focus back to the open data-entry form, so the keystroke lands there, not on the keyboard.
    ''' </summary>
    Private Sub FocusCaller()
        If Form3.Visible Then Form3.Focus()
        If Form8.Visible Then Form8.Focus()
        If Form10.Visible Then Form10.Focus()
        If Form19.Visible Then Form19.Focus()
    End Sub

    Private Sub Form16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FocusCaller()
    End Sub

    ' Every key button sends the text in its Tag; SendKeys reads ENTER and BACKSPACE in braces.
    Private Sub Key_Click(sender As Object, e As EventArgs)
        FocusCaller()
        SendKeys.Send(sender.Tag)
    End Sub

    ''' <summary>
    ''' This is the only way to close the keyboard, since the class style removes the close box.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Me.Close()
    End Sub
End Class
