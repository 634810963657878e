Imports System.IO
Imports System.Drawing.Printing
''' <summary>
''' Lets up to four clerk slots clock in and out by password. Each slot has a status file
''' loggedin/clerkN.logged, whose first line is TRUE or FALSE and whose second line is the login
''' time. Each slot also has a monthly log loggedin/clerkNtimeMMYYYY.logged that is only ever
''' appended to. Button2 to Button5 handle slots 1 to 4, and Button6_Click rebuilds the on-screen
''' state from the status files.
''' </summary>
Public Class Form19
    ''' <summary>
    ''' Two-digit month text, set only in Form19_Load and used in every monthly log name and upload
    ''' path. A form left open across a month end keeps writing to the month it loaded in.
    ''' </summary>
    Dim currmonth As String
    ''' <summary>
    ''' Year number as text, paired with currmonth to form the MMYYYY part of the monthly log names.
    ''' </summary>
    Dim curryear As String


    Dim index(999) As String
    ''' <summary>
    ''' Login time of the latest clock-in through this form instance for slot 1; the next three
    ''' fields do the same for slots 2 to 4. They feed only the confirmation message, while logout
    ''' reads the time back from the status file.
    ''' </summary>
    Dim loggedinnow1 As DateTime
    Dim loggedinnow2 As DateTime
    Dim loggedinnow3 As DateTime
    Dim loggedinnow4 As DateTime

    ''' <summary>
    ''' Replaces the window class style with a fixed value before the window handle is created, so
    ''' any style the base class set is overwritten rather than combined.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = 520
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Reads the configuration, applies the slot names and border setting, then hands over to
    ''' Button6_Click to colour the buttons and fill the list from the status files.
    ''' </summary>
    Private Sub Form19_Load(sender As Object, e As EventArgs) Handles MyBase.Load



        ' The form stays hidden while its controls are relabelled; Button6_Click and the Show
        ' below make it visible again.
        Me.Hide()
        ' Printing a shift report is opt-in for each opening, because the box starts cleared every
        ' time the form loads.
        CheckBox1.Checked = False

        ' Month returns an Integer that is stored as text, and the comparison below converts it
        ' back to a number. For example, March gives "3", which is less than 10 and becomes "03",
        ' so slot 1's log is named clerk1time03 followed by the year.
        currmonth = Month(DateTime.Now)
        curryear = Year(DateTime.Now)
        If currmonth < 10 Then currmonth = "0" & currmonth

        Dim z As Integer
        z = 1
        Dim myOtherFile As System.IO.StreamReader
        ' This relative path resolves against the process's current directory, and a missing file
        ' throws here and aborts the load.
        myOtherFile = New System.IO.StreamReader("storeconfig.cfg") 'Loads store config file
        ' Peek returns -1 at end of stream, so reading stops after the last line. z starts at 1 so
        ' that line N lands in index(N); a file with more than 999 lines overflows the array and
        ' throws.
        Do While myOtherFile.Peek() >= 0
            index(z) = myOtherFile.ReadLine()  'each line is a new index, thus loops until it reaches the end of the text file.
            z = z + 1
        Loop
        myOtherFile.Close()


        ' Only an exact uppercase N removes the border; any other value, including a missing line,
        ' keeps the designer's border.
        If index(208) = "N" Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If
        ' The buttons first get the raw slot names; Button6_Click compares this text against
        ' "Unused" before replacing it with the prompt.
        Button2.Text = index(78)
        Button3.Text = index(79)
        Button4.Text = index(82)
        Button5.Text = index(83)

        ' Called directly rather than by a click, so the status display is built once during load.
        Button6_Click(Me, e)


        Me.Show()
        TextBox3.Focus()


    End Sub

    ''' <summary>
    ''' Clocks slot 1 in or out. The typed password must match index(136), and then the status file
    ''' decides the direction: FALSE or empty means log in, TRUE means log out. Either branch
    ''' appends to the monthly log, uploads it and closes back to Form1.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Form16 is closed whether or not the password turns out to match.
        Form16.Close()


        ' Only the input is uppercased, not the stored value, so a configured password containing
        ' lowercase letters can never match.
        TextBox3.Text = TextBox3.Text.ToUpper
        ' The empty Then branch means a match simply falls through to the status handling below.
        If TextBox3.Text = index(136) Then

        Else
            MsgBox("Password is incorrect - Please try again.")
            TextBox3.Text = ""
            ' Nothing is written on a wrong password; the box is cleared and refocused so the
            ' clerk can retry.
            Me.Show()
            TextBox3.Focus()
            Exit Sub
        End If
        TextBox3.Text = ""

        Dim myOtherFile As System.IO.StreamReader
        Dim loggedin As String
        ' The status file must already exist. Only its flag line is read here, and the logout
        ' branch reopens the file for the time line.
        myOtherFile = New System.IO.StreamReader("loggedin/clerk1.logged")
        loggedin = myOtherFile.ReadLine
        myOtherFile.Close()

        ' An empty file makes ReadLine return Nothing, which VB's = treats as equal to "", so a
        ' blank status counts as logged out. Any other text matches neither branch, and the click
        ' then only clears the password.
        If loggedin = "" Then
            loggedin = "FALSE"
        End If

        ' Both branches test this local value, and the writes below do not change it. A successful
        ' login therefore never also runs the TRUE branch, so one click makes at most one
        ' transition.
        If loggedin = "FALSE" Then

            ' Deleting first and then opening in append mode starts an empty file, so the status
            ' holds exactly the two new lines.
            System.IO.File.Delete("loggedin/clerk1.logged")


            Dim log As StreamWriter

            log = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk1.logged", True)
            log.WriteLine("TRUE")
            ' The time is written in the current culture's default format and parsed back with the
            ' culture in effect at logout and in Button6_Click. A culture change between the two
            ' makes the parse fail.
            log.WriteLine(DateTime.Now)
            log.Close()

            ' This file is opened in append mode without deleting it, so every login and logout in
            ' the month builds up in one file, named from the month and year captured at load.
            log = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk1time" & currmonth & curryear & ".logged", True)
            log.WriteLine("Logged in:")
            log.WriteLine(DateTime.Now)
            log.Close()
            loggedinnow1 = DateTime.Now
            ' Colour and text are set just before the button is hidden. All slot buttons, inputs,
            ' the list and the panel are hidden, so nothing on the form stays usable between the
            ' message and closing.
            Button2.BackColor = Color.Green
            Button2.Text = index(78) & Environment.NewLine & "has logged in."
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = False
            Button5.Visible = False
            TextBox1.Visible = False
            TextBox3.Visible = False
            TextBox4.Visible = False
            ListBox1.Visible = False
            Button8.Visible = False
            Panel1.Visible = False

            MsgBox("You have logged in at: " & loggedinnow1)

            ' A failed upload is skipped: the local log keeps every line and goes up whole at the next one.
            On Error Resume Next
            ' The remote path is ftp. plus index(1), then /loggedin/, the index(5) folder, and the
            ' same file name as the local monthly log, giving one remote file per slot and month.
            Dim FTPReq As System.Net.FtpWebRequest = System.Net.FtpWebRequest.Create("ftp://ftp." & index(1) & "/loggedin/" & index(5) & "/clerk1time" & currmonth & curryear & ".logged")
            FTPReq.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            FTPReq.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            ' The file is read after the log writer above has been closed, so the newly appended
            ' lines are included.
            Dim FTPFile() As Byte = System.IO.File.ReadAllBytes("loggedin\clerk1time" & currmonth & curryear & ".logged")

            Dim FTPStream As System.IO.Stream = FTPReq.GetRequestStream
            FTPStream.Write(FTPFile, 0, FTPFile.Length)

            FTPStream.Close()
            FTPStream.Dispose()
            ' Because errors resume at the next statement, this runs even when the upload failed,
            ' and control always returns to Form1.
            Me.Close()

            Form1.Show()
        End If


        ' Log-out branch for slot 1. It computes the shift length from the stored login time,
        ' resets the status to FALSE, logs the logout, optionally prints a report, then uploads.
        If loggedin = "TRUE" Then

            Dim LOOP2 As System.IO.StreamReader
            Dim loggedin2 As String
            Dim date3 As DateTime

            LOOP2 = New System.IO.StreamReader("loggedin/clerk1.logged")
            loggedin2 = LOOP2.ReadLine
            ' Assigning the text line to a DateTime converts it using the current culture, so a
            ' missing or malformed time line throws here.
            date3 = LOOP2.ReadLine
            LOOP2.Close()

            Dim TIME As TimeSpan
            TIME = DateTime.Now.Subtract(date3)

            ' Whole days are folded into hours so that shifts past midnight are not cut short. For
            ' example, 09:00 in and 11:15:30 the next day gives 1 day 2 hours 15 minutes 30
            ' seconds, reported as 26 hours, 15 minutes, 30 seconds.
            Dim iHour As Integer = TIME.Days * 24 + TIME.Hours
            Dim iMinute As Integer = TIME.Minutes
            Dim iSecond As Integer = TIME.Seconds


            ' Uses the same delete-then-append reset as login, leaving only FALSE and no time
            ' line.
            System.IO.File.Delete("loggedin/clerk1.logged")

            Dim log2 As StreamWriter
            log2 = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk1.logged", True)
            log2.WriteLine("FALSE")
            log2.Close()
            log2 = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk1time" & currmonth & curryear & ".logged", True)
            log2.WriteLine("Logged out:")
            log2.WriteLine(DateTime.Now)

            log2.WriteLine("Shift length:")
            log2.WriteLine(iHour & " hours, " & iMinute & " minutes, " & iSecond & " seconds.")
            ' This near-blank line separates one shift's entries from the next in the monthly log.
            log2.WriteLine(" ")
            log2.Close()
            Button2.BackColor = Color.Red
            Button2.Text = index(78) & Environment.NewLine & "has logged out."
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = False
            Button5.Visible = False
            TextBox1.Visible = False
            TextBox3.Visible = False
            TextBox4.Visible = False
            ListBox1.Visible = False
            Button8.Visible = False
            Panel1.Visible = False

            ' A report prints only if the box was ticked after this form loaded. It takes the
            ' login time from the status file rather than loggedinnow1, so it stays right even if
            ' the program restarted mid-shift.
            If CheckBox1.Checked = True Then
                Dim myPrintDocument As New myPrinter()
                ' Each label goes on its own line, followed by its value: name, login time, logout
                ' time and shift length.
                myPrintDocument.prt10("Shift Report" & Environment.NewLine & Environment.NewLine & "Name: " & Environment.NewLine & index(78) & Environment.NewLine & Environment.NewLine & "Logged in: " & Environment.NewLine & date3 & Environment.NewLine & Environment.NewLine & "Logged out: " & Environment.NewLine & DateTime.Now & Environment.NewLine & Environment.NewLine & "Shift Length: " & Environment.NewLine & iHour & " hours, " & iMinute & " minutes, " & iSecond & " seconds." & Environment.NewLine & "." & Environment.NewLine & "." & Environment.NewLine & "." & Environment.NewLine)
            End If

            MsgBox("You have logged out at: " & DateTime.Now & Environment.NewLine & Environment.NewLine & "Shift length: " & iHour & " hours, " & iMinute & " minutes, " & iSecond & " seconds.")

            ' Performs the same upload as at login, now including the logout and shift-length
            ' lines just appended.
            On Error Resume Next
            Dim FTPReq As System.Net.FtpWebRequest = System.Net.FtpWebRequest.Create("ftp://ftp." & index(1) & "/loggedin/" & index(5) & "/clerk1time" & currmonth & curryear & ".logged")
            FTPReq.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            FTPReq.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            Dim FTPFile() As Byte = System.IO.File.ReadAllBytes("loggedin\clerk1time" & currmonth & curryear & ".logged")


            Dim FTPStream As System.IO.Stream = FTPReq.GetRequestStream
            FTPStream.Write(FTPFile, 0, FTPFile.Length)
            FTPStream.Close()
            FTPStream.Dispose()
            Me.Close()

            Form1.Show()
        End If


    End Sub

    ''' <summary>
    ''' Rebuilds the display from all four status files. Each logged-in slot gets a list line with
    ''' its running shift length and a green log-out prompt. Other slots get a red log-in prompt,
    ''' and slots named Unused get a grey disabled button.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Dim myOtherFile As System.IO.StreamReader
        Dim loggin1 As String
        Dim loggin11 As String
        ' All four status files must exist, and a missing one throws here. Each file's flag and
        ' time lines are read and the file is closed before any parsing.
        myOtherFile = New System.IO.StreamReader("loggedin/clerk1.logged")

        loggin1 = myOtherFile.ReadLine
        loggin11 = myOtherFile.ReadLine
        myOtherFile.Close()

        Dim myOtherFile2 As System.IO.StreamReader
        Dim loggin2 As String
        Dim loggin22 As String
        myOtherFile2 = New System.IO.StreamReader("loggedin/clerk2.logged")

        loggin2 = myOtherFile2.ReadLine
        loggin22 = myOtherFile2.ReadLine
        myOtherFile2.Close()

        Dim myOtherFile3 As System.IO.StreamReader
        Dim loggin3 As String
        Dim loggin33 As String

        myOtherFile3 = New System.IO.StreamReader("loggedin/clerk3.logged")

        loggin3 = myOtherFile3.ReadLine
        loggin33 = myOtherFile3.ReadLine
        myOtherFile3.Close()

        Dim myOtherFile4 As System.IO.StreamReader
        Dim loggin4 As String
        Dim loggin44 As String
        myOtherFile4 = New System.IO.StreamReader("loggedin/clerk4.logged")

        loggin4 = myOtherFile4.ReadLine
        loggin44 = myOtherFile4.ReadLine
        myOtherFile4.Close()


        Dim CLERK1 As Date
        Dim CLERK2 As Date
        Dim CLERK3 As Date
        Dim CLERK4 As Date
        Dim hours1 As Integer
        Dim hours2 As Integer
        Dim hours3 As Integer
        Dim hours4 As Integer
        Dim mins1 As Integer
        Dim mins2 As Integer
        Dim mins3 As Integer
        Dim mins4 As Integer
        Dim seco1 As Integer
        Dim seco2 As Integer
        Dim seco3 As Integer
        Dim seco4 As Integer

        ' Empty files give Nothing, which equals "" here, so a blank status is treated as FALSE in
        ' the tests below.
        If loggin1 = "" Then
            loggin1 = "FALSE"
        End If
        If loggin2 = "" Then
            loggin2 = "FALSE"
        End If
        If loggin3 = "" Then
            loggin3 = "FALSE"
        End If
        If loggin4 = "" Then
            loggin4 = "FALSE"
        End If

        ' Only slots marked TRUE get a duration; the others keep the Integer default of zero,
        ' which is never shown because their list line is skipped.
        If loggin1 = "TRUE" Then
            CLERK1 = loggin11

            Dim TIME As TimeSpan = DateTime.Now.Subtract(CLERK1)

            ' Uses the same days-to-hours folding as at logout, measured up to this refresh. The
            ' list is a snapshot and does not update on its own.
            hours1 = TIME.Days * 24 + TIME.Hours
            mins1 = TIME.Minutes
            seco1 = TIME.Seconds

        End If

        If loggin2 = "TRUE" Then
            CLERK2 = loggin22

            Dim TIME As TimeSpan = DateTime.Now.Subtract(CLERK2)

            hours2 = TIME.Days * 24 + TIME.Hours
            mins2 = TIME.Minutes
            seco2 = TIME.Seconds

        End If
        If loggin3 = "TRUE" Then
            CLERK3 = loggin33

            Dim TIME As TimeSpan = DateTime.Now.Subtract(CLERK3)

            hours3 = TIME.Days * 24 + TIME.Hours
            mins3 = TIME.Minutes
            seco3 = TIME.Seconds
        End If
        If loggin4 = "TRUE" Then
            CLERK4 = loggin44

            Dim TIME As TimeSpan = DateTime.Now.Subtract(CLERK4)

            hours4 = TIME.Days * 24 + TIME.Hours
            mins4 = TIME.Minutes
            seco4 = TIME.Seconds
        End If

        ' Clearing first means repeated refreshes through Button6 replace the list instead of
        ' adding duplicate lines.
        ListBox1.Items.Clear()
        ' If on a String converts it to Boolean. "TRUE" and "FALSE" convert, and so do numeric
        ' strings, but any other text in a status file throws InvalidCastException here.
        If loggin1 Then
            ListBox1.Items.Add(index(78) & " logged in at " & loggin11 & "   ( Shift Length: " & hours1 & " hours, " & mins1 & " minutes, " & seco1 & " seconds )")
        End If
        If loggin2 Then
            ListBox1.Items.Add(index(79) & " logged in at " & loggin22 & "   ( Shift Length: " & hours2 & " hours, " & mins2 & " minutes, " & seco2 & " seconds )")
        End If
        If loggin3 Then
            ListBox1.Items.Add(index(82) & " logged in at " & loggin33 & "   ( Shift Length: " & hours3 & " hours, " & mins3 & " minutes, " & seco3 & " seconds )")
        End If
        If loggin4 Then
            ListBox1.Items.Add(index(83) & " logged in at " & loggin44 & "   ( Shift Length: " & hours4 & " hours, " & mins4 & " minutes, " & seco4 & " seconds )")
        End If

        ' A logged-in slot's button invites log-out; otherwise it invites log-in, unless its
        ' current label is Unused.
        If loggin1 Then
            Button2.BackColor = Color.Green
            Button2.Text = index(78) & Environment.NewLine & Environment.NewLine & "Enter your password then click here to log out."

        Else
            ' This test is against the button's current text, which Load set to the raw name, so
            ' it spares only a label that is literally Unused.
            If Button2.Text <> "Unused" Then
                Button2.BackColor = Color.Red
                Button2.Text = index(78) & Environment.NewLine & Environment.NewLine & "Enter your password then click here to log in."
            End If
        End If

        If loggin2 Then
            Button3.BackColor = Color.Green
            Button3.Text = index(79) & Environment.NewLine & Environment.NewLine & "Enter your password then click here to log out."
        Else
            If Button3.Text <> "Unused" Then
                Button3.BackColor = Color.Red
                Button3.Text = index(79) & Environment.NewLine & Environment.NewLine & "Enter your password then click here to log in."
            End If
        End If

        If loggin3 Then
            Button4.BackColor = Color.Green
            Button4.Text = index(82) & Environment.NewLine & Environment.NewLine & "Enter your password then click here to log out."
        Else
            If Button4.Text <> "Unused" Then
                Button4.BackColor = Color.Red
                Button4.Text = index(82) & Environment.NewLine & Environment.NewLine & "Enter your password then click here to log in."
            End If
        End If

        If loggin4 Then
            Button5.BackColor = Color.Green
            Button5.Text = index(83) & Environment.NewLine & Environment.NewLine & "Enter your password then click here to log out."
        Else
            If Button5.Text <> "Unused" Then
                Button5.BackColor = Color.Red
                Button5.Text = index(83) & Environment.NewLine & Environment.NewLine & "Enter your password then click here to log in."
            End If
        End If

        ' These checks run after the colour choices, so grey and disabled override the green or
        ' red even if an Unused slot's status says TRUE.
        If index(78) = "Unused" Then
            Button2.Enabled = False
            Button2.BackColor = Color.Gray
        End If
        If index(79) = "Unused" Then
            Button3.Enabled = False
            Button3.BackColor = Color.Gray
        End If
        If index(82) = "Unused" Then
            Button4.Enabled = False
            Button4.BackColor = Color.Gray
        End If
        If index(83) = "Unused" Then
            Button5.Enabled = False
            Button5.BackColor = Color.Gray
        End If

        ' Needed because Load hid the form before calling here; on a manual click the form is
        ' already visible.
        Me.Show()
        TextBox3.Focus()
    End Sub

    ''' <summary>
    ''' Toggles Form16, showing it when hidden and closing it when visible. Each clock button also
    ''' closes it before checking the password.
    ''' </summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        If Form16.Visible = False Then
            Form16.Show()
        Else
            Form16.Close()
        End If

    End Sub

    ''' <summary>
    ''' Slot 4's clock button. It runs the same sequence as Button2_Click, but with password
    ''' index(139), name index(83), status file clerk4.logged, monthly log clerk4time plus MMYYYY,
    ''' and loggedinnow4.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form16.Close()

        TextBox3.Text = TextBox3.Text.ToUpper
        ' A match falls through to the status handling, and a mismatch returns without touching
        ' any file.
        If TextBox3.Text = index(139) Then

        Else
            MsgBox("Password is incorrect - Please try again.")
            TextBox3.Text = ""
            Me.Show()
            TextBox3.Focus()
            Exit Sub
        End If
        TextBox3.Text = ""
        Dim myOtherFile As System.IO.StreamReader
        Dim loggedin As String
        myOtherFile = New System.IO.StreamReader("loggedin/clerk4.logged")
        loggedin = myOtherFile.ReadLine
        myOtherFile.Close()

        ' A blank status means logged out, exactly as for slot 1.
        If loggedin = "" Then
            loggedin = "FALSE"
        End If

        If loggedin = "FALSE" Then

            ' The delete before append leaves exactly the TRUE flag and the login time in the
            ' status file.
            System.IO.File.Delete("loggedin/clerk4.logged")
            Dim log As StreamWriter

            log = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk4.logged", True)
            log.WriteLine("TRUE")
            log.WriteLine(DateTime.Now)
            log.Close()

            ' This line's label carries trailing spaces, unlike slot 1's, so log lines differ
            ' slightly between slots.
            log = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk4time" & currmonth & curryear & ".logged", True)
            log.WriteLine("Logged in:  ")
            log.WriteLine(DateTime.Now)
            log.Close()

            loggedinnow4 = DateTime.Now

            Button5.BackColor = Color.Green
            Button5.Text = index(83) & Environment.NewLine & "has logged in."
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = False
            Button5.Visible = False
            TextBox1.Visible = False
            TextBox3.Visible = False
            TextBox4.Visible = False
            ListBox1.Visible = False
            Button8.Visible = False
            Panel1.Visible = False

            MsgBox("You have logged in at: " & loggedinnow4)


            ' From here on, errors skip to the next statement, so a failed upload still closes the
            ' form and shows Form1.
            On Error Resume Next
            Dim FTPReq As System.Net.FtpWebRequest = System.Net.FtpWebRequest.Create("ftp://ftp." & index(1) & "/loggedin/" & index(5) & "/clerk4time" & currmonth & curryear & ".logged")
            FTPReq.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            FTPReq.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            Dim FTPFile() As Byte = System.IO.File.ReadAllBytes("loggedin\clerk4time" & currmonth & curryear & ".logged")

            Dim FTPStream As System.IO.Stream = FTPReq.GetRequestStream
            FTPStream.Write(FTPFile, 0, FTPFile.Length)

            FTPStream.Close()
            FTPStream.Dispose()
            Me.Close()

            Form1.Show()
        End If

        ' Skipped after a successful login, because loggedin still holds the value read before the
        ' writes.
        If loggedin = "TRUE" Then

            Dim LOOP2 As System.IO.StreamReader
            Dim loggedin2 As String
            Dim date3 As DateTime

            LOOP2 = New System.IO.StreamReader("loggedin/clerk4.logged")
            loggedin2 = LOOP2.ReadLine
            ' The stored login time is converted with the current culture and is the basis for the
            ' shift length, the report and the message.
            date3 = LOOP2.ReadLine
            LOOP2.Close()

            Dim TIME As TimeSpan
            TIME = DateTime.Now.Subtract(date3)

            ' Hours include whole days; for example, 2 days 3 hours is reported as 51 hours.
            Dim iHour As Integer = TIME.Days * 24 + TIME.Hours
            Dim iMinute As Integer = TIME.Minutes
            Dim iSecond As Integer = TIME.Seconds

            System.IO.File.Delete("loggedin/clerk4.logged")


            Dim log2 As StreamWriter
            log2 = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk4.logged", True)
            log2.WriteLine("FALSE")
            log2.Close()
            log2 = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk4time" & currmonth & curryear & ".logged", True)
            log2.WriteLine("Logged out: ")
            log2.WriteLine(DateTime.Now)

            log2.WriteLine("Shift length: ")
            log2.WriteLine(iHour & " hours, " & iMinute & " minutes, " & iSecond & " seconds.")
            log2.WriteLine(" ")
            log2.Close()

            Button5.BackColor = Color.Red
            Button5.Text = index(83) & Environment.NewLine & "has logged out."
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = False
            Button5.Visible = False
            TextBox1.Visible = False
            TextBox3.Visible = False
            TextBox4.Visible = False
            ListBox1.Visible = False
            Button8.Visible = False
            Panel1.Visible = False

            ' Prints the slot 4 report at 10 point only when the box is ticked.
            If CheckBox1.Checked = True Then
                Dim myPrintDocument As New myPrinter()
                myPrintDocument.prt10("Shift Report" & Environment.NewLine & Environment.NewLine & "Name: " & Environment.NewLine & index(83) & Environment.NewLine & Environment.NewLine & "Logged in: " & Environment.NewLine & date3 & Environment.NewLine & Environment.NewLine & "Logged out: " & Environment.NewLine & DateTime.Now & Environment.NewLine & Environment.NewLine & "Shift Length: " & Environment.NewLine & iHour & " hours, " & iMinute & " minutes, " & iSecond & " seconds." & Environment.NewLine & "." & Environment.NewLine & "." & Environment.NewLine & "." & Environment.NewLine)
            End If

            MsgBox("You have logged out at: " & DateTime.Now & Environment.NewLine & Environment.NewLine & "Shift length: " & iHour & " hours, " & iMinute & " minutes, " & iSecond & " seconds.")

            ' Uploads the whole monthly log, now including this logout entry.
            On Error Resume Next
            Dim FTPReq As System.Net.FtpWebRequest = System.Net.FtpWebRequest.Create("ftp://ftp." & index(1) & "/loggedin/" & index(5) & "/clerk4time" & currmonth & curryear & ".logged")
            FTPReq.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            FTPReq.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            Dim FTPFile() As Byte = System.IO.File.ReadAllBytes("loggedin\clerk4time" & currmonth & curryear & ".logged")

            Dim FTPStream As System.IO.Stream = FTPReq.GetRequestStream
            FTPStream.Write(FTPFile, 0, FTPFile.Length)

            FTPStream.Close()
            FTPStream.Dispose()
            Me.Close()

            Form1.Show()
        End If

    End Sub

    ''' <summary>
    ''' Slot 3's clock button. It runs the same sequence as Button2_Click, but with password
    ''' index(138), name index(82), status file clerk3.logged, monthly log clerk3time plus MMYYYY,
    ''' and loggedinnow3.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form16.Close()

        TextBox3.Text = TextBox3.Text.ToUpper
        If TextBox3.Text = index(138) Then

        Else
            MsgBox("Password is incorrect - Please try again.")
            TextBox3.Text = ""
            Me.Show()
            TextBox3.Focus()
            Exit Sub
        End If
        TextBox3.Text = ""
        Dim myOtherFile As System.IO.StreamReader
        Dim loggedin As String
        myOtherFile = New System.IO.StreamReader("loggedin/clerk3.logged")
        loggedin = myOtherFile.ReadLine
        myOtherFile.Close()

        If loggedin = "" Then
            loggedin = "FALSE"
        End If

        ' Log-in branch: it writes TRUE plus the current time, appends a login entry and uploads.
        If loggedin = "FALSE" Then

            System.IO.File.Delete("loggedin/clerk3.logged")

            Dim log As StreamWriter

            log = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk3.logged", True)
            log.WriteLine("TRUE")
            log.WriteLine(DateTime.Now)
            log.Close()

            log = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk3time" & currmonth & curryear & ".logged", True)
            log.WriteLine("Logged in:  ")
            log.WriteLine(DateTime.Now)
            log.Close()

            loggedinnow3 = DateTime.Now

            Button4.BackColor = Color.Green
            Button4.Text = index(82) & Environment.NewLine & "has logged in."
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = False
            Button5.Visible = False
            TextBox1.Visible = False
            TextBox3.Visible = False
            TextBox4.Visible = False
            ListBox1.Visible = False
            Button8.Visible = False
            Panel1.Visible = False

            MsgBox("You have logged in at: " & loggedinnow3)

            On Error Resume Next
            Dim FTPReq As System.Net.FtpWebRequest = System.Net.FtpWebRequest.Create("ftp://ftp." & index(1) & "/loggedin/" & index(5) & "/clerk3time" & currmonth & curryear & ".logged")
            FTPReq.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            FTPReq.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            Dim FTPFile() As Byte = System.IO.File.ReadAllBytes("loggedin\clerk3time" & currmonth & curryear & ".logged")

            Dim FTPStream As System.IO.Stream = FTPReq.GetRequestStream
            FTPStream.Write(FTPFile, 0, FTPFile.Length)

            FTPStream.Close()
            FTPStream.Dispose()
            Me.Close()

            Form1.Show()
        End If

        ' Log-out branch: it computes the shift length, resets the status to FALSE, appends the
        ' logout and length, may print, then uploads.
        If loggedin = "TRUE" Then

            Dim LOOP2 As System.IO.StreamReader
            Dim loggedin2 As String
            Dim date3 As DateTime

            LOOP2 = New System.IO.StreamReader("loggedin/clerk3.logged")
            loggedin2 = LOOP2.ReadLine
            date3 = LOOP2.ReadLine
            LOOP2.Close()

            Dim TIME As TimeSpan
            TIME = DateTime.Now.Subtract(date3)

            ' Whole days are folded into hours so that a shift running past midnight is reported
            ' in full.
            Dim iHour As Integer = TIME.Days * 24 + TIME.Hours
            Dim iMinute As Integer = TIME.Minutes
            Dim iSecond As Integer = TIME.Seconds

            System.IO.File.Delete("loggedin/clerk3.logged")

            Dim log2 As StreamWriter
            log2 = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk3.logged", True)
            log2.WriteLine("FALSE")
            log2.Close()
            log2 = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk3time" & currmonth & curryear & ".logged", True)
            log2.WriteLine("Logged out: ")
            log2.WriteLine(DateTime.Now)

            log2.WriteLine("Shift length: ")
            log2.WriteLine(iHour & " hours, " & iMinute & " minutes, " & iSecond & " seconds.")
            log2.WriteLine(" ")
            log2.Close()

            Button4.BackColor = Color.Red
            Button4.Text = index(82) & Environment.NewLine & "has logged out."
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = False
            Button5.Visible = False
            TextBox1.Visible = False
            TextBox3.Visible = False
            TextBox4.Visible = False
            ListBox1.Visible = False
            Button8.Visible = False
            Panel1.Visible = False

            If CheckBox1.Checked = True Then
                Dim myPrintDocument As New myPrinter()
                myPrintDocument.prt10("Shift Report" & Environment.NewLine & Environment.NewLine & "Name: " & Environment.NewLine & index(82) & Environment.NewLine & Environment.NewLine & "Logged in: " & Environment.NewLine & date3 & Environment.NewLine & Environment.NewLine & "Logged out: " & Environment.NewLine & DateTime.Now & Environment.NewLine & Environment.NewLine & "Shift Length: " & Environment.NewLine & iHour & " hours, " & iMinute & " minutes, " & iSecond & " seconds." & Environment.NewLine & "." & Environment.NewLine & "." & Environment.NewLine & "." & Environment.NewLine)
            End If

            MsgBox("You have logged out at: " & DateTime.Now & Environment.NewLine & Environment.NewLine & "Shift length: " & iHour & " hours, " & iMinute & " minutes, " & iSecond & " seconds.")

            On Error Resume Next
            Dim FTPReq As System.Net.FtpWebRequest = System.Net.FtpWebRequest.Create("ftp://ftp." & index(1) & "/loggedin/" & index(5) & "/clerk3time" & currmonth & curryear & ".logged")

            FTPReq.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            FTPReq.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            Dim FTPFile() As Byte = System.IO.File.ReadAllBytes("loggedin\clerk3time" & currmonth & curryear & ".logged")

            Dim FTPStream As System.IO.Stream = FTPReq.GetRequestStream
            FTPStream.Write(FTPFile, 0, FTPFile.Length)

            FTPStream.Close()
            FTPStream.Dispose()
            Me.Close()

            Form1.Show()
        End If


    End Sub

    ''' <summary>
    ''' Slot 2's clock button. It runs the same sequence as Button2_Click, but with password
    ''' index(137), name index(79), status file clerk2.logged, monthly log clerk2time plus MMYYYY,
    ''' and loggedinnow2.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form16.Close()

        TextBox3.Text = TextBox3.Text.ToUpper
        If TextBox3.Text = index(137) Then

        Else
            MsgBox("Password is incorrect - Please try again.")
            TextBox3.Text = ""
            Me.Show()
            TextBox3.Focus()
            Exit Sub
        End If
        TextBox3.Text = ""

        Dim myOtherFile As System.IO.StreamReader
        Dim loggedin As String
        myOtherFile = New System.IO.StreamReader("loggedin/clerk2.logged")
        loggedin = myOtherFile.ReadLine
        myOtherFile.Close()

        If loggedin = "" Then
            loggedin = "FALSE"
        End If

        ' Logs in by rewriting the status file and appending a login entry, then uploads.
        If loggedin = "FALSE" Then

            System.IO.File.Delete("loggedin/clerk2.logged")

            Dim log As StreamWriter

            log = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk2.logged", True)
            log.WriteLine("TRUE")
            log.WriteLine(DateTime.Now)
            log.Close()

            log = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk2time" & currmonth & curryear & ".logged", True)
            log.WriteLine("Logged in:")
            log.WriteLine(DateTime.Now)
            log.Close()

            loggedinnow2 = DateTime.Now

            Button3.BackColor = Color.Green
            Button3.Text = index(79) & Environment.NewLine & "has logged in."
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = False
            Button5.Visible = False
            TextBox1.Visible = False
            TextBox3.Visible = False
            TextBox4.Visible = False
            ListBox1.Visible = False
            Button8.Visible = False
            Panel1.Visible = False

            MsgBox("You have logged in at: " & loggedinnow2)

            On Error Resume Next
            Dim FTPReq As System.Net.FtpWebRequest = System.Net.FtpWebRequest.Create("ftp://ftp." & index(1) & "/loggedin/" & index(5) & "/clerk2time" & currmonth & curryear & ".logged")
            FTPReq.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            FTPReq.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            Dim FTPFile() As Byte = System.IO.File.ReadAllBytes("loggedin\clerk2time" & currmonth & curryear & ".logged")

            Dim FTPStream As System.IO.Stream = FTPReq.GetRequestStream
            FTPStream.Write(FTPFile, 0, FTPFile.Length)

            FTPStream.Close()
            FTPStream.Dispose()
            Me.Close()

            Form1.Show()
        End If

        ' Logs out, using the time line saved at login to measure the shift.
        If loggedin = "TRUE" Then

            Dim LOOP2 As System.IO.StreamReader
            Dim loggedin2 As String
            Dim date3 As DateTime

            LOOP2 = New System.IO.StreamReader("loggedin/clerk2.logged")
            loggedin2 = LOOP2.ReadLine
            date3 = LOOP2.ReadLine
            LOOP2.Close()

            Dim TIME As TimeSpan
            TIME = DateTime.Now.Subtract(date3)

            ' The hours value counts every 24 hours of TIME.Days as well as TIME.Hours.
            Dim iHour As Integer = TIME.Days * 24 + TIME.Hours
            Dim iMinute As Integer = TIME.Minutes
            Dim iSecond As Integer = TIME.Seconds

            System.IO.File.Delete("loggedin/clerk2.logged")


            Dim log2 As StreamWriter
            log2 = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk2.logged", True)
            log2.WriteLine("FALSE")
            log2.Close()
            log2 = My.Computer.FileSystem.OpenTextFileWriter("loggedin/clerk2time" & currmonth & curryear & ".logged", True)
            log2.WriteLine("Logged out:")
            log2.WriteLine(DateTime.Now)

            log2.WriteLine("Shift length:")
            log2.WriteLine(iHour & " hours, " & iMinute & " minutes, " & iSecond & " seconds.")
            log2.WriteLine(" ")
            log2.Close()

            Button3.BackColor = Color.Red
            Button3.Text = index(79) & Environment.NewLine & "has logged out."
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = False
            Button5.Visible = False
            TextBox1.Visible = False
            TextBox3.Visible = False
            TextBox4.Visible = False
            ListBox1.Visible = False
            Button8.Visible = False
            Panel1.Visible = False

            ' The report names the slot with index(79), matching the button label.
            If CheckBox1.Checked = True Then
                Dim myPrintDocument As New myPrinter()
                myPrintDocument.prt10("Shift Report" & Environment.NewLine & Environment.NewLine & "Name: " & Environment.NewLine & index(79) & Environment.NewLine & Environment.NewLine & "Logged in: " & Environment.NewLine & date3 & Environment.NewLine & Environment.NewLine & "Logged out: " & Environment.NewLine & DateTime.Now & Environment.NewLine & Environment.NewLine & "Shift Length: " & Environment.NewLine & iHour & " hours, " & iMinute & " minutes, " & iSecond & " seconds." & Environment.NewLine & "." & Environment.NewLine & "." & Environment.NewLine & "." & Environment.NewLine)
            End If

            MsgBox("You have logged out at: " & DateTime.Now & Environment.NewLine & Environment.NewLine & "Shift length: " & iHour & " hours, " & iMinute & " minutes, " & iSecond & " seconds.")

            On Error Resume Next
            Dim FTPReq As System.Net.FtpWebRequest = System.Net.FtpWebRequest.Create("ftp://ftp." & index(1) & "/loggedin/" & index(5) & "/clerk2time" & currmonth & curryear & ".logged")
            FTPReq.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            FTPReq.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            Dim FTPFile() As Byte = System.IO.File.ReadAllBytes("loggedin\clerk2time" & currmonth & curryear & ".logged")

            Dim FTPStream As System.IO.Stream = FTPReq.GetRequestStream
            FTPStream.Write(FTPFile, 0, FTPFile.Length)

            FTPStream.Close()
            FTPStream.Dispose()
            Me.Close()

            Form1.Show()
        End If

    End Sub

    ''' <summary>
    ''' Leaves without changing any status file or log, and returns to Form1.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Me.Close()
        Form1.Show()


    End Sub
    ''' <summary>
    ''' Prints a block of text on one page to a fixed printer in an 8, 10 or 12 point font. The text
    ''' travels through a field because the PrintPage handler receives only the event arguments.
    ''' </summary>
    Public Class myPrinter
        ''' <summary>
        ''' Each prt method sets this just before printing, and the page handler of the same
        ''' instance reads it.
        ''' </summary>
        Friend TextToBePrinted As String

        ''' <summary>
        ''' 8 point variant, which pairs only with PrintPageHandler8.
        ''' </summary>
        Public Sub prt8(ByVal text As String)
            TextToBePrinted = text

            ' Print raises PrintPage during the call itself, so the handler can be detached right
            ' after it returns, and Using then disposes the document.
            Using pd As New System.Drawing.Printing.PrintDocument
                With pd
                    ' The printer is chosen by this fixed name rather than the system default; if
                    ' no printer has that name, Print throws.
                    .PrinterSettings.PrinterName = "Epos New"
                    AddHandler .PrintPage, AddressOf Me.PrintPageHandler8
                    .Print()
                    RemoveHandler .PrintPage, AddressOf Me.PrintPageHandler8
                End With
            End Using
        End Sub
        ''' <summary>
        ''' 10 point variant, used for the shift reports.
        ''' </summary>
        Public Sub prt10(ByVal text As String)
            TextToBePrinted = text

            Using pd As New System.Drawing.Printing.PrintDocument
                With pd
                    .PrinterSettings.PrinterName = "Epos New"
                    AddHandler .PrintPage, AddressOf Me.PrintPageHandler10
                    .Print()
                    RemoveHandler .PrintPage, AddressOf Me.PrintPageHandler10
                End With
            End Using
        End Sub
        ''' <summary>
        ''' 12 point variant, otherwise identical to prt8 and prt10.
        ''' </summary>
        Public Sub prt12(ByVal text As String)
            TextToBePrinted = text

            Using pd As New System.Drawing.Printing.PrintDocument
                With pd
                    .PrinterSettings.PrinterName = "Epos New"
                    AddHandler .PrintPage, AddressOf Me.PrintPageHandler12
                    .Print()
                    RemoveHandler .PrintPage, AddressOf Me.PrintPageHandler12
                End With
            End Using
        End Sub
        ''' <summary>
        ''' Draws the whole text from the page's top-left corner in one call. HasMorePages is never
        ''' set, so output is one page and anything past the bottom is cut off.
        ''' </summary>
        Private Sub PrintPageHandler8(ByVal sender As Object, _
        ByVal args As System.Drawing.Printing.PrintPageEventArgs)
            ' The font is built from this family name and then re-created in Regular style, so
            ' only the family name and size carry through to the page.
            Dim printFont8 As New System.Drawing.Font("Arial Italic", 8)

            args.Graphics.DrawString(TextToBePrinted, New Font(printFont8, FontStyle.Regular), System.Drawing.Brushes.Black, 0, 0)
        End Sub
        Private Sub PrintPageHandler10(ByVal sender As Object, _
       ByVal args As System.Drawing.Printing.PrintPageEventArgs)
            ' Same drawing as PrintPageHandler8, but at 10 point.
            Dim printFont10 As New System.Drawing.Font("Arial Italic", 10)

            args.Graphics.DrawString(TextToBePrinted, New Font(printFont10, FontStyle.Regular), System.Drawing.Brushes.Black, 0, 0)
        End Sub
        Private Sub PrintPageHandler12(ByVal sender As Object, _
       ByVal args As System.Drawing.Printing.PrintPageEventArgs)
            ' Same drawing again, at 12 point.
            Dim printFont12 As New System.Drawing.Font("Arial Italic", 12)

            args.Graphics.DrawString(TextToBePrinted, New Font(printFont12, FontStyle.Regular), System.Drawing.Brushes.Black, 0, 0)
        End Sub
    End Class

End Class
