' A plain screen in its siblings' style: title "Barbershop" and the exit button back to Form1.
Public Class PlainForm

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Me.Close()
        Form1.Show()
    End Sub
End Class
