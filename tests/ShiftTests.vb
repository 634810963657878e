' Cash drop (Form13) with its keypad (Form15), staff log in and out (Form19) and the main menu's exit.
Public Class ShiftTests
    Implements IDisposable

    ''' <summary>
    ''' Every test starts and ends on a fresh day from NewDay: the test-data config, takings of
    ''' 0.00, no cash drop file, and all four clerks' logged files blank.
    ''' </summary>
    Public Sub New()
        Started()
        NewDay()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        NewDay()
    End Sub

    ' Form1's Cash Drop button and Staff 2's button.
    Private Sub OpenCashDrop()
        F.Form1.Show()
        F.Form1.Button10.PerformClick()
        F.Form13.Button17.PerformClick()
    End Sub

    Private Sub CashDrop(amount As String)
        OpenCashDrop()
        F.Form13.TextBox3.Text = amount
        ' Button1 checks the amount and only then shows Button2, which confirms the drop.
        F.Form13.Button1.PerformClick()
        F.Form13.Button2.PerformClick()
    End Sub

    <Fact>
    Public Sub CashDropsAddUpAndAreLoggedAndUploaded()
        Takings("100.00")
        ' Drops of 30 and 20 are kept as one running total of 50.00, both in the store and under
        ' the store number on the server.
        Act(Sub() CashDrop("30"))
        Assert.StartsWith("Cash Drop CONFIRMED", Body(LastShown()))
        Act(Sub()
                CashDrop("20")
                Assert.True(F.Form1.Visible)
            End Sub)
        Assert.Equal("50.00", File.ReadAllText(Path.Combine(Store, "cashdrops", "cashdrop" & Today() & ".info")).Trim())
        Assert.Equal("50.00", File.ReadAllText(Path.Combine(Server, "cashdrops", "001", "cashdrop001" & Today() & ".info")).Trim())
        ' Each drop adds one line to the day's breakdown on the server, and the second line names
        ' Staff 2, the clerk that OpenCashDrop picks.
        Dim drops = File.ReadAllLines(Path.Combine(Server, "salesdata", "001", "001" & Today() & ".breakdown")).Where(Function(l) l.StartsWith("Cash drop performed at ")).ToList()
        Assert.Equal(2, drops.Count)
        Assert.Matches("by clerk Staff 2 for value of £20.00\. Cashdrop reference number: \d+$", drops(1))
    End Sub

    <Fact>
    Public Sub CashDropRefusesTextMoreThanTakenAndNothingToDrop()
        Takings("100.00")
        Act(Sub()
                OpenCashDrop()
                F.Form13.TextBox3.Text = "ten"
                F.Form13.Button1.PerformClick()
                ' Text is refused at Button1, so the confirm button stays hidden.
                Assert.False(F.Form13.Button2.Visible)
                F.Form13.Button3.PerformClick()
            End Sub)
        ' The step shows two boxes, the number warning and then the cancellation, so the warning
        ' is second to last.
        Assert.Contains("Please only enter numbers", Shown(Shown.Count - 2))
        ' 150 is more than the 100.00 taken, so the drop is refused and no cash drop file is
        ' written.
        Act(Sub() CashDrop("150"))
        Assert.StartsWith("You cannot Cash Drop more money than you have taken.", Body(LastShown()))
        Assert.False(File.Exists(Path.Combine(Store, "cashdrops", "cashdrop" & Today() & ".info")))
        Takings("0.00")
        Act(Sub()
                OpenCashDrop()
                ' With nothing taken, the screen does not open and Form1 stays on.
                Assert.True(F.Form1.Visible)
            End Sub)
        Assert.StartsWith("You do not need to perform a cash drop now", Body(LastShown()))
        Configure(252, "Y")
        Act(Sub()
                OpenCashDrop()
                Assert.True(F.Form19.Visible)
                F.Form19.Button8.PerformClick()
            End Sub)
        Assert.StartsWith("You are not currently logged in.", Body(LastShown()))
    End Sub

    ' The server refuses every upload (no such folder): each screen still ends as it does online.
    <Fact>
    Public Sub FailedUploadsAreSkippedByCashDropLogInOutAndExit()
        Configure(1, "pos-vendor.example/web/offline/")
        Takings("100.00")
        Act(Sub()
                CashDrop("30")
                Assert.True(F.Form1.Visible)
            End Sub)
        Assert.StartsWith("Cash Drop CONFIRMED", Body(LastShown()))
        Assert.Equal("30.00", File.ReadAllText(Path.Combine(Store, "cashdrops", "cashdrop" & Today() & ".info")).Trim())
        ' The drop is still recorded locally, and its line goes into the store's own breakdown for
        ' the day.
        Assert.Contains(File.ReadAllLines(Path.Combine(Store, "sales", Today() & ".breakdown")), Function(l) l.Contains("for value of £30.00. Cashdrop reference number: "))
        For Each answer In {"You have logged in at: ", "You have logged out at: "}
            Act(Sub()
                    ' Logging in and then out again each still gives the usual message and returns
                    ' to Form1.
                    LogInOrOut("2", Function(s) s.Button3)
                    Assert.True(F.Form1.Visible)
                End Sub)
            Assert.StartsWith(answer, Body(LastShown()))
        Next
        Act(Sub()
                F.Form1.Button11.PerformClick()
                Assert.True(F.Form13.Visible)
                F.Form13.Button3.PerformClick()
            End Sub, "Yes")
        ' At exit, the amount still to drop is the 100.00 taken less the 30.00 already dropped.
        Assert.StartsWith("Amount to Cash Drop for the days trading is £70.00", Body(LastShown()))
    End Sub

    <Fact>
    Public Sub KeypadTypesTheAmountAndEnterConfirmsIt()
        Takings("100.00")
        Act(Sub()
                OpenCashDrop()
                ' Button38 opens the keypad Form15. The amount box is focused first, and DoEvents
                ' runs after each press, as in the keyboard test.
                F.Form13.Button38.PerformClick()
                Assert.True(F.Form15.Visible)
                F.Form13.TextBox3.Focus()
                For Each key In {F.Form15.Button1, F.Form15.Button2, F.Form15.Button11, F.Form15.Button5, F.Form15.Button14, F.Form15.Button5, F.Form15.Button12}
                    key.PerformClick()
                    For i = 1 To 5
                        Application.DoEvents()
                    Next
                Next
                ' After the seven presses the box reads 15.50 and Button2 is showing, the same
                ' state Button1's check leaves for a number.
                Assert.Equal("15.50", F.Form13.TextBox3.Text)
                Assert.True(F.Form13.Button2.Visible)
                F.Form15.Button13.PerformClick()
                Assert.False(F.Form15.Visible)
                F.Form13.Button3.PerformClick()
            End Sub)
        Assert.Equal("Cash Drop CANCELLED", Body(LastShown()))
    End Sub

    ' Form1's Log In / Out button, a password and a clerk's button.
    Private Function LogInOrOut(password As String, clerk As Func(Of Form19, Button)) As Form19
        F.Form1.Show()
        F.Form1.Button15.PerformClick()
        Dim screen = F.Form19
        screen.TextBox3.Text = password
        clerk(screen).PerformClick()
        Return screen
    End Function

    <Fact>
    Public Sub ClerkLogsInAndOut()
        Dim month = Date.Now.ToString("MMyyyy")
        ' Password 2 with Button3 logs Staff 2 in: clerk2.logged reads TRUE, and the month's time
        ' file on the server starts with "Logged in:".
        Act(Sub() LogInOrOut("2", Function(s) s.Button3))
        Assert.StartsWith("You have logged in at: ", Body(LastShown()))
        Assert.Equal("TRUE", File.ReadAllLines(Path.Combine(Store, "loggedin", "clerk2.logged"))(0))
        Assert.Equal("Logged in:", File.ReadAllLines(Path.Combine(Server, "loggedin", "001", "clerk2time" & month & ".logged"))(0))
        Act(Sub()
                F.Form1.Button15.PerformClick()
                ' Reopening Form19 lists Staff 2 as logged in, and Button8 leaves it before the
                ' second press logs out.
                Assert.StartsWith("Staff 2 logged in at ", F.Form19.ListBox1.Items(0))
                F.Form19.Button8.PerformClick()
                LogInOrOut("2", Function(s) s.Button3)
            End Sub)
        Assert.StartsWith("You have logged out at: ", Body(LastShown()))
        Assert.Equal("FALSE", File.ReadAllLines(Path.Combine(Store, "loggedin", "clerk2.logged"))(0))
        Dim times = File.ReadAllLines(Path.Combine(Store, "loggedin", "clerk2time" & month & ".logged"))
        ' The local time file then holds "Logged out:" on its third line and "Shift length:" on
        ' its fifth.
        Assert.Equal({"Logged out:", "Shift length:"}, {times(2), times(4)})
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndClerkFourIsNamedFromHisOwnLine()
        Act(Sub()
                ' Password 9 is wrong for Button3, so Form19 stays open and clerk2.logged keeps
                ' the blank that NewDay left.
                Dim screen = LogInOrOut("9", Function(s) s.Button3)
                Assert.True(screen.Visible)
                screen.Button8.PerformClick()
            End Sub)
        Assert.Equal("Password is incorrect - Please try again.", Body(LastShown()))
        Assert.Equal("", File.ReadAllText(Path.Combine(Store, "loggedin", "clerk2.logged")))
        Configure(82, "Staff 3", 83, "Staff 4")
        Act(Sub() Assert.StartsWith("Staff 4" & Environment.NewLine & "has logged in.", LogInOrOut("4", Function(s) s.Button5).Button5.Text))
    End Sub

    <Fact>
    Public Sub ExitAsksThenSendsToCashDropOrWarnsOrEnds()
        Act(Sub()
                F.Form1.Show()
                F.Form1.Button11.PerformClick()
                Assert.True(F.Form1.Visible)
            End Sub, "No")
        Assert.Equal("Exit program?: Do you want to exit the program?", LastShown())
        Takings("100.00")
        ' With 100.00 taken, Yes sends the user to Form13 to drop it, and the day's overview
        ' reaches the server in UTF-32.
        Act(Sub()
                F.Form1.Button11.PerformClick()
                Assert.True(F.Form13.Visible)
                F.Form13.Button3.PerformClick()
            End Sub, "Yes")
        Assert.StartsWith("Amount to Cash Drop for the days trading is £100.00", Body(Shown(Shown.Count - 1)))
        Assert.Equal("100.00", File.ReadAllText(Path.Combine(Server, "salesdata", "001", "001" & Today() & ".overview"), Text.Encoding.UTF32))
        Takings("0.00")
        File.WriteAllText(Path.Combine(Store, "loggedin", "clerk1.logged"), "TRUE")
        ' With nothing taken but clerk 1 still logged in, Yes to exit and then No to the staff
        ' warning keeps Form1.
        Act(Sub()
                F.Form1.Button11.PerformClick()
                Assert.True(F.Form1.Visible)
            End Sub, "Yes", "No")
        Assert.StartsWith("Warning: There are still members of staff logged in.", LastShown())
        File.WriteAllText(Path.Combine(Store, "loggedin", "clerk1.logged"), "FALSE")
        Dim menu As Form1 = Nothing
        ' With everyone out and nothing taken, Yes exits and this Form1 ends up disposed.
        Act(Sub()
                menu = F.Form1
                menu.Button11.PerformClick()
            End Sub, "Yes")
        Assert.True(menu.IsDisposed)
        ' The next steps get a new Form1, refused at the licence check as at the start.
        UI(Sub() F.Form1.Show())
        Act(Sub() F.Form1.Hide())
    End Sub

    <Fact>
    Public Sub EachMenuButtonOpensItsScreen()
        Act(Sub()
                ' Each screen is looked up through a function at the moment of use, so a form
                ' closed in an earlier round is taken afresh from the default instances.
                Dim screens As New Dictionary(Of Button, Func(Of Form)) From {
                    {F.Form1.Button1, Function() F.Form2}, {F.Form1.Button6, Function() F.Form3}, {F.Form1.Button12, Function() F.Form4},
                    {F.Form1.Button8, Function() F.Form6}, {F.Form1.Button13, Function() F.Form8}, {F.Form1.Button17, Function() F.Form10},
                    {F.Form1.Button10, Function() F.Form13}, {F.Form1.Button18, Function() F.Form18}, {F.Form1.Button15, Function() F.Form19},
                    {F.Form1.Button19, Function() F.Form21}, {F.Form1.Button4, Function() F.Form23}}
                For Each pair In screens
                    F.Form1.Show()
                    pair.Key.PerformClick()
                    ' Each menu button hides Form1 and shows its screen, and the button's name
                    ' labels a failed check.
                    Assert.False(F.Form1.Visible)
                    Assert.True(pair.Value()().Visible, pair.Key.Name)
                    pair.Value()().Close()
                Next
                For Each plain In {F.Form2, F.Form4, F.Form18, F.Form21, F.Form23}
                    plain.Show()
                    ' Each PlainForm screen's Button11 closes it and shows Form1 again, as
                    ' PlainForm's handler does.
                    CType(plain.Controls("Button11"), Button).PerformClick()
                    Assert.True(F.Form1.Visible)
                    Assert.False(plain.Visible)
                Next
            End Sub)
    End Sub
End Class
