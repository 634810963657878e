Imports System.IO
Imports System.Net

Public Class Form17
    Dim index(999) As String
    Dim currentpass As String = ""

    Private Sub Form17_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' SEE IF FULL SCREEN SHOULD BE USED OR NOT
        Dim reader As System.IO.StreamReader
        Dim i As Integer = 1
        reader = New System.IO.StreamReader("storeconfig.cfg")

        Do While reader.Peek() >= 0
            index(i) = reader.ReadLine()
            i = i + 1
        Loop
        reader.Close()
        If index(208) = "N" Then
            FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If

        ' REMOVE CURRENT PASSWORD FILE - it is downloaded again from the FTP site below
        If File.Exists(index(5) + ".pw") Then
            File.Delete(index(5) + ".pw")
        End If

        Dim arrReadingBytes(1023) As Byte
        Dim LocalFileStream As System.IO.FileStream
        Dim intBytesRead As Integer
        Dim itemcount As Integer
        Dim ftpRequest As FtpWebRequest
        Dim ftpStream As Stream
        Try
            ftpRequest = DirectCast(WebRequest.Create("ftp://ftp.posvendor.example/web/sales/passwords/" + index(5) + ".password"), FtpWebRequest)
            ftpRequest.Credentials = New NetworkCredential("posvendor.example", "<FTP_PASSWORD>")
            ' Specify the command to be executed.
            ftpRequest.Method = WebRequestMethods.Ftp.DownloadFile

            ' Read the file from the server & write to destination 
            ' path & file on the POS system. Build up byte array  
            ftpStream = ftpRequest.GetResponse().GetResponseStream()
            LocalFileStream = File.Create(index(5) + ".pw")

            intBytesRead = 1
            Do Until intBytesRead < 1
                intBytesRead = ftpStream.Read(arrReadingBytes, 0, 1024)
                If intBytesRead > 0 Then
                    ' write to the local file 
                    LocalFileStream.Write(arrReadingBytes, 0, intBytesRead)
                    ' increase the total bytes read so far... 
                    itemcount = itemcount + intBytesRead
                    System.Windows.Forms.Application.DoEvents()
                End If
            Loop
            LocalFileStream.Close()
            ftpStream.Close()
        Catch ex As Exception
            ' Without the current password none can be changed: back to the menu.
            MsgBox("The store password could not be downloaded - please try again.")
            Close()
            Form1.Show()
            Exit Sub
        End Try

        Dim sr As StreamReader = New StreamReader(index(5) + ".pw")
        Do While sr.Peek() >= 0
            currentpass = sr.ReadLine()
        Loop
        sr.Close()

        Me.Show()
        TextBox2.Focus()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
        Form1.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim ftpRequest As FtpWebRequest
        Dim ftpStream As Stream
        Dim byteData As Byte()
        TextBox2.Text = TextBox2.Text.ToUpper

        If TextBox2.Text <> currentpass Then
            'current password is incorrect
            MsgBox("Current password is incorrect - please re-enter current password and try again.")
            TextBox2.Text = ""
            TextBox4.Text = ""
            TextBox6.Text = ""
        Else
            'current password is OK - so see if new password and confirm match
            If TextBox4.Text <> TextBox6.Text Then
                MsgBox("New password and Confirm New Password are not the same. Cannot change password.")
                TextBox2.Text = ""
                TextBox4.Text = ""
                TextBox6.Text = ""
            Else
                'password and confirmation are the same, so see if they have been left blank
                If TextBox4.Text = "" Then
                    MsgBox("New password cannot be blank. Cannot change password.")
                    TextBox2.Text = ""
                    TextBox4.Text = ""
                    TextBox6.Text = ""
                Else
                    ' new password is OK
                    TextBox4.Text = TextBox4.Text.ToUpper
                    Dim pwWriter As System.IO.StreamWriter
                    pwWriter = My.Computer.FileSystem.OpenTextFileWriter("newpw.pw", False)
                    pwWriter.WriteLine(TextBox4.Text)
                    pwWriter.Close()

On Error GoTo notupdated
'to connect store FTP to web server
                    ftpRequest = DirectCast(WebRequest.Create("ftp://ftp." + index(1) + "/passwords/" + index(5) + ".password"), FtpWebRequest)
                    ftpRequest.Credentials = New NetworkCredential("posvendor.example", "<FTP_PASSWORD>")

                    ' Specify the command to be executed.
                    ftpRequest.Method = WebRequestMethods.Ftp.UploadFile

                    byteData = IO.File.ReadAllBytes("newpw.pw")
                    ftpStream = ftpRequest.GetRequestStream()
                    ftpStream.Write(byteData, 0, byteData.Length)
                    ftpStream.Close()
                    ftpStream.Dispose()

                    ' remove password file
                    If File.Exists(index(5) + ".pw") Then
                        File.Delete(index(5) + ".pw")
                    End If
                    If File.Exists("newpw.pw") Then
                        File.Delete("newpw.pw")
                    End If

                    MsgBox("Store Configuration Password has been updated.")
                    Close()
                    Form1.Show()

                End If
            End If

        End If
        Exit Sub

notupdated:
        ' The upload failed: the password stays as it was, and no password file is left behind.
        File.Delete(index(5) + ".pw")
        File.Delete("newpw.pw")
        MsgBox("Store Configuration Password has NOT been updated - please try again.")
    End Sub
End Class
