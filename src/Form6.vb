' Records a stock delivery against the settings file storeconfig.cfg, which each handler reads
' line by line into the shared index array, so array slot n holds line n of the file. On load the
' form fills an item list from name and price lines, a quantity list from 1 to 24, and a delivery
' number box. Each Button3 click adds the chosen quantity to the chosen item's stock line, logs
' the addition in ListBox1 and rewrites the whole settings file. Button1 then turns that log into
' a timestamped .delivery file, uploads it by FTP, deletes the local copy and returns to Form1.
Imports System.Net
Imports System.IO
Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds slots 0 to 999, and every reader fills it from slot 1, so slot 0 is never used. The
    ''' settings file must have at most 999 lines, or the read loops run past the array's upper
    ''' bound.
    ''' </summary>
    Private index(999) As String

    ''' <summary>
    ''' Gives the form's window class a fixed style value when the window is created.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' This assignment replaces the class style from the base class instead of adding to
            ' it.
            cp.ClassStyle = &H208
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Saves and uploads the delivery log, then closes this form and shows Form1. The log file is
    ''' written, uploaded and deleted only when at least one item was added.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim x As Integer = 1

        ' The config is read again here because index(1) and index(5) are needed to build the file
        ' name and the FTP path.
        Dim r As StreamReader = New StreamReader("storeconfig.cfg")

        While r.Peek() >= 0
            index(x) = r.ReadLine
            x = x + 1
        End While

        r.Close()

        ' With an empty log no file is created or sent, and the form just closes.
        If ListBox1.Items.Count > 0 Then
            ' The local file name joins index(5), the delivery number box and the extension; for
            ' example index(5) "S1" and box "41" give "S141.delivery".
            Using outputFile As New StreamWriter(index(5) & TextBox48.Text & ".delivery")
                ' The first line is the current date and time, and each log entry follows on its
                ' own line.
                outputFile.WriteLine(DateTime.Now)
                For Each line As Object In ListBox1.Items
                    outputFile.WriteLine(line)
                Next
                outputFile.Close()
            End Using

            Dim ftpReq As FtpWebRequest = DirectCast(System.Net.WebRequest.Create("ftp://ftp." + index(1) + "deliveries//" + index(5) + "/" + index(5) + TextBox48.Text + ".delivery"), System.Net.FtpWebRequest)
            ftpReq.Credentials = New NetworkCredential("shopsupport.example", "FTP_PASSWORD_PLACEHOLDER")
            ftpReq.Method = WebRequestMethods.Ftp.UploadFile

            ' The Using block has closed the writer by now, so every written line is on disk
            ' before the bytes are read back for upload.
            Dim fileContents() As Byte = File.ReadAllBytes(index(5) & TextBox48.Text & ".delivery")

            Dim ftpStream As Stream = ftpReq.GetRequestStream()
            ftpStream.Write(fileContents, 0, fileContents.Length)

            ftpStream.Close()
            ftpStream.Dispose()


            ' The delete runs only after the upload stream closes; if the FTP request throws, the
            ' local file and this form both stay.
            System.IO.File.Delete(index(5) & TextBox48.Text & ".delivery")
        End If

        ' Form1 is shown after this form closes, so the main screen comes back only once the
        ' upload step has finished or been skipped.
        Me.Close()
        Form1.Show()
    End Sub

    ''' <summary>
    ''' Prepares the form from the settings file. The border setting, item list, delivery number and
    ''' default selections all come from slots read here.
    ''' </summary>
    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MaximizeBox = False
        Me.MinimizeBox = False

        Dim x As Integer = 1

        Dim r As StreamReader = New StreamReader("storeconfig.cfg")

        While r.Peek() >= 0
            index(x) = r.ReadLine
            x = x + 1
        End While

        r.Close()

        If index(208) = "N" Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If

        ' Shows the stored delivery number, which Button1 uses in the file name and Button3 uses
        ' to work out the next number.
        TextBox48.Text = index(149)

        ' Each entry is a name line, a pound sign and a price line. The order of these fifteen
        ' entries must match the SelectedIndex cases in Button3_Click, which map positions 0 to 14
        ' to stock lines.
        ComboBox1.Items.Add(index(7) & " £" & index(9))
        ComboBox1.Items.Add(index(11) & " £" & index(13))
        ComboBox1.Items.Add(index(15) & " £" & index(17))
        ComboBox1.Items.Add(index(14) & " £" & index(89))
        ComboBox1.Items.Add(index(16) & " £" & index(91))
        ComboBox1.Items.Add(index(86) & " £" & index(93))
        ComboBox1.Items.Add(index(87) & " £" & index(95))
        ComboBox1.Items.Add(index(88) & " £" & index(97))
        ComboBox1.Items.Add(index(187) & " £" & index(194))
        ComboBox1.Items.Add(index(188) & " £" & index(195))
        ComboBox1.Items.Add(index(189) & " £" & index(196))
        ComboBox1.Items.Add(index(190) & " £" & index(197))
        ComboBox1.Items.Add(index(191) & " £" & index(198))
        ComboBox1.Items.Add(index(192) & " £" & index(199))
        ComboBox1.Items.Add(index(193) & " £" & index(200))

        ' Item k has the text "QTY k+1", so Button3 gets the quantity as SelectedIndex plus one.
        ComboBox2.Items.Add("QTY 1")
        ComboBox2.Items.Add("QTY 2")
        ComboBox2.Items.Add("QTY 3")
        ComboBox2.Items.Add("QTY 4")
        ComboBox2.Items.Add("QTY 5")
        ComboBox2.Items.Add("QTY 6")
        ComboBox2.Items.Add("QTY 7")
        ComboBox2.Items.Add("QTY 8")
        ComboBox2.Items.Add("QTY 9")
        ComboBox2.Items.Add("QTY 10")
        ComboBox2.Items.Add("QTY 11")
        ComboBox2.Items.Add("QTY 12")
        ComboBox2.Items.Add("QTY 13")
        ComboBox2.Items.Add("QTY 14")
        ComboBox2.Items.Add("QTY 15")
        ComboBox2.Items.Add("QTY 16")
        ComboBox2.Items.Add("QTY 17")
        ComboBox2.Items.Add("QTY 18")
        ComboBox2.Items.Add("QTY 19")
        ComboBox2.Items.Add("QTY 20")
        ComboBox2.Items.Add("QTY 21")
        ComboBox2.Items.Add("QTY 22")
        ComboBox2.Items.Add("QTY 23")
        ComboBox2.Items.Add("QTY 24")

        ' Both lists always have items by this point, so selecting the first entry is always
        ' valid.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Adds the chosen quantity to one item's stock line, logs it, stores the next delivery number
    ''' and rewrites the settings file.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim i As String = 0
        Dim curri As Integer = 0
        Dim newi As Integer = 0
        Dim amount As String = 0
        Dim counter As Integer = 1

        ' The file is reread on every click, so each click adds to the counts saved by the one
        ' before.
        Dim r As StreamReader = New StreamReader("storeconfig.cfg")

        While r.Peek() >= 0
            index(counter) = r.ReadLine
            counter = counter + 1
        End While

        r.Close()

        If ComboBox1.SelectedIndex = 0 Then
            Dim stockline As Integer = 8
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            ' A blank or non-numeric stock line makes Convert.ToDecimal throw before the file is
            ' deleted or rewritten.
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(7) & " added to stock.")
        End If

        If ComboBox1.SelectedIndex = 1 Then
            Dim stockline As Integer = 10
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(11) & " added to stock.")
        End If

        If ComboBox1.SelectedIndex = 2 Then
            Dim stockline As Integer = 12
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(15) & " added to stock.")
        End If

        If ComboBox1.SelectedIndex = 3 Then
            Dim stockline As Integer = 90
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(14) & " added to stock.")
        End If

        If ComboBox1.SelectedIndex = 4 Then
            Dim stockline As Integer = 92
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(16) & " added to stock.")
        End If

        If ComboBox1.SelectedIndex = 5 Then
            Dim stockline As Integer = 94
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(86) & " added to stock.")
        End If

        If ComboBox1.SelectedIndex = 6 Then
            Dim stockline As Integer = 96
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(87) & " added to stock.")
        End If

        If ComboBox1.SelectedIndex = 7 Then
            Dim stockline As Integer = 98
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(88) & " added to stock.")
        End If

        If ComboBox1.SelectedIndex = 8 Then
            Dim stockline As Integer = 201
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(187) & " added to stock.")
        End If

        If ComboBox1.SelectedIndex = 9 Then
            Dim stockline As Integer = 202
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(188) & " added to stock.")
        End If

        If ComboBox1.SelectedIndex = 10 Then
            Dim stockline As Integer = 203
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(189) & " added to stock.")
        End If

        If ComboBox1.SelectedIndex = 11 Then
            Dim stockline As Integer = 204
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(190) & " added to stock.")
        End If

        If ComboBox1.SelectedIndex = 12 Then
            Dim stockline As Integer = 205
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(191) & " added to stock.")
        End If

        If ComboBox1.SelectedIndex = 13 Then
            Dim stockline As Integer = 206
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(192) & " added to stock.")
        End If

        If ComboBox1.SelectedIndex = 14 Then
            Dim stockline As Integer = 207
            i = ComboBox2.SelectedIndex + 1
            curri = Convert.ToDecimal(i)
            newi = Convert.ToDecimal(index(stockline))
            amount = curri + newi
            index(stockline) = amount
            MsgBox("Item added into stock. Please input any further delivered items and then select 'Back to main screen' when finished.")
            ListBox1.Items.Add(i & "   x   " & index(193) & " added to stock.")
        End If


        ' The file is deleted first, so opening it below in append mode starts from an empty file.
        My.Computer.FileSystem.DeleteFile("storeconfig.cfg")

        'UPDATED THE LAST DELIVERY NUMBER

        index(149) = Val(TextBox48.Text) + 1

        ' The assignment before this stores the box value plus one, so "41" becomes "42". The box
        ' itself still shows 41, so repeated clicks in one session store the same number.
        counter = 1

        Dim w As StreamWriter
        w = My.Computer.FileSystem.OpenTextFileWriter("storeconfig.cfg", True)

        ' Slots 1 to 998 are written, so the rewritten file always has 998 lines. Slots beyond the
        ' original file length are written as empty lines.
        While counter < 999
            w.WriteLine(index(counter))
            counter = counter + 1
        End While


        w.Close()
        ' The selections go back to the first item and quantity 1, ready for the next entry.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
    End Sub


End Class
