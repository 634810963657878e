Imports System.IO

Public Class Form20
    Dim index(999) As String
    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Form20_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Hide()

        'Loading from configuration file
        'Loading in maximise check
        Dim i As Integer = 1
        ' The relative path resolves against the current working directory.
        Dim oFsReadconfig As New StreamReader("storeconfig.cfg")
        While oFsReadconfig.Peek >= 0
            index(i) = oFsReadconfig.ReadLine()
            i += 1
        End While
        oFsReadconfig.Close()

        ' Because i starts at 1, index(208) holds the file's 208th line.
        If index(208) = "N" Then
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None

        End If
        Me.Show()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Me.Close()
        Form1.Show()
    End Sub
End Class
