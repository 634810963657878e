Imports System.Net
Imports System.IO
Imports System.Text
Imports System.Threading

Public Class Form13

    ''' <summary>
    ''' Holds the lines of storeconfig.cfg, filled from element 1 so that line N of the file sits in
    ''' index(N) and element 0 stays unused. The Load handler fills it, and each clerk button and
    ''' Button2 fill it again before reading it. A file with more than 999 lines runs past the upper
    ''' bound and raises an error.
    ''' </summary>
    Dim index(999) As String
    ''' <summary>
    ''' Set to the configured name of whichever clerk button was pressed. Button2 writes it into the
    ''' breakdown line, so a clerk must be chosen before a drop is confirmed.
    ''' </summary>
    Dim clerkloggedon As String
    ''' <summary>
    ''' First stage of a drop: it checks the typed amount and moves the form on to the confirm
    ''' stage. Only when the text is numeric does it lock TextBox3 and swap Button1 for Button2, so
    ''' Button2 never appears over an amount that failed the check.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If IsNumeric(TextBox3.Text) Then
            Dim v As Double
            v = Convert.ToDecimal(TextBox3.Text)
            ' Normalises the amount to two decimals before it is locked, so Button2 and the
            ' confirmation message show it as money; for example "12.5" becomes "12.50" and "7"
            ' becomes "7.00".
            TextBox3.Text = Format(v, "0.00")
            Button1.Visible = False
            Button2.Visible = True
            TextBox3.Enabled = False
        Else
            MsgBox("An error occurred. Please only enter numbers. You do not need to enter a £ symbol")
        End If

    End Sub

    ''' <summary>
    ''' Pressing Enter in the amount box runs the same check and stage change as Button1, so Enter
    ''' and a click give the same result.
    ''' </summary>
    Private Sub Textbox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox3.KeyPress

        If e.KeyChar = ChrW(Keys.Enter) Then

            If IsNumeric(TextBox3.Text) Then
                Dim v As Double
                v = Convert.ToDecimal(TextBox3.Text)
                TextBox3.Text = Format(v, "0.00")
                Button1.Visible = False
                Button2.Visible = True
                TextBox3.Enabled = False
            Else
                MsgBox("An error occurred. Please only enter numbers. You do not need to enter a £ symbol")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Builds the opening screen. It keeps the form hidden while it loads the config, works out
    ''' today's sales, drops and till figures, and colours the four clerk buttons. Only the clerk
    ''' buttons are left for the user to act on at first.
    ''' </summary>
    Private Sub Form13_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Hidden here and shown again at the end of the handler, so the half-built form is never
        ' seen.
        Me.Visible = False

        TextBox8.Visible = False
        TextBox9.Visible = False
        TextBox4.Visible = False
        TextBox5.Visible = False
        TextBox6.Visible = False
        TextBox7.Visible = False
        TextBox1.Visible = False
        TextBox3.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button4.Visible = False

        TextBox11.Visible = False
        TextBox12.Visible = False
        TextBox13.Visible = False
        TextBox14.Visible = False

        ' Reads the config one line per slot, starting at 1 to match the slot numbers used
        ' throughout the form.
        Dim x As Integer
        x = 1
        Dim r As StreamReader
        r = File.OpenText("storeconfig.cfg")
        Do While r.Peek() >= 0
            index(x) = r.ReadLine()
            x = x + 1
        Loop
        r.Close()

        ' A config value of "N" in slot 208 removes the window border; any other value leaves the
        ' designer's border in place.
        If index(208) = "N" Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If

        Button16.Text = index(78)
        Button17.Text = index(79)
        Button18.Text = index(82)
        Button19.Text = index(83)

        Dim Todaystotalcashdrop As Decimal
        Todaystotalcashdrop = 0

        ' Today's date in ddMMyyyy form names the day's drop file and sales file, so each day
        ' starts from zero; for example, a drop file might be named "cashdrop05032024.info".
        Dim DT As DateTime = DateTime.Today
        Dim fn As String = DT.ToString("ddMMyyyy")

        Dim n As Integer
        n = 1

        ' The drop file holds a running total, and the loop keeps only its last line, so the total
        ' comes from that line alone. If the file is missing, the total stays 0.
        If System.IO.File.Exists("cashdrops/cashdrop" & fn & ".info") = True Then

            Dim dropcashes As StreamReader = File.OpenText("cashdrops/cashdrop" & fn & ".info")

            Do While dropcashes.Peek() >= 0
                Todaystotalcashdrop = dropcashes.ReadLine
                n = n + 1
            Loop

            dropcashes.Close()

        Else

        End If

        ' Shows the amount already dropped today.
        TextBox5.Text = Todaystotalcashdrop

        ' The sales overview file is read as UTF-32 text and converted to a number only when it is
        ' used in arithmetic. With no file, sales count as 0.
        Dim Todaystotalsales As String
        If System.IO.File.Exists("sales/" & fn & ".overview") = True Then
            Todaystotalsales = My.Computer.FileSystem.ReadAllText("sales/" & fn & ".overview", Encoding.UTF32)
        Else
            Todaystotalsales = 0
        End If

        ' Cash still in the drawer from today's sales is sales minus drops; for example, 150.00 of
        ' sales with 100 already dropped leaves 50.00. The clerk buttons later read this box to
        ' decide whether a drop is needed.
        TextBox7.Text = Todaystotalsales - Convert.ToDouble(Todaystotalcashdrop)

        Dim t As Double
        t = Convert.ToDecimal(TextBox7.Text)
        TextBox7.Text = Format(t, "0.00")

        ' Slot 133 of the config holds the till float, shown with two decimals.
        TextBox12.Text = index(133)
        Dim y As Double
        y = Convert.ToDecimal(TextBox12.Text)
        TextBox12.Text = Format(y, "0.00")

        Dim tillfloat As Decimal, availablenow As Decimal

        tillfloat = TextBox12.Text
        availablenow = TextBox7.Text

        ' The expected drawer total is the float plus the undropped takings; for example, a 100.00
        ' float plus 50.00 gives 150.00.
        TextBox14.Text = tillfloat + availablenow

        ' Adding back the drops gives today's full sales figure; for example, 50.00 plus 100.00
        ' gives 150.00.
        TextBox9.Text = Convert.ToDecimal(TextBox7.Text) + Convert.ToDecimal(TextBox5.Text)

        ' The three password controls stay visible only when slot 143 is "Y", which matches the
        ' password check in the clerk handlers.
        If index(143) <> "Y" Then
            TextBox15.Visible = False
            TextBox16.Visible = False
            TextBox17.Visible = False
        End If

        ' Each clerk has a status file whose first line must read exactly "TRUE" to show green;
        ' any other text shows red. A missing file raises an error here, because this handler has
        ' no error trap.
        Dim clerk1status, clerk2status, clerk3status, clerk4status As String
        Dim rclerk1 As StreamReader = File.OpenText("loggedin/clerk1.logged")
        clerk1status = rclerk1.ReadLine
        rclerk1.Close()
        If clerk1status = "TRUE" Then
            Button16.BackColor = Color.Green
        Else
            Button16.BackColor = Color.Red
        End If

        Dim rclerk2 As StreamReader = File.OpenText("loggedin/clerk2.logged")
        clerk2status = rclerk2.ReadLine
        rclerk2.Close()
        If clerk2status = "TRUE" Then
            Button17.BackColor = Color.Green
        Else
            Button17.BackColor = Color.Red
        End If

        Dim rclerk3 As StreamReader = File.OpenText("loggedin/clerk3.logged")
        clerk3status = rclerk3.ReadLine
        rclerk3.Close()
        If clerk3status = "TRUE" Then
            Button18.BackColor = Color.Green
        Else
            Button18.BackColor = Color.Red
        End If

        Dim rclerk4 As StreamReader = File.OpenText("loggedin/clerk4.logged")
        clerk4status = rclerk4.ReadLine
        rclerk4.Close()
        If clerk4status = "TRUE" Then
            Button19.BackColor = Color.Green
        Else
            Button19.BackColor = Color.Red
        End If

        ' A clerk slot labelled "Unused" in the config overrides the login colour: it turns grey
        ' and cannot be pressed.
        If Button16.Text = "Unused" Then
            Button16.Enabled = False
            Button16.BackColor = Color.Gray
        End If
        If Button17.Text = "Unused" Then
            Button17.Enabled = False
            Button17.BackColor = Color.Gray
        End If
        If Button18.Text = "Unused" Then
            Button18.Enabled = False
            Button18.BackColor = Color.Gray
        End If
        If Button19.Text = "Unused" Then
            Button19.Enabled = False
            Button19.BackColor = Color.Gray
        End If

        ' Shows the form only once every control has been set.
        Me.Visible = True

        TextBox3.Focus()

    End Sub

    ''' <summary>
    ''' Cancels and returns to the main form. The cancel message appears only when an amount has
    ''' been typed, and Form15 is closed along with this form.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If TextBox3.Text() <> "" Then
            MsgBox("Cash Drop CANCELLED")
        End If

        Me.Close()
        Form15.Close()
        Form1.Show()

    End Sub

    ''' <summary>
    ''' Commits a drop. It adds the amount to today's running total and checks the new total against
    ''' today's sales. It then rewrites the drop file, appends a line to the breakdown log, uploads
    ''' both, and tells the clerk how to bag the cash. Every path ends by closing this form and
    ''' Form15 and showing Form1.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Dim currentclerksdrop As Decimal
        currentclerksdrop = 0

        Dim totalclerkNOW As Decimal
        totalclerkNOW = 0
        ' Relies on Button1 having already checked that TextBox3 is numeric and locked it, since
        ' that is the only way Button2 becomes visible.
        totalclerkNOW = TextBox3.Text

        Dim DT As DateTime = DateTime.Today
        Dim fn As String = DT.ToString("ddMMyyyy")

        Dim n As Integer
        n = 1

        If System.IO.File.Exists("cashdrops/cashdrop" & fn & ".info") = True Then

            Dim dropcashes As StreamReader = File.OpenText("cashdrops/cashdrop" & fn & ".info")

            ' As in Load, only the last line survives, so currentclerksdrop is the running total
            ' dropped so far today.
            Do While dropcashes.Peek() >= 0

                currentclerksdrop = dropcashes.ReadLine
                n = n + 1
            Loop

            dropcashes.Close()

        End If
        ' The proposed new day total; for example, 30.00 entered with 100.00 already dropped gives
        ' 130.00.
        totalclerkNOW = totalclerkNOW + currentclerksdrop

        Dim Todaystotalsales As String
        If IO.File.Exists("sales/" & fn & ".overview") Then
            Todaystotalsales = My.Computer.FileSystem.ReadAllText("sales/" & fn & ".overview", Encoding.UTF32)
        Else
            Todaystotalsales = 0
        End If


        Dim amountleft As Decimal
        Dim totalday As Decimal

        ' CDec turns the text into a number. A missing file leaves 0, so any positive drop then
        ' fails the check below.
        totalday = CDec(Todaystotalsales)

        ' Rejects a drop that would take the day's drops above the day's sales; for example, with
        ' sales of 150 and 100 dropped, entering 60 gives 160 and is refused.
        If totalday < totalclerkNOW Then

            ' The largest drop still allowed is sales minus earlier drops; in the example above,
            ' 150 minus 100 allows 50.
            amountleft = totalday - currentclerksdrop

            Button2.Visible = False
            MsgBox("You cannot Cash Drop more money than you have taken. Cash drop CANCELLED. The maximum you could cash drop at the moment is £" & amountleft)
        Else
            ' Zero or negative amounts are refused here, after the total check, because a negative
            ' entry lowers totalclerkNOW and would pass that check.
            If TextBox3.Text < 0.01 Then
                Button2.Visible = False
                MsgBox("You cannot Cash Drop an amount less than £0.01. Cash drop CANCELLED")
            Else

                ' The old file is deleted first so the append-mode writer below leaves a file with
                ' just one line, the new running total, which is the only line the readers use.
                If System.IO.File.Exists("cashdrops/cashdrop" & fn & ".info") = True Then
                    System.IO.File.Delete("cashdrops/cashdrop" & fn & ".info")
                Else
                End If

                Dim firstdrop As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter("cashdrops/cashdrop" & fn & ".info", True)

                firstdrop.WriteLine(totalclerkNOW)
                firstdrop.Close()

                ' Reloads the config so the upload paths below use the current values in slots 1
                ' and 5.
                Dim y2 As Integer
                y2 = 1
                Dim r2 As StreamReader
                r2 = File.OpenText("storeconfig.cfg")
                Do While r2.Peek() >= 0
                    index(y2) = r2.ReadLine()
                    y2 = y2 + 1
                Loop
                r2.Close()

                Thread.Sleep(200)

                ' A failed upload is skipped: the local files keep the drop and go up whole at the next one.
                On Error Resume Next
                Dim request As System.Net.FtpWebRequest = DirectCast(WebRequest.Create("ftp://ftp." & index(1) & "cashdrops/" & index(5) & "/cashdrop" & index(5) & fn & ".info"), System.Net.FtpWebRequest)
                request.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
                request.Method = System.Net.WebRequestMethods.Ftp.UploadFile

                Dim sourceStream As Stream
                ' Uploads the whole drop file, so the server copy always holds the latest running
                ' total rather than this drop alone.
                Dim fileContents() As Byte = System.IO.File.ReadAllBytes("cashdrops\cashdrop" & fn & ".info")

                sourceStream = request.GetRequestStream()
                sourceStream.Write(fileContents, 0, fileContents.Length)
                sourceStream.Close()
                sourceStream.Dispose()
                On Error GoTo 0

                Dim PONumber As String
                Dim DateTimeNow As DateTime
                Dim datebackup As String
                Dim timebackup As String
                DateTimeNow = DateTime.Now()

                Randomize()
                ' Rnd returns a value from 0 up to but not including 1, so Ceiling gives 0 to
                ' 8000000, and the reference falls between 1000001 and 9000001. It is random, so
                ' two drops could share a reference.
                PONumber = CInt(Math.Ceiling(Rnd() * 8000000)) + 1000001
                datebackup = DateTimeNow.ToString("ddMMyyyy")
                timebackup = DateTimeNow.ToString("HH:mm")


                ' Appends one line per drop to the day's breakdown file. The file takes its name
                ' from the current date, the same date that forms fn above.
                My.Computer.FileSystem.WriteAllText("sales/" & datebackup & ".breakdown", "Cash drop performed at " & timebackup & " by clerk " & clerkloggedon & " for value of £" & TextBox3.Text & ". Cashdrop reference number: " & PONumber & System.Environment.NewLine, True)

                On Error Resume Next

                ' The breakdown upload sends the whole file, including every line written before,
                ' and runs under error resumption, so a failed transfer does not stop the
                ' confirmation.
                Dim request2 As System.Net.FtpWebRequest = DirectCast(WebRequest.Create("ftp://ftp." & index(1) & "/salesdata/" & index(5) & "/" & index(5) & datebackup & ".breakdown"), System.Net.FtpWebRequest)
                request2.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
                request2.Method = System.Net.WebRequestMethods.Ftp.UploadFile

                Dim fileContents2() As Byte = System.IO.File.ReadAllBytes("sales\" & datebackup & ".breakdown")

                Dim sourceStream2 As Stream
                sourceStream2 = request2.GetRequestStream()
                sourceStream2.Write(fileContents2, 0, fileContents2.Length)
                sourceStream2.Close()
                sourceStream2.Dispose()

                TextBox1.Visible = False
                TextBox3.Visible = False
                Button1.Visible = False
                Button2.Visible = False
                Button3.Visible = False

                TextBox6.Visible = False
                TextBox7.Visible = False

                ' The reference number shown here is the same one written to the breakdown log,
                ' tying the envelope to the log line.
                MsgBox("Cash Drop CONFIRMED" & System.Environment.NewLine & System.Environment.NewLine & "1) Place the cash to the value of £" & TextBox3.Text & " in a cash envelope." & System.Environment.NewLine & System.Environment.NewLine & "2) Write the cashdrop reference number " & PONumber & " on the cash envelope." & System.Environment.NewLine & System.Environment.NewLine & "3) Put the cash envelope in the safe" & System.Environment.NewLine & System.Environment.NewLine & "Click on the OK button when you have completed stages 1 to 3 of the cash drop.")

                Form15.Close()
            End If
        End If

        ' Reached after a success or a refusal, so the form always returns to Form1 once Button2
        ' has been pressed.
        Me.Close()
        Form1.Show()
        Form15.Close()

    End Sub

    ''' <summary>
    ''' Picks clerk one and opens the amount entry. Its three siblings differ only in their config
    ''' slots: name 78, 79, 82 or 83 and password 136 to 139. Any runtime error, such as a missing
    ''' config file or text that will not convert, jumps to gotoclose and returns to Form1.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click

        On Error GoTo gotoclose

        Dim x As Integer
        x = 1
        Dim r As StreamReader
        r = File.OpenText("storeconfig.cfg")
        Do While r.Peek() >= 0
            index(x) = r.ReadLine()
            x = x + 1
        Loop
        r.Close()

        ' The clerk's display name from the config becomes the name logged with the drop.
        clerkloggedon = index(78)
        ' The typed password is upper-cased before it is compared, so the stored value must be
        ' upper case to match.
        TextBox16.Text = TextBox16.Text.ToUpper

        ' When slot 252 is "Y", a clerk whose status file did not read "TRUE" (a red button) is
        ' sent to Form19 instead of continuing.
        If index(252) = "Y" Then
            If Button16.BackColor = Color.Red Then
                MsgBox("You are not currently logged in. Please log in before performing a cash drop.")
                Me.Close()
                Form19.Show()
                GoTo gotoclose2
            End If
        End If

        ' With passwords enabled, the typed text must equal this clerk's slot exactly; on any
        ' mismatch the form closes and returns to Form1.
        If index(143) = "Y" Then
            If TextBox16.Text = index(136) Then

            Else
                MsgBox("Wrong password")
                Me.Close()
                Form1.Show()
                GoTo gotoclose2
            End If

            TextBox15.Visible = False
            TextBox16.Visible = False
            TextBox17.Visible = False
        Else

        End If

        TextBox6.Visible = True
        TextBox7.Visible = True
        TextBox1.Visible = True
        TextBox3.Visible = True
        Button1.Visible = True
        Button16.Visible = False
        Button17.Visible = False
        Button18.Visible = False
        Button19.Visible = False
        Button4.Visible = True

        ' Button4 is turned into a disabled green label naming the chosen clerk in the top corner.
        Button4.Location = New Point(10, 20)
        Button4.Text = clerkloggedon & "."
        Button4.Enabled = False
        Button4.Height = 30
        Button4.BackColor = Color.Green

        ' TextBox7 holds the undropped takings worked out in Load. Anything under 0.01 means there
        ' is nothing to drop, so the form returns to the main menu without asking for an amount.
        If TextBox7.Text < 0.01 Then
            Button1.Visible = False
            Button2.Visible = False
            TextBox1.Visible = False
            TextBox3.Visible = False
            Button3.Visible = False
            Form15.Close()

            MsgBox("You do not need to perform a cash drop now - Please click OK to return to the Main Menu.")
            Form1.Show()
            Me.Close()
        End If
        ' Jumps over the error exit so that a normal run only sets the focus.
        GoTo gotoclose2

' Target of On Error. It closes the form and falls through to the focus line.
gotoclose:
        Me.Close()
        Form1.Show()
gotoclose2:

        TextBox3.Focus()

    End Sub

    ''' <summary>
    ''' Same flow as Button16_Click, using slots 79 for the name and 137 for the password.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click

        On Error GoTo gotoclose

        Dim x As Integer
        x = 1
        Dim r As StreamReader
        r = File.OpenText("storeconfig.cfg")
        Do While r.Peek() >= 0
            index(x) = r.ReadLine()
            x = x + 1
        Loop
        r.Close()

        clerkloggedon = index(79)
        TextBox16.Text = TextBox16.Text.ToUpper

        If index(252) = "Y" Then
            If Button17.BackColor = Color.Red Then
                MsgBox("You are not currently logged in. Please log in before performing a cash drop.")
                Me.Close()
                Form19.Show()
                GoTo gotoclose2
            End If
        End If

        If index(143) = "Y" Then
            If TextBox16.Text = index(137) Then

            Else
                MsgBox("Wrong password")
                Me.Close()
                Form1.Show()
                GoTo gotoclose2
            End If

            TextBox15.Visible = False
            TextBox16.Visible = False
            TextBox17.Visible = False
        Else

        End If

        TextBox6.Visible = True
        TextBox7.Visible = True
        TextBox1.Visible = True
        TextBox3.Visible = True
        Button1.Visible = True
        Button16.Visible = False
        Button17.Visible = False
        Button18.Visible = False
        Button19.Visible = False
        Button4.Visible = True

        Button4.Location = New Point(10, 20)
        Button4.Text = clerkloggedon & "."
        Button4.Enabled = False
        Button4.Height = 30
        Button4.BackColor = Color.Green

        If TextBox7.Text < 0.01 Then
            Button1.Visible = False
            Button2.Visible = False
            TextBox1.Visible = False
            TextBox3.Visible = False
            Button3.Visible = False
            Form15.Close()

            MsgBox("You do not need to perform a cash drop now - Please click OK to return to the Main Menu.")
            Form1.Show()
            Me.Close()
        End If
        GoTo gotoclose2

gotoclose:
        Me.Close()
        Form1.Show()
gotoclose2:

        TextBox3.Focus()

    End Sub

    ''' <summary>
    ''' Same flow as Button16_Click, using slots 82 for the name and 138 for the password.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click

        On Error GoTo gotoclose

        Dim x As Integer
        x = 1
        Dim r As StreamReader
        r = File.OpenText("storeconfig.cfg")
        Do While r.Peek() >= 0
            index(x) = r.ReadLine()
            x = x + 1
        Loop
        r.Close()

        clerkloggedon = index(82)
        TextBox16.Text = TextBox16.Text.ToUpper

        If index(252) = "Y" Then
            If Button18.BackColor = Color.Red Then
                MsgBox("You are not currently logged in. Please log in before performing a cash drop.")
                Me.Close()
                Form19.Show()
                GoTo gotoclose2
            End If
        End If

        If index(143) = "Y" Then
            If TextBox16.Text = index(138) Then

            Else
                MsgBox("Wrong password")
                Me.Close()
                Form1.Show()
                GoTo gotoclose2
            End If

            TextBox15.Visible = False
            TextBox16.Visible = False
            TextBox17.Visible = False
        Else

        End If

        TextBox6.Visible = True
        TextBox7.Visible = True
        TextBox1.Visible = True
        TextBox3.Visible = True
        Button1.Visible = True
        Button16.Visible = False
        Button17.Visible = False
        Button18.Visible = False
        Button19.Visible = False
        Button4.Visible = True

        Button4.Location = New Point(10, 20)
        Button4.Text = clerkloggedon & "."
        Button4.Enabled = False
        Button4.Height = 30
        Button4.BackColor = Color.Green

        If TextBox7.Text < 0.01 Then
            Button1.Visible = False
            Button2.Visible = False
            TextBox1.Visible = False
            TextBox3.Visible = False
            Button3.Visible = False
            Form15.Close()

            MsgBox("You do not need to perform a cash drop now - Please click OK to return to the Main Menu.")
            Form1.Show()
            Me.Close()
        End If
        GoTo gotoclose2

gotoclose:
        Me.Close()
        Form1.Show()
gotoclose2:

        TextBox3.Focus()

    End Sub

    ''' <summary>
    ''' Same flow as Button16_Click, using slots 83 for the name and 139 for the password.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click

        On Error GoTo gotoclose

        Dim x As Integer
        x = 1
        Dim r As StreamReader
        r = File.OpenText("storeconfig.cfg")
        Do While r.Peek() >= 0
            index(x) = r.ReadLine()
            x = x + 1
        Loop
        r.Close()

        clerkloggedon = index(83)
        TextBox16.Text = TextBox16.Text.ToUpper

        If index(252) = "Y" Then
            If Button19.BackColor = Color.Red Then
                MsgBox("You are not currently logged in. Please log in before performing a cash drop.")
                Me.Close()
                Form19.Show()
                GoTo gotoclose2
            End If
        End If

        If index(143) = "Y" Then
            If TextBox16.Text = index(139) Then

            Else
                MsgBox("Wrong password")
                Me.Close()
                Form1.Show()
                GoTo gotoclose2
            End If

            TextBox15.Visible = False
            TextBox16.Visible = False
            TextBox17.Visible = False
        Else

        End If

        TextBox6.Visible = True
        TextBox7.Visible = True
        TextBox1.Visible = True
        TextBox3.Visible = True
        Button1.Visible = True
        Button16.Visible = False
        Button17.Visible = False
        Button18.Visible = False
        Button19.Visible = False
        Button4.Visible = True

        Button4.Location = New Point(10, 20)
        Button4.Text = clerkloggedon & "."
        Button4.Enabled = False
        Button4.Height = 30
        Button4.BackColor = Color.Green

        If TextBox7.Text < 0.01 Then
            Button1.Visible = False
            Button2.Visible = False
            TextBox1.Visible = False
            TextBox3.Visible = False
            Button3.Visible = False
            Form15.Close()

            MsgBox("You do not need to perform a cash drop now - Please click OK to return to the Main Menu.")
            Form1.Show()
            Me.Close()
        End If
        GoTo gotoclose2

gotoclose:
        Me.Close()
        Form1.Show()
gotoclose2:

        TextBox3.Focus()

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged

    End Sub

    ''' <summary>
    ''' Toggles Form15: it shows the form when hidden and closes it when visible. Button2, Button3
    ''' and the clerk handlers all close Form15 as they leave.
    ''' </summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click

        If Form15.Visible = False Then
            Form15.Show()
        Else
            Form15.Close()
        End If

    End Sub
End Class
