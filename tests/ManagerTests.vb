' The manager menu and its screens. The vendor's server holds no store password, so each test
' begins behind the access check by putting the password file for store 001 on the stand-in.
Public Class ManagerTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from the test-data config
    ''' and a server password of SECRET.
    ''' </summary>
    Public Sub New()
        Started()
        Configure()
        OnServer("passwords/001.password", "SECRET")
    End Sub

    ''' <summary>
    ''' After each test the server password is removed and the config is laid anew, undoing any
    ''' change the test made.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(Path.Combine(Server, "passwords", "001.password"))
        Configure()
    End Sub

    ' Form1's Manager Menu button, then the access code.
    Private Sub EnterCode(code As String)
        ' Form1 is left hidden after the harness start, so it is shown before its button is
        ' pressed.
        F.Form1.Show()
        F.Form1.Button17.PerformClick()
        Assert.True(F.Form10.Visible)
        F.Form10.TextBox1.Text = code
        F.Form10.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub RightCodeOpensTheManagerMenuAndItsButtonsOpenTheirScreens()
        Act(Sub()
                ' The lower-case code is accepted although the server holds SECRET.
                EnterCode("secret")
                Assert.True(F.Form9.Visible)
                Assert.False(F.Form10.Visible)
                F.Form9.Button3.PerformClick()
                Assert.False(F.Form9.Visible)
                Assert.True(F.Form20.Visible)
                F.Form20.Button11.PerformClick()
                Assert.True(F.Form1.Visible)
                EnterCode("secret")
                ' Form9's Button11 exits straight back to Form1 and opens no screen.
                F.Form9.Button11.PerformClick()
                Assert.True(F.Form1.Visible)
                Assert.False(F.Form9.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongCodeAndExitGoBackToTheMenu()
        Act(Sub()
                ' A wrong code closes Form10 without opening the manager menu and leaves Form1
                ' showing.
                EnterCode("wrong")
                Assert.False(F.Form10.Visible)
                Assert.False(F.Form9.Visible)
                Assert.True(F.Form1.Visible)
                F.Form1.Button17.PerformClick()
                F.Form10.Button2.PerformClick()
                Assert.False(F.Form10.Visible)
                Assert.True(F.Form1.Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' Button17 on the access screen opens Form17, where the current, new and confirm boxes are
    ''' filled before Button2 is pressed.
    ''' </summary>
    Private Sub ChangePassword(current As String, newPassword As String, confirm As String)
        F.Form1.Show()
        F.Form1.Button17.PerformClick()
        F.Form10.Button17.PerformClick()
        F.Form17.TextBox2.Text = current
        F.Form17.TextBox4.Text = newPassword
        F.Form17.TextBox6.Text = confirm
        F.Form17.Button2.PerformClick()
    End Sub

    <Fact>
    Public Sub StorePasswordChangeUploadsTheNewPasswordUpperCased()
        Act(Sub() ChangePassword("secret", "newpass", "newpass"))
        Assert.Equal("Store Configuration Password has been updated.", Body(LastShown()))
        ' newpass reaches the server's password file as NEWPASS.
        Assert.Equal("NEWPASS", File.ReadAllLines(Path.Combine(Server, "passwords", "001.password"))(0))
        ' After a successful change, the screen has already returned to Form1.
        Act(Sub() Assert.True(F.Form1.Visible))
    End Sub

    <Fact>
    Public Sub BadPasswordChangesAreRefusedAndChangeNothing()
        ' Each refusal leaves Form17 open, so its Button1 is pressed before the next try. The
        ' tries are a wrong current password, a mismatched confirmation, then a blank new
        ' password, and none of them changes the server file.
        Act(Sub() ChangePassword("wrong", "newpass", "newpass"))
        Assert.Contains("Current password is incorrect", LastShown())
        Act(Sub() F.Form17.Button1.PerformClick())
        Act(Sub() ChangePassword("secret", "newpass", "other"))
        Assert.Contains("New password and Confirm New Password are not the same", LastShown())
        Act(Sub() F.Form17.Button1.PerformClick())
        Act(Sub() ChangePassword("secret", "", ""))
        Assert.Contains("New password cannot be blank", LastShown())
        Act(Sub() F.Form17.Button1.PerformClick())
        Assert.Equal("SECRET", File.ReadAllLines(Path.Combine(Server, "passwords", "001.password"))(0))
    End Sub

    <Fact>
    Public Sub WithoutTheServerNoCodeIsTakenAndNoPasswordIsChangedOrLeftOnDisk()
        Configure(1, "pos-vendor.example/web/offline/")
        Act(Sub() ChangePassword("secret", "newpass", "newpass"))
        Assert.Equal("Store Configuration Password has NOT been updated - please try again.", Body(LastShown()))
        Assert.Equal("SECRET", File.ReadAllLines(Path.Combine(Server, "passwords", "001.password"))(0))
        ' No .pw file is left in the store folder after the failed attempt.
        Assert.Empty(Directory.GetFiles(Store, "*.pw"))
        Act(Sub() F.Form17.Button1.PerformClick())
        ' With the password file gone, both ways in must fail at the download step.
        File.Delete(Path.Combine(Server, "passwords", "001.password"))
        Dim openChangePassword = Sub()
                                     F.Form1.Button17.PerformClick()
                                     F.Form10.Button17.PerformClick()
                                 End Sub
        ' The two ways in are an empty access code and the change-password button. Each must end
        ' on Form1 with the download message, not on the manager menu.
        For Each screen In {Sub() EnterCode(""), openChangePassword}
            Act(Sub()
                    screen()
                    Assert.False(F.Form9.Visible)
                    Assert.True(F.Form1.Visible)
                End Sub)
            Assert.Equal("The store password could not be downloaded - please try again.", Body(LastShown()))
        Next
    End Sub

    <Fact>
    Public Sub StoreConfigurationSavesBoxesAndCheckboxesToTheirLines()
        Act(Sub()
                EnterCode("secret")
                ' Button1 of the manager menu opens Form5, filled from storeconfig.cfg.
                F.Form9.Button1.PerformClick()
                Assert.Equal("Student Cut", F.Form5.TextBox47.Text)
                F.Form5.TextBox47.Text = "Skin Fade"
                F.Form5.TextBox48.Text = "12.50"
                F.Form5.CheckBox5.Checked = Not F.Form5.CheckBox5.Checked
                F.Form5.Button1.PerformClick()
                Assert.True(F.Form1.Visible)
            End Sub)
        Dim cfg = File.ReadAllLines(Path.Combine(Store, "storeconfig.cfg"))
        Dim original = File.ReadAllLines(Path.Combine(Top, "tests", "data", "storeconfig.cfg"))
        Assert.Equal("Skin Fade", cfg(46))
        Assert.Equal("12.50", cfg(47))
        Assert.Equal(If(original(304) = "Y", "N", "Y"), cfg(304))
        Assert.Equal(original(4), cfg(4))
        Assert.Equal(original(208), cfg(208))
        ' The save returned to Form1, so the menu is entered from its button directly, and
        ' reopening Form5 shows the saved values read back.
        Act(Sub()
                F.Form1.Button17.PerformClick()
                F.Form10.TextBox1.Text = "secret"
                F.Form10.Button1.PerformClick()
                F.Form9.Button1.PerformClick()
                Assert.Equal("Skin Fade", F.Form5.TextBox47.Text)
                Assert.Equal("12.50", F.Form5.TextBox48.Text)
                Assert.Equal(original(304) <> "Y", F.Form5.CheckBox5.Checked)
                ' Button9 toggles the keypad Form15: the first press shows it and the second hides
                ' it.
                F.Form5.Button9.PerformClick()
                Assert.True(F.Form15.Visible)
                F.Form5.Button9.PerformClick()
                Assert.False(F.Form15.Visible)
                F.Form5.Close()
            End Sub)
    End Sub

    ' Takings 1000 - breakeven 100 - chair renter 10% of 200 - stock 30 - bonus 25 = 825 gross.
    <Fact>
    Public Sub ProfitCalculatorTakesEveryCostOffTheTakings()
        Dim month = Date.Now.ToString("MMyyyy")
        Configure(77, "100.00", 242, "Y", 247, "10")
        File.WriteAllLines(Path.Combine(Store, "bonus", "staff1" & month & ".txt"), {"Staff 1", "25.00"})
        File.WriteAllLines(Path.Combine(Store, "stockreplenishmentcost", "stock" & month & ".txt"), {"30.00"})
        OnServer("clerkbreakdown/001/01" & month & ".1", "Chair renter", "200.00")
        Try
            Act(Sub()
                    EnterCode("secret")
                    F.Form9.Button2.PerformClick()
                    F.Form12.TextBox2.Text = "1000"
                    F.Form12.Button3.PerformClick()
                    Assert.Equal("825.00", F.Form12.TextBox10.Text)
                    ' 165.00 is a fifth of the 825.00 gross, and 660.00 is what remains of 825.00
                    ' after it.
                    Assert.Equal("165.00", F.Form12.TextBox6.Text)
                    Assert.Equal("660.00", F.Form12.TextBox8.Text)
                    F.Form12.Button1.PerformClick()
                    Assert.True(F.Form1.Visible)
                End Sub, "Yes")
        Finally
            ' This runs even when the step fails: the month's bonus and stock files are rewritten
            ' with zero amounts, and the server file is deleted.
            File.WriteAllLines(Path.Combine(Store, "bonus", "staff1" & month & ".txt"), {"Unused", "0.00"})
            File.WriteAllLines(Path.Combine(Store, "stockreplenishmentcost", "stock" & month & ".txt"), {"0.00"})
            File.Delete(Path.Combine(Server, "clerkbreakdown", "001", "01" & month & ".1"))
        End Try
    End Sub

    <Fact>
    Public Sub ProfitCalculatorRefusesTextTakingsAndNoAtTheCheckPointGoesBack()
        Act(Sub()
                EnterCode("secret")
                F.Form9.Button2.PerformClick()
                F.Form12.TextBox2.Text = "lots"
                F.Form12.Button3.PerformClick()
                F.Form12.Button1.PerformClick()
            End Sub, "Yes")
        Assert.Contains("Please enter only numbers in the Months Takings box.", LastShown())
        ' On a month's last day, such as 31 January, tomorrow is day 1 and this half is skipped.
        ' Otherwise, answering No at the prompt keeps Form12 closed.
        If Date.Today.AddDays(1).Day <> 1 Then
            Act(Sub()
                    EnterCode("secret")
                    F.Form9.Button2.PerformClick()
                    Assert.False(F.Form12.Visible)
                    Assert.True(F.Form1.Visible)
                End Sub, "No")
        End If
    End Sub
End Class
