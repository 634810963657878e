Imports System.IO
Public Class Form11

    Dim index(999) As String

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp = MyBase.CreateParams
            ' Assignment replaces the class style returned by the base class with the fixed value
            ' instead of combining with it.
            cp.ClassStyle = &H208
            Return cp
        End Get
    End Property

    Private Sub Form11_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        MaximizeBox = False
        MinimizeBox = False

        'read from config file
        '******************************************************************************

        Dim i As Integer = 1
        Dim objReader As New System.IO.StreamReader("storeconfig.cfg")
        Do While objReader.Peek() >= 0
            ' As in Form10, line i lands in index(i), and more than 999 lines would overflow the
            ' array.
            index(i) = objReader.ReadLine()
            i = i + 1
        Loop
        objReader.Close()
        '******************************************************************************

        If index(208) = "N" Then

            ' Only an exact "N" removes the border; a shorter config leaves the designer's border
            ' in place.
            FormBorderStyle = Windows.Forms.FormBorderStyle.None

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub
End Class
