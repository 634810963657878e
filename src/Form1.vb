Imports System.IO
Imports System.Drawing.Text
Imports System.Media
Imports System.Drawing.Printing

''' <summary>
''' Acts as the main menu and start-up gate of a point-of-sale program that keeps its data in text
''' files under the working directory and copies them to an FTP server. Form1_Load either runs a
''' first-time install, which ends by writing a default storeconfig.cfg and exiting, or, when that
''' file exists, loads it into index. It then checks the network, a second running copy and the
''' licence date, and prepares per-day and per-month files and remote folders before showing the
''' form. Menu buttons hide this form and open others. Timers refresh the sales total, hide forms
''' while the network is down and shut the PC down early in the morning.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Month number held as text and padded to two digits in Load. It is joined with curryear to
    ''' name the monthly files: month 3 gives bonus/staff1 followed by 03, the four-digit year and
    ''' .txt.
    ''' </summary>
    Dim currmonth As String
    ''' <summary>
    ''' Four-digit year as text, set in Load and appended after currmonth in every monthly file
    ''' name.
    ''' </summary>
    Dim curryear As String
    ''' <summary>
    ''' In-memory copy of storeconfig.cfg, filled from slot 1 upward so index(n) holds the nth line.
    ''' Slot 0 is never set. Slots read in this class are 1 (server path used in FTP URLs), 5 (store
    ''' number), 208 (form border flag) and 240 (Button13 flag). A file with more than 999 lines
    ''' would run past the array bound in the read loops.
    ''' </summary>
    Dim index(999) As String
    ''' <summary>
    ''' Code of the form that the network watch hid, so the same form can be shown again when the
    ''' connection returns. 0 means nothing is waiting. It is declared as String but compared with
    ''' numbers, and Visual Basic converts between the two at run time.
    ''' </summary>
    Dim current As String = 0

    ''' <summary>
    ''' Returns the base window-creation parameters with ClassStyle assigned outright to a fixed
    ''' value. Any class-style bits the base form had set are replaced, not combined.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            ' The base parameters carry the form's normal size, caption and style settings, so
            ' only the class style differs from the default.
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = 520
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Same navigation as Button1_Click_1, but without a Handles clause it runs only if attached
    ''' somewhere else.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Hide()
        Form2.Show()


    End Sub

    ''' <summary>
    ''' Runs once at start-up with the form invisible, and splits into two paths. Without
    ''' storeconfig.cfg it performs the install: updater download, store and password check, desktop
    ''' shortcut, remote sales folder and default config, then exit. With the file present it jumps
    ''' to Continue_with_autoupdate2, which does the daily start-up work and makes the form visible
    ''' only at the very end.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Stays 1 on a normal start and is set to 0 on the install path. The updater is launched
        ' near the end of Load only while it is still 1.
        Dim i As Integer = 1
        ' Kept hidden through all prompts, downloads and checks. It is set back to True only as
        ' the last step of Load.
        Me.Visible = False

        'if install first time

        'form should not load until certain files found:
        currmonth = Month(DateTime.Now)
        curryear = (Year(DateTime.Now))
        ' Month gives 1 to 12, so only single-digit months get a leading zero: month 3 becomes 03
        ' and month 11 stays 11. This keeps every monthly file name the same width.
        If currmonth < 10 Then
            currmonth = "0" & currmonth
        End If

        'check updater exists, if not download it to the machine

        If System.IO.File.Exists("barbershopupdater.exe") Then
        Else

            ' Transfer buffer of 1024 bytes (indexes 0 to 1023). Each Read below fills at most
            ' that many.
            Dim readcurr(1023) As Byte
            Dim bytesreadcurr As Integer
            Dim fileStreamsaveassaveascurr As System.IO.Stream
            ' Running byte count for the transfer, kept alongside the copy loop but not used to
            ' decide anything.
            Dim totalBytescurr As Integer = 0

            ' Any failure here is swallowed and start-up carries on without the updater. Examples
            ' are no connection, a missing remote file or a local write error. On the next run the
            ' Exists test above tries again if no local file was created.
            Try
                Dim requestFileDownloadSaveAs As System.Net.FtpWebRequest
                ' The updater is fetched from a fixed remote path and saved under the same name in
                ' the working directory. That is where the Exists check and the later
                ' Process.Start look for it.
                requestFileDownloadSaveAs = System.Net.WebRequest.Create("ftp://ftp.pos-vendor.example/web/sales/updater/barbershopupdater.exe")
                requestFileDownloadSaveAs.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
                requestFileDownloadSaveAs.Method = System.Net.WebRequestMethods.Ftp.DownloadFile
                Dim ftpStream As IO.Stream = requestFileDownloadSaveAs.GetResponse.GetResponseStream
                fileStreamsaveassaveascurr = System.IO.File.Create("barbershopupdater.exe")

                ' Read returns 0 only at end of stream, so the counter starts at 1 just to let the
                ' loop make its first pass.
                bytesreadcurr = 1
                Do While bytesreadcurr > 0
                    bytesreadcurr = ftpStream.Read(readcurr, 0, 1024)
                    If bytesreadcurr > 0 Then
                        ' Each chunk is written with the count Read actually returned, because the
                        ' final read is usually shorter than 1024 bytes.
                        fileStreamsaveassaveascurr.Write(readcurr, 0, bytesreadcurr)
                        totalBytescurr = totalBytescurr + bytesreadcurr
                        ' Pumps pending window messages between chunks, so the process keeps
                        ' handling its message queue during a slow transfer.
                        Application.DoEvents()
                    End If
                Loop

                ' Closing the file stream flushes the last chunk to disk before anything tries to
                ' run the updater.
                fileStreamsaveassaveascurr.Close()
                ftpStream.Close()

            Catch ex As Exception

            End Try

        End If

        Dim storenumber
        Dim defaultnumber As String
        Dim x As String

        ' Repeats the store-number and password prompts until the downloaded password matches. A
        ' wrong password shows a message and comes back here, while cancel or an unallocated store
        ' ends the program.
        Do

            ' Checked at the top of every pass. Once storeconfig.cfg exists, the whole install
            ' path is skipped through the GoTo.
            If My.Computer.FileSystem.FileExists("storeconfig.cfg") Then
                GoTo Continue_with_autoupdate2
            End If

            ' The reply is used exactly as typed, both in the remote password file name and as
            ' config value 5. The three-digit form therefore matters: 001 and 1 name different
            ' remote files.
            storenumber = InputBox("Which store number are you setting up? (Enter value with three digits. If you want to trial the product, the store number is 999)", "Store setup", "001")

            ' An empty reply is turned into the CLOSE sentinel, which the next check turns into an
            ' immediate exit.
            If storenumber Is "" Then
                storenumber = "CLOSE"
            End If

            defaultnumber = CStr(storenumber)


            ' Application.Exit only asks the message loop to stop and then returns. The End
            ' statement after it stops the process at once, so the rest of Load does not run.
            If storenumber = "CLOSE" Then
                MsgBox("CANCEL SELECTED - APPLICATION CLOSING.")
                Application.Exit()
                End
            End If

            ' Prompted only after a store number is accepted. An empty reply is handled the same
            ' way, through the CLOSE sentinel.
            Dim password As Object = InputBox("Please enter the password for the store you are setting up. (If you want to trial the product, the password is TEST)", "Password Checkpoint", "")

            If password Is "" Then
                password = "CLOSE"
            End If

            Dim defaultpass = CStr(password)


            ' Same two-step shutdown as for the store number: Exit queues the stop and End ends
            ' the process immediately.
            If password = "CLOSE" Then
                MsgBox("CANCEL SELECTED - APPLICATION CLOSING.")
                Application.Exit()
                End
            End If

            'download password from server for checking against user entry

            Dim read(1023) As Byte
            Dim bytesread As Integer
            Dim fileStreamsaveassaveass As System.IO.Stream
            Dim totalBytes As Integer = 0

            ' Download errors are swallowed here. The Exists check below is what decides whether
            ' the store is known on the server.
            Try
                Dim requestFileDownloadSaveAs As System.Net.FtpWebRequest
                ' Fetches the store's password file into the working directory; store 001 uses
                ' 001.password.
                requestFileDownloadSaveAs = System.Net.WebRequest.Create("ftp://ftp.pos-vendor.example/web/sales/passwords/" & defaultnumber & ".password")
                requestFileDownloadSaveAs.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
                requestFileDownloadSaveAs.Method = System.Net.WebRequestMethods.Ftp.DownloadFile
                Dim ftpStream As IO.Stream = requestFileDownloadSaveAs.GetResponse.GetResponseStream
                ' Created only after the server has answered. If the request fails first, no local
                ' file exists and the store is treated as unallocated.
                fileStreamsaveassaveass = System.IO.File.Create(defaultnumber & ".password")

                bytesread = 1
                Do While bytesread > 0
                    bytesread = ftpStream.Read(read, 0, 1024)
                    If bytesread > 0 Then
                        fileStreamsaveassaveass.Write(read, 0, bytesread)
                        totalBytes = totalBytes + bytesread
                        Application.DoEvents()
                    End If
                Loop

                fileStreamsaveassaveass.Close()
                ftpStream.Close()

            Catch ex As Exception

            End Try

            ' No local file after the attempt is taken to mean the store number has no password on
            ' the server. The program then closes instead of prompting again.
            If Not System.IO.File.Exists(defaultnumber & ".password") Then
                MsgBox("Store number has not been allocated - application closing.")
                Application.Exit()
                End
            End If

            ' Only the first line of the file is the expected password. The local copy is deleted
            ' straight after reading, so it does not stay in the working directory.
            Dim sReader As New IO.StreamReader(defaultnumber & ".password")
            Dim sPassword = sReader.ReadLine
            sReader.Close()
            System.IO.File.Delete(defaultnumber & ".password")


            ' The typed entry is upper-cased but the server line is not. An entry of abc therefore
            ' matches only a stored ABC, and a stored password with lower-case letters can never
            ' match.
            defaultpass = defaultpass.ToUpper()

            ' A mismatch leaves the loop running, so both the store number and the password are
            ' asked for again.
            If sPassword <> defaultpass Then
                MsgBox("Wrong Password")
            Else
                Exit Do
            End If
        Loop


        ' A shortcut is made only when a link with this name is not already on the desktop, so a
        ' reinstall leaves an existing one alone.
        If (System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\Barbershop POS FINAL.lnk")) Then

        Else


            Dim oScript, oLink
            ' Uses the Windows Script Host shell object through late binding to create and save a
            ' .lnk file.
            oScript = CreateObject("WScript.Shell")
            oLink = oScript.SpecialFolders("Desktop")

            oLink = oScript.CreateShortcut(oLink & "\Barbershop POS FINAL.lnk")
            ' The target is the executable in the current directory, so the install must be run
            ' from the folder the program is to run from.
            oLink.TargetPath = oScript.ExpandEnvironmentStrings(Directory.GetCurrentDirectory() & "\BarberShop.exe")
            ' The working folder is set to the current directory because every data path in this
            ' class is relative: storeconfig.cfg, sales, bonus, loggedin and the rest. Started
            ' from the shortcut, the program must run in the folder that holds them.
            oLink.WorkingDirectory = oScript.ExpandEnvironmentStrings(Directory.GetCurrentDirectory())
            oLink.WindowStyle = 4
            oLink.IconLocation = "%SystemRoot%\system32\SHELL32.dll,44"
            ' Save writes the shortcut file; nothing is written before this call.
            oLink.Save()

        End If


        ' Asks the server to create the store's salesdata folder, named by the store number. The
        ' sales uploads on later starts write into this folder.
        Dim FTP As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp.pos-vendor.example/web/sales/salesdata/" & defaultnumber & "/"), System.Net.FtpWebRequest)
        FTP.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        ' Creating a folder that already exists raises a WebException. The catch takes it along
        ' with any other WebException, and because the status test has no body, every caught case
        ' is ignored alike.
        Try

            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 


            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then


            End If

        End Try


        ' The config is written after this message, and the program then exits. The next start
        ' finds storeconfig.cfg and takes the GoTo path.
        MsgBox("Thanks for installing BarberShop POS. An icon has been created on your PC desktop. You can use this to load the software. Please click OK to close this installer program, then click the desktop icon and fill in the Store Setup screen (in Manager Menu).")

        ' Writes the default storeconfig.cfg. Each value is known only by its position, and
        ' readers use slot numbers into index. Inserting, removing or reordering a line here
        ' shifts every later slot number read elsewhere.
        Dim sWriter As StreamWriter
        ' Append mode creates the file, because this path runs only when storeconfig.cfg does not
        ' exist yet.
        sWriter = My.Computer.FileSystem.OpenTextFileWriter("storeconfig.cfg", True)
        ' First value, read back as index(1). It is the server path that Load and Button11_Click
        ' join after ftp. to build most FTP URLs.
        sWriter.WriteLine("pos-vendor.example/web/sales/")
        sWriter.WriteLine("Monthly Electric")
        sWriter.WriteLine("3")
        sWriter.WriteLine("4")
        ' Fifth value, read back as index(5). It is the store number as typed, and it appears in
        ' every remote folder and file name.
        sWriter.WriteLine(storenumber)
        sWriter.WriteLine("6")
        sWriter.WriteLine("STK01 TEST PRODUCT1")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0")
        sWriter.WriteLine("STK02 TEST PRODUCT2")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("STK04 TEST PRODUCT4")
        sWriter.WriteLine("STK03 TEST PRODUCT3")
        sWriter.WriteLine("STK05 TEST PRODUCT5")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Monthly Wifi")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("PRS & PPL Music Licences")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Weekly Salary Staff 1")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Weekly Salary Staff 2")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Monthly Employers Liability Ins")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Quarterly Rent")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Monthly Public Liability Ins")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Weekly N.I. Cost Staff 1")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Weekly N.I. Cost Staff 2")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Monthly Contents Insurance")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("39")
        sWriter.WriteLine("Your Barbers Shop Name Here")
        sWriter.WriteLine("41")
        sWriter.WriteLine("Address here")
        sWriter.WriteLine("Address here")
        sWriter.WriteLine("Address here")
        sWriter.WriteLine("Address here")
        sWriter.WriteLine("Postcode here")
        sWriter.WriteLine("Student Cut")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Childs Cut")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Mans Dry Cut")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Mans Wet Cut")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("OAP Cut")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Trial Price Cut")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("password")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Staff 1")
        sWriter.WriteLine("Staff 2")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("Unused")
        sWriter.WriteLine("Unused")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("STK06 TEST PRODUCT6")
        sWriter.WriteLine("STK07 TEST PRODUCT7")
        sWriter.WriteLine("STK08 TEST PRODUCT8")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0")
        sWriter.WriteLine("Weekly Salary Staff 3")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Weekly N.I. Cost Staff 3")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Weekly Salary Staff 4")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Weekly N.I. Cost Staff 4")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Monthly Hair Product Cost")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Monthly Water Rates")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Monthly Spare")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Monthly Spare")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Monthly Spare")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Monthly Spare")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Quarterly Rates")
        sWriter.WriteLine("1")
        sWriter.WriteLine("100") ' credit note key
        sWriter.WriteLine("")
        sWriter.WriteLine("N") ' require pin for remove item?
        sWriter.WriteLine("1") ' line number 1
        sWriter.WriteLine("2") ' line number 2
        sWriter.WriteLine("3")
        sWriter.WriteLine("4")
        sWriter.WriteLine("")
        sWriter.WriteLine("N") ' set important read and check
        sWriter.WriteLine("")
        sWriter.WriteLine("N")
        sWriter.WriteLine("")
        sWriter.WriteLine("N")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("1")
        sWriter.WriteLine("")
        sWriter.WriteLine("2 Haircut Deal (Dry)")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("3 Haircut Deal (Dry)")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("2 Haircut Deal (Wet)")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("3 Haircut Deal (Wet)")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")  ' Start of beard trimmer descriptions
        sWriter.WriteLine("Beard Shape")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Hot Towel Beard Shape")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Haircut + Beard Shape")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Haircut + Hot Towel Beard Shape")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("Cut Throat Shave")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("STK09 TEST PRODUCT9")
        sWriter.WriteLine("STK10 TEST PRODUCT10")
        sWriter.WriteLine("STK11 TEST PRODUCT11")
        sWriter.WriteLine("STK12 TEST PRODUCT12")
        sWriter.WriteLine("STK13 TEST PRODUCT13")
        sWriter.WriteLine("STK14 TEST PRODUCT14")
        sWriter.WriteLine("STK15 TEST PRODUCT15")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0")
        ' 208th value, read back as index(208). N here makes later starts show the main form
        ' without a border.
        sWriter.WriteLine("N")
        ' 209th value. The same printer name is hard-coded in myPrinter.prt.
        sWriter.WriteLine("Epos New")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("10")
        sWriter.WriteLine("")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("Y")
        sWriter.WriteLine("Y")
        sWriter.WriteLine("Y")
        sWriter.WriteLine("N")
        sWriter.WriteLine("Y")
        sWriter.WriteLine("Y")
        sWriter.WriteLine("Y")
        sWriter.WriteLine("Y")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("Y")
        sWriter.WriteLine("Y")
        sWriter.WriteLine("Y")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        ' 240th value, read back as index(240). Y makes later starts show Button13; N hides it.
        sWriter.WriteLine("Y")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0")
        sWriter.WriteLine("0")
        sWriter.WriteLine("")
        sWriter.WriteLine("N")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("0.00")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("")
        sWriter.WriteLine("N") 'Additional code for haircuts
        sWriter.WriteLine("N") 'Additional code for haircuts
        sWriter.WriteLine("N") 'Additional code for haircuts
        sWriter.WriteLine("N") 'Additional Beard Trimmer Codes starts here:
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N") 'Beard trimmer side deals signifiers here:
        sWriter.WriteLine("N") '1
        sWriter.WriteLine("N")
        sWriter.WriteLine("N") '2
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N") 'End of Beard Trimming signifiers
        sWriter.WriteLine("N") '16
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N") '18
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N") ' 23
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")
        sWriter.WriteLine("N")


        ' Closing flushes all buffered lines. Nothing here reads the file back before the next
        ' start.
        sWriter.Close()

        ' Marks the install path so the updater launch near the end of Load is skipped.
        i = 0
        ' Close and Application.Exit both queue the shutdown and return. Execution therefore falls
        ' through to the label below, and the i = 0 above is what stops the updater from being
        ' started on that fall-through.
        Me.Close()
        Application.Exit()


