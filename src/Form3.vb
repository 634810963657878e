Imports System.IO
Imports System.Net
Public Class Form3
    ''' <summary>
    ''' Holds config lines from position 1 upward, so slot 0 stays unused. A config file of more
    ''' than 999 lines fails with an index error while loading.
    ''' </summary>
    Dim index(999) As String
    Dim customernumber As Integer
    Dim customernumberstring As String
    Dim filefound As Integer
    ''' <summary>
    ''' Field values for the customer file, also from position 1. Slots that are never assigned are
    ''' written as empty lines.
    ''' </summary>
    Dim savedata(999) As String

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' The value is assigned rather than combined with the base style, so it replaces
            ' whatever class style bits MyBase set.
            cp.ClassStyle = 520
            Return cp
        End Get
    End Property

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closes this form without saving and brings back Form1.
        Me.Close()
        Form1.Show()

    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Kept hidden while the config is read and the combo is filled. Show at the end of Load
        ' makes it visible.
        Me.Visible = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        TextBox25.Visible = False
        DateTimePicker2.Visible = False

        Dim readloop As Integer
        readloop = 1

        Dim readfile As System.IO.StreamReader
        readfile = New StreamReader("storeconfig.cfg")

        While (readfile.Peek() >= 0)
            index(readloop) = readfile.ReadLine()
            readloop = readloop + 1
        End While
        readfile.Close()

        If index(208) = "N" Then
            Me.FormBorderStyle = FormBorderStyle.None
        End If

        customernumber = 1

        ' Counts up from 1 until no file exists for prefix plus number. With prefix P and files P1
        ' and P2 present, the loop stops at 3 and the number becomes P3. Gaps are reused: if only
        ' P2 exists, the number is P1.
        Do
            customernumberstring = Convert.ToString(customernumber)
            If My.Computer.FileSystem.FileExists("customers/" & index(5) & customernumberstring & ".customer") Then
                filefound = 1
                customernumber = customernumber + 1
            Else
                filefound = 0
            End If
        Loop Until filefound = 0
        customernumberstring = index(5) & customernumberstring
        TextBox11.Text = customernumberstring

        ComboBox1.Items.Add("Mr")
        ComboBox1.Items.Add("Master")
        ComboBox1.Items.Add("Miss")
        ComboBox1.Items.Add("Mrs")
        ComboBox1.Items.Add("Dr")
        ComboBox1.Items.Add("The Hon Dr")
        ComboBox1.Items.Add("Prof")
        ComboBox1.Items.Add("Rev")
        ComboBox1.Items.Add("Rev Dr")
        ComboBox1.Items.Add("Lady")
        ComboBox1.Items.Add("Lord")
        ComboBox1.Items.Add("Capt")
        ComboBox1.Items.Add("Major")
        ComboBox1.Items.Add("Lt.-Col.")
        ComboBox1.Items.Add("Col.")
        ComboBox1.Items.Add("The Hon.")
        ComboBox1.Items.Add("Cmdr.")
        ComboBox1.Items.Add("Flt Lt.")
        ComboBox1.Items.Add("Brgdr.")
        ComboBox1.Items.Add("Justice")
        ComboBox1.Items.Add("Judge")
        ComboBox1.Items.Add("The Hon. Mrs")
        ComboBox1.Items.Add("Revd. Father")
        ComboBox1.Items.Add("Revd. Canon")
        ComboBox1.Items.Add("Maj.-Gen.")
        ComboBox1.Items.Add("Viscount")
        ComboBox1.Items.Add("Viscountess")
        ComboBox1.Items.Add("Dame")
        ComboBox1.Items.Add("Rear Admrl.")
        ComboBox1.Items.Add("Herr")
        ComboBox1.Items.Add("Frau")
        ComboBox1.Items.Add("Monsieur")
        ComboBox1.Items.Add("Cardinal")
        ComboBox1.Items.Add("Colonel")
        ComboBox1.Items.Add("Prince")
        ComboBox1.Items.Add("Princess")
        ComboBox1.SelectedIndex = 0
        Me.Show()
        Me.Visible = True
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim savedataloop As Integer

        If IsNumeric(TextBox18.Text) Then
            ' The text is converted to a number for this comparison. A negative value only clears
            ' the box, and the save still goes on with an empty mobile number.
            If TextBox18.Text < 0 Then
                TextBox18.Text = ""
            Else
                Dim value As Double
                value = Convert.ToDecimal(TextBox18.Text)
                ' Format "#" drops any decimals and leading zeros, so the zeros typed in front are
                ' kept: 07700900123 is saved as 07700900123.
                Dim zeros As String = TextBox18.Text.Trim()
                TextBox18.Text = zeros.Substring(0, zeros.Length - zeros.TrimStart("0"c).Length) & Format(value, "#")
            End If
        Else
            MsgBox("Cannot Save data as mobile phone number is not numeric. Please enter only numbers in the mobile phone number value box.")
            ' Jumps to the label at the end of the handler, so nothing is written and the form
            ' stays open.
            GoTo notsaved
        End If

        savedataloop = 1
        savedata(1) = TextBox1.Text
        savedata(2) = TextBox2.Text
        savedata(3) = TextBox3.Text
        savedata(4) = TextBox4.Text
        savedata(5) = TextBox5.Text
        savedata(6) = TextBox6.Text
        savedata(7) = TextBox7.Text
        savedata(8) = TextBox8.Text
        savedata(9) = TextBox9.Text
        savedata(10) = TextBox10.Text
        savedata(11) = TextBox11.Text
        savedata(12) = TextBox12.Text
        savedata(13) = TextBox13.Text
        savedata(14) = TextBox14.Text
        savedata(15) = TextBox15.Text
        savedata(16) = TextBox16.Text
        savedata(17) = TextBox17.Text
        savedata(18) = TextBox18.Text
        savedata(19) = TextBox19.Text
        savedata(20) = TextBox20.Text
        savedata(21) = TextBox21.Text
        savedata(22) = TextBox22.Text
        savedata(23) = TextBox23.Text
        savedata(24) = ComboBox1.Text
        ' Both dates are stored as day/month/year text. savedata(27) is never set, so it becomes
        ' an empty line.
        savedata(25) = DateTimePicker1.Value.ToString("dd/MM/yyyy")
        savedata(26) = DateTimePicker2.Value.ToString("dd/MM/yyyy")
        savedata(28) = "0"
        Dim exportcustomerdata As System.IO.StreamWriter
        ' Opened in append mode, but Load picked a number with no existing file, so the file
        ' starts empty unless it appeared after Load ran.
        exportcustomerdata = My.Computer.FileSystem.OpenTextFileWriter("customers/" & customernumberstring & ".customer", True)
        While savedataloop < 999
            exportcustomerdata.WriteLine(savedata(savedataloop))
            savedataloop = savedataloop + 1
        End While
        exportcustomerdata.Close()
        ' A failed upload is skipped: the customer is saved in customers/.
        On Error Resume Next
        ' The remote path joins the first config line directly to customers/, then the number
        ' prefix as a folder, then the same file name as the local copy.
        Dim request As FtpWebRequest = DirectCast(WebRequest.Create("ftp://ftp." & index(1) & "customers/" & index(5) & "/" & customernumberstring & ".customer"), FtpWebRequest)
        request.Credentials = New NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        request.Method = WebRequestMethods.Ftp.UploadFile
        ' Reads back the file just written, so the upload sends exactly the saved lines.
        Dim file As Byte() = System.IO.File.ReadAllBytes("customers\" & customernumberstring & ".customer")
        Dim sendStream As System.IO.Stream
        sendStream = request.GetRequestStream()
        sendStream.Write(file, 0, file.Length)
        sendStream.Close()
        sendStream.Dispose()
        ' Because of Resume Next, this message and the return to Form1 happen whether or not the
        ' upload worked.
        MsgBox("Give customer their new membership card, and ensure that you write their membership number on it, which is " & customernumberstring)
        Me.Close()
        Form1.Show()

notsaved:

    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged

    End Sub


    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        ' Shows Form16 when it is hidden and closes it when it is showing.
        If Form16.Visible = False Then
            Form16.Show()
        Else
            Form16.Close()
        End If
    End Sub
End Class
