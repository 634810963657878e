Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Close()
        Form15.Close()
        Form1.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        If Form15.Visible = False Then
            Form15.Show()
        Else
            ' Close disposes the default instance, so the next Show opens a fresh Form15 without
            ' earlier state.
            Form15.Close()
        End If
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub
End Class
