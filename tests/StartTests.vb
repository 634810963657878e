
''' <summary>
''' Two groups of start-up tests. StartTests opens the main form against a store that is already
''' configured and checks the files and folders that start-up creates, both locally and on the
''' server. Start-up then has to stop with a missing-licence error. InstallTests runs the built
''' program as a separate process in an empty folder. It answers each prompt by finding the prompt's
''' window title with xdotool and sending it keystrokes. It then checks that refusing or cancelling
''' the store setup leaves no config or password file behind.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub ConfiguredStoreStartsUpAndIsRefusedAtTheLicenceCheck()
        Act(Sub() Assert.Equal("", BarberShop.My.MyProject.Forms.Form1.TextBox8.Text))
        ' The format is a two-digit month followed by a four-digit year, so the monthly log, bonus
        ' and stock-cost files get a new name each month.
        Dim month = Date.Now.ToString("MMyyyy")
        For Each name In {"sales/" & Today() & ".overview", "sales/" & Today() & ".breakdown", "loggedin/clerk4.logged", "loggedin/clerk4time" & month & ".logged", "bonus/staff4" & month & ".txt", "stockreplenishmentcost/stock" & month & ".txt"}
            ' The file name is passed as the failure message, so a failing run shows which file is
            ' missing.
            Assert.True(File.Exists(Path.Combine(Store, name)), name)
        Next
        For Each d In {"customers", "cashdrops", "nosale", "notepad", "clerkbreakdown"}
            Assert.True(Directory.Exists(Path.Combine(Store, d)), d)
        Next
        ' The server keeps the day's overview and breakdown under the store number 001, with that
        ' number also prefixed to each file name.
        Assert.True(File.Exists(Path.Combine(Server, "salesdata", "001", "001" & Today() & ".overview")))
        Assert.True(File.Exists(Path.Combine(Server, "salesdata", "001", "001" & Today() & ".breakdown")))
        Assert.Equal(Areas, StartFolders)
        ' Start-up only gets as far as the licence check: it has to end with a missing-file error
        ' that names the store's licence file.
        Assert.IsType(Of FileNotFoundException)(StartError)
        Assert.Contains("001.licence", StartError.Message)
    End Sub
End Class

' The install path ends in VB's End, which ends the process: the built program runs as a child
' under the test's display and its prompts are answered from outside with xdotool.
Public Class InstallTests
    Private Shared Function Xdo(args As String) As String
        ' Each xdotool call runs under a 30-second timeout, so a window that never appears fails
        ' the test instead of hanging it.
        Dim p = Process.Start(New ProcessStartInfo("timeout", "30 xdotool " & args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Standard output is read to the end before waiting for exit, so a full output pipe cannot
        ' stall the child.
        Dim out = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return out.Trim()
    End Function

    ' Waits for a window with this title and sends it the keys.
    Private Shared Sub Answer(title As String, ParamArray keys() As String)
        ' The search waits until a visible window with a matching name exists. It may print
        ' several ids, one per line, and the last one is used.
        Dim id = Xdo("search --sync --onlyvisible --name """ & title & """").Split(ControlChars.Lf).Last()
        ' Focusing the window first makes the keystrokes that follow go to that prompt.
        Xdo("windowfocus --sync " & id)
        For Each k In keys
            Xdo(k)
        Next
    End Sub

    ''' <summary>
    ''' Each answer is a window title followed by the xdotool commands to send to it, for example
    ''' "key Return".
    ''' </summary>
    Private Shared Function Install(ParamArray answers()() As String) As String
        Started()
        ' A fresh GUID-named folder means the run starts with no storeconfig.cfg, and the
        ' assertions see only the files this run writes.
        Dim folder = Path.Combine(Path.GetTempPath(), "barbershop-install-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim info As New ProcessStartInfo("mono", Path.Combine(Top, "src", "bin", "Debug", "BarberShop.exe")) With {.UseShellExecute = False, .WorkingDirectory = folder}
        info.EnvironmentVariables("LANG") = "en_GB.UTF-8"
        ' MONO_IOMAP=all lets Mono resolve paths written with backslashes or in a different letter
        ' case.
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p = Process.Start(info)
            For Each a In answers
                Answer(a(0), a.Skip(1).ToArray())
            Next
            Assert.True(p.WaitForExit(30000), "the program did not close")
        End Using
        Return folder
    End Function

    <Fact>
    Public Sub UnallocatedStoreIsRefusedAndNothingIsWritten()
        ' Store 001 is entered with a password, and the message box titled BarberShop is then
        ' dismissed.
        Dim folder = Install({"Store setup", "type 001", "key Return"},
                             {"Password Checkpoint", "type secret", "key Return"},
                             {"BarberShop", "key Return"})
        Assert.False(File.Exists(Path.Combine(folder, "storeconfig.cfg")))
        Assert.False(File.Exists(Path.Combine(folder, "001.password")))
    End Sub

    <Fact>
    Public Sub EmptyStoreNumberCancels()
        ' BackSpace leaves the store number empty before Return is pressed.
        Dim folder = Install({"Store setup", "key BackSpace", "key Return"},
                             {"BarberShop", "key Return"})
        Assert.False(File.Exists(Path.Combine(folder, "storeconfig.cfg")))
    End Sub
End Class