' Normal start-up begins here, reached by GoTo whenever storeconfig.cfg exists.
Continue_with_autoupdate2:

        Dim ix As Integer = 1
        ' Loads the config into index starting at slot 1, so index(n) is the nth line. With the
        ' default file, index(5) is the store number and index(240) is Y.
        Dim sReader1 As New IO.StreamReader("storeconfig.cfg")
        Do While sReader1.Peek >= 0
            index(ix) = sReader1.ReadLine
            ix = ix + 1
        Loop
        sReader1.Close()

        'check if REMOVE STOCK should be present or not:

        If index(240) = "N" Then
            Button13.Visible = False
        End If
        ' Only the exact values N and Y change Button13. Any other value leaves it as the designer
        ' set it.
        If index(240) = "Y" Then
            Button13.Visible = True
        End If
        ' The running total box is hidden from the start. It is filled from today's overview below
        ' while still hidden.
        TextBox3.Visible = False
        ' Taking away the maximise and minimise boxes keeps the menu at its designed size.
        Me.MaximizeBox = False
        Me.MinimizeBox = False


        'check license here if users pc is licenced:
        'check connection works
        Dim iCount2 As Integer = 0
        Dim iCount As Integer = 0
        Dim thisversion As String = ""
        Dim y As Integer = 0

        ' The network-watch timer is held off during the start-up checks and switched on once they
        ' pass. Its hide-and-restore logic therefore does not act on forms while Load is still
        ' running.
        Me.CheckNetConnection.Enabled = False

        ' When no network is reported, Environment.Exit ends the process at once, without running
        ' form-closing events.
        If My.Computer.Network.IsAvailable = False Then
            Me.CheckNetConnection.Enabled = False

            MsgBox("There is no connection to the network. Possible Physical cable connection error. Please check that the network cable is plugged in, then restart this program." & Environment.NewLine & Environment.NewLine & "If the network cable appears correctly seated then please contact the system administrator for help.")

            System.Environment.Exit(0)
        End If


        If My.Computer.Network.IsAvailable Then
            My.Computer.Network.Ping("www.google.com")
            y = y + 1

        ElseIf My.Computer.Network.IsAvailable Then
            My.Computer.Network.Ping("www.facebook.com")
            y = y + 1

        ElseIf My.Computer.Network.IsAvailable Then
            My.Computer.Network.Ping("www.microsoft.com")
            y = y + 1

        Else
        End If

        ' y is 0 only when no ping branch ran. The process then ends without showing any form.
        If y = 0 Then
            MsgBox("There is no connection to the server. Possible DNS error. Please contact the system administrator.")
            System.Environment.Exit(0)
        End If

        ' From here on, the CheckNetConnection ticks in Timer1_Tick_1 watch the connection.
        Me.CheckNetConnection.Enabled = True


        ' Counts running processes named barbershop. More than one means another copy is running
        ' besides this one, so this copy leaves.
        Dim procsCol As Process() = Diagnostics.Process.GetProcessesByName("barbershop")
        iCount = 0
        For p As Integer = 0 To (procsCol.Count) - 1
            iCount = iCount + 1
        Next

        If (iCount > 1) Then
            MsgBox("Barbershop software is already loaded, therefore this instance will close when you click 'OK'.")
            Application.Exit()
            ' Exit Sub is needed because Application.Exit returns. Without it, Load would carry on
            ' uploading files and starting the updater.
            Exit Sub
        End If

        Me.Focus()


        'small text file for local machine showing which version it is on

        If System.IO.File.Exists("thisversion.txt") Then
            'read application version from text file called thisversion.txt
            Dim eg As Integer = 1
            ' Keeps the last line of thisversion.txt as the version shown in TextBox4. eg only
            ' counts lines and is not read.
            Dim sReader64 As New IO.StreamReader("thisversion.txt")
            Do While sReader64.Peek >= 0
                thisversion = sReader64.ReadLine
                eg = eg + 1
            Loop
            sReader64.Close()
        Else
            Dim sWriter9 As StreamWriter
            ' A missing file is created holding 100, but thisversion stays empty for this run.
            ' TextBox4 shows the version only from the next start.
            sWriter9 = My.Computer.FileSystem.OpenTextFileWriter("thisversion.txt", True)
            sWriter9.WriteLine("100")
            sWriter9.Close()
        End If

        TextBox4.Text = thisversion

        Dim today As Date = Date.Today

        ' ddMMyyyy gives eight digits (day, month, four-digit year) with leading zeros; day 7 of
        ' month 3 starts 0703. This and thisdate below are the same text and name every per-day
        ' sales file.
        Dim my_file As String = today.ToString("ddMMyyyy")


        ' Read before the sales folder and the day's overview are created further down, so the
        ' first start of a day shows £0.
        If System.IO.File.Exists("sales/" & my_file & ".overview") Then
            ' The overview is read as UTF-32 text, the same encoding UpdateTotalSales_Tick uses
            ' when refreshing the same box.
            x = My.Computer.FileSystem.ReadAllText("sales/" & my_file & ".overview", System.Text.Encoding.UTF32)
        Else
            x = "0"
        End If

        TextBox3.Text = "£" & x
        Dim dt As DateTime = DateTime.Now()
        Dim thisdate As String
        thisdate = dt.ToString("ddMMyyyy")

        ' Each local folder is created only when absent, so existing data is never touched.
        If My.Computer.FileSystem.DirectoryExists("bonus") Then
        Else
            My.Computer.FileSystem.CreateDirectory("bonus")
        End If

        ' One bonus file per staff slot per month. A new month therefore starts fresh files
        ' holding the placeholder name Unused and 0.00, while earlier months keep theirs.
        If System.IO.File.Exists("bonus/staff1" & currmonth & curryear & ".txt") Then
        Else
            '1 create bonus empty text files
            Dim sWriter1b As StreamWriter
            sWriter1b = My.Computer.FileSystem.OpenTextFileWriter("bonus/staff1" & currmonth & curryear & ".txt", False)
            sWriter1b.WriteLine("Unused")
            sWriter1b.WriteLine("0.00")
            sWriter1b.Close()
        End If

        If System.IO.File.Exists("bonus/staff2" & currmonth & curryear & ".txt") Then

        Else
            '2 create bonus empty text files
            Dim sWriter1c As StreamWriter
            sWriter1c = My.Computer.FileSystem.OpenTextFileWriter("bonus/staff2" & currmonth & curryear & ".txt", False)
            sWriter1c.WriteLine("Unused")
            sWriter1c.WriteLine("0.00")
            sWriter1c.Close()
        End If

        If System.IO.File.Exists("bonus/staff3" & currmonth & curryear & ".txt") Then

        Else
            '3 create bonus empty text files
            Dim sWriter1d As StreamWriter
            sWriter1d = My.Computer.FileSystem.OpenTextFileWriter("bonus/staff3" & currmonth & curryear & ".txt", False)
            sWriter1d.WriteLine("Unused")
            sWriter1d.WriteLine("0.00")
            sWriter1d.Close()
        End If

        If System.IO.File.Exists("bonus/staff4" & currmonth & curryear & ".txt") Then


        Else
            ' 4 create bonus empty text files
            Dim sWriter1e As StreamWriter
            sWriter1e = My.Computer.FileSystem.OpenTextFileWriter("bonus/staff4" & currmonth & curryear & ".txt", False)
            sWriter1e.WriteLine("Unused")
            sWriter1e.WriteLine("0.00")
            sWriter1e.Close()
        End If


        If My.Computer.FileSystem.DirectoryExists("stockreplenishmentcost") Then
        Else
            My.Computer.FileSystem.CreateDirectory("stockreplenishmentcost")
        End If

        ' A month's stock replenishment cost file starts at 0.00 the first time that month is
        ' seen.
        If System.IO.File.Exists("stockreplenishmentcost/stock" & currmonth & curryear & ".txt") Then
        Else
            'Remove stock operation (in case not created)
            Dim sWriter10 As StreamWriter
            sWriter10 = My.Computer.FileSystem.OpenTextFileWriter("stockreplenishmentcost/stock" & currmonth & curryear & ".txt", False)
            sWriter10.WriteLine("0.00")
            sWriter10.Close()
        End If

        If My.Computer.FileSystem.DirectoryExists("notepad") Then
        Else
            My.Computer.FileSystem.CreateDirectory("notepad")
        End If

        If My.Computer.FileSystem.DirectoryExists("loggedin") Then
        Else

            My.Computer.FileSystem.CreateDirectory("loggedin")

        End If

        If My.Computer.FileSystem.DirectoryExists("sales") Then
        Else

            My.Computer.FileSystem.CreateDirectory("sales")

        End If


        If My.Computer.FileSystem.DirectoryExists("cashdrops") Then
        Else


            My.Computer.FileSystem.CreateDirectory("cashdrops")

        End If

        If My.Computer.FileSystem.DirectoryExists("nosale") Then
        Else


            My.Computer.FileSystem.CreateDirectory("nosale")

        End If


        If My.Computer.FileSystem.DirectoryExists("customers") Then

        Else

            My.Computer.FileSystem.CreateDirectory("customers")

        End If

        ' Seeds today's overview with 0.00. The uploads below and the cash check in Button11_Click
        ' can then always find a file for the start day.
        If My.Computer.FileSystem.FileExists("sales\" & thisdate & ".overview") Then
        Else

            Dim sWriter8 As StreamWriter
            sWriter8 = My.Computer.FileSystem.OpenTextFileWriter("sales\" & thisdate & ".overview", True)
            sWriter8.WriteLine("0.00")
            sWriter8.Close()


        End If

        ' Empty monthly log files for the four clerk slots are created up front, so later code can
        ' open them without checking first.
        If System.IO.File.Exists("loggedin/clerk1time" & currmonth & curryear & ".logged") Then
        Else
            Dim fs1 As FileStream = System.IO.File.Create("loggedin/clerk1time" & currmonth & curryear & ".logged")

            fs1.Dispose()
        End If

        If System.IO.File.Exists("loggedin/clerk2time" & currmonth & curryear & ".logged") Then
        Else
            Dim fs2 As FileStream = System.IO.File.Create("loggedin/clerk2time" & currmonth & curryear & ".logged")

            fs2.Dispose()
        End If

        If System.IO.File.Exists("loggedin/clerk3time" & currmonth & curryear & ".logged") Then
        Else
            Dim fs3 As FileStream = System.IO.File.Create("loggedin/clerk3time" & currmonth & curryear & ".logged")

            fs3.Dispose()
        End If

        If System.IO.File.Exists("loggedin/clerk4time" & currmonth & curryear & ".logged") Then
        Else
            Dim fs4 As FileStream = System.IO.File.Create("loggedin/clerk4time" & currmonth & curryear & ".logged")

            fs4.Dispose()
        End If

        ' Per-clerk status files start empty. Button11_Click reads only their first line and
        ' treats just TRUE as logged in, so an empty file counts as logged out.
        If System.IO.File.Exists("loggedin/clerk1.logged") Then
        Else
            Dim fs5 As FileStream = System.IO.File.Create("loggedin/clerk1.logged")

            fs5.Dispose()
        End If

        If System.IO.File.Exists("loggedin/clerk2.logged") Then
        Else
            Dim fs6 As FileStream = System.IO.File.Create("loggedin/clerk2.logged")

            fs6.Dispose()
        End If

        If System.IO.File.Exists("loggedin/clerk3.logged") Then
        Else
            Dim fs7 As FileStream = System.IO.File.Create("loggedin/clerk3.logged")

            fs7.Dispose()
        End If

        If System.IO.File.Exists("loggedin/clerk4.logged") Then
        Else
            Dim fs8 As FileStream = System.IO.File.Create("loggedin/clerk4.logged")

            fs8.Dispose()
        End If


        ' The day's breakdown starts with one header line made of Sales Breakdown and the
        ' eight-digit date.
        If My.Computer.FileSystem.FileExists("sales\" & thisdate & ".breakdown") Then
        Else

            Dim sWriter83 As StreamWriter
            sWriter83 = My.Computer.FileSystem.OpenTextFileWriter("sales\" & thisdate & ".breakdown", True)
            sWriter83.WriteLine("Sales Breakdown " & thisdate)
            sWriter83.Close()
        End If

        If My.Computer.FileSystem.DirectoryExists("clerkbreakdown") Then
        Else
            My.Computer.FileSystem.CreateDirectory("clerkbreakdown")

        End If

        ' The default config has N here, so the main form is borderless by default. Only N has an
        ' effect; any other value keeps the designer border.
        If index(208) = "N" Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        End If


        'upload todays sales overview to server as it may not exist due to non sales
        'today or clerks not logging out at the end of the day of trade.

        Dim FTP5 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp.pos-vendor.example/web/sales/salesdata/" & index(5) & "/" & index(5) & thisdate & ".overview"), System.Net.FtpWebRequest)

        ' Uploads today's overview as the store number followed by the date and .overview into the
        ' store's salesdata folder; store 001 gives 001 plus the eight-digit date. These two
        ' uploads have no error handling, so an FTP failure raises out of Load before the form
        ' becomes visible.
        FTP5.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP5.Method = System.Net.WebRequestMethods.Ftp.UploadFile
        ' The whole file is read into memory and sent in one Write. Closing the request stream
        ' finishes the upload.
        Dim buffer5() As Byte = System.IO.File.ReadAllBytes("sales\" & thisdate & ".overview")
        Dim st5 As IO.Stream = FTP5.GetRequestStream
        st5.Write(buffer5, 0, buffer5.Length)
        st5.Close()
        st5.Dispose()

        ' The breakdown goes to a URL built from config value 1, not the fixed path used for the
        ' overview. Editing that value moves this upload and the folder creation below.
        Dim FTP3 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/salesdata/" & index(5) & "/" & index(5) & thisdate & ".breakdown"), System.Net.FtpWebRequest)

        FTP3.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP3.Method = System.Net.WebRequestMethods.Ftp.UploadFile
        Dim buffer6() As Byte = System.IO.File.ReadAllBytes("sales\" & thisdate & ".breakdown")
        ' Same one-shot send as the overview: read the whole file, write it, then close the
        ' request stream.
        Dim st6 As IO.Stream = FTP3.GetRequestStream
        st6.Write(buffer6, 0, buffer6.Length)
        st6.Close()
        st6.Dispose()



        ' Counts running updater processes. The loop below only tallies the array's length.
        Dim updaterprocesses As Process() = Diagnostics.Process.GetProcessesByName("barbershopupdater")

        iCount2 = 0
        For p As Integer = 0 To (updaterprocesses.Count) - 1
            iCount2 = iCount2 + 1
        Next

        ' Starts the updater only when none is running and this is a normal start (i = 1). On the
        ' install path i is 0, so nothing is launched.
        If iCount2 < 1 And i = 1 Then
            System.Diagnostics.Process.Start("barbershopupdater")
        End If


        ' Shows the store number, config value 5.
        TextBox7.Text = index(5)


        ' Each block from here asks the server to create one per-store folder under the path from
        ' config value 1. The folders are notepad, employees, bonus, stockreplenishmentcost,
        ' cashdrops, clerkbreakdown, loggedin, customers, deliveries, discountcodes, licence,
        ' salesdata, stocktakes and nosale. Every call runs on every start; a WebException, such
        ' as the folder already existing, is caught and ignored.
        Dim FTP8 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/notepad/" & index(5) & "/"), System.Net.FtpWebRequest)
        FTP8.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP8.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        ' The response is opened and disposed at once; only whether the request throws matters
        ' here.
        Try

            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP8.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 
            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then


            End If

        End Try


        Dim FTP9 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/employees/" & index(5) & "/"), System.Net.FtpWebRequest)
        FTP9.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP9.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        Try

            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP9.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 


            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then


            End If

        End Try

        Dim FTP11 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/bonus/" & index(5) & "/"), System.Net.FtpWebRequest)
        FTP11.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP11.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        Try

            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP11.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 


            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then


            End If

        End Try

        Dim FTP12 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/stockreplenishmentcost/" & index(5) & "/"), System.Net.FtpWebRequest)
        FTP12.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP12.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        Try

            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP12.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 


            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then


            End If

        End Try


        Dim FTP13 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/cashdrops/" & index(5) & "/"), System.Net.FtpWebRequest)
        FTP13.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP13.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        Try

            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP13.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 


            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then


            End If

        End Try

        Dim FTP4 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/clerkbreakdown/" & index(5) & "/"), System.Net.FtpWebRequest)
        FTP4.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP4.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        Try

            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP4.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 


            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then


            End If

        End Try

        Dim FTP2 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/loggedin/" & index(5) & "/"), System.Net.FtpWebRequest)
        FTP2.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP2.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        Try

            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP2.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 


            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then


            End If

        End Try


        Dim FTP15 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/customers/" & index(5) & "/"), System.Net.FtpWebRequest)
        FTP15.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP15.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        Try

            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP15.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 


            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then

            End If

        End Try

        Dim FTP16 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/deliveries/" & index(5) & "/"), System.Net.FtpWebRequest)
        FTP16.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP16.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        Try

            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP16.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 


            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then


            End If

        End Try

        Dim FTP22 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/discountcodes/" & index(5) & "/"), System.Net.FtpWebRequest)
        FTP22.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP22.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        Try

            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP22.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 


            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then


            End If

        End Try

        Dim FTP7 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/licence/" & index(5) & "/"), System.Net.FtpWebRequest)
        FTP7.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP7.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        Try
            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP7.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 


            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then

            End If

        End Try

        ' The salesdata folder is requested after the two uploads above. On a fresh server those
        ' uploads depend on the folder made during install.
        Dim FTP18 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/salesdata/" & index(5) & "/"), System.Net.FtpWebRequest)
        FTP18.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP18.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        Try

            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP18.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 


            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then


            End If

        End Try

        Dim FTP19 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/stocktakes/" & index(5) & "/"), System.Net.FtpWebRequest)
        FTP19.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP19.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        Try

            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP19.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 


            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then


            End If

        End Try

        Dim FTP6 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/nosale/" & index(5) & "/"), System.Net.FtpWebRequest)
        FTP6.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
        FTP6.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory
        Try

            'Get the FtpWebResponse of the request'
            Using resp As System.Net.FtpWebResponse = DirectCast(FTP6.GetResponse(), System.Net.FtpWebResponse)

            End Using

        Catch ex As System.Net.WebException

            ' directory already exists ' 


            Dim response As System.Net.FtpWebResponse = DirectCast(ex.Response, System.Net.FtpWebResponse)

            If response.StatusCode = System.Net.FtpStatusCode.ActionNotTakenFileUnavailable Then


            End If

        End Try


        ' Repeats the Button13 rule applied right after the config was read. index has not changed
        ' in between, so the result is the same.
        If index(240) = "N" Then
            Button13.Visible = False
        End If
        If index(240) = "Y" Then
            Button13.Visible = True
        End If

        'download the licence file for this store

        Dim read1(1023) As Byte
        Dim bytesread1 As Integer
        Dim fileStreamsaveassaveass1 As System.IO.Stream
        Dim totalBytes1 As Integer = 0
        Dim queryString = ""
        Dim actionPage = ""
        Dim icounter As Integer = 0
        Dim Myfilecount As Integer = 0
        Dim fileslocalcount As Integer = 0
        Dim nameremoveservers As String
        Dim currentlymarkingservers As String
        Dim filecounter As Integer = 0



        ' Errors in the licence download are swallowed like the others. The StreamReader below
        ' opens the local file unconditionally, so a failed download raises there.
        Try
            Dim requestFileDownloadSaveAs1 As System.Net.FtpWebRequest
            ' Fetches the licence from a fixed path, under a folder and file named by the store;
            ' store 001 reads licence/001/001.licence.
            requestFileDownloadSaveAs1 = System.Net.WebRequest.Create("ftp://ftp.pos-vendor.example/web/sales/licence/" & index(5) & "/" & index(5) & ".licence")

            requestFileDownloadSaveAs1.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            requestFileDownloadSaveAs1.Method = System.Net.WebRequestMethods.Ftp.DownloadFile
            Dim ftpStream1 As IO.Stream = requestFileDownloadSaveAs1.GetResponse.GetResponseStream


            fileStreamsaveassaveass1 = System.IO.File.Create(index(5) & ".licence")

            ' Same copy loop as the other downloads: start the counter at 1, stop when Read
            ' returns 0, and write only the bytes actually read.
            bytesread1 = 1
            Do While bytesread1 > 0
                bytesread1 = ftpStream1.Read(read1, 0, 1024)
                If bytesread1 > 0 Then
                    fileStreamsaveassaveass1.Write(read1, 0, bytesread1)
                    totalBytes1 = totalBytes1 + bytesread1

                    Application.DoEvents()
                End If
            Loop

            fileStreamsaveassaveass1.Close()
            ftpStream1.Close()


        Catch ex As Exception

        End Try


        Dim ir As Integer = 1

        Dim licencedate As String = ""

        ' Only the last line of the file is kept as the expiry date. A file listing several dates
        ' is governed by its final line.
        Dim sReader66 As New IO.StreamReader(index(5) & ".licence")
        Do While sReader66.Peek >= 0
            licencedate = sReader66.ReadLine
            ir = ir + 1
        Loop
        sReader66.Close()

        TextBox8.Text = licencedate

        ' The local licence copy is removed as soon as its date has been copied into TextBox8.
        System.IO.File.Delete(index(5) & ".licence")

        Dim licence As Date
        ' CDate parses the text with the current culture, so the server must store the date in a
        ' form that culture accepts.
        licence = CDate(TextBox8.Text)
        ' Formats now as dd/MM/yyyy and parses it back, which drops the time of day and leaves
        ' midnight today for a date-only comparison.
        Dim today2 As Date = CDate(String.Format("{0:dd/MM/yyyy}", DateTime.Now))
        ' Compare is above 0 only when today is after the licence date. A licence dated today
        ' still runs; the next day shows the expiry message and exits.
        If DateTime.Compare(today2, licence) > 0 Then
            MsgBox("Your licence to use this software has expired, please telephone 01632 960000 or E-mail LICENCE@POS-VENDOR.EXAMPLE to extend your licence.")
            Application.Exit()

        End If


        ' Shown only here, after every start-up check has been passed.
        Me.Visible = True

    End Sub


    ''' <summary>
    ''' Exit button. After a Yes, it reloads the config and pushes today's sales files. It then
    ''' blocks the exit while undropped cash remains and sends the user to the cash drop form
    ''' instead. Otherwise it warns about clerks still logged in and closes the updater before
    ''' quitting.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click


        Dim result As Integer = MessageBox.Show("Do you want to exit the program?", "Exit program?", MessageBoxButtons.YesNo)

        If result = DialogResult.No Then
            Return

        ElseIf result = DialogResult.Yes Then

            Dim doubleround As Decimal
            Dim thisday = Date.Now().ToString("ddMMyyyy")

            Dim ix As Integer = 1
            ' Reloaded so the FTP URLs use the config as it is now, which may differ from the copy
            ' read in Load.
            Dim sReader11 As New IO.StreamReader("storeconfig.cfg")
            Do While sReader11.Peek >= 0
                index(ix) = sReader11.ReadLine
                ix = ix + 1
            Loop
            sReader11.Close()

            'upload todays sales overview to server as it may not exist due to non sales
            'today or clerks not logging out at the end of the day of trade.
            ' A failed upload is skipped: the files stay in sales/ and are sent again at the next upload.
            On Error Resume Next

            ' Same overview and breakdown uploads as in Load, built from config values 1 and 5 and
            ' the current date.
            Dim FTP20 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/salesdata/" & index(5) & "/" & index(5) & thisday & ".overview"), System.Net.FtpWebRequest)
            FTP20.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            FTP20.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            Dim buffer10() As Byte = System.IO.File.ReadAllBytes("sales\" & thisday & ".overview")
            Dim st10 As IO.Stream = FTP20.GetRequestStream
            st10.Write(buffer10, 0, buffer10.Length)
            st10.Close()
            st10.Dispose()

            Dim FTP19 As System.Net.FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." & index(1) & "/salesdata/" & index(5) & "/" & index(5) & thisday & ".breakdown"), System.Net.FtpWebRequest)
            FTP19.Credentials = New System.Net.NetworkCredential("FTP_USERNAME", "FTP_PASSWORD")
            FTP19.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            Dim buffer9() As Byte = System.IO.File.ReadAllBytes("sales\" & thisday & ".breakdown")
            Dim st9 As IO.Stream = FTP19.GetRequestStream
            st9.Write(buffer9, 0, buffer9.Length)
            st9.Close()
            st9.Dispose()
            ' Turns normal exception handling back on, so errors after the uploads are raised
            ' again.
            On Error GoTo 0

            Dim today As Date = Date.Today
            Dim my_file As String = today.ToString("ddMMyyyy")
            doubleround = 0

            Dim i As Integer = 1

            If System.IO.File.Exists("cashdrops/cashdrop" & my_file & ".info") Then
                Dim sReader As New IO.StreamReader("cashdrops/cashdrop" & my_file & ".info")
                Do While sReader.Peek >= 0


                    ' Converting each line to Decimal needs every line to be a number. A blank or
                    ' text line would raise here.
                    Dim t As Decimal = sReader.ReadLine
                    doubleround = doubleround + t

                    i = i + 1


                Loop

                sReader.Close()
            End If

            Dim totalsales2 As String
            Dim totalround As String
            ' Expects today's overview to exist, which Load ensures for the day it started. It is
            ' read as UTF-32 like the running total display.
            totalsales2 = My.Computer.FileSystem.ReadAllText("sales/" & thisday & ".overview", System.Text.Encoding.UTF32)

            totalround = totalsales2
            ' totalround is a String, so this line converts it to a number, subtracts the drops
            ' and stores the result back as text. FormatNumber then rounds to two places: overview
            ' 120.50 minus drops 120.00 leaves 0.50.
            totalround -= CDbl(doubleround)
            totalround = FormatNumber(totalround, 2)


            ' Anything from one penny up counts as undropped cash. 0.50 sends the user to Form13,
            ' while 0.00 or a negative result (more dropped than taken) lets the exit go on.
            If totalround > 0.0099 Then

                MsgBox("Amount to Cash Drop for the days trading is £" & totalround & " - Please Cash Drop this amount first, then exit the program once done." & System.Environment.NewLine & System.Environment.NewLine & "Click OK to go to the Cashdrop screen now.")
                ' The program stays running with the cash drop form open. The user must press exit
                ' again after dropping.
                Me.Hide()
                Form13.Show()

            Else

                Dim clerkstatus1 As String
                Dim clerkstatus2 As String
                Dim clerkstatus3 As String
                Dim clerkstatus4 As String

                Dim sReaderq As StreamReader
                ' Each clerk file's first line is its status. Only the exact text TRUE counts as
                ' logged in, so an empty file reads as Nothing and passes.
                sReaderq = New StreamReader("loggedin/clerk1.logged")
                clerkstatus1 = sReaderq.ReadLine

                sReaderq.Close()

                Dim sReaderz As StreamReader
                sReaderz = New StreamReader("loggedin/clerk2.logged")
                clerkstatus2 = sReaderz.ReadLine

                sReaderz.Close()

                Dim sReadery As StreamReader
                sReadery = New StreamReader("loggedin/clerk3.logged")
                clerkstatus3 = sReadery.ReadLine

                sReadery.Close()

                Dim sReaderx As StreamReader
                sReaderx = New StreamReader("loggedin/clerk4.logged")
                clerkstatus4 = sReaderx.ReadLine

                sReaderx.Close()

                ' One warning covers all four clerks, and it appears if any one of them is still
                ' marked TRUE.
                If clerkstatus1 = "TRUE" Or clerkstatus2 = "TRUE" Or clerkstatus3 = "TRUE" Or clerkstatus4 = "TRUE" Then
                    Dim result5 As Integer = MessageBox.Show("There are still members of staff logged in. Do you really wish to exit without logging them out?", "Warning", MessageBoxButtons.YesNo)

                    ' No cancels the whole exit. Yes falls through to closing the updater and
                    ' quitting.
                    If result5 = DialogResult.No Then
                        Return
                    ElseIf result5 = DialogResult.Yes Then

                    End If
                End If

                'check to see if barbershopupdater is running. If so, close it down, otherwise you cant update it.

                Dim correctprocesses As Process() = Diagnostics.Process.GetProcessesByName("barbershopupdater")

                ' CloseMainWindow asks each updater process to close its main window and returns
                ' without waiting for the process to end.
                For p As Integer = 0 To correctprocesses.Count - 1
                    correctprocesses(p).CloseMainWindow()
                Next

                ' Reached only when no cash is left to drop and either nobody is logged in or the
                ' user chose to exit anyway.
                Application.Exit()

            End If


        End If


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Me.Hide()
        Form2.Show()


    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs)
        Me.Hide()
        Form2.Show()


    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs)
        Me.Hide()
        Form2.Show()

    End Sub

    ''' <summary>
    ''' Menu buttons with a Handles clause follow one pattern: hide this form, then show the target
    ''' form, here Form3.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.Hide()
        Form3.Show()

    End Sub

    ''' <summary>
    ''' Opens Form4 the same way, by hiding this form first.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Me.Hide()
        Form4.Show()

    End Sub



    Private Sub Button13_Click(sender As Object, e As EventArgs)


    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
        Me.Hide()
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Wired Button1 handler: hides the menu and opens Form2.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        Form2.Show()

    End Sub


    ''' <summary>
    ''' Opens Form6 after hiding the menu.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Me.Hide()
        Form6.Show()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs)
        Me.Hide()
        Form7.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Me.Hide()
        Form10.Show()
    End Sub

    ''' <summary>
    ''' Network watch driven by the CheckNetConnection timer. When the network is gone, it shows
    ''' Form11, hides each listed form that is visible and records a code in current. When the
    ''' network is back, it closes Form11 and shows the recorded form again. If Form13 is open when
    ''' the cable is pulled, current becomes 13, and the first tick after reconnection shows Form13
    ''' and resets current to 0.
    ''' </summary>
    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs) Handles CheckNetConnection.Tick


        If My.Computer.Network.IsAvailable = True Then

            ' Closed on every tick while connected, whether or not it is currently showing.
            Form11.Close()

            ' 0 is the idle state, so nothing is reshown. Codes 1, 2, 3, 4, 6, 7, 9, 10, 12 and 13
            ' map to this form and the forms below.
            If current = 0 Then


            ElseIf current = 1 Then
                ' Code 1 is this menu form, hidden by an earlier outage.
                Me.Show()
                current = 0
            End If

            If current = 2 Then
                Form2.Show()
                current = 0
            End If

            If current = 3 Then
                Form3.Show()
                current = 0
            End If

            If current = 4 Then
                Form4.Show()
                current = 0
            End If

            If current = 6 Then
                Form6.Show()
                current = 0
            End If

            If current = 7 Then
                Form7.Show()
                current = 0
            End If

            If current = 9 Then
                Form9.Show()
                current = 0
            End If


            If current = 10 Then
                Form10.Show()
                current = 0
            End If

            If current = 12 Then
                Form12.Show()
                current = 0
            End If

            If current = 13 Then
                Form13.Show()
                current = 0
            End If

        Else

            ' The checks run in a fixed order and each visible form overwrites current, so the
            ' code kept is that of the last visible form in this order.
            Form11.Show()

            ' This form uses code 1. Forms not checked here are left as they are.
            If Me.Visible = True Then
                current = 1
                Me.Hide()
            End If

            If Form2.Visible = True Then
                current = 2
                Form2.Hide()
            End If

            If Form3.Visible = True Then
                current = 3
                Form3.Hide()
            End If

            If Form4.Visible = True Then
                current = 4
                Form4.Hide()
            End If

            If Form6.Visible = True Then
                current = 6
                Form6.Hide()
            End If

            If Form7.Visible = True Then
                current = 7
                Form7.Hide()
            End If


            If Form9.Visible = True Then
                current = 9
                Form9.Hide()
            End If

            If Form10.Visible = True Then
                current = 10
                Form10.Hide()
            End If


            If Form12.Visible = True Then
                current = 12
                'form12 is  bug report screen 
                Form12.Hide()
            End If


            If Form13.Visible = True Then
                current = 13
                Form13.Hide()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Opens the cash drop form, the same Form13 that Button11_Click sends the user to when cash is
    ''' left.
    ''' </summary>
    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Hide()
        Form13.Show()

        If My.Computer.FileSystem.FileExists("cashdrop.info") Then

        End If

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged

    End Sub

    ''' <summary>
    ''' Timer refresh of the running total. The date file name is recomputed on each tick, so after
    ''' midnight the box switches to the new day's overview and shows £0 until that file exists.
    ''' </summary>
    Private Sub UpdateTotalSales_Tick(sender As Object, e As EventArgs) Handles UpdateTotalSales.Tick

        'check to see if file 'salesoverview' exists which is an integer file
        ' used to log number of sales in currently trading day. 


        Dim x As String
        Dim today3 As Date = Date.Today
        Dim my_file As String = today3.ToString("ddMMyyyy")

        If System.IO.File.Exists("sales/" & my_file & ".overview") Then
            ' Read as UTF-32 text like the start-up read in Load, and shown with a pound sign in
            ' front.
            x = My.Computer.FileSystem.ReadAllText("sales/" & my_file & ".overview", System.Text.Encoding.UTF32)
        Else
            x = "0"
        End If

        TextBox3.Text = "£" & x

    End Sub

    Private Sub Button13_Click_1(sender As Object, e As EventArgs)


    End Sub

    ''' <summary>
    ''' Shuts the PC down when a tick falls between 06:45:00 and 07:00:00 inclusive. shutdown -s -t
    ''' 00 means shut down with no delay. A tick at 06:52 starts the shutdown; a tick at 07:01 does
    ''' nothing.
    ''' </summary>
    Private Sub ShutdownPC_Tick(sender As Object, e As EventArgs) Handles ShutdownPC.Tick


        If DateTime.Now.TimeOfDay >= New TimeSpan(6, 45, 0) AndAlso DateTime.Now.TimeOfDay <= New TimeSpan(7, 0, 0) Then

            System.Diagnostics.Process.Start("shutdown", "-s -t 00")
        Else

        End If


    End Sub

    Private Sub Button13_Click_2(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Wired Button13 handler: opens Form8. Load shows or hides the button from config value 240.
    ''' </summary>
    Private Sub Button13_Click_3(sender As Object, e As EventArgs) Handles Button13.Click
        Me.Hide()
        Form8.Show()

    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs)


    End Sub

    ''' <summary>
    ''' Sends an empty string through myPrinter, which prints one blank page on the fixed printer.
    ''' </summary>
    Private Sub Button14_Click_1(sender As Object, e As EventArgs)


        Dim printer As New myPrinter()
        printer.prt("")


    End Sub

    Private Sub Button14_Click_2(sender As Object, e As EventArgs)

        Me.Hide()
        Form10.Show()

    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs)
        Form15.Show()


    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs)


        Form17.Show()

        Me.Hide()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Wired Button15 handler: shows Form19 first, then hides the menu.
    ''' </summary>
    Private Sub Button15_Click_1(sender As Object, e As EventArgs) Handles Button15.Click

        Form19.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Shows Form18, then hides the menu.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Form18.Show()
        Me.Hide()

    End Sub

    Private Sub Button16_Click_1(sender As Object, e As EventArgs)
        Me.Hide()
        Form20.Show()

    End Sub

    ''' <summary>
    ''' Hides the menu and opens Form21.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click


        Me.Hide()
        Form21.Show()
    End Sub

    ''' <summary>
    ''' Wired Button17 handler: opens Form10.
    ''' </summary>
    Private Sub Button17_Click_1(sender As Object, e As EventArgs) Handles Button17.Click

        Me.Hide()
        Form10.Show()

    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs)

        Form12.Show()
        'form12 is  bug report screen 
        Me.Hide()

    End Sub

    Private Sub Button4_Click_2(sender As Object, e As EventArgs)


        Me.Hide()
        Form12.Show()
    End Sub

    ''' <summary>
    ''' Wired Button4 handler: opens Form23.
    ''' </summary>
    Private Sub Button4_Click_3(sender As Object, e As EventArgs) Handles Button4.Click


        Me.Hide()
        Form23.Show()
    End Sub

    ''' <summary>
    ''' Prints one block of text on a printer chosen by name. The text is drawn at the top-left
    ''' corner of a single page.
    ''' </summary>
    Public Class myPrinter

        ''' <summary>
        ''' Set by prt just before printing, so the PrintPage handler can read it.
        ''' </summary>
        Friend TextToBePrinted As String

        Public Sub prt(ByVal text As String)
            ' The text is stored on the instance because the PrintPage event gives the handler no
            ' way to receive it directly.
            Me.TextToBePrinted = text
            Using pDoc As PrintDocument = New PrintDocument()
                ' The printer is chosen by name. The name matches the 209th config value written
                ' at install but is not read from the config.
                pDoc.PrinterSettings.PrinterName = "Epos New"
                ' Print raises PrintPage synchronously. The handler is attached only for this call
                ' and removed before the document is disposed.
                AddHandler pDoc.PrintPage, AddressOf PrintPageHandler
                pDoc.Print()
                RemoveHandler pDoc.PrintPage, AddressOf PrintPageHandler
            End Using
        End Sub

        ''' <summary>
        ''' Draws the whole text once at 0,0 and never sets HasMorePages, so output is always one
        ''' page. Text beyond the page edge does not appear.
        ''' </summary>
        Private Sub PrintPageHandler(ByVal sender As Object, ByVal args As PrintPageEventArgs)
            ' The font is built from the family name Arial Italic at 8 points. A regular-style
            ' copy of it is what actually draws the text.
            Dim printFont As Font = New Font("Arial Italic", 8)
            args.Graphics.DrawString(Me.TextToBePrinted, New Font(printFont, FontStyle.Regular), Brushes.Black, 0.0F, 0.0F)
        End Sub
    End Class

End Class
