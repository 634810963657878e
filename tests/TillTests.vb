' New customer (Form3), stock delivery (Form6) and no sale (Form8), each from Form1's menu.
Public Class TillTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from Started and a fresh
    ''' Configure.
    ''' </summary>
    Public Sub New()
        Started()
        Configure()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Resetting the config and emptying the customers folder after each test stops saved
        ' customers from leaking into later tests.
        Configure()
        For Each saved In Directory.GetFiles(Path.Combine(Store, "customers"))
            File.Delete(saved)
        Next
    End Sub

    <Fact>
    Public Sub NewCustomersAreSavedUploadedAndNumberedInTurn()
        ' A negative mobile number is saved blank.
        For Each customer In {({"0011", "07700900123"}), ({"0012", "-5"})}
            Dim number = customer(0)
            Act(Sub()
                    F.Form1.Show()
                    F.Form1.Button6.PerformClick()
                    Assert.Equal(number, F.Form3.TextBox11.Text)
                    F.Form3.TextBox12.Text = "Ann"
                    F.Form3.TextBox18.Text = customer(1)
                    F.Form3.DateTimePicker1.Value = New Date(1990, 3, 4)
                    F.Form3.Button3.PerformClick()
                    Assert.True(F.Form1.Visible)
                End Sub)
            ' The confirmation message repeats the membership number shown on the form.
            Assert.Equal("Give customer their new membership card, and ensure that you write their membership number on it, which is " & number, Body(LastShown()))
        Next
        Dim saved = File.ReadAllLines(Path.Combine(Store, "customers", "0011.customer"))
        ' The record is saved as 998 lines. Index 0 is a header, 10 is the number, 11 the first
        ' name and 17 the mobile. Index 23 holds "Mr", which the test never enters. The birth date
        ' at index 24 is written day first, so 4 March 1990 becomes 04/03/1990.
        Assert.Equal(998, saved.Length)
        Assert.Equal({"First Name", "Ann", "07700900123", "0011", "Mr", "04/03/1990", "0"}, {saved(0), saved(11), saved(17), saved(10), saved(23), saved(24), saved(27)})
        ' The server copy must match the local file line for line.
        Assert.Equal(saved, File.ReadAllLines(Path.Combine(Server, "customers", "001", "0011.customer")))
        Assert.Equal("", File.ReadAllLines(Path.Combine(Server, "customers", "001", "0012.customer"))(17))
    End Sub

    <Fact>
    Public Sub CustomerWithTextForMobileNumberIsNotSavedAndDoNotSaveGoesBack()
        Act(Sub()
                F.Form1.Show()
                F.Form1.Button6.PerformClick()
                F.Form3.TextBox18.Text = "call me"
                F.Form3.Button3.PerformClick()
                ' A non-numeric mobile keeps the form open. Button1 then leaves it without saving
                ' anything.
                Assert.True(F.Form3.Visible)
                F.Form3.Button1.PerformClick()
                Assert.False(F.Form3.Visible)
                Assert.True(F.Form1.Visible)
            End Sub)
        Assert.StartsWith("Cannot Save data as mobile phone number is not numeric", Body(LastShown()))
        Assert.Empty(Directory.GetFiles(Path.Combine(Store, "customers")))
    End Sub

    <Fact>
    Public Sub DeliveryAddsToStockAndIsUploaded()
        Act(Sub()
                F.Form1.Show()
                F.Form1.Button8.PerformClick()
                ' Quantity index 2 gives 3 and index 4 gives 5, so the quantity list runs from 1
                ' at index 0.
                F.Form6.ComboBox1.SelectedIndex = 0
                F.Form6.ComboBox2.SelectedIndex = 2
                F.Form6.Button3.PerformClick()
                F.Form6.ComboBox1.SelectedIndex = 1
                F.Form6.ComboBox2.SelectedIndex = 4
                F.Form6.Button3.PerformClick()
                Assert.Equal(2, F.Form6.ListBox1.Items.Count)
                F.Form6.Button1.PerformClick()
                Assert.True(F.Form1.Visible)
            End Sub)
        Dim cfg = File.ReadAllLines(Path.Combine(Store, "storeconfig.cfg"))
        ' Indexes 7 and 9 hold the two products' stock. Index 148 holds the delivery number, which
        ' reads 2 after this delivery.
        Assert.Equal({"3", "5", "2"}, {cfg(7), cfg(9), cfg(148)})
        Dim delivery = File.ReadAllLines(Path.Combine(Server, "deliveries", "001", "0011.delivery"))
        ' The first line is skipped. Each later line has the form quantity, "x", then code and
        ' name, one line per item in the order added.
        Assert.Equal({"3   x   STK01 TEST PRODUCT1 added to stock.", "5   x   STK02 TEST PRODUCT2 added to stock."}, delivery.Skip(1))
        ' Once uploaded, no delivery file is left in the store folder.
        Assert.False(File.Exists(Path.Combine(Store, "0011.delivery")))
        ' Closing a delivery with no items added still returns to the menu.
        Act(Sub()
                F.Form1.Button8.PerformClick()
                F.Form6.Button1.PerformClick()
                Assert.True(F.Form1.Visible)
            End Sub)
        ' With no delivery number yet, adding an item still saves the settings, and the next number is 1.
        Configure(149, "")
        Act(Sub()
                F.Form1.Button8.PerformClick()
                F.Form6.Button3.PerformClick()
                F.Form6.Close()
            End Sub)
        Assert.Equal("1", File.ReadAllLines(Path.Combine(Store, "storeconfig.cfg"))(148))
    End Sub

    ' The server refuses every upload (no such folder): the customer and the no sale are kept here
    ' and each screen goes back to the menu.
    <Fact>
    Public Sub FailedUploadsAreSkippedByNewCustomerAndNoSale()
        Configure(1, "pos-vendor.example/web/offline/")
        Act(Sub()
                F.Form1.Show()
                F.Form1.Button6.PerformClick()
                F.Form3.TextBox18.Text = "07700900123"
                F.Form3.Button3.PerformClick()
                Assert.True(F.Form1.Visible)
            End Sub)
        Assert.StartsWith("Give customer their new membership card", Body(LastShown()))
        Assert.True(File.Exists(Path.Combine(Store, "customers", "0011.customer")))
        Act(Sub()
                ' The clerk button is passed as a function, so it is looked up only after Button13
                ' has opened the No Sale screen.
                NoSale(Function() F.Form8.Button17, "offline")
                Assert.True(F.Form1.Visible)
            End Sub)
        Assert.EndsWith("Reason: offline", File.ReadAllLines(Path.Combine(Store, "nosale", Today() & ".nosale")).Last())
    End Sub

    Private Sub NoSale(clerk As Func(Of Button), reason As String, Optional password As String = "")
        F.Form1.Show()
        F.Form1.Button13.PerformClick()
        F.Form8.TextBox6.Text = password
        clerk().PerformClick()
        ' If the clerk click has already closed the screen (for example after a refusal), no
        ' reason is entered.
        If F.Form8.Visible Then
            F.Form8.TextBox1.Text = reason
            F.Form8.Button13.PerformClick()
        End If
    End Sub

    <Fact>
    Public Sub NoSaleKicksTheDrawerAndIsLoggedAndUploaded()
        ' Deleting the drawer file first means it holds only what this No Sale writes.
        File.Delete(Path.Combine(Store, "Epos New"))
        Act(Sub()
                NoSale(Function() F.Form8.Button17, "change for the meter")
                Assert.True(F.Form1.Visible)
            End Sub)
        Assert.Equal("'No Sale' recorded in audit log.", Body(LastShown()))
        ' Reading with code page 28591 maps each byte to exactly one character, so the exact bytes
        ' can be compared.
        Assert.Equal(ChrW(27) & "p" & ChrW(2) & ChrW(250), File.ReadAllText(Path.Combine(Store, "Epos New"), Text.Encoding.GetEncoding(28591)))
        Dim logged = File.ReadAllLines(Path.Combine(Server, "nosale", "001", Today() & ".nosale")).Last()
        ' Button17 records the No Sale as Staff 2.
        Assert.Matches("^No Sale performed by Staff 2 at .+\. Reason: change for the meter$", logged)
        Assert.Equal(logged, File.ReadAllLines(Path.Combine(Store, "nosale", Today() & ".nosale")).Last())
        ' The same audit line is also appended to the server's breakdown for the day.
        Assert.Equal(logged, File.ReadAllLines(Path.Combine(Server, "salesdata", "001", "001" & Today() & ".breakdown")).Last())
    End Sub

    <Fact>
    Public Sub NoSaleNeedsAReasonALogInAndTheRightPassword()
        Act(Sub()
                F.Form1.Button13.PerformClick()
                ' The No Sale screen opens with Button19 greyed out and disabled.
                Assert.Equal(Color.Gray, F.Form8.Button19.BackColor)
                Assert.False(F.Form8.Button19.Enabled)
                F.Form8.Button3.PerformClick()
                NoSale(Function() F.Form8.Button16, "")
                Dim log = Path.Combine(Store, "nosale", Today() & ".nosale")
                ' An empty reason must not produce a log entry ending in "Reason: ".
                Assert.False(File.Exists(log) AndAlso File.ReadAllLines(log).Any(Function(l) l.EndsWith("Reason: ")))
            End Sub)
        Assert.Equal("Please enter a reason for the No Sale.", Body(LastShown()))
        ' With this setting on, Button16 sends an unlogged clerk to Form19 instead of recording
        ' the No Sale.
        Configure(252, "Y")
        Act(Sub()
                NoSale(Function() F.Form8.Button16, "float")
                Assert.True(F.Form19.Visible)
                F.Form19.Close()
            End Sub)
        Assert.StartsWith("You are not currently logged in.", Body(LastShown()))
        ' After these changes, a password other than PIN1 is refused and the screen goes back to
        ' the menu.
        Configure(141, "Y", 136, "PIN1")
        Act(Sub()
                NoSale(Function() F.Form8.Button16, "float", "pin2")
                Assert.True(F.Form1.Visible)
            End Sub)
        Assert.Equal("Wrong password", Body(LastShown()))
    End Sub
End Class
