' Runs the No Sale screen: on load it reads storeconfig.cfg into the shared index array, labels
' four clerk buttons and colours them from per-clerk logged-in files. Clicking a clerk button
' re-reads the config, applies the optional login and password checks, stores the clerk's name and
' switches the screen to reason entry. Button13 then sends a raw sequence to the configured
' printer, appends the reason to a daily no-sale file and the daily sales breakdown, and uploads
' both by FTP before returning to Form1. The nested myPrinter class prints a string through
' PrintDocument.
Option Explicit On
Imports System
Imports System.IO
Imports System.Net
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic
Public Class Form8

  ''' <summary>
  ''' Config lines by position: the first line of storeconfig.cfg goes in index(1), so slot 0 stays
  ''' empty and at most 999 lines fit. Entries used here are 1 and 5 for FTP paths, 78, 79, 82 and
  ''' 83 for clerk captions, 136 to 139 for clerk passwords, 141 and 252 as Y flags, and 209 for the
  ''' printer name.
  ''' </summary>
  Dim index(999) As String
  ''' <summary>
  ''' Set from the clicked clerk button's caption and written into both audit lines; Button13 is
  ''' only visible after a clerk handler has set it.
  ''' </summary>
  Dim clerkname As String
  ''' <summary>
  ''' ASCII escape character, placed at the start of the raw printer sequence in Button13_Click.
  ''' </summary>
  Const vbEsc As String = ChrW(27)

  ''' <summary>
  ''' Cancels the no sale and returns to Form1.
  ''' </summary>
  Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
    Me.Close()
    Form1.Show()
  End Sub

  Private Sub Form8_Load(sender As Object, e As EventArgs) Handles Me.Load
    ' The form stays hidden while the config and clerk status files are read, and is shown only
    ' once every button is labelled and coloured.
    Me.Hide()
    Dim loadindex As Integer = 1
    Dim config As New StreamReader("storeconfig.cfg")
    While (config.Peek() >= 0)
      index(loadindex) = config.ReadLine()
      loadindex = loadindex + 1
    End While
    config.Close()
    ' Reason entry and the confirm button stay hidden until a clerk is chosen.
    TextBox1.Visible = False
    TextBox2.Visible = False
    Button13.Visible = False
    Button16.Text = index(78)
    Button17.Text = index(79)
    Button18.Text = index(82)
    Button19.Text = index(83)
    ' The password boxes show only when entry 141 is Y.
    If Not index(141) = "Y" Then
      TextBox4.Visible = False
      TextBox5.Visible = False
      TextBox6.Visible = False
    End If
    'now check for logged in employees
    'clerk 1
    Dim logstatus1 As String
    ' Each clerk needs a loggedin/clerkN.logged file; only a first line of exactly TRUE turns the
    ' button green, and anything else, including an empty file, leaves it red. The clerk handlers
    ' later read this colour as the login state.
    Dim clerk1file As New StreamReader("loggedin/clerk1.logged")
    logstatus1 = clerk1file.ReadLine
    clerk1file.Close()
    If logstatus1 = "TRUE" Then
      Button16.BackColor = Color.Green
    Else
      Button16.BackColor = Color.Red
    End If
    'clerk 2
    Dim logstatus2 As String
    Dim clerk2file As New StreamReader("loggedin/clerk2.logged")
    logstatus2 = clerk2file.ReadLine
    clerk2file.Close()
    If logstatus2 = "TRUE" Then
      Button17.BackColor = Color.Green
    Else
      Button17.BackColor = Color.Red
    End If
    'clerk 3
    Dim logstatus3 As String
    Dim clerk3file As New StreamReader("loggedin/clerk3.logged")
    logstatus3 = clerk3file.ReadLine
    clerk3file.Close()
    If logstatus3 = "TRUE" Then
      Button18.BackColor = Color.Green
    Else
      Button18.BackColor = Color.Red
    End If
    'clerk 4
    Dim logstatus4 As String
    Dim clerk4file As New StreamReader("loggedin/clerk4.logged")
    logstatus4 = clerk4file.ReadLine
    clerk4file.Close()
    If logstatus4 = "TRUE" Then
      Button19.BackColor = Color.Green
    Else
      Button19.BackColor = Color.Red
    End If
    ' A slot named Unused is disabled and greyed, overriding the login colour, so it cannot be
    ' clicked.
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
    Me.Show()
    ' With passwords on, the cursor starts in the password box so the clerk can type before
    ' choosing a button.
    If index(141) = "Y" Then
      TextBox6.Focus()
    End If
  End Sub

  Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
    Dim indexno As Integer = 1
    ' Re-read so the printer and FTP entries match the current config file.
    Dim config As New StreamReader("storeconfig.cfg")
    While (config.Peek() >= 0)
      index(indexno) = config.ReadLine()
      indexno = indexno + 1
    End While
    config.Close()
    ' An empty reason only shows a prompt; the form still closes below, so the no sale is
    ' abandoned.
    If TextBox1.Text = "" Then
      MsgBox("Please enter a reason for the No Sale.")
    Else
      Dim BS As Char = Chr(2)
      ' The bytes go straight to the printer named in entry 209 through RawPrinter, not through
      ' PrintDocument.
      Dim text As String = vbEsc & "p" & BS & Chr(250)
      Dim printerName As String = index(209)
      RawPrinter.PrintRaw(printerName, text)
      MsgBox("'No Sale' recorded in audit log.")
      'write details to file ... LOGIC: see if file exists. if file exists, open, write && close. if file not exists, create object & add blank, close, write to file
      Dim tdate As Date = Today
      ' Day, month and four-digit year with no separators, so each calendar day has one nosale
      ' file and one breakdown file, and later no sales that day append to the same files.
      Dim filedate As String = tdate.ToString("ddMMyyyy")
      ' Creates the daily file empty if absent, so the append below always opens an existing file.
      If System.IO.File.Exists("nosale\" + filedate + ".nosale") = False Then
        Dim objFile As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter("nosale\" + filedate + ".nosale", True)
        objFile.Close()
      End If
      Dim buildfile As StreamWriter = System.IO.File.AppendText("nosale\" + filedate + ".nosale")
      ' One line per no sale: clerk caption, time of day and the typed reason.
      buildfile.WriteLine("No Sale performed by " + clerkname + " at " + TimeOfDay + ". Reason: " + TextBox1.Text)
      buildfile.Close()
      'added audit log to save sales file
      Dim salerecord As StreamWriter = System.IO.File.AppendText("sales/" + filedate + ".breakdown")
      salerecord.WriteLine("No Sale performed by " + clerkname + " at " + TimeOfDay + ". Reason: " + TextBox1.Text)
      salerecord.Close()
      'upload new file to website
      ' A failed upload is skipped, and the form closes: both files keep every line and go up
      ' whole at the next no sale.
      On Error Resume Next
      ' Host is ftp. followed by entry 1; the file goes into the nosale folder under entry 5 with
      ' the same daily name.
      Dim request As FtpWebRequest = DirectCast(WebRequest.Create("ftp://" + "ftp." + index(1) + "/nosale/" + index(5) + "/" + filedate + ".nosale"), FtpWebRequest)
      request.Credentials = New NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")
      request.Method = WebRequestMethods.Ftp.UploadFile
      Dim fileContents As Byte() = System.IO.File.ReadAllBytes("nosale\" + filedate + ".nosale")
      Dim ftpStream As IO.Stream = request.GetRequestStream
      ftpStream.Write(fileContents, 0, fileContents.Length)
      ftpStream.Close()
      ftpStream.Dispose()
      ' The breakdown upload uses the salesdata folder and also puts entry 5 in front of the file
      ' name.
      Dim request1 As FtpWebRequest = DirectCast(WebRequest.Create("ftp://" + "ftp." + index(1) + "/salesdata/" + index(5) + "/" + index(5) + filedate + ".breakdown"), FtpWebRequest)
      request1.Credentials = New NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")
      request1.Method = WebRequestMethods.Ftp.UploadFile
      Dim fileContents1 As Byte() = System.IO.File.ReadAllBytes("sales\" & filedate & ".breakdown")
      Dim ftpStream1 As IO.Stream = request1.GetRequestStream
      ftpStream1.Write(fileContents1, 0, fileContents1.Length)
      ftpStream1.Close()
      ftpStream1.Dispose()
    End If
    ' Reached with or without a reason, and after any upload errors are passed over.
    Me.Close()
    Form1.Show()
  End Sub

  Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
    ' Only the typed text is uppercased, so the stored password in entry 136 matches only if it is
    ' uppercase in the config.
    TextBox6.Text = TextBox6.Text.ToUpper()
    Dim indexno As Integer = 1
    Dim config As New StreamReader("storeconfig.cfg")
    While (config.Peek() >= 0)
      index(indexno) = config.ReadLine()
      indexno = indexno + 1
    End While
    config.Close()
    ' When entry 252 is Y, a red button (set on load) means not logged in, and the clerk is sent
    ' to Form19 instead.
    If index(252) = "Y" Then 'check if log in required
      If Button16.BackColor = Color.Red Then 'not logged in
        MsgBox("You are not currently logged in. Please log in before performing a no sale.")
        Me.Close()
        Form19.Show()
        Exit Sub 'Exit Sub------------------------------------------------------------------------------------------------------
      End If
    End If
    ' The empty Then branch means no password is checked unless entry 141 is Y.
    If Not index(141) = "Y" Then
    Else
      If Not TextBox6.Text = index(136) Then
        MsgBox("Wrong password")
        Me.Close()
        Form1.Show()
        Exit Sub
      End If
    End If
    ' Switches to reason entry: the clerk buttons and password boxes hide, and the reason box and
    ' Button13 appear.
    Button16.Visible = False
    Button17.Visible = False
    Button18.Visible = False
    Button19.Visible = False
    TextBox1.Visible = True
    TextBox2.Visible = True
    Button13.Visible = True
    TextBox4.Visible = False
    TextBox5.Visible = False
    TextBox6.Visible = False
    ' The caption came from config entry 78 on load.
    clerkname = Button16.Text
    TextBox1.Focus()
  End Sub

  ''' <summary>
  ''' Same steps as Button16_Click for the second clerk, checking password entry 137.
  ''' </summary>
  Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
    TextBox6.Text = TextBox6.Text.ToUpper()
    Dim indexno As Integer = 1
    Dim config As New StreamReader("storeconfig.cfg")
    While (config.Peek() >= 0)
      index(indexno) = config.ReadLine()
      indexno = indexno + 1
    End While
    config.Close()
    If index(252) = "Y" Then 'check if log in required
      If Button17.BackColor = Color.Red Then 'not logged in
        MsgBox("You are not currently logged in. Please log in before performing a no sale.")
        Me.Close()
        Form19.Show()
        Exit Sub 'Exit Sub------------------------------------------------------------------------------------------------------
      End If
    End If
    If Not index(141) = "Y" Then
    Else
      If Not TextBox6.Text = index(137) Then
        MsgBox("Wrong password")
        Me.Close()
        Form1.Show()
        Exit Sub
      End If
    End If
    Button16.Visible = False
    Button17.Visible = False
    Button18.Visible = False
    Button19.Visible = False
    TextBox1.Visible = True
    TextBox2.Visible = True
    Button13.Visible = True
    TextBox4.Visible = False
    TextBox5.Visible = False
    TextBox6.Visible = False
    clerkname = Button17.Text
    TextBox1.Focus()
  End Sub

  ''' <summary>
  ''' Same steps as Button16_Click for the third clerk, checking password entry 138.
  ''' </summary>
  Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
    TextBox6.Text = TextBox6.Text.ToUpper()
    Dim indexno As Integer = 1
    Dim config As New StreamReader("storeconfig.cfg")
    While (config.Peek() >= 0)
      index(indexno) = config.ReadLine()
      indexno = indexno + 1
    End While
    config.Close()
    If index(252) = "Y" Then 'check if log in required
      If Button18.BackColor = Color.Red Then 'not logged in
        MsgBox("You are not currently logged in. Please log in before performing a no sale.")
        Me.Close()
        Form19.Show()
        Exit Sub 'Exit Sub------------------------------------------------------------------------------------------------------
      End If
    End If
    If Not index(141) = "Y" Then
    Else
      If Not TextBox6.Text = index(138) Then
        MsgBox("Wrong password")
        Me.Close()
        Form1.Show()
        Exit Sub
      End If
    End If
    Button16.Visible = False
    Button17.Visible = False
    Button18.Visible = False
    Button19.Visible = False
    TextBox1.Visible = True
    TextBox2.Visible = True
    Button13.Visible = True
    TextBox4.Visible = False
    TextBox5.Visible = False
    TextBox6.Visible = False
    clerkname = Button18.Text
    TextBox1.Focus()
  End Sub

  ''' <summary>
  ''' Same steps as Button16_Click for the fourth clerk, checking password entry 139.
  ''' </summary>
  Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
    TextBox6.Text = TextBox6.Text.ToUpper()
    Dim indexno As Integer = 1
    Dim config As New StreamReader("storeconfig.cfg")
    While (config.Peek() >= 0)
      index(indexno) = config.ReadLine()
      indexno = indexno + 1
    End While
    config.Close()
    If index(252) = "Y" Then 'check if log in required
      If Button19.BackColor = Color.Red Then 'not logged in
        MsgBox("You are not currently logged in. Please log in before performing a no sale.")
        Me.Close()
        Form19.Show()
        Exit Sub 'Exit Sub------------------------------------------------------------------------------------------------------
      End If
    End If
    If Not index(141) = "Y" Then
    Else
      If Not TextBox6.Text = index(139) Then
        MsgBox("Wrong password")
        Me.Close()
        Form1.Show()
        Exit Sub
      End If
    End If
    Button16.Visible = False
    Button17.Visible = False
    Button18.Visible = False
    Button19.Visible = False
    TextBox1.Visible = True
    TextBox2.Visible = True
    Button13.Visible = True
    TextBox4.Visible = False
    TextBox5.Visible = False
    TextBox6.Visible = False
    clerkname = Button19.Text
    TextBox1.Focus()
  End Sub

  ''' <summary>
  ''' Toggles Form16: shows it when hidden, closes it when visible.
  ''' </summary>
  Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
    If Form16.Visible = False Then
      Form16.Show()
      Exit Sub
    Else
      Form16.Close()
    End If
  End Sub
  ''' <summary>
  ''' Prints plain text on a fixed printer; prt stores the text in a field that the PrintPage
  ''' handler reads.
  ''' </summary>
  Public Class myPrinter
    Public Sub prt(ByVal text As String)
      TextToBePrinted = text
      Dim pd As New PrintDocument
      Using pd
        ' The printer name is fixed here, not read from config entry 209.
        pd.PrinterSettings.PrinterName = "Epos New"
        AddHandler pd.PrintPage, AddressOf PrintPageHandler
        pd.Print()
        ' Detaching after each print stops a later prt call on the same instance from drawing the
        ' text twice.
        RemoveHandler pd.PrintPage, AddressOf PrintPageHandler
      End Using
    End Sub
    Friend TextToBePrinted As String
    ''' <summary>
    ''' Draws the whole string once at the page's top-left; HasMorePages is left false, so only one
    ''' page prints.
    ''' </summary>
    Private Sub PrintPageHandler(ByVal sender As Object, _
                                 ByVal args As PrintPageEventArgs)
      ' The drawing font is the Regular style of this family at 8 points.
      Dim printFont As Font = New Font("Arial Italic", 8)
      With args
        .Graphics.DrawString(TextToBePrinted, _
        New Font(printFont, FontStyle.Regular), _
        Brushes.Black, 0, 0)
      End With
    End Sub
  End Class
End Class
