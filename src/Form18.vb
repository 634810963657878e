Public Class Form18

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Me.Close()
        Form1.Show()
    End Sub
End Class
