Imports System.Threading
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The test harness: one UI thread holds every form (the program's default instances are kept per
' thread), a store folder with storeconfig.cfg is the working folder, the FTP stand-in serves
' ftproot/, and every message or input box is answered by a timer inside its modal loop.
Public Module Harness
    Public ReadOnly Top As String = FindTop(AppDomain.CurrentDomain.BaseDirectory)
    Public ReadOnly Server As String = Path.Combine(Top, "ftproot", "web", "sales")
    Public ReadOnly Areas() As String = {"notepad", "employees", "bonus", "stockreplenishmentcost", "cashdrops", "clerkbreakdown", "loggedin", "customers", "deliveries", "discountcodes", "licence", "salesdata", "stocktakes", "nosale"}
    Public Store As String
    ' The start's refusal, and the server's store-001 folders just after the start.
    Public StartError As Exception
    Public StartFolders As String()
    ' "caption: text" of each box shown, in order.
    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly Answers As New Queue(Of String)
    ' What the forms' event handlers threw inside the current step (WinForms catches it).
    Private thrown As Exception
    Private ReadOnly Steps As New System.Collections.Concurrent.BlockingCollection(Of Action)

    Private Function FindTop(dir As String) As String
        Do Until File.Exists(Path.Combine(dir, "stubs", "ftpserver.py"))
            dir = Path.GetDirectoryName(dir.TrimEnd("/"c))
        Loop
        Return dir
    End Function

    Private isStarted As Boolean

    ' Lays the store and the server's folders, starts the UI thread, and runs Form1's start once.
    Public Sub Started()
        If isStarted Then Return
        isStarted = True
        Process.Start("sh", Path.Combine(Top, "stubs", "hosts.sh")).WaitForExit()
        ' A window manager, as on a desktop: the keypads' SendKeys go to the window it made active.
        Process.Start("openbox")
        Try
            Using c As New Net.Sockets.TcpClient("127.0.0.1", 21)
            End Using
        Catch ex As Net.Sockets.SocketException
            Process.Start("/usr/bin/python3", Path.Combine(Top, "stubs", "ftpserver.py") & " " & Path.Combine(Top, "ftproot"))
            Thread.Sleep(1500)
        End Try
        For Each area In Areas
            Directory.CreateDirectory(Path.Combine(Server, area))
            If Directory.Exists(Path.Combine(Server, area, "001")) Then Directory.Delete(Path.Combine(Server, area, "001"), True)
        Next
        Directory.CreateDirectory(Path.Combine(Server, "salesdata", "001"))
        Store = Path.Combine(Path.GetTempPath(), "barbershop-store-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Store)
        File.Copy(Path.Combine(Top, "tests", "data", "storeconfig.cfg"), Path.Combine(Store, "storeconfig.cfg"))
        File.Copy(Path.Combine(Top, "stubs", "barbershopupdater"), Path.Combine(Store, "barbershopupdater"))
        Directory.SetCurrentDirectory(Store)
        Dim t As New Thread(AddressOf UILoop)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        ' Form1's start runs once and is refused at the licence check; Form1 stays loaded and hidden.
        StartError = UI(Sub() BarberShop.My.MyProject.Forms.Form1.Show())
        UI(Sub() BarberShop.My.MyProject.Forms.Form1.Hide())
        StartFolders = Areas.Where(Function(a) Directory.Exists(Path.Combine(Server, a, "001"))).ToArray()
    End Sub

    Private Sub UILoop()
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 150}
        AddHandler timer.Tick, AddressOf Answer
        AddHandler Application.ThreadException, Sub(s, e) thrown = e.Exception
        timer.Start()
        Dim marshal As New Control()
        marshal.CreateControl()
        Dim h = marshal.Handle
        Dim pump As New Thread(Sub()
                                   For Each s In Steps.GetConsumingEnumerable()
                                       marshal.BeginInvoke(s)
                                   Next
                               End Sub)
        pump.IsBackground = True
        pump.Start()
        ' The main menu's Exit ends the message loop with Application.Exit; the next step gets a new one.
        Do
            Application.Run()
        Loop
    End Sub

    ' Runs a step on the UI thread with the given answers for its boxes (button text, or the
    ' text to type into an input box), lets its forms settle, and returns what it threw.
    Public Function UI(work As Action, ParamArray boxAnswers() As String) As Exception
        Started()
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        SyncLock Answers
            Answers.Clear()
            For Each a In boxAnswers
                Answers.Enqueue(a)
            Next
        End SyncLock
        Steps.Add(Sub()
                      Try
                          thrown = Nothing
                          work()
                          For i = 1 To 5
                              Application.DoEvents()
                          Next
                          failure = thrown
                      Catch ex As Exception
                          failure = ex
                      End Try
                      done.Set()
                  End Sub)
        If Not done.WaitOne(120000) Then Throw New TimeoutException("UI step did not finish")
        Return failure
    End Function

    ' Runs a step that must not throw.
    Public Sub Act(work As Action, ParamArray boxAnswers() As String)
        Dim ex = UI(work, boxAnswers)
        If ex IsNot Nothing Then Throw New Exception("UI step failed; boxes shown: " & String.Join(" | ", Shown), ex)
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim message = If(text IsNot Nothing, CStr(text.GetValue(box)), String.Join(" ", AllControls(box).OfType(Of Label)().Select(Function(l) l.Text)))
            Shown.Add(box.Text & ": " & message)
            Dim reply As String = "OK"
            SyncLock Answers
                If Answers.Count > 0 Then reply = Answers.Dequeue()
            End SyncLock
            Dim buttons = AllControls(box).OfType(Of Button)().ToList()
            Dim input = AllControls(box).OfType(Of TextBox)().FirstOrDefault()
            If input IsNot Nothing AndAlso Not buttons.Any(Function(b) b.Text = reply) Then
                input.Text = reply
                reply = "OK"
            End If
            Dim button = buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = reply)
            If button Is Nothing Then button = buttons.First()
            button.PerformClick()
        Next
    End Sub

    Public Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ' The last box shown, for asserting on its text.
    Public Function LastShown() As String
        Return If(Shown.Count = 0, "", Shown(Shown.Count - 1))
    End Function

    ' A box's text without its caption.
    Public Function Body(shownBox As String) As String
        Return shownBox.Split({": "}, 2, StringSplitOptions.None)(1)
    End Function

    ' The program's forms (default instances of the UI thread); use inside a step only.
    Friend ReadOnly Property F As BarberShop.My.MyProject.MyForms
        Get
            Return BarberShop.My.MyProject.Forms
        End Get
    End Property

    ' Lays storeconfig.cfg anew from the test data, with the given line numbers set to values.
    Public Sub Configure(ParamArray lines() As Object)
        Dim cfg = File.ReadAllLines(Path.Combine(Top, "tests", "data", "storeconfig.cfg"))
        For i = 0 To lines.Length - 1 Step 2
            cfg(lines(i) - 1) = lines(i + 1)
        Next
        File.WriteAllLines(Path.Combine(Store, "storeconfig.cfg"), cfg)
    End Sub

    ' Writes a file on the FTP stand-in, under web/sales/.
    Public Sub OnServer(name As String, ParamArray lines() As String)
        File.WriteAllLines(Path.Combine(Server, name), lines)
    End Sub

    ' The day's takings as a sale screen leaves them: sales/<ddMMyyyy>.overview in UTF-32.
    Public Sub Takings(amount As String)
        File.WriteAllText(Path.Combine(Store, "sales", Today() & ".overview"), amount, Text.Encoding.UTF32)
    End Sub

    ' Puts the day back as the start leaves it: no takings, no cash drops, nobody logged in.
    Public Sub NewDay()
        Configure()
        Takings("0.00")
        File.Delete(Path.Combine(Store, "cashdrops", "cashdrop" & Today() & ".info"))
        For n = 1 To 4
            File.WriteAllText(Path.Combine(Store, "loggedin", "clerk" & n & ".logged"), "")
        Next
    End Sub

    Public Function Today() As String
        Return Date.Now.ToString("ddMMyyyy")
    End Function
End Module
