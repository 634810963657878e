Imports System.IO
Imports System.Net
Public Class Form10


    Dim passw As String
    ''' <summary>
    ''' Holds config lines by 1-based line number, so index(0) is never filled. A config longer than
    ''' 999 lines throws IndexOutOfRangeException in the read loops.
    ''' </summary>
    Dim index(999) As String

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' The comparison later uses this uppercased text, so "ab12" typed is checked as "AB12".
        TextBox1.Text = TextBox1.Text.ToUpper

        Form16.Close()

        'START OF PASSWORD DOWNLOAD

        'read from config file
        '******************************************************************************

        Dim i As Integer = 1
        Dim objReader As New System.IO.StreamReader("storeconfig.cfg")
        Do While objReader.Peek() >= 0
            index(i) = objReader.ReadLine()
            i = i + 1
        Loop
        objReader.Close()

        '******************************************************************************

        Dim Buffer(1023) As Byte
        Dim DownLoadStream As System.IO.Stream
        Dim iBytesRead As Integer
        Dim TotBytesRead As Integer

        Dim request As System.Net.FtpWebRequest
        Try

            request = FtpWebRequest.Create(("ftp://ftp.vendor.example/web/sales/passwords/" + index(5) + ".password"))

            request.Credentials = New NetworkCredential("vendor.example", "FTP_PASSWORD_PLACEHOLDER")
            request.Method = WebRequestMethods.Ftp.DownloadFile

            DownLoadStream = request.GetResponse.GetResponseStream

            'Open FileStream to save download file
            Dim LoadStream As FileStream
            ' File.Create truncates any existing local file of that name before the copy starts.
            LoadStream = File.Create(index(5) + ".password")

            iBytesRead = 1

            ' iBytesRead is primed to 1 so the loop runs at least once. Read returns 0 only at end
            ' of stream, which ends the loop.
            Do While iBytesRead >= 1
                iBytesRead = DownLoadStream.Read(Buffer, 0, 1024)
                If iBytesRead > 0 Then
                    LoadStream.Write(Buffer, 0, iBytesRead)
                    TotBytesRead = TotBytesRead + iBytesRead
                    ' Pumps pending window messages between 1024-byte chunks, which also lets
                    ' other handlers on this form run mid-download.
                    Application.DoEvents()
                End If
            Loop
            LoadStream.Close()
            DownLoadStream.Close()

        Catch ex As Exception
            ' Without the store's password no code can be checked: back to the menu.
            MsgBox("The store password could not be downloaded - please try again.")
            TextBox1.Text = ""
            Me.Close()
            Form1.Show()
            Exit Sub
        End Try

        ' Only the first line of the downloaded file becomes the password; any further lines are
        ' ignored.
        Dim r As StreamReader = New StreamReader(index(5) + ".password")

        passw = r.ReadLine

        r.Close()

        ' The local copy is removed as soon as its first line is in passw, so it exists on disk
        ' only during the check.
        System.IO.File.Delete(index(5) + ".password")

        'END OF DOWNLOAD


        If TextBox1.Text = passw Then
            ' The input is cleared on both outcomes before the form closes.
            TextBox1.Text = ""
            Me.Close()
            Form9.Show()
        Else
            TextBox1.Text = ""
            Me.Close()
            Form1.Show()
        End If

    End Sub

    ''' <summary>
    ''' Cancels without any download: closes Form16 and this form, then returns to Form1.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Form16.Close()
        TextBox1.Text = ""
        Me.Close()
        Form1.Show()

    End Sub

    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The form is shown first because a control can only take focus once its form is visible.
        Me.Show()
        TextBox1.Focus()

        'read from config file
        '******************************************************************************

        Dim i As Integer = 1
        Dim objReader As New System.IO.StreamReader("storeconfig.cfg")
        Do While objReader.Peek() >= 0
            index(i) = objReader.ReadLine()
            i = i + 1
        Loop
        objReader.Close()
        '******************************************************************************

        If index(208) = "N" Then

            FormBorderStyle = Windows.Forms.FormBorderStyle.None

        End If


    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Textbox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress

        ' Enter runs the same check as Button1_Click. The difference is that Form16 is closed
        ' after the outcome, including the failure path, rather than before the download.
        If e.KeyChar = ChrW(Keys.Enter) Then

            'START OF PASSWORD DOWNLOAD
            TextBox1.Text = TextBox1.Text.ToUpper

            'read from config file
            '******************************************************************************

            Dim i As Integer = 1
            Dim objReader As New System.IO.StreamReader("storeconfig.cfg")
            Do While objReader.Peek() >= 0
                index(i) = objReader.ReadLine()
                i = i + 1
            Loop
            objReader.Close()

            '******************************************************************************

            Dim Buffer(1023) As Byte
            Dim DownLoadStream As System.IO.Stream
            Dim iBytesRead As Integer
            Dim TotBytesRead As Integer

            Dim request As System.Net.FtpWebRequest
            Try

                request = FtpWebRequest.Create(("ftp://ftp.vendor.example/web/sales/passwords/" + index(5) + ".password"))

                request.Credentials = New NetworkCredential("vendor.example", "FTP_PASSWORD_PLACEHOLDER")
                request.Method = WebRequestMethods.Ftp.DownloadFile

                DownLoadStream = request.GetResponse.GetResponseStream

                'Open FileStream to save download file
                Dim LoadStream As FileStream
                LoadStream = File.Create(index(5) + ".password")

                iBytesRead = 1

                ' Same 1024-byte chunked copy as in Button1_Click: it stops when Read returns 0.
                Do While iBytesRead >= 1
                    iBytesRead = DownLoadStream.Read(Buffer, 0, 1024)
                    If iBytesRead > 0 Then
                        LoadStream.Write(Buffer, 0, iBytesRead)
                        TotBytesRead = TotBytesRead + iBytesRead
                        Application.DoEvents()
                    End If
                Loop
                LoadStream.Close()
                DownLoadStream.Close()

            Catch ex As Exception
                MsgBox("The store password could not be downloaded - please try again.")
                TextBox1.Text = ""
                Me.Close()
                Form16.Close()
                Form1.Show()
                Exit Sub
            End Try

            Dim r As StreamReader = New StreamReader(index(5) + ".password")

            passw = r.ReadLine

            r.Close()

            System.IO.File.Delete(index(5) + ".password")

            'END OF DOWNLOAD


            If TextBox1.Text = passw Then
                ' A match opens Form9; any mismatch goes back to Form1.
                TextBox1.Text = ""
                Me.Close()
                Form16.Close()
                Form9.Show()

            Else
                TextBox1.Text = ""
                Me.Close()
                Form16.Close()
                Form1.Show()
            End If

        End If

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        ' Toggles Form16: it is shown when hidden and closed when visible.
        If (Form16.Visible = False) Then
            Form16.Show()
        Else
            Form16.Close()
        End If

    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click


        ' Leaves for Form17 without any password check, closing Form16 and this form first.
        Form16.Close()
        Me.Close()

        Form17.Show()

    End Sub
End Class
