Partial Public Class Form12
    Inherits System.Windows.Forms.Form


    Dim index(999) As String
    Dim profit As String

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden while settings load and fields are prepared, and is shown only
        ' just before the month-end check, so any prompt appears over a finished form.
        Me.Hide()
        ' Starting at 1 rather than 0 lines up file line numbers with array slots. Because of
        ' this, the fixed slots used later (5, 77, 208, 242 to 250) mean the file's 5th, 77th,
        ' 208th and so on lines. A slot beyond the end of the file stays Nothing. A Nothing
        ' compared with "N" is simply not equal, so that feature runs as if its flag were not "N".
        Dim x As Integer = 1
        ' This is a relative path, so it is resolved against the process's current working
        ' directory.
        Dim sr As New System.IO.StreamReader("storeconfig.cfg")
        ' Peek returns -1 once the stream is exhausted, so the loop reads every line, and each
        ' blank line still takes its own slot. A file with more than 999 lines makes x reach 1000,
        ' and the assignment throws IndexOutOfRangeException before Close is reached.
        While sr.Peek >= 0
            index(x) = sr.ReadLine()
            x = x + 1
        End While
        ' The file is released here, before anything else runs. Button3_Click later opens the same
        ' file again with its own reader.
        sr.Close()
        ' This is an exact, case-sensitive match. Only "N" removes the border; any other value
        ' keeps the designer's style.
        If index(208) = "N" Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If
        TextBox4.Text = index(77)
        ' All result, total, bonus and breakdown boxes start hidden. Button3_Click hides them
        ' again at its start and shows them only after every figure has been computed, so none of
        ' them is visible while it is being filled.
        TextBox3.Visible = False
        TextBox4.Visible = False
        TextBox9.Visible = False
        TextBox10.Visible = False

        TextBox5.Visible = False
        TextBox6.Visible = False
        TextBox7.Visible = False
        TextBox8.Visible = False

        TextBox12.Visible = False
        TextBox13.Visible = False
        TextBox11.Visible = False

        TextBox14.Visible = False
        TextBox15.Visible = False

        TextBox16.Visible = False
        TextBox17.Visible = False
        TextBox18.Visible = False
        TextBox19.Visible = False
        TextBox20.Visible = False
        TextBox21.Visible = False

        TextBox55.Visible = False
        TextBox56.Visible = False
        TextBox57.Visible = False
        TextBox58.Visible = False
        TextBox59.Visible = False

        TextBox53.Visible = False

        TextBox91.Visible = False

        TextBox124.Visible = False

        TextBox154.Visible = False
        TextBox155.Visible = False
        TextBox156.Visible = False
        TextBox157.Visible = False

        TextBox158.Visible = False

        TextBox159.Visible = False
        TextBox160.Visible = False

        TextBox161.Visible = False
        TextBox162.Visible = False
        TextBox163.Visible = False
        TextBox164.Visible = False
        TextBox165.Visible = False
        TextBox166.Visible = False
        TextBox167.Visible = False

        ' Five pipe characters joined by four line breaks, independent of any figure.
        ' Button3_Click makes this box visible together with the other result boxes.
        TextBox158.Text = "|" & Environment.NewLine & "|" & Environment.NewLine & "|" & Environment.NewLine & "|" & Environment.NewLine & "|"

        ' If Form16 is open, it is closed and Form15 is shown in its place.
        If Form16.Visible = True Then
            Form16.Close()
            Form15.Show()
        End If
        Dim dateValue As Date
        Dim datetoday As Integer
        dateValue = Date.Today
        ' The "dd" string is converted to an Integer, for example "05" becomes 5, so it can be
        ' compared with dayleft.
        datetoday = dateValue.ToString("dd")
        Dim month As Integer
        month = DateAndTime.Month(Date.Today)
        Dim dayleft As Integer
        ' Each branch sets dayleft to the number of days in the current month. Month() always
        ' returns 1 to 12, so one branch always runs.
        If (month = "1") Then
            dayleft = 31
        End If
        If (month = "2") Then
            dayleft = 28
            ' February gets 29 in leap years. For example, 2024 gives 29 and 2023 gives 28.
            If Date.IsLeapYear(dateValue.Year) Then
                dayleft = 29
            End If
        End If
        If (month = "3") Then
            dayleft = 31
        End If
        If (month = "4") Then
            dayleft = 30
        End If
        If (month = "5") Then
            dayleft = 31
        End If
        If (month = "6") Then
            dayleft = 30
        End If
        If (month = "7") Then
            dayleft = 31
        End If
        If (month = "8") Then
            dayleft = 31
        End If
        If (month = "9") Then
            dayleft = 30
        End If
        If (month = "10") Then
            dayleft = 31
        End If
        If (month = "11") Then
            dayleft = 30
        End If
        If (month = "12") Then
            dayleft = 31
        End If
        Me.Show()
        ' Equal only on the last calendar day. For example, 30 April gives 30 = 30, while 29 April
        ' skips to the prompt.
        If (datetoday = dayleft) Then
            'yes
        Else
            ' Entry controls stay hidden until the user confirms, so no figures can be typed
            ' before answering.
            TextBox1.Visible = False
            TextBox2.Visible = False
            Button3.Visible = False
            ' The prompt comes after Me.Show, so it appears over the visible form. Load does not
            ' continue past this line until the user answers.
            Dim result = MessageBox.Show("Today is not the last day of the month. Do you really want to continue calculating profit/loss figures? (You might want to run this report if it is the last WORKING day of the month, for example)", "Checkpoint.", MessageBoxButtons.YesNo)
            ' With YesNo buttons the result is either No or Yes. No closes this form and opens
            ' Form1.
            If (result = DialogResult.No) Then
                ' The form closes from inside its own Load handler, so the takings entry is never
                ' offered, and Form1 is shown as the next screen.
                Close()
                Form1.Show()
            ElseIf (result = DialogResult.Yes) Then
                ' A Yes answer brings back the takings box, TextBox1 and Button3, which were
                ' hidden above. Focus then goes to TextBox2, the box Button3_Click reads as the
                ' month's takings.
                TextBox1.Visible = True
                TextBox2.Visible = True
                Button3.Visible = True
                TextBox2.Focus()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Does the whole month-end calculation in one pass on the UI thread. It validates the takings
    ''' and loads the stock cost and four staff bonus files for the current month. It then downloads
    ''' up to 31 daily files for each of four breakdowns and turns each breakdown total into a
    ''' percentage amount. Last, it subtracts everything from the takings. The order matters: the
    ''' bonus total (TextBox156), stock cost (TextBox124), breakdown total (TextBox13) and deduction
    ''' (TextBox4) must all be set before the net figure is computed near the end, and the boxes are
    ''' shown only after that.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Any Form15 opened through Button4 is closed first. Button4 is hidden on the next line
        ' and is not shown again by this handler, so Form15 cannot be toggled from this form once
        ' a calculation has started.
        Form15.Close()
        Button4.Visible = False
        Dim Counter As Integer
        Dim MonthCheck As String
        Dim YearCheck As String
        ' Blank takings count as zero rather than as an error, so pressing the button with nothing
        ' typed still runs the full calculation with 0.00 takings.
        If TextBox2.Text = "" Then
            TextBox2.Text = "0.00"
        End If
        ' IsNumeric guards the numeric comparison and conversion below. Text it rejects ends the
        ' handler at Exit Sub before any box is reset or any file is opened. The previous figures
        ' then stay as they were, and Button3 is still enabled for another try.
        If IsNumeric(TextBox2.Text) Then
            ' Visual Basic converts the Text string to a number for this comparison with 0.
            ' Negative takings are replaced by "0.00" rather than rejected, so "-20" goes ahead as
            ' zero.
            If TextBox2.Text < 0 Then
                TextBox2.Text = "0.00"
            End If
            Dim Rounded As Double
            ' The value passes through Decimal into a Double, and Format writes it back with
            ' exactly two decimals. For example, "1234.5" becomes "1234.50" and "99.999" becomes
            ' "100.00".
            Rounded = Convert.ToDecimal(TextBox2.Text)
            TextBox2.Text = Format(Rounded, "0.00")
        Else
            MsgBox("Please enter only numbers in the Months Takings box.")
            Exit Sub
        End If
        ' The four breakdown amounts start at "0.00" on every click. When a breakdown is skipped
        ' by its config flag, its GoTo jumps past the code that would set its amount. The total
        ' near the end still converts these boxes with Convert.ToDecimal, so this reset keeps a
        ' skipped box convertible instead of leaving it with earlier or designer text.
        TextBox18.Text = "0.00"
        TextBox19.Text = "0.00"
        TextBox20.Text = "0.00"
        TextBox21.Text = "0.00"
        ' The four header boxes are cleared here. Each one is later filled from the first line of
        ' that breakdown's downloaded daily files, so a breakdown with no successful download
        ' leaves its header empty.
        TextBox14.Text = ""
        TextBox15.Text = ""
        TextBox16.Text = ""
        TextBox17.Text = ""
        TextBox4.Text = index(77)
        ' Hides the result area again, so a later click starts from the same hidden state that
        ' Form12_Load leaves.
        TextBox3.Visible = False
        TextBox4.Visible = False
        TextBox9.Visible = False
        TextBox10.Visible = False
        TextBox5.Visible = False
        TextBox6.Visible = False
        TextBox7.Visible = False
        TextBox8.Visible = False
        TextBox12.Visible = False
        TextBox13.Visible = False
        TextBox11.Visible = False
        TextBox14.Visible = False
        TextBox15.Visible = False
        TextBox16.Visible = False
        TextBox17.Visible = False
        TextBox18.Visible = False
        TextBox19.Visible = False
        TextBox20.Visible = False
        TextBox21.Visible = False

        TextBox55.Visible = False
        TextBox56.Visible = False
        TextBox57.Visible = False
        TextBox58.Visible = False
        TextBox59.Visible = False
        TextBox154.Visible = False
        TextBox155.Visible = False
        TextBox156.Visible = False
        TextBox157.Visible = False
        TextBox158.Visible = False
        TextBox159.Visible = False
        TextBox160.Visible = False
        TextBox161.Visible = False
        TextBox162.Visible = False
        TextBox163.Visible = False
        TextBox164.Visible = False
        TextBox165.Visible = False
        TextBox166.Visible = False
        TextBox167.Visible = False

        ' The button shows a wait message and is disabled while the files are read and downloaded.
        ' This stops it from starting a second pass. The end of the handler restores the text and
        ' the enabled state, and then hides the button.
        Button3.Text = "OBTAINING DATA - PLEASE WAIT."
        Button3.Enabled = False
        Counter = 1
        ' The config is read again with its own counter, and each line overwrites its slot. The
        ' flags, percentages and folder name used below therefore come from the file as it is now,
        ' except TextBox4, which was set before this read. The 999-line limit of the array applies
        ' here too.
        Dim reader As New System.IO.StreamReader("storeconfig.cfg")
        Do While reader.Peek() >= 0
            index(Counter) = reader.ReadLine
            Counter = Counter + 1
        Loop
        reader.Close()
        ' Month returns an Integer, which is stored here as text, so MonthCheck holds "3" for the
        ' third month before the padding below.
        MonthCheck = Month(Date.Now)
        YearCheck = Year(Date.Now)
        ' The text is compared with 10 as a number. Months 1 to 9 get a leading zero, so "3"
        ' becomes "03" and "11" stays as it is, which gives the two-digit month used in the stock
        ' and bonus file names.
        If MonthCheck < 10 Then
            MonthCheck = "0" & MonthCheck
        End If
        ' The file name is the two-digit month followed by the four-digit year, so month 3 reads
        ' stock03, then the year, then .txt, from the stockreplenishmentcost folder under the
        ' working directory. Opening it is outside any Try, so if the file is missing the
        ' constructor throws and the handler ends before any breakdown work.
        Dim reader9 As New System.IO.StreamReader("stockreplenishmentcost/stock" & MonthCheck & YearCheck & ".txt")
        Dim GetStockCost As Decimal
        ' Only the first line is read. Visual Basic converts it implicitly from String to Decimal,
        ' so a first line that is not a number throws here.
        GetStockCost = reader9.ReadLine()
        reader9.Close()
        ' The Decimal goes back into text here, and the net calculation later reads it with
        ' Convert.ToDecimal as one of the deductions from the takings.
        TextBox124.Text = GetStockCost
        ' The four bonus files use the same month and year naming as the stock file, with staff1
        ' to staff4 in front. Line one is a name, shown in TextBox160 to TextBox163. Line two is
        ' an amount, shown in TextBox164 to TextBox167. Each file is opened outside any Try, so
        ' all four must exist for the current month.
        Dim reader10 As New System.IO.StreamReader("bonus/staff1" & MonthCheck & YearCheck & ".txt")
        Dim GetBonus01 As Decimal
        Dim GetNameStaff01 As String
        GetNameStaff01 = reader10.ReadLine()
        ' The second line is converted implicitly to Decimal, so the amount line must be numeric.
        ' The name line above is kept as text without any check.
        GetBonus01 = reader10.ReadLine()
        reader10.Close()
        TextBox160.Text = GetNameStaff01
        TextBox164.Text = GetBonus01
        ' Same two-line layout as the staff1 file; this name goes to TextBox161 and the amount to
        ' TextBox165.
        Dim reader11 As New System.IO.StreamReader("bonus/staff2" & MonthCheck & YearCheck & ".txt")
        Dim GetBonus02 As Decimal
        Dim GetNameStaff02 As String
        GetNameStaff02 = reader11.ReadLine()
        GetBonus02 = reader11.ReadLine()
        reader11.Close()
        TextBox161.Text = GetNameStaff02
        TextBox165.Text = GetBonus02
        ' Same layout again; the third name goes to TextBox162 and its amount to TextBox166.
        Dim reader12 As New System.IO.StreamReader("bonus/staff3" & MonthCheck & YearCheck & ".txt")
        Dim GetBonus03 As Decimal
        Dim GetNameStaff03 As String
        GetNameStaff03 = reader12.ReadLine()
        GetBonus03 = reader12.ReadLine()
        reader12.Close()
        TextBox162.Text = GetNameStaff03
        TextBox166.Text = GetBonus03
        ' The last bonus file; its name goes to TextBox163 and its amount to TextBox167,
        ' completing the four amounts summed below.
        Dim reader13 As New System.IO.StreamReader("bonus/staff4" & MonthCheck & YearCheck & ".txt")
        Dim GetBonus04 As Decimal
        Dim GetNameStaff04 As String
        GetNameStaff04 = reader13.ReadLine()
        GetBonus04 = reader13.ReadLine()
        reader13.Close()
        TextBox163.Text = GetNameStaff04
        TextBox167.Text = GetBonus04

        Dim TempValue01 As Decimal
        Dim TempValue02 As Decimal
        Dim TempValue03 As Decimal
        Dim TempValue04 As Decimal


        ' Each amount goes from Decimal to text and back so Format can give it two decimals. A
        ' file amount of 12.5 becomes "12.50", and 40 becomes "40.00".
        TempValue01 = CDec(TextBox164.Text)
        TextBox164.Text = Format(TempValue01, "0.00")

        TempValue02 = CDec(TextBox165.Text)
        TextBox165.Text = Format(TempValue02, "0.00")

        TempValue03 = CDec(TextBox166.Text)
        TextBox166.Text = Format(TempValue03, "0.00")

        TempValue04 = CDec(TextBox167.Text)
        TextBox167.Text = Format(TempValue04, "0.00")

        ' The four formatted amounts are added as Decimal, which keeps the two-place scale of the
        ' parts: 12.50 + 40.00 + 0.00 + 7.25 gives "59.75". This bonus total is one of the
        ' deductions in the net figure.
        TextBox156.Text = Convert.ToDecimal(TextBox164.Text) + Convert.ToDecimal(TextBox165.Text) + Convert.ToDecimal(TextBox166.Text) + Convert.ToDecimal(TextBox167.Text)

        'start of clerk breakdown calc

        Dim CheckMonth As String
        Dim CheckYear As String
        ' The breakdown names below use this second pair of values, padded in the same way as
        ' MonthCheck and YearCheck above, so month 3 again becomes "03".
        CheckMonth = Month(Date.Today)
        CheckYear = Year(Date.Today)
        If CheckMonth < 10 Then
            CheckMonth = "0" & CheckMonth
        End If

        ' Removes every local breakdown file for days 01 to 31 under the four extensions .cb1 to
        ' .cb4, which is 124 names, in the working directory. The four-argument DownloadFile call
        ' used below does not overwrite and throws if the target already exists. Without this
        ' step, a file left from an earlier run would make that day's download fail and its figure
        ' be skipped.
        If System.IO.File.Exists("breakdown01.cb1") = True Then
            System.IO.File.Delete("breakdown01.cb1")
        End If
        If System.IO.File.Exists("breakdown02.cb1") = True Then
            System.IO.File.Delete("breakdown02.cb1")
        End If
        If System.IO.File.Exists("breakdown03.cb1") = True Then
            System.IO.File.Delete("breakdown03.cb1")
        End If
        If System.IO.File.Exists("breakdown04.cb1") = True Then
            System.IO.File.Delete("breakdown04.cb1")
        End If
        If System.IO.File.Exists("breakdown05.cb1") = True Then
            System.IO.File.Delete("breakdown05.cb1")
        End If
        If System.IO.File.Exists("breakdown06.cb1") = True Then
            System.IO.File.Delete("breakdown06.cb1")
        End If
        If System.IO.File.Exists("breakdown07.cb1") = True Then
            System.IO.File.Delete("breakdown07.cb1")
        End If
        If System.IO.File.Exists("breakdown08.cb1") = True Then
            System.IO.File.Delete("breakdown08.cb1")
        End If
        If System.IO.File.Exists("breakdown09.cb1") = True Then
            System.IO.File.Delete("breakdown09.cb1")
        End If
        If System.IO.File.Exists("breakdown10.cb1") = True Then
            System.IO.File.Delete("breakdown10.cb1")
        End If
        If System.IO.File.Exists("breakdown11.cb1") = True Then
            System.IO.File.Delete("breakdown11.cb1")
        End If
        If System.IO.File.Exists("breakdown12.cb1") = True Then
            System.IO.File.Delete("breakdown12.cb1")
        End If
        If System.IO.File.Exists("breakdown13.cb1") = True Then
            System.IO.File.Delete("breakdown13.cb1")
        End If
        If System.IO.File.Exists("breakdown14.cb1") = True Then
            System.IO.File.Delete("breakdown14.cb1")
        End If
        If System.IO.File.Exists("breakdown15.cb1") = True Then
            System.IO.File.Delete("breakdown15.cb1")
        End If
        If System.IO.File.Exists("breakdown16.cb1") = True Then
            System.IO.File.Delete("breakdown16.cb1")
        End If
        If System.IO.File.Exists("breakdown17.cb1") = True Then
            System.IO.File.Delete("breakdown17.cb1")
        End If
        If System.IO.File.Exists("breakdown18.cb1") = True Then
            System.IO.File.Delete("breakdown18.cb1")
        End If
        If System.IO.File.Exists("breakdown19.cb1") = True Then
            System.IO.File.Delete("breakdown19.cb1")
        End If
        If System.IO.File.Exists("breakdown20.cb1") = True Then
            System.IO.File.Delete("breakdown20.cb1")
        End If
        If System.IO.File.Exists("breakdown21.cb1") = True Then
            System.IO.File.Delete("breakdown21.cb1")
        End If
        If System.IO.File.Exists("breakdown22.cb1") = True Then
            System.IO.File.Delete("breakdown22.cb1")
        End If
        If System.IO.File.Exists("breakdown23.cb1") = True Then
            System.IO.File.Delete("breakdown23.cb1")
        End If
        If System.IO.File.Exists("breakdown24.cb1") = True Then
            System.IO.File.Delete("breakdown24.cb1")
        End If
        If System.IO.File.Exists("breakdown25.cb1") = True Then
            System.IO.File.Delete("breakdown25.cb1")
        End If
        If System.IO.File.Exists("breakdown26.cb1") = True Then
            System.IO.File.Delete("breakdown26.cb1")
        End If
        If System.IO.File.Exists("breakdown27.cb1") = True Then
            System.IO.File.Delete("breakdown27.cb1")
        End If
        If System.IO.File.Exists("breakdown28.cb1") = True Then
            System.IO.File.Delete("breakdown28.cb1")
        End If
        If System.IO.File.Exists("breakdown29.cb1") = True Then
            System.IO.File.Delete("breakdown29.cb1")
        End If
        If System.IO.File.Exists("breakdown30.cb1") = True Then
            System.IO.File.Delete("breakdown30.cb1")
        End If
        If System.IO.File.Exists("breakdown31.cb1") = True Then
            System.IO.File.Delete("breakdown31.cb1")
        End If

        ' The second breakdown's local files use .cb2, in the same day-by-day pattern as the .cb1
        ' group above.
        If System.IO.File.Exists("breakdown01.cb2") = True Then
            System.IO.File.Delete("breakdown01.cb2")
        End If
        If System.IO.File.Exists("breakdown02.cb2") = True Then
            System.IO.File.Delete("breakdown02.cb2")
        End If
        If System.IO.File.Exists("breakdown03.cb2") = True Then
            System.IO.File.Delete("breakdown03.cb2")
        End If
        If System.IO.File.Exists("breakdown04.cb2") = True Then
            System.IO.File.Delete("breakdown04.cb2")
        End If
        If System.IO.File.Exists("breakdown05.cb2") = True Then
            System.IO.File.Delete("breakdown05.cb2")
        End If
        If System.IO.File.Exists("breakdown06.cb2") = True Then
            System.IO.File.Delete("breakdown06.cb2")
        End If
        If System.IO.File.Exists("breakdown07.cb2") = True Then
            System.IO.File.Delete("breakdown07.cb2")
        End If
        If System.IO.File.Exists("breakdown08.cb2") = True Then
            System.IO.File.Delete("breakdown08.cb2")
        End If
        If System.IO.File.Exists("breakdown09.cb2") = True Then
            System.IO.File.Delete("breakdown09.cb2")
        End If
        If System.IO.File.Exists("breakdown10.cb2") = True Then
            System.IO.File.Delete("breakdown10.cb2")
        End If
        If System.IO.File.Exists("breakdown11.cb2") = True Then
            System.IO.File.Delete("breakdown11.cb2")
        End If
        If System.IO.File.Exists("breakdown12.cb2") = True Then
            System.IO.File.Delete("breakdown12.cb2")
        End If
        If System.IO.File.Exists("breakdown13.cb2") = True Then
            System.IO.File.Delete("breakdown13.cb2")
        End If
        If System.IO.File.Exists("breakdown14.cb2") = True Then
            System.IO.File.Delete("breakdown14.cb2")
        End If
        If System.IO.File.Exists("breakdown15.cb2") = True Then
            System.IO.File.Delete("breakdown15.cb2")
        End If
        If System.IO.File.Exists("breakdown16.cb2") = True Then
            System.IO.File.Delete("breakdown16.cb2")
        End If
        If System.IO.File.Exists("breakdown17.cb2") = True Then
            System.IO.File.Delete("breakdown17.cb2")
        End If
        If System.IO.File.Exists("breakdown18.cb2") = True Then
            System.IO.File.Delete("breakdown18.cb2")
        End If
        If System.IO.File.Exists("breakdown19.cb2") = True Then
            System.IO.File.Delete("breakdown19.cb2")
        End If
        If System.IO.File.Exists("breakdown20.cb2") = True Then
            System.IO.File.Delete("breakdown20.cb2")
        End If
        If System.IO.File.Exists("breakdown21.cb2") = True Then
            System.IO.File.Delete("breakdown21.cb2")
        End If
        If System.IO.File.Exists("breakdown22.cb2") = True Then
            System.IO.File.Delete("breakdown22.cb2")
        End If
        If System.IO.File.Exists("breakdown23.cb2") = True Then
            System.IO.File.Delete("breakdown23.cb2")
        End If
        If System.IO.File.Exists("breakdown24.cb2") = True Then
            System.IO.File.Delete("breakdown24.cb2")
        End If
        If System.IO.File.Exists("breakdown25.cb2") = True Then
            System.IO.File.Delete("breakdown25.cb2")
        End If
        If System.IO.File.Exists("breakdown26.cb2") = True Then
            System.IO.File.Delete("breakdown26.cb2")
        End If
        If System.IO.File.Exists("breakdown27.cb2") = True Then
            System.IO.File.Delete("breakdown27.cb2")
        End If
        If System.IO.File.Exists("breakdown28.cb2") = True Then
            System.IO.File.Delete("breakdown28.cb2")
        End If
        If System.IO.File.Exists("breakdown29.cb2") = True Then
            System.IO.File.Delete("breakdown29.cb2")
        End If
        If System.IO.File.Exists("breakdown30.cb2") = True Then
            System.IO.File.Delete("breakdown30.cb2")
        End If
        If System.IO.File.Exists("breakdown31.cb2") = True Then
            System.IO.File.Delete("breakdown31.cb2")
        End If

        ' The third breakdown's .cb3 files are removed in the same way.
        If System.IO.File.Exists("breakdown01.cb3") = True Then
            System.IO.File.Delete("breakdown01.cb3")
        End If
        If System.IO.File.Exists("breakdown02.cb3") = True Then
            System.IO.File.Delete("breakdown02.cb3")
        End If
        If System.IO.File.Exists("breakdown03.cb3") = True Then
            System.IO.File.Delete("breakdown03.cb3")
        End If
        If System.IO.File.Exists("breakdown04.cb3") = True Then
            System.IO.File.Delete("breakdown04.cb3")
        End If
        If System.IO.File.Exists("breakdown05.cb3") = True Then
            System.IO.File.Delete("breakdown05.cb3")
        End If
        If System.IO.File.Exists("breakdown06.cb3") = True Then
            System.IO.File.Delete("breakdown06.cb3")
        End If
        If System.IO.File.Exists("breakdown07.cb3") = True Then
            System.IO.File.Delete("breakdown07.cb3")
        End If
        If System.IO.File.Exists("breakdown08.cb3") = True Then
            System.IO.File.Delete("breakdown08.cb3")
        End If
        If System.IO.File.Exists("breakdown09.cb3") = True Then
            System.IO.File.Delete("breakdown09.cb3")
        End If
        If System.IO.File.Exists("breakdown10.cb3") = True Then
            System.IO.File.Delete("breakdown10.cb3")
        End If
        If System.IO.File.Exists("breakdown11.cb3") = True Then
            System.IO.File.Delete("breakdown11.cb3")
        End If
        If System.IO.File.Exists("breakdown12.cb3") = True Then
            System.IO.File.Delete("breakdown12.cb3")
        End If
        If System.IO.File.Exists("breakdown13.cb3") = True Then
            System.IO.File.Delete("breakdown13.cb3")
        End If
        If System.IO.File.Exists("breakdown14.cb3") = True Then
            System.IO.File.Delete("breakdown14.cb3")
        End If
        If System.IO.File.Exists("breakdown15.cb3") = True Then
            System.IO.File.Delete("breakdown15.cb3")
        End If
        If System.IO.File.Exists("breakdown16.cb3") = True Then
            System.IO.File.Delete("breakdown16.cb3")
        End If
        If System.IO.File.Exists("breakdown17.cb3") = True Then
            System.IO.File.Delete("breakdown17.cb3")
        End If
        If System.IO.File.Exists("breakdown18.cb3") = True Then
            System.IO.File.Delete("breakdown18.cb3")
        End If
        If System.IO.File.Exists("breakdown19.cb3") = True Then
            System.IO.File.Delete("breakdown19.cb3")
        End If
        If System.IO.File.Exists("breakdown20.cb3") = True Then
            System.IO.File.Delete("breakdown20.cb3")
        End If
        If System.IO.File.Exists("breakdown21.cb3") = True Then
            System.IO.File.Delete("breakdown21.cb3")
        End If
        If System.IO.File.Exists("breakdown22.cb3") = True Then
            System.IO.File.Delete("breakdown22.cb3")
        End If
        If System.IO.File.Exists("breakdown23.cb3") = True Then
            System.IO.File.Delete("breakdown23.cb3")
        End If
        If System.IO.File.Exists("breakdown24.cb3") = True Then
            System.IO.File.Delete("breakdown24.cb3")
        End If
        If System.IO.File.Exists("breakdown25.cb3") = True Then
            System.IO.File.Delete("breakdown25.cb3")
        End If
        If System.IO.File.Exists("breakdown26.cb3") = True Then
            System.IO.File.Delete("breakdown26.cb3")
        End If
        If System.IO.File.Exists("breakdown27.cb3") = True Then
            System.IO.File.Delete("breakdown27.cb3")
        End If
        If System.IO.File.Exists("breakdown28.cb3") = True Then
            System.IO.File.Delete("breakdown28.cb3")
        End If
        If System.IO.File.Exists("breakdown29.cb3") = True Then
            System.IO.File.Delete("breakdown29.cb3")
        End If
        If System.IO.File.Exists("breakdown30.cb3") = True Then
            System.IO.File.Delete("breakdown30.cb3")
        End If
        If System.IO.File.Exists("breakdown31.cb3") = True Then
            System.IO.File.Delete("breakdown31.cb3")
        End If

        ' The fourth breakdown's .cb4 files are removed last, so all four groups start each run
        ' with no local files.
        If System.IO.File.Exists("breakdown01.cb4") = True Then
            System.IO.File.Delete("breakdown01.cb4")
        End If
        If System.IO.File.Exists("breakdown02.cb4") = True Then
            System.IO.File.Delete("breakdown02.cb4")
        End If
        If System.IO.File.Exists("breakdown03.cb4") = True Then
            System.IO.File.Delete("breakdown03.cb4")
        End If
        If System.IO.File.Exists("breakdown04.cb4") = True Then
            System.IO.File.Delete("breakdown04.cb4")
        End If
        If System.IO.File.Exists("breakdown05.cb4") = True Then
            System.IO.File.Delete("breakdown05.cb4")
        End If
        If System.IO.File.Exists("breakdown06.cb4") = True Then
            System.IO.File.Delete("breakdown06.cb4")
        End If
        If System.IO.File.Exists("breakdown07.cb4") = True Then
            System.IO.File.Delete("breakdown07.cb4")
        End If
        If System.IO.File.Exists("breakdown08.cb4") = True Then
            System.IO.File.Delete("breakdown08.cb4")
        End If
        If System.IO.File.Exists("breakdown09.cb4") = True Then
            System.IO.File.Delete("breakdown09.cb4")
        End If
        If System.IO.File.Exists("breakdown10.cb4") = True Then
            System.IO.File.Delete("breakdown10.cb4")
        End If
        If System.IO.File.Exists("breakdown11.cb4") = True Then
            System.IO.File.Delete("breakdown11.cb4")
        End If
        If System.IO.File.Exists("breakdown12.cb4") = True Then
            System.IO.File.Delete("breakdown12.cb4")
        End If
        If System.IO.File.Exists("breakdown13.cb4") = True Then
            System.IO.File.Delete("breakdown13.cb4")
        End If
        If System.IO.File.Exists("breakdown14.cb4") = True Then
            System.IO.File.Delete("breakdown14.cb4")
        End If
        If System.IO.File.Exists("breakdown15.cb4") = True Then
            System.IO.File.Delete("breakdown15.cb4")
        End If
        If System.IO.File.Exists("breakdown16.cb4") = True Then
            System.IO.File.Delete("breakdown16.cb4")
        End If
        If System.IO.File.Exists("breakdown17.cb4") = True Then
            System.IO.File.Delete("breakdown17.cb4")
        End If
        If System.IO.File.Exists("breakdown18.cb4") = True Then
            System.IO.File.Delete("breakdown18.cb4")
        End If
        If System.IO.File.Exists("breakdown19.cb4") = True Then
            System.IO.File.Delete("breakdown19.cb4")
        End If
        If System.IO.File.Exists("breakdown20.cb4") = True Then
            System.IO.File.Delete("breakdown20.cb4")
        End If
        If System.IO.File.Exists("breakdown21.cb4") = True Then
            System.IO.File.Delete("breakdown21.cb4")
        End If
        If System.IO.File.Exists("breakdown22.cb4") = True Then
            System.IO.File.Delete("breakdown22.cb4")
        End If
        If System.IO.File.Exists("breakdown23.cb4") = True Then
            System.IO.File.Delete("breakdown23.cb4")
        End If
        If System.IO.File.Exists("breakdown24.cb4") = True Then
            System.IO.File.Delete("breakdown24.cb4")
        End If
        If System.IO.File.Exists("breakdown25.cb4") = True Then
            System.IO.File.Delete("breakdown25.cb4")
        End If
        If System.IO.File.Exists("breakdown26.cb4") = True Then
            System.IO.File.Delete("breakdown26.cb4")
        End If
        If System.IO.File.Exists("breakdown27.cb4") = True Then
            System.IO.File.Delete("breakdown27.cb4")
        End If
        If System.IO.File.Exists("breakdown28.cb4") = True Then
            System.IO.File.Delete("breakdown28.cb4")
        End If
        If System.IO.File.Exists("breakdown29.cb4") = True Then
            System.IO.File.Delete("breakdown29.cb4")
        End If
        If System.IO.File.Exists("breakdown30.cb4") = True Then
            System.IO.File.Delete("breakdown30.cb4")
        End If
        If System.IO.File.Exists("breakdown31.cb4") = True Then
            System.IO.File.Delete("breakdown31.cb4")
        End If

        ' One URL variable is rebuilt before each of the 124 downloads. Each block uses only the
        ' value it has just assigned, so the blocks do not depend on one another.
        Dim BreakdownDateFTPURL As String

        If index(242) = "N" Then
            GoTo nobreakdowncb01
        End If
        'FEED CALC INTO FIRST CLERK BREAKDOWN

        'first day of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/01" & CheckMonth & CheckYear & ".1"
            ' The download is saved locally as breakdown01.cb1. The names combine day and
            ' breakdown, so the 124 downloads never share a name. A user name and password go with
            ' every call. Any failure here or in the reads below, such as no file on the server
            ' for that day, is caught by the empty Catch, so this day adds nothing and the next
            ' day is tried.
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown01.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            ' The reader opens only after DownloadFile has returned without throwing. When the
            ' download fails, no local file is read, because the start of the handler removed any
            ' earlier one.
            Dim readerbr01 As New System.IO.StreamReader("breakdown01.cb1")
            ' Each daily file is read as two lines. The first goes to TextBox14, which every day
            ' of this breakdown overwrites, so it ends up showing the first line of the last day
            ' that downloaded. The second goes to that day's own box. If the file has only one
            ' line, ReadLine returns Nothing and the day box becomes empty, which the check below
            ' turns into 0.00.
            TextBox14.Text = readerbr01.ReadLine
            TextBox22.Text = readerbr01.ReadLine
            readerbr01.Close()
        Catch ex As Exception

        End Try

        'second of the first breakdown
        Try
            ' Day 2 repeats the day-1 steps with its own local file and reader. Its figure goes to
            ' TextBox23, and the boxes continue one per day up to TextBox52 for day 31.
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/02" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown02.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr02 As New System.IO.StreamReader("breakdown02.cb1")
            TextBox14.Text = readerbr02.ReadLine
            TextBox23.Text = readerbr02.ReadLine
            readerbr02.Close()
        Catch ex As Exception

        End Try

        'third of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/03" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown03.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr03 As New System.IO.StreamReader("breakdown03.cb1")
            TextBox14.Text = readerbr03.ReadLine
            TextBox24.Text = readerbr03.ReadLine
            readerbr03.Close()
        Catch ex As Exception

        End Try

        'fourth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/04" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown04.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr04 As New System.IO.StreamReader("breakdown04.cb1")
            TextBox14.Text = readerbr04.ReadLine
            TextBox25.Text = readerbr04.ReadLine
            readerbr04.Close()
        Catch ex As Exception

        End Try

        'fifth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/05" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown05.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr05 As New System.IO.StreamReader("breakdown05.cb1")
            TextBox14.Text = readerbr05.ReadLine
            TextBox26.Text = readerbr05.ReadLine
            readerbr05.Close()
        Catch ex As Exception

        End Try

        'sixth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/06" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown06.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr06 As New System.IO.StreamReader("breakdown06.cb1")
            TextBox14.Text = readerbr06.ReadLine
            TextBox27.Text = readerbr06.ReadLine
            readerbr06.Close()
        Catch ex As Exception

        End Try

        'seventh of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/07" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown07.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr07 As New System.IO.StreamReader("breakdown07.cb1")
            TextBox14.Text = readerbr07.ReadLine
            TextBox28.Text = readerbr07.ReadLine
            readerbr07.Close()
        Catch ex As Exception

        End Try

        'eighth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/08" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown08.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr08 As New System.IO.StreamReader("breakdown08.cb1")
            TextBox14.Text = readerbr08.ReadLine
            TextBox29.Text = readerbr08.ReadLine
            readerbr08.Close()
        Catch ex As Exception

        End Try

        'ninth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/09" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown09.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr09 As New System.IO.StreamReader("breakdown09.cb1")
            TextBox14.Text = readerbr09.ReadLine
            TextBox30.Text = readerbr09.ReadLine
            readerbr09.Close()
        Catch ex As Exception

        End Try

        'tenth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/10" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown10.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr10 As New System.IO.StreamReader("breakdown10.cb1")
            TextBox14.Text = readerbr10.ReadLine
            TextBox31.Text = readerbr10.ReadLine
            readerbr10.Close()
        Catch ex As Exception

        End Try

        'eleventh of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/11" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown11.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr11 As New System.IO.StreamReader("breakdown11.cb1")
            TextBox14.Text = readerbr11.ReadLine
            TextBox32.Text = readerbr11.ReadLine
            readerbr11.Close()
        Catch ex As Exception

        End Try

        'twelfth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/12" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown12.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr12 As New System.IO.StreamReader("breakdown12.cb1")
            TextBox14.Text = readerbr12.ReadLine
            TextBox33.Text = readerbr12.ReadLine
            readerbr12.Close()
        Catch ex As Exception

        End Try

        'thirteenth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/13" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown13.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr13 As New System.IO.StreamReader("breakdown13.cb1")
            TextBox14.Text = readerbr13.ReadLine
            TextBox34.Text = readerbr13.ReadLine
            readerbr13.Close()
        Catch ex As Exception

        End Try

        'fourteenth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/14" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown14.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr14 As New System.IO.StreamReader("breakdown14.cb1")
            TextBox14.Text = readerbr14.ReadLine
            TextBox35.Text = readerbr14.ReadLine
            readerbr14.Close()
        Catch ex As Exception

        End Try

        'fifteenth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/15" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown15.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr15 As New System.IO.StreamReader("breakdown15.cb1")
            TextBox14.Text = readerbr15.ReadLine
            TextBox36.Text = readerbr15.ReadLine
            readerbr15.Close()
        Catch ex As Exception

        End Try

        'sixteenth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/16" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown16.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr16 As New System.IO.StreamReader("breakdown16.cb1")
            TextBox14.Text = readerbr16.ReadLine
            TextBox37.Text = readerbr16.ReadLine
            readerbr16.Close()
        Catch ex As Exception

        End Try

        'seventeenth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/17" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown17.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr17 As New System.IO.StreamReader("breakdown17.cb1")
            TextBox14.Text = readerbr17.ReadLine
            TextBox38.Text = readerbr17.ReadLine
            readerbr17.Close()
        Catch ex As Exception

        End Try

        'eighteenth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/18" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown18.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr18 As New System.IO.StreamReader("breakdown18.cb1")
            TextBox14.Text = readerbr18.ReadLine
            TextBox39.Text = readerbr18.ReadLine
            readerbr18.Close()
        Catch ex As Exception

        End Try

        'nineteenth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/19" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown19.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr19 As New System.IO.StreamReader("breakdown19.cb1")
            TextBox14.Text = readerbr19.ReadLine
            TextBox40.Text = readerbr19.ReadLine
            readerbr19.Close()
        Catch ex As Exception

        End Try

        'twentieth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/20" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown20.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr20 As New System.IO.StreamReader("breakdown20.cb1")
            TextBox14.Text = readerbr20.ReadLine
            TextBox41.Text = readerbr20.ReadLine
            readerbr20.Close()
        Catch ex As Exception

        End Try

        'twenty-first of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/21" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown21.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr21 As New System.IO.StreamReader("breakdown21.cb1")
            TextBox14.Text = readerbr21.ReadLine
            TextBox42.Text = readerbr21.ReadLine
            readerbr21.Close()
        Catch ex As Exception

        End Try

        'twenty-second of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/22" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown22.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr22 As New System.IO.StreamReader("breakdown22.cb1")
            TextBox14.Text = readerbr22.ReadLine
            TextBox43.Text = readerbr22.ReadLine
            readerbr22.Close()
        Catch ex As Exception

        End Try

        'twenty-third of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/23" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown23.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr23 As New System.IO.StreamReader("breakdown23.cb1")
            TextBox14.Text = readerbr23.ReadLine
            TextBox44.Text = readerbr23.ReadLine
            readerbr23.Close()
        Catch ex As Exception

        End Try

        'twenty-fourth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/24" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown24.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr24 As New System.IO.StreamReader("breakdown24.cb1")
            TextBox14.Text = readerbr24.ReadLine
            TextBox45.Text = readerbr24.ReadLine
            readerbr24.Close()
        Catch ex As Exception

        End Try

        'twenty-fifth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/25" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown25.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr25 As New System.IO.StreamReader("breakdown25.cb1")
            TextBox14.Text = readerbr25.ReadLine
            TextBox46.Text = readerbr25.ReadLine
            readerbr25.Close()
        Catch ex As Exception

        End Try

        'twenty-sixth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/26" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown26.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr26 As New System.IO.StreamReader("breakdown26.cb1")
            TextBox14.Text = readerbr26.ReadLine
            TextBox47.Text = readerbr26.ReadLine
            readerbr26.Close()
        Catch ex As Exception

        End Try

        'twenty-seventh of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/27" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown27.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr27 As New System.IO.StreamReader("breakdown27.cb1")
            TextBox14.Text = readerbr27.ReadLine
            TextBox48.Text = readerbr27.ReadLine
            readerbr27.Close()
        Catch ex As Exception

        End Try

        'twenty-eighth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/28" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown28.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr28 As New System.IO.StreamReader("breakdown28.cb1")
            TextBox14.Text = readerbr28.ReadLine
            TextBox49.Text = readerbr28.ReadLine
            readerbr28.Close()
        Catch ex As Exception

        End Try

        'twenty-ninth of the first breakdown
        Try
            ' Days 29 to 31, and days later than today, are requested whatever the length of the
            ' current month. A request that fails leaves its box for the empty check below to set
            ' to 0.00.
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/29" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown29.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr29 As New System.IO.StreamReader("breakdown29.cb1")
            TextBox14.Text = readerbr29.ReadLine
            TextBox50.Text = readerbr29.ReadLine
            readerbr29.Close()
        Catch ex As Exception

        End Try

        'thirtieth of the first breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/30" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown30.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr30 As New System.IO.StreamReader("breakdown30.cb1")
            TextBox14.Text = readerbr30.ReadLine
            TextBox51.Text = readerbr30.ReadLine
            readerbr30.Close()
        Catch ex As Exception

        End Try

        'thirty-first of the first breakdown
        Try
            ' Day 31 is the last request of the first breakdown; TextBox52 receives its figure
            ' when the download works.
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/31" & CheckMonth & CheckYear & ".1"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown31.cb1", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr31 As New System.IO.StreamReader("breakdown31.cb1")
            TextBox14.Text = readerbr31.ReadLine
            TextBox52.Text = readerbr31.ReadLine
            readerbr31.Close()
        Catch ex As Exception

        End Try

        ' Each day box that is still empty is set to "0.00". A box is empty when its file held one
        ' line or an empty second line. This lets the sum below convert all 31 boxes. Text that is
        ' present but not numeric is not caught here, and it makes Convert.ToDecimal throw in the
        ' sum.
        If TextBox22.Text = "" Then
            TextBox22.Text = "0.00"
        End If
        If TextBox23.Text = "" Then
            TextBox23.Text = "0.00"
        End If
        If TextBox24.Text = "" Then
            TextBox24.Text = "0.00"
        End If
        If TextBox25.Text = "" Then
            TextBox25.Text = "0.00"
        End If
        If TextBox26.Text = "" Then
            TextBox26.Text = "0.00"
        End If
        If TextBox27.Text = "" Then
            TextBox27.Text = "0.00"
        End If
        If TextBox28.Text = "" Then
            TextBox28.Text = "0.00"
        End If
        If TextBox29.Text = "" Then
            TextBox29.Text = "0.00"
        End If
        If TextBox30.Text = "" Then
            TextBox30.Text = "0.00"
        End If
        If TextBox31.Text = "" Then
            TextBox31.Text = "0.00"
        End If
        If TextBox32.Text = "" Then
            TextBox32.Text = "0.00"
        End If
        If TextBox33.Text = "" Then
            TextBox33.Text = "0.00"
        End If
        If TextBox34.Text = "" Then
            TextBox34.Text = "0.00"
        End If
        If TextBox35.Text = "" Then
            TextBox35.Text = "0.00"
        End If
        If TextBox36.Text = "" Then
            TextBox36.Text = "0.00"
        End If
        If TextBox37.Text = "" Then
            TextBox37.Text = "0.00"
        End If
        If TextBox38.Text = "" Then
            TextBox38.Text = "0.00"
        End If
        If TextBox39.Text = "" Then
            TextBox39.Text = "0.00"
        End If
        If TextBox40.Text = "" Then
            TextBox40.Text = "0.00"
        End If
        If TextBox41.Text = "" Then
            TextBox41.Text = "0.00"
        End If
        If TextBox42.Text = "" Then
            TextBox42.Text = "0.00"
        End If
        If TextBox43.Text = "" Then
            TextBox43.Text = "0.00"
        End If
        If TextBox44.Text = "" Then
            TextBox44.Text = "0.00"
        End If
        If TextBox45.Text = "" Then
            TextBox45.Text = "0.00"
        End If
        If TextBox46.Text = "" Then
            TextBox46.Text = "0.00"
        End If
        If TextBox47.Text = "" Then
            TextBox47.Text = "0.00"
        End If
        If TextBox48.Text = "" Then
            TextBox48.Text = "0.00"
        End If
        If TextBox49.Text = "" Then
            TextBox49.Text = "0.00"
        End If
        If TextBox50.Text = "" Then
            TextBox50.Text = "0.00"
        End If
        If TextBox51.Text = "" Then
            TextBox51.Text = "0.00"
        End If
        If TextBox52.Text = "" Then
            TextBox52.Text = "0.00"
        End If
        ' Adds the 31 daily figures as Decimal and stores the total as text in TextBox18,
        ' replacing the "0.00" reset. If only days 1 and 2 downloaded, with 1000.00 and 234.56,
        ' the other 29 boxes add 0.00 and the total is 1234.56.
        TextBox18.Text = Convert.ToDecimal(TextBox22.Text) + Convert.ToDecimal(TextBox23.Text) + Convert.ToDecimal(TextBox24.Text) + Convert.ToDecimal(TextBox25.Text) +
            Convert.ToDecimal(TextBox26.Text) + Convert.ToDecimal(TextBox27.Text) + Convert.ToDecimal(TextBox28.Text) + Convert.ToDecimal(TextBox29.Text) +
            Convert.ToDecimal(TextBox30.Text) + Convert.ToDecimal(TextBox31.Text) + Convert.ToDecimal(TextBox32.Text) + Convert.ToDecimal(TextBox33.Text) +
            Convert.ToDecimal(TextBox34.Text) + Convert.ToDecimal(TextBox35.Text) + Convert.ToDecimal(TextBox36.Text) + Convert.ToDecimal(TextBox37.Text) +
            Convert.ToDecimal(TextBox38.Text) + Convert.ToDecimal(TextBox39.Text) + Convert.ToDecimal(TextBox40.Text) + Convert.ToDecimal(TextBox41.Text) +
            Convert.ToDecimal(TextBox42.Text) + Convert.ToDecimal(TextBox43.Text) + Convert.ToDecimal(TextBox44.Text) + Convert.ToDecimal(TextBox45.Text) +
            Convert.ToDecimal(TextBox46.Text) + Convert.ToDecimal(TextBox47.Text) + Convert.ToDecimal(TextBox48.Text) + Convert.ToDecimal(TextBox49.Text) +
            Convert.ToDecimal(TextBox50.Text) + Convert.ToDecimal(TextBox51.Text) + Convert.ToDecimal(TextBox52.Text)

        TextBox18.Text = TextBox18.Text / 100 * index(247)

        ' The Double result can carry more than two decimals. It is turned into Decimal and
        ' formatted, so 123.456 becomes "123.46", the amount the final total uses.
        Dim TempValue00 As Decimal
        TempValue00 = Convert.ToDecimal(TextBox18.Text)
        TextBox18.Text = Format(TempValue00, "0.00")
' Target of the first skip flag. Execution arrives here whether the first breakdown ran or was
' skipped, so the second breakdown's check always runs.
nobreakdowncb01:
        If index(243) = "N" Then
            GoTo nobreakdowncb02
        End If
        'FEED CALC INTO SECOND CLERK BREAKDOWN

        'first day of the second breakdown
        Try
            ' Same day-by-day pattern as the first breakdown, with extension .2 on the server and
            ' .cb2 locally. The header goes to TextBox15, which is overwritten each day, and the
            ' daily figures go to TextBox60 through TextBox90 for days 1 to 31.
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/01" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown01.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr01 As New System.IO.StreamReader("breakdown01.cb2")
            TextBox15.Text = readerbr01.ReadLine
            TextBox60.Text = readerbr01.ReadLine
            readerbr01.Close()
        Catch ex As Exception

        End Try

        'second of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/02" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown02.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr02 As New System.IO.StreamReader("breakdown02.cb2")
            TextBox15.Text = readerbr02.ReadLine
            TextBox61.Text = readerbr02.ReadLine
            readerbr02.Close()
        Catch ex As Exception

        End Try

        'third of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/03" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown03.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr03 As New System.IO.StreamReader("breakdown03.cb2")
            TextBox15.Text = readerbr03.ReadLine
            TextBox62.Text = readerbr03.ReadLine
            readerbr03.Close()
        Catch ex As Exception

        End Try

        'fourth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/04" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown04.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr04 As New System.IO.StreamReader("breakdown04.cb2")
            TextBox15.Text = readerbr04.ReadLine
            TextBox63.Text = readerbr04.ReadLine
            readerbr04.Close()
        Catch ex As Exception

        End Try

        'fifth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/05" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown05.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr05 As New System.IO.StreamReader("breakdown05.cb2")
            TextBox15.Text = readerbr05.ReadLine
            TextBox64.Text = readerbr05.ReadLine
            readerbr05.Close()
        Catch ex As Exception

        End Try

        'sixth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/06" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown06.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr06 As New System.IO.StreamReader("breakdown06.cb2")
            TextBox15.Text = readerbr06.ReadLine
            TextBox65.Text = readerbr06.ReadLine
            readerbr06.Close()
        Catch ex As Exception

        End Try

        'seventh of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/07" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown07.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr07 As New System.IO.StreamReader("breakdown07.cb2")
            TextBox15.Text = readerbr07.ReadLine
            TextBox66.Text = readerbr07.ReadLine
            readerbr07.Close()
        Catch ex As Exception

        End Try

        'eighth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/08" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown08.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr08 As New System.IO.StreamReader("breakdown08.cb2")
            TextBox15.Text = readerbr08.ReadLine
            TextBox67.Text = readerbr08.ReadLine
            readerbr08.Close()
        Catch ex As Exception

        End Try

        'ninth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/09" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown09.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr09 As New System.IO.StreamReader("breakdown09.cb2")
            TextBox15.Text = readerbr09.ReadLine
            TextBox68.Text = readerbr09.ReadLine
            readerbr09.Close()
        Catch ex As Exception

        End Try

        'tenth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/10" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown10.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr10 As New System.IO.StreamReader("breakdown10.cb2")
            TextBox15.Text = readerbr10.ReadLine
            TextBox69.Text = readerbr10.ReadLine
            readerbr10.Close()
        Catch ex As Exception

        End Try

        'eleventh of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/11" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown11.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr11 As New System.IO.StreamReader("breakdown11.cb2")
            TextBox15.Text = readerbr11.ReadLine
            TextBox70.Text = readerbr11.ReadLine
            readerbr11.Close()
        Catch ex As Exception

        End Try

        'twelfth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/12" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown12.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr12 As New System.IO.StreamReader("breakdown12.cb2")
            TextBox15.Text = readerbr12.ReadLine
            TextBox71.Text = readerbr12.ReadLine
            readerbr12.Close()
        Catch ex As Exception

        End Try

        'thirteenth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/13" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown13.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr13 As New System.IO.StreamReader("breakdown13.cb2")
            TextBox15.Text = readerbr13.ReadLine
            TextBox72.Text = readerbr13.ReadLine
            readerbr13.Close()
        Catch ex As Exception

        End Try

        'fourteenth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/14" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown14.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr14 As New System.IO.StreamReader("breakdown14.cb2")
            TextBox15.Text = readerbr14.ReadLine
            TextBox73.Text = readerbr14.ReadLine
            readerbr14.Close()
        Catch ex As Exception

        End Try

        'fifteenth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/15" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown15.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr15 As New System.IO.StreamReader("breakdown15.cb2")
            TextBox15.Text = readerbr15.ReadLine
            TextBox74.Text = readerbr15.ReadLine
            readerbr15.Close()
        Catch ex As Exception

        End Try

        'sixteenth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/16" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown16.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr16 As New System.IO.StreamReader("breakdown16.cb2")
            TextBox15.Text = readerbr16.ReadLine
            TextBox75.Text = readerbr16.ReadLine
            readerbr16.Close()
        Catch ex As Exception

        End Try

        'seventeenth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/17" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown17.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr17 As New System.IO.StreamReader("breakdown17.cb2")
            TextBox15.Text = readerbr17.ReadLine
            TextBox76.Text = readerbr17.ReadLine
            readerbr17.Close()
        Catch ex As Exception

        End Try

        'eighteenth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/18" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown18.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr18 As New System.IO.StreamReader("breakdown18.cb2")
            TextBox15.Text = readerbr18.ReadLine
            TextBox77.Text = readerbr18.ReadLine
            readerbr18.Close()
        Catch ex As Exception

        End Try

        'nineteenth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/19" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown19.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr19 As New System.IO.StreamReader("breakdown19.cb2")
            TextBox15.Text = readerbr19.ReadLine
            TextBox78.Text = readerbr19.ReadLine
            readerbr19.Close()
        Catch ex As Exception

        End Try

        'twentieth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/20" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown20.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr20 As New System.IO.StreamReader("breakdown20.cb2")
            TextBox15.Text = readerbr20.ReadLine
            TextBox79.Text = readerbr20.ReadLine
            readerbr20.Close()
        Catch ex As Exception

        End Try

        'twenty-first of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/21" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown21.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr21 As New System.IO.StreamReader("breakdown21.cb2")
            TextBox15.Text = readerbr21.ReadLine
            TextBox80.Text = readerbr21.ReadLine
            readerbr21.Close()
        Catch ex As Exception

        End Try

        'twenty-second of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/22" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown22.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr22 As New System.IO.StreamReader("breakdown22.cb2")
            TextBox15.Text = readerbr22.ReadLine
            TextBox81.Text = readerbr22.ReadLine
            readerbr22.Close()
        Catch ex As Exception

        End Try

        'twenty-third of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/23" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown23.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr23 As New System.IO.StreamReader("breakdown23.cb2")
            TextBox15.Text = readerbr23.ReadLine
            TextBox82.Text = readerbr23.ReadLine
            readerbr23.Close()
        Catch ex As Exception

        End Try

        'twenty-fourth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/24" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown24.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr24 As New System.IO.StreamReader("breakdown24.cb2")
            TextBox15.Text = readerbr24.ReadLine
            TextBox83.Text = readerbr24.ReadLine
            readerbr24.Close()
        Catch ex As Exception

        End Try

        'twenty-fifth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/25" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown25.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr25 As New System.IO.StreamReader("breakdown25.cb2")
            TextBox15.Text = readerbr25.ReadLine
            TextBox84.Text = readerbr25.ReadLine
            readerbr25.Close()
        Catch ex As Exception

        End Try

        'twenty-sixth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/26" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown26.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr26 As New System.IO.StreamReader("breakdown26.cb2")
            TextBox15.Text = readerbr26.ReadLine
            TextBox85.Text = readerbr26.ReadLine
            readerbr26.Close()
        Catch ex As Exception

        End Try

        'twenty-seventh of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/27" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown27.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr27 As New System.IO.StreamReader("breakdown27.cb2")
            TextBox15.Text = readerbr27.ReadLine
            TextBox86.Text = readerbr27.ReadLine
            readerbr27.Close()
        Catch ex As Exception

        End Try

        'twenty-eighth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/28" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown28.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr28 As New System.IO.StreamReader("breakdown28.cb2")
            TextBox15.Text = readerbr28.ReadLine
            TextBox87.Text = readerbr28.ReadLine
            readerbr28.Close()
        Catch ex As Exception

        End Try

        'twenty-ninth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/29" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown29.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr29 As New System.IO.StreamReader("breakdown29.cb2")
            TextBox15.Text = readerbr29.ReadLine
            TextBox88.Text = readerbr29.ReadLine
            readerbr29.Close()
        Catch ex As Exception

        End Try

        'thirtieth of the second breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/30" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown30.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr30 As New System.IO.StreamReader("breakdown30.cb2")
            TextBox15.Text = readerbr30.ReadLine
            TextBox89.Text = readerbr30.ReadLine
            readerbr30.Close()
        Catch ex As Exception

        End Try

        'thirty-first of the second breakdown
        Try
            ' The last request of the second breakdown; a failure here leaves TextBox90 for the
            ' empty check, as with every other day.
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/31" & CheckMonth & CheckYear & ".2"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown31.cb2", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr31 As New System.IO.StreamReader("breakdown31.cb2")
            TextBox15.Text = readerbr31.ReadLine
            TextBox90.Text = readerbr31.ReadLine
            readerbr31.Close()
        Catch ex As Exception

        End Try

        ' Gives the second breakdown's 31 day boxes the same 0.00 default as the first
        ' breakdown's, so every box converts in the sum.
        If TextBox60.Text = "" Then
            TextBox60.Text = "0.00"
        End If
        If TextBox61.Text = "" Then
            TextBox61.Text = "0.00"
        End If
        If TextBox62.Text = "" Then
            TextBox62.Text = "0.00"
        End If
        If TextBox63.Text = "" Then
            TextBox63.Text = "0.00"
        End If
        If TextBox64.Text = "" Then
            TextBox64.Text = "0.00"
        End If
        If TextBox65.Text = "" Then
            TextBox65.Text = "0.00"
        End If
        If TextBox66.Text = "" Then
            TextBox66.Text = "0.00"
        End If
        If TextBox67.Text = "" Then
            TextBox67.Text = "0.00"
        End If
        If TextBox68.Text = "" Then
            TextBox68.Text = "0.00"
        End If
        If TextBox69.Text = "" Then
            TextBox69.Text = "0.00"
        End If
        If TextBox70.Text = "" Then
            TextBox70.Text = "0.00"
        End If
        If TextBox71.Text = "" Then
            TextBox71.Text = "0.00"
        End If
        If TextBox72.Text = "" Then
            TextBox72.Text = "0.00"
        End If
        If TextBox73.Text = "" Then
            TextBox73.Text = "0.00"
        End If
        If TextBox74.Text = "" Then
            TextBox74.Text = "0.00"
        End If
        If TextBox75.Text = "" Then
            TextBox75.Text = "0.00"
        End If
        If TextBox76.Text = "" Then
            TextBox76.Text = "0.00"
        End If
        If TextBox77.Text = "" Then
            TextBox77.Text = "0.00"
        End If
        If TextBox78.Text = "" Then
            TextBox78.Text = "0.00"
        End If
        If TextBox79.Text = "" Then
            TextBox79.Text = "0.00"
        End If
        If TextBox80.Text = "" Then
            TextBox80.Text = "0.00"
        End If
        If TextBox81.Text = "" Then
            TextBox81.Text = "0.00"
        End If
        If TextBox82.Text = "" Then
            TextBox82.Text = "0.00"
        End If
        If TextBox83.Text = "" Then
            TextBox83.Text = "0.00"
        End If
        If TextBox84.Text = "" Then
            TextBox84.Text = "0.00"
        End If
        If TextBox85.Text = "" Then
            TextBox85.Text = "0.00"
        End If
        If TextBox86.Text = "" Then
            TextBox86.Text = "0.00"
        End If
        If TextBox87.Text = "" Then
            TextBox87.Text = "0.00"
        End If
        If TextBox88.Text = "" Then
            TextBox88.Text = "0.00"
        End If
        If TextBox89.Text = "" Then
            TextBox89.Text = "0.00"
        End If
        If TextBox90.Text = "" Then
            TextBox90.Text = "0.00"
        End If

        ' Totals the second breakdown's days into TextBox19 as Decimal text, ready for its
        ' percentage.
        TextBox19.Text = Convert.ToDecimal(TextBox60.Text) + Convert.ToDecimal(TextBox61.Text) + Convert.ToDecimal(TextBox62.Text) + Convert.ToDecimal(TextBox63.Text) +
            Convert.ToDecimal(TextBox64.Text) + Convert.ToDecimal(TextBox65.Text) + Convert.ToDecimal(TextBox66.Text) + Convert.ToDecimal(TextBox67.Text) +
            Convert.ToDecimal(TextBox68.Text) + Convert.ToDecimal(TextBox69.Text) + Convert.ToDecimal(TextBox70.Text) + Convert.ToDecimal(TextBox71.Text) +
            Convert.ToDecimal(TextBox72.Text) + Convert.ToDecimal(TextBox73.Text) + Convert.ToDecimal(TextBox74.Text) + Convert.ToDecimal(TextBox75.Text) +
            Convert.ToDecimal(TextBox76.Text) + Convert.ToDecimal(TextBox77.Text) + Convert.ToDecimal(TextBox78.Text) + Convert.ToDecimal(TextBox79.Text) +
            Convert.ToDecimal(TextBox80.Text) + Convert.ToDecimal(TextBox81.Text) + Convert.ToDecimal(TextBox82.Text) + Convert.ToDecimal(TextBox83.Text) +
            Convert.ToDecimal(TextBox84.Text) + Convert.ToDecimal(TextBox85.Text) + Convert.ToDecimal(TextBox86.Text) + Convert.ToDecimal(TextBox87.Text) +
            Convert.ToDecimal(TextBox88.Text) + Convert.ToDecimal(TextBox89.Text) + Convert.ToDecimal(TextBox90.Text)

        TextBox19.Text = TextBox19.Text / 100 * index(248)
        Dim TempValue05 As Decimal
        TempValue05 = Convert.ToDecimal(TextBox19.Text)
        TextBox19.Text = Format(TempValue05, "0.00")
' Reached either through the line-243 skip or by falling through from the second breakdown; the
' third breakdown's check follows in both cases.
nobreakdowncb02:
        If index(244) = "N" Then
            GoTo nobreakdowncb03
        End If
        'FEED CALC INTO THIRD CLERK BREAKDOWN

        'first day of the third breakdown
        Try
            ' Third breakdown: extension .3 on the server and .cb3 locally, header in TextBox16,
            ' and days 1 to 31 in TextBox93 through TextBox123.
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/01" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown01.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr011 As New System.IO.StreamReader("breakdown01.cb3")
            TextBox16.Text = readerbr011.ReadLine
            TextBox93.Text = readerbr011.ReadLine
            readerbr011.Close()
        Catch ex As Exception

        End Try

        'second of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/02" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown02.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr022 As New System.IO.StreamReader("breakdown02.cb3")
            TextBox16.Text = readerbr022.ReadLine
            TextBox94.Text = readerbr022.ReadLine
            readerbr022.Close()
        Catch ex As Exception

        End Try

        'third of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/03" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown03.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr033 As New System.IO.StreamReader("breakdown03.cb3")
            TextBox16.Text = readerbr033.ReadLine
            TextBox95.Text = readerbr033.ReadLine
            readerbr033.Close()
        Catch ex As Exception

        End Try

        'fourth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/04" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown04.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr044 As New System.IO.StreamReader("breakdown04.cb3")
            TextBox16.Text = readerbr044.ReadLine
            TextBox96.Text = readerbr044.ReadLine
            readerbr044.Close()
        Catch ex As Exception

        End Try

        'fifth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/05" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown05.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr055 As New System.IO.StreamReader("breakdown05.cb3")
            TextBox16.Text = readerbr055.ReadLine
            TextBox97.Text = readerbr055.ReadLine
            readerbr055.Close()
        Catch ex As Exception

        End Try

        'sixth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/06" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown06.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr066 As New System.IO.StreamReader("breakdown06.cb3")
            TextBox16.Text = readerbr066.ReadLine
            TextBox98.Text = readerbr066.ReadLine
            readerbr066.Close()
        Catch ex As Exception

        End Try

        'seventh of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/07" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown07.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr077 As New System.IO.StreamReader("breakdown07.cb3")
            TextBox16.Text = readerbr077.ReadLine
            TextBox99.Text = readerbr077.ReadLine
            readerbr077.Close()
        Catch ex As Exception

        End Try

        'eighth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/08" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown08.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr088 As New System.IO.StreamReader("breakdown08.cb3")
            TextBox16.Text = readerbr088.ReadLine
            TextBox100.Text = readerbr088.ReadLine
            readerbr088.Close()
        Catch ex As Exception

        End Try

        'ninth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/09" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown09.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr099 As New System.IO.StreamReader("breakdown09.cb3")
            TextBox16.Text = readerbr099.ReadLine
            TextBox101.Text = readerbr099.ReadLine
            readerbr099.Close()
        Catch ex As Exception

        End Try

        'tenth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/10" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown10.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr1010 As New System.IO.StreamReader("breakdown10.cb3")
            TextBox16.Text = readerbr1010.ReadLine
            TextBox102.Text = readerbr1010.ReadLine
            readerbr1010.Close()
        Catch ex As Exception

        End Try

        'eleventh of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/11" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown11.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr1111 As New System.IO.StreamReader("breakdown11.cb3")
            TextBox16.Text = readerbr1111.ReadLine
            TextBox103.Text = readerbr1111.ReadLine
            readerbr1111.Close()
        Catch ex As Exception

        End Try

        'twelfth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/12" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown12.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr1212 As New System.IO.StreamReader("breakdown12.cb3")
            TextBox16.Text = readerbr1212.ReadLine
            TextBox104.Text = readerbr1212.ReadLine
            readerbr1212.Close()
        Catch ex As Exception

        End Try

        'thirteenth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/13" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown13.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr1313 As New System.IO.StreamReader("breakdown13.cb3")
            TextBox16.Text = readerbr1313.ReadLine
            TextBox105.Text = readerbr1313.ReadLine
            readerbr1313.Close()
        Catch ex As Exception

        End Try

        'fourteenth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/14" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown14.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr1414 As New System.IO.StreamReader("breakdown14.cb3")
            TextBox16.Text = readerbr1414.ReadLine
            TextBox106.Text = readerbr1414.ReadLine
            readerbr1414.Close()
        Catch ex As Exception

        End Try

        'fifteenth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/15" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown15.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr1515 As New System.IO.StreamReader("breakdown15.cb3")
            TextBox16.Text = readerbr1515.ReadLine
            TextBox107.Text = readerbr1515.ReadLine
            readerbr1515.Close()
        Catch ex As Exception

        End Try

        'sixteenth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/16" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown16.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr1616 As New System.IO.StreamReader("breakdown16.cb3")
            TextBox16.Text = readerbr1616.ReadLine
            TextBox108.Text = readerbr1616.ReadLine
            readerbr1616.Close()
        Catch ex As Exception

        End Try

        'seventeenth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/17" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown17.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr1717 As New System.IO.StreamReader("breakdown17.cb3")
            TextBox16.Text = readerbr1717.ReadLine
            TextBox109.Text = readerbr1717.ReadLine
            readerbr1717.Close()
        Catch ex As Exception

        End Try

        'eighteenth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/18" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown18.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr1818 As New System.IO.StreamReader("breakdown18.cb3")
            TextBox16.Text = readerbr1818.ReadLine
            TextBox110.Text = readerbr1818.ReadLine
            readerbr1818.Close()
        Catch ex As Exception

        End Try

        'nineteenth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/19" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown19.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr1919 As New System.IO.StreamReader("breakdown19.cb3")
            TextBox16.Text = readerbr1919.ReadLine
            TextBox111.Text = readerbr1919.ReadLine
            readerbr1919.Close()
        Catch ex As Exception

        End Try

        'twentieth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/20" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown20.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr2020 As New System.IO.StreamReader("breakdown20.cb3")
            TextBox16.Text = readerbr2020.ReadLine
            TextBox112.Text = readerbr2020.ReadLine
            readerbr2020.Close()
        Catch ex As Exception

        End Try

        'twenty-first of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/21" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown21.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr2121 As New System.IO.StreamReader("breakdown21.cb3")
            TextBox16.Text = readerbr2121.ReadLine
            TextBox113.Text = readerbr2121.ReadLine
            readerbr2121.Close()
        Catch ex As Exception

        End Try

        'twenty-second of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/22" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown22.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr2222 As New System.IO.StreamReader("breakdown22.cb3")
            TextBox16.Text = readerbr2222.ReadLine
            TextBox114.Text = readerbr2222.ReadLine
            readerbr2222.Close()
        Catch ex As Exception

        End Try

        'twenty-third of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/23" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown23.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr2323 As New System.IO.StreamReader("breakdown23.cb3")
            TextBox16.Text = readerbr2323.ReadLine
            TextBox115.Text = readerbr2323.ReadLine
            readerbr2323.Close()
        Catch ex As Exception

        End Try

        'twenty-fourth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/24" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown24.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr2424 As New System.IO.StreamReader("breakdown24.cb3")
            TextBox16.Text = readerbr2424.ReadLine
            TextBox116.Text = readerbr2424.ReadLine
            readerbr2424.Close()
        Catch ex As Exception

        End Try

        'twenty-fifth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/25" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown25.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr2525 As New System.IO.StreamReader("breakdown25.cb3")
            TextBox16.Text = readerbr2525.ReadLine
            TextBox117.Text = readerbr2525.ReadLine
            readerbr2525.Close()
        Catch ex As Exception

        End Try

        'twenty-sixth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/26" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown26.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr2626 As New System.IO.StreamReader("breakdown26.cb3")
            TextBox16.Text = readerbr2626.ReadLine
            TextBox118.Text = readerbr2626.ReadLine
            readerbr2626.Close()
        Catch ex As Exception

        End Try

        'twenty-seventh of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/27" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown27.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr2727 As New System.IO.StreamReader("breakdown27.cb3")
            TextBox16.Text = readerbr2727.ReadLine
            TextBox119.Text = readerbr2727.ReadLine
            readerbr2727.Close()
        Catch ex As Exception

        End Try

        'twenty-eighth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/28" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown28.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr2828 As New System.IO.StreamReader("breakdown28.cb3")
            TextBox16.Text = readerbr2828.ReadLine
            TextBox120.Text = readerbr2828.ReadLine
            readerbr2828.Close()
        Catch ex As Exception

        End Try

        'twenty-ninth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/29" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown29.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr2929 As New System.IO.StreamReader("breakdown29.cb3")
            TextBox16.Text = readerbr2929.ReadLine
            TextBox121.Text = readerbr2929.ReadLine
            readerbr2929.Close()
        Catch ex As Exception

        End Try

        'thirtieth of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/30" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown30.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr3030 As New System.IO.StreamReader("breakdown30.cb3")
            TextBox16.Text = readerbr3030.ReadLine
            TextBox122.Text = readerbr3030.ReadLine
            readerbr3030.Close()
        Catch ex As Exception

        End Try

        'thirty-first of the third breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/31" & CheckMonth & CheckYear & ".3"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown31.cb3", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr3131 As New System.IO.StreamReader("breakdown31.cb3")
            TextBox16.Text = readerbr3131.ReadLine
            TextBox123.Text = readerbr3131.ReadLine
            readerbr3131.Close()
        Catch ex As Exception

        End Try

        ' Gives the third breakdown's day boxes the same 0.00 default, so the sum below can
        ' convert all 31 of them.
        If TextBox93.Text = "" Then
            TextBox93.Text = "0.00"
        End If
        If TextBox94.Text = "" Then
            TextBox94.Text = "0.00"
        End If
        If TextBox95.Text = "" Then
            TextBox95.Text = "0.00"
        End If
        If TextBox96.Text = "" Then
            TextBox96.Text = "0.00"
        End If
        If TextBox97.Text = "" Then
            TextBox97.Text = "0.00"
        End If
        If TextBox98.Text = "" Then
            TextBox98.Text = "0.00"
        End If
        If TextBox99.Text = "" Then
            TextBox99.Text = "0.00"
        End If
        If TextBox100.Text = "" Then
            TextBox100.Text = "0.00"
        End If
        If TextBox101.Text = "" Then
            TextBox101.Text = "0.00"
        End If
        If TextBox102.Text = "" Then
            TextBox102.Text = "0.00"
        End If
        If TextBox103.Text = "" Then
            TextBox103.Text = "0.00"
        End If
        If TextBox104.Text = "" Then
            TextBox104.Text = "0.00"
        End If
        If TextBox105.Text = "" Then
            TextBox105.Text = "0.00"
        End If
        If TextBox106.Text = "" Then
            TextBox106.Text = "0.00"
        End If
        If TextBox107.Text = "" Then
            TextBox107.Text = "0.00"
        End If
        If TextBox108.Text = "" Then
            TextBox108.Text = "0.00"
        End If
        If TextBox109.Text = "" Then
            TextBox109.Text = "0.00"
        End If
        If TextBox110.Text = "" Then
            TextBox110.Text = "0.00"
        End If
        If TextBox111.Text = "" Then
            TextBox111.Text = "0.00"
        End If
        If TextBox112.Text = "" Then
            TextBox112.Text = "0.00"
        End If
        If TextBox113.Text = "" Then
            TextBox113.Text = "0.00"
        End If
        If TextBox114.Text = "" Then
            TextBox114.Text = "0.00"
        End If
        If TextBox115.Text = "" Then
            TextBox115.Text = "0.00"
        End If
        If TextBox116.Text = "" Then
            TextBox116.Text = "0.00"
        End If
        If TextBox117.Text = "" Then
            TextBox117.Text = "0.00"
        End If
        If TextBox118.Text = "" Then
            TextBox118.Text = "0.00"
        End If
        If TextBox119.Text = "" Then
            TextBox119.Text = "0.00"
        End If
        If TextBox120.Text = "" Then
            TextBox120.Text = "0.00"
        End If
        If TextBox121.Text = "" Then
            TextBox121.Text = "0.00"
        End If
        If TextBox122.Text = "" Then
            TextBox122.Text = "0.00"
        End If
        If TextBox123.Text = "" Then
            TextBox123.Text = "0.00"
        End If

        ' Totals TextBox93 through TextBox123 into TextBox20 as Decimal text.
        TextBox20.Text = Convert.ToDecimal(TextBox93.Text) + Convert.ToDecimal(TextBox94.Text) + Convert.ToDecimal(TextBox95.Text) + Convert.ToDecimal(TextBox96.Text) +
            Convert.ToDecimal(TextBox97.Text) + Convert.ToDecimal(TextBox98.Text) + Convert.ToDecimal(TextBox99.Text) + Convert.ToDecimal(TextBox100.Text) +
            Convert.ToDecimal(TextBox101.Text) + Convert.ToDecimal(TextBox102.Text) + Convert.ToDecimal(TextBox103.Text) + Convert.ToDecimal(TextBox104.Text) +
            Convert.ToDecimal(TextBox105.Text) + Convert.ToDecimal(TextBox106.Text) + Convert.ToDecimal(TextBox107.Text) + Convert.ToDecimal(TextBox108.Text) +
            Convert.ToDecimal(TextBox109.Text) + Convert.ToDecimal(TextBox110.Text) + Convert.ToDecimal(TextBox111.Text) + Convert.ToDecimal(TextBox112.Text) +
            Convert.ToDecimal(TextBox113.Text) + Convert.ToDecimal(TextBox114.Text) + Convert.ToDecimal(TextBox115.Text) + Convert.ToDecimal(TextBox116.Text) +
            Convert.ToDecimal(TextBox117.Text) + Convert.ToDecimal(TextBox118.Text) + Convert.ToDecimal(TextBox119.Text) + Convert.ToDecimal(TextBox120.Text) +
            Convert.ToDecimal(TextBox121.Text) + Convert.ToDecimal(TextBox122.Text) + Convert.ToDecimal(TextBox123.Text)

        TextBox20.Text = TextBox20.Text / 100 * index(249)
        Dim TempValue10 As Decimal
        TempValue10 = Convert.ToDecimal(TextBox20.Text)
        TextBox20.Text = Format(TempValue10, "0.00")
' Reached whether the third breakdown ran or was skipped.
nobreakdowncb03:
        If index(245) = "N" Then
            GoTo nobreakdowncb04
        End If
        'FEED CALC INTO FOURTH CLERK BREAKDOWN

        'first day of the fourth breakdown
        Try
            ' Fourth breakdown: extension .4 on the server and .cb4 locally, header in TextBox17.
            ' Its day boxes are not one consecutive run. Day 1 is TextBox54, day 2 is TextBox92,
            ' and days 3 to 31 are TextBox125 through TextBox153. The empty checks and the sum
            ' below must name these same boxes.
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/01" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown01.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr0111 As New System.IO.StreamReader("breakdown01.cb4")
            TextBox17.Text = readerbr0111.ReadLine
            TextBox54.Text = readerbr0111.ReadLine
            readerbr0111.Close()
        Catch ex As Exception

        End Try

        'second of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/02" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown02.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr0222 As New System.IO.StreamReader("breakdown02.cb4")
            TextBox17.Text = readerbr0222.ReadLine
            ' Day 2 of this breakdown uses TextBox92, the box numbered between the second
            ' breakdown's run, which ends at 90, and the third breakdown's run, which starts at
            ' 93.
            TextBox92.Text = readerbr0222.ReadLine
            readerbr0222.Close()
        Catch ex As Exception

        End Try

        'third of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/03" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown03.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr0333 As New System.IO.StreamReader("breakdown03.cb4")
            TextBox17.Text = readerbr0333.ReadLine
            ' From day 3 on, the fourth breakdown's boxes run consecutively, TextBox125 for day 3
            ' up to TextBox153 for day 31.
            TextBox125.Text = readerbr0333.ReadLine
            readerbr0333.Close()
        Catch ex As Exception

        End Try

        'fourth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/04" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown04.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr0444 As New System.IO.StreamReader("breakdown04.cb4")
            TextBox17.Text = readerbr0444.ReadLine
            TextBox126.Text = readerbr0444.ReadLine
            readerbr0444.Close()
        Catch ex As Exception

        End Try

        'fifth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/05" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown05.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr0555 As New System.IO.StreamReader("breakdown05.cb4")
            TextBox17.Text = readerbr0555.ReadLine
            TextBox127.Text = readerbr0555.ReadLine
            readerbr0555.Close()
        Catch ex As Exception

        End Try

        'sixth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/06" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown06.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr0666 As New System.IO.StreamReader("breakdown06.cb4")
            TextBox17.Text = readerbr0666.ReadLine
            TextBox128.Text = readerbr0666.ReadLine
            readerbr0666.Close()
        Catch ex As Exception

        End Try

        'seventh of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/07" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown07.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr0777 As New System.IO.StreamReader("breakdown07.cb4")
            TextBox17.Text = readerbr0777.ReadLine
            TextBox129.Text = readerbr0777.ReadLine
            readerbr0777.Close()
        Catch ex As Exception

        End Try

        'eighth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/08" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown08.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr0888 As New System.IO.StreamReader("breakdown08.cb4")
            TextBox17.Text = readerbr0888.ReadLine
            TextBox130.Text = readerbr0888.ReadLine
            readerbr0888.Close()
        Catch ex As Exception

        End Try

        'ninth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/09" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown09.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr0999 As New System.IO.StreamReader("breakdown09.cb4")
            TextBox17.Text = readerbr0999.ReadLine
            TextBox131.Text = readerbr0999.ReadLine
            readerbr0999.Close()
        Catch ex As Exception

        End Try

        'tenth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/10" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown10.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr101 As New System.IO.StreamReader("breakdown10.cb4")
            TextBox17.Text = readerbr101.ReadLine
            TextBox132.Text = readerbr101.ReadLine
            readerbr101.Close()
        Catch ex As Exception

        End Try

        'eleventh of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/11" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown11.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr111 As New System.IO.StreamReader("breakdown11.cb4")
            TextBox17.Text = readerbr111.ReadLine
            TextBox133.Text = readerbr111.ReadLine
            readerbr111.Close()
        Catch ex As Exception

        End Try

        'twelfth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/12" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown12.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr121 As New System.IO.StreamReader("breakdown12.cb4")
            TextBox17.Text = readerbr121.ReadLine
            TextBox134.Text = readerbr121.ReadLine
            readerbr121.Close()
        Catch ex As Exception

        End Try

        'thirteenth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/13" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown13.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr131 As New System.IO.StreamReader("breakdown13.cb4")
            TextBox17.Text = readerbr131.ReadLine
            TextBox135.Text = readerbr131.ReadLine
            readerbr131.Close()
        Catch ex As Exception

        End Try

        'fourteenth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/14" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown14.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr141 As New System.IO.StreamReader("breakdown14.cb4")
            TextBox17.Text = readerbr141.ReadLine
            TextBox136.Text = readerbr141.ReadLine
            readerbr141.Close()
        Catch ex As Exception

        End Try

        'fifteenth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/15" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown15.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr151 As New System.IO.StreamReader("breakdown15.cb4")
            TextBox17.Text = readerbr151.ReadLine
            TextBox137.Text = readerbr151.ReadLine
            readerbr151.Close()
        Catch ex As Exception

        End Try

        'sixteenth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/16" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown16.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr161 As New System.IO.StreamReader("breakdown16.cb4")
            TextBox17.Text = readerbr161.ReadLine
            TextBox138.Text = readerbr161.ReadLine
            readerbr161.Close()
        Catch ex As Exception

        End Try

        'seventeenth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/17" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown17.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr171 As New System.IO.StreamReader("breakdown17.cb4")
            TextBox17.Text = readerbr171.ReadLine
            TextBox139.Text = readerbr171.ReadLine
            readerbr171.Close()
        Catch ex As Exception

        End Try

        'eighteenth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/18" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown18.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr181 As New System.IO.StreamReader("breakdown18.cb4")
            TextBox17.Text = readerbr181.ReadLine
            TextBox140.Text = readerbr181.ReadLine
            readerbr181.Close()
        Catch ex As Exception

        End Try

        'nineteenth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/19" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown19.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr191 As New System.IO.StreamReader("breakdown19.cb4")
            TextBox17.Text = readerbr191.ReadLine
            TextBox141.Text = readerbr191.ReadLine
            readerbr191.Close()
        Catch ex As Exception

        End Try

        'twentieth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/20" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown20.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr201 As New System.IO.StreamReader("breakdown20.cb4")
            TextBox17.Text = readerbr201.ReadLine
            TextBox142.Text = readerbr201.ReadLine
            readerbr201.Close()
        Catch ex As Exception

        End Try

        'twenty-first of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/21" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown21.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr211 As New System.IO.StreamReader("breakdown21.cb4")
            TextBox17.Text = readerbr211.ReadLine
            TextBox143.Text = readerbr211.ReadLine
            readerbr211.Close()
        Catch ex As Exception

        End Try

        'twenty-second of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/22" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown22.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr221 As New System.IO.StreamReader("breakdown22.cb4")
            TextBox17.Text = readerbr221.ReadLine
            TextBox144.Text = readerbr221.ReadLine
            readerbr221.Close()
        Catch ex As Exception

        End Try

        'twenty-third of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/23" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown23.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr231 As New System.IO.StreamReader("breakdown23.cb4")
            TextBox17.Text = readerbr231.ReadLine
            TextBox145.Text = readerbr231.ReadLine
            readerbr231.Close()
        Catch ex As Exception

        End Try

        'twenty-fourth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/24" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown24.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr241 As New System.IO.StreamReader("breakdown24.cb4")
            TextBox17.Text = readerbr241.ReadLine
            TextBox146.Text = readerbr241.ReadLine
            readerbr241.Close()
        Catch ex As Exception

        End Try

        'twenty-fifth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/25" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown25.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr251 As New System.IO.StreamReader("breakdown25.cb4")
            TextBox17.Text = readerbr251.ReadLine
            TextBox147.Text = readerbr251.ReadLine
            readerbr251.Close()
        Catch ex As Exception

        End Try

        'twenty-sixth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/26" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown26.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr261 As New System.IO.StreamReader("breakdown26.cb4")
            TextBox17.Text = readerbr261.ReadLine
            TextBox148.Text = readerbr261.ReadLine
            readerbr261.Close()
        Catch ex As Exception

        End Try

        'twenty-seventh of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/27" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown27.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr271 As New System.IO.StreamReader("breakdown27.cb4")
            TextBox17.Text = readerbr271.ReadLine
            TextBox149.Text = readerbr271.ReadLine
            readerbr271.Close()
        Catch ex As Exception

        End Try

        'twenty-eighth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/28" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown28.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr281 As New System.IO.StreamReader("breakdown28.cb4")
            TextBox17.Text = readerbr281.ReadLine
            TextBox150.Text = readerbr281.ReadLine
            readerbr281.Close()
        Catch ex As Exception

        End Try

        'twenty-ninth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/29" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown29.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr291 As New System.IO.StreamReader("breakdown29.cb4")
            TextBox17.Text = readerbr291.ReadLine
            TextBox151.Text = readerbr291.ReadLine
            readerbr291.Close()
        Catch ex As Exception

        End Try

        'thirtieth of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/30" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown30.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr301 As New System.IO.StreamReader("breakdown30.cb4")
            TextBox17.Text = readerbr301.ReadLine
            TextBox152.Text = readerbr301.ReadLine
            readerbr301.Close()
        Catch ex As Exception

        End Try

        'thirty-first of the fourth breakdown
        Try
            BreakdownDateFTPURL = "ftp://ftp.salesdata.example/web/sales/clerkbreakdown/" & index(5) & "/31" & CheckMonth & CheckYear & ".4"
            My.Computer.Network.DownloadFile(BreakdownDateFTPURL, "breakdown31.cb4", "salesdata.example", "FTP_PASSWORD_PLACEHOLDER")
            Dim readerbr311 As New System.IO.StreamReader("breakdown31.cb4")
            TextBox17.Text = readerbr311.ReadLine
            TextBox153.Text = readerbr311.ReadLine
            readerbr311.Close()
        Catch ex As Exception

        End Try

        ' The 0.00 default for the fourth breakdown checks TextBox54 and TextBox92 first, then the
        ' TextBox125 to TextBox153 run, matching the day blocks above.
        If TextBox54.Text = "" Then
            TextBox54.Text = "0.00"
        End If
        If TextBox92.Text = "" Then
            TextBox92.Text = "0.00"
        End If
        If TextBox125.Text = "" Then
            TextBox125.Text = "0.00"
        End If
        If TextBox126.Text = "" Then
            TextBox126.Text = "0.00"
        End If
        If TextBox127.Text = "" Then
            TextBox127.Text = "0.00"
        End If
        If TextBox128.Text = "" Then
            TextBox128.Text = "0.00"
        End If
        If TextBox129.Text = "" Then
            TextBox129.Text = "0.00"
        End If
        If TextBox130.Text = "" Then
            TextBox130.Text = "0.00"
        End If
        If TextBox131.Text = "" Then
            TextBox131.Text = "0.00"
        End If
        If TextBox132.Text = "" Then
            TextBox132.Text = "0.00"
        End If
        If TextBox133.Text = "" Then
            TextBox133.Text = "0.00"
        End If
        If TextBox134.Text = "" Then
            TextBox134.Text = "0.00"
        End If
        If TextBox135.Text = "" Then
            TextBox135.Text = "0.00"
        End If
        If TextBox136.Text = "" Then
            TextBox136.Text = "0.00"
        End If
        If TextBox137.Text = "" Then
            TextBox137.Text = "0.00"
        End If
        If TextBox138.Text = "" Then
            TextBox138.Text = "0.00"
        End If
        If TextBox139.Text = "" Then
            TextBox139.Text = "0.00"
        End If
        If TextBox140.Text = "" Then
            TextBox140.Text = "0.00"
        End If
        If TextBox141.Text = "" Then
            TextBox141.Text = "0.00"
        End If
        If TextBox142.Text = "" Then
            TextBox142.Text = "0.00"
        End If
        If TextBox143.Text = "" Then
            TextBox143.Text = "0.00"
        End If
        If TextBox144.Text = "" Then
            TextBox144.Text = "0.00"
        End If
        If TextBox145.Text = "" Then
            TextBox145.Text = "0.00"
        End If
        If TextBox146.Text = "" Then
            TextBox146.Text = "0.00"
        End If
        If TextBox147.Text = "" Then
            TextBox147.Text = "0.00"
        End If
        If TextBox148.Text = "" Then
            TextBox148.Text = "0.00"
        End If
        If TextBox149.Text = "" Then
            TextBox149.Text = "0.00"
        End If
        If TextBox150.Text = "" Then
            TextBox150.Text = "0.00"
        End If
        If TextBox151.Text = "" Then
            TextBox151.Text = "0.00"
        End If
        If TextBox152.Text = "" Then
            TextBox152.Text = "0.00"
        End If
        If TextBox153.Text = "" Then
            TextBox153.Text = "0.00"
        End If

        ' Sums the same 31 boxes the day blocks fill (TextBox54, TextBox92 and TextBox125 through
        ' TextBox153) into TextBox21.
        TextBox21.Text = Convert.ToDecimal(TextBox54.Text) + Convert.ToDecimal(TextBox92.Text) + Convert.ToDecimal(TextBox125.Text) + Convert.ToDecimal(TextBox126.Text) +
            Convert.ToDecimal(TextBox127.Text) + Convert.ToDecimal(TextBox128.Text) + Convert.ToDecimal(TextBox129.Text) + Convert.ToDecimal(TextBox130.Text) +
            Convert.ToDecimal(TextBox131.Text) + Convert.ToDecimal(TextBox132.Text) + Convert.ToDecimal(TextBox133.Text) + Convert.ToDecimal(TextBox134.Text) +
            Convert.ToDecimal(TextBox135.Text) + Convert.ToDecimal(TextBox136.Text) + Convert.ToDecimal(TextBox137.Text) + Convert.ToDecimal(TextBox138.Text) +
            Convert.ToDecimal(TextBox139.Text) + Convert.ToDecimal(TextBox140.Text) + Convert.ToDecimal(TextBox141.Text) + Convert.ToDecimal(TextBox142.Text) +
            Convert.ToDecimal(TextBox143.Text) + Convert.ToDecimal(TextBox144.Text) + Convert.ToDecimal(TextBox145.Text) + Convert.ToDecimal(TextBox146.Text) +
            Convert.ToDecimal(TextBox147.Text) + Convert.ToDecimal(TextBox148.Text) + Convert.ToDecimal(TextBox149.Text) + Convert.ToDecimal(TextBox150.Text) +
            Convert.ToDecimal(TextBox151.Text) + Convert.ToDecimal(TextBox152.Text) + Convert.ToDecimal(TextBox153.Text)

        TextBox21.Text = TextBox21.Text / 100 * index(250)
        Dim TempValue20 As Decimal
        TempValue20 = Convert.ToDecimal(TextBox21.Text)
        TextBox21.Text = Format(TempValue20, "0.00")


' All four skip paths meet here. From this point each of TextBox18 to TextBox21 holds either a
' rounded percentage amount or the "0.00" reset.
nobreakdowncb04:

        ' The four breakdown amounts are added as Decimal into TextBox13; for example, 123.46 +
        ' 150.00 + 60.00 + 0.00 = 333.46. This total is subtracted from the takings below, and it
        ' also decides whether the breakdown boxes are shown.
        TextBox13.Text = Convert.ToDecimal(TextBox18.Text) + Convert.ToDecimal(TextBox19.Text) + Convert.ToDecimal(TextBox20.Text) + Convert.ToDecimal(TextBox21.Text)


        ' Validation has already left two-decimal text in TextBox2, so this "0" default only
        ' matters if the box is empty at this point.
        If TextBox2.Text = "" Then
            TextBox2.Text = "0"
        End If
        Dim RoundedValue As Double
        ' Formatting the takings again leaves already formatted text such as "1234.50" unchanged.
        RoundedValue = Convert.ToDecimal(TextBox2.Text)
        TextBox2.Text = Format(RoundedValue, "0.00")
        RoundedValue = Convert.ToDecimal(TextBox4.Text)
        TextBox4.Text = Format(RoundedValue, "0.00")
        ' The net figure is the takings minus the line-77 deduction, the breakdown total, the
        ' stock cost and the bonus total. The first subtraction is between two strings, which
        ' Visual Basic converts to Double. For example, 10000.00 − 2000.00 − 333.46 − 3000.00 −
        ' 59.75 = 4606.79.
        TextBox10.Text = TextBox2.Text - TextBox4.Text - Convert.ToDecimal(TextBox13.Text) - Convert.ToDecimal(TextBox124.Text) - Convert.ToDecimal(TextBox156.Text)
        RoundedValue = Convert.ToDecimal(TextBox10.Text)
        TextBox10.Text = Format(RoundedValue, "0.00")
        ' A fifth of the formatted net goes to TextBox6: 4606.79 / 5 = 921.358, which the rounding
        ' below writes as "921.36".
        TextBox6.Text = TextBox10.Text / 5
        RoundedValue = Convert.ToDecimal(TextBox6.Text)
        ' A negative net gives a negative fifth, which is raised to 0. With a net of -500.00,
        ' TextBox6 shows "0.00" rather than a negative amount.
        If RoundedValue < 0 Then
            RoundedValue = 0
        End If
        TextBox6.Text = Format(RoundedValue, "0.00")
        ' TextBox8 is the net less the formatted fifth: 4606.79 − 921.36 = 3685.43. When the net
        ' is negative the fifth is 0.00, so TextBox8 equals the net, for example -500.00.
        TextBox8.Text = TextBox10.Text - TextBox6.Text
        RoundedValue = Convert.ToDecimal(TextBox8.Text)
        TextBox8.Text = Format(RoundedValue, "0.00")

        ' The downloaded daily files are removed once every figure is in the text boxes, so a run
        ' that reaches this point leaves no breakdown file in the working directory. The matching
        ' deletes at the start cover runs that stopped before here.
        If System.IO.File.Exists("breakdown01.cb1") = True Then
            System.IO.File.Delete("breakdown01.cb1")
        End If
        If System.IO.File.Exists("breakdown02.cb1") = True Then
            System.IO.File.Delete("breakdown02.cb1")
        End If
        If System.IO.File.Exists("breakdown03.cb1") = True Then
            System.IO.File.Delete("breakdown03.cb1")
        End If
        If System.IO.File.Exists("breakdown04.cb1") = True Then
            System.IO.File.Delete("breakdown04.cb1")
        End If
        If System.IO.File.Exists("breakdown05.cb1") = True Then
            System.IO.File.Delete("breakdown05.cb1")
        End If
        If System.IO.File.Exists("breakdown06.cb1") = True Then
            System.IO.File.Delete("breakdown06.cb1")
        End If
        If System.IO.File.Exists("breakdown07.cb1") = True Then
            System.IO.File.Delete("breakdown07.cb1")
        End If
        If System.IO.File.Exists("breakdown08.cb1") = True Then
            System.IO.File.Delete("breakdown08.cb1")
        End If
        If System.IO.File.Exists("breakdown09.cb1") = True Then
            System.IO.File.Delete("breakdown09.cb1")
        End If
        If System.IO.File.Exists("breakdown10.cb1") = True Then
            System.IO.File.Delete("breakdown10.cb1")
        End If
        If System.IO.File.Exists("breakdown11.cb1") = True Then
            System.IO.File.Delete("breakdown11.cb1")
        End If
        If System.IO.File.Exists("breakdown12.cb1") = True Then
            System.IO.File.Delete("breakdown12.cb1")
        End If
        If System.IO.File.Exists("breakdown13.cb1") = True Then
            System.IO.File.Delete("breakdown13.cb1")
        End If
        If System.IO.File.Exists("breakdown14.cb1") = True Then
            System.IO.File.Delete("breakdown14.cb1")
        End If
        If System.IO.File.Exists("breakdown15.cb1") = True Then
            System.IO.File.Delete("breakdown15.cb1")
        End If
        If System.IO.File.Exists("breakdown16.cb1") = True Then
            System.IO.File.Delete("breakdown16.cb1")
        End If
        If System.IO.File.Exists("breakdown17.cb1") = True Then
            System.IO.File.Delete("breakdown17.cb1")
        End If
        If System.IO.File.Exists("breakdown18.cb1") = True Then
            System.IO.File.Delete("breakdown18.cb1")
        End If
        If System.IO.File.Exists("breakdown19.cb1") = True Then
            System.IO.File.Delete("breakdown19.cb1")
        End If
        If System.IO.File.Exists("breakdown20.cb1") = True Then
            System.IO.File.Delete("breakdown20.cb1")
        End If
        If System.IO.File.Exists("breakdown21.cb1") = True Then
            System.IO.File.Delete("breakdown21.cb1")
        End If
        If System.IO.File.Exists("breakdown22.cb1") = True Then
            System.IO.File.Delete("breakdown22.cb1")
        End If
        If System.IO.File.Exists("breakdown23.cb1") = True Then
            System.IO.File.Delete("breakdown23.cb1")
        End If
        If System.IO.File.Exists("breakdown24.cb1") = True Then
            System.IO.File.Delete("breakdown24.cb1")
        End If
        If System.IO.File.Exists("breakdown25.cb1") = True Then
            System.IO.File.Delete("breakdown25.cb1")
        End If
        If System.IO.File.Exists("breakdown26.cb1") = True Then
            System.IO.File.Delete("breakdown26.cb1")
        End If
        If System.IO.File.Exists("breakdown27.cb1") = True Then
            System.IO.File.Delete("breakdown27.cb1")
        End If
        If System.IO.File.Exists("breakdown28.cb1") = True Then
            System.IO.File.Delete("breakdown28.cb1")
        End If
        If System.IO.File.Exists("breakdown29.cb1") = True Then
            System.IO.File.Delete("breakdown29.cb1")
        End If
        If System.IO.File.Exists("breakdown30.cb1") = True Then
            System.IO.File.Delete("breakdown30.cb1")
        End If
        If System.IO.File.Exists("breakdown31.cb1") = True Then
            System.IO.File.Delete("breakdown31.cb1")
        End If

        ' Removes the second breakdown's .cb2 files in the same way.
        If System.IO.File.Exists("breakdown01.cb2") = True Then
            System.IO.File.Delete("breakdown01.cb2")
        End If
        If System.IO.File.Exists("breakdown02.cb2") = True Then
            System.IO.File.Delete("breakdown02.cb2")
        End If
        If System.IO.File.Exists("breakdown03.cb2") = True Then
            System.IO.File.Delete("breakdown03.cb2")
        End If
        If System.IO.File.Exists("breakdown04.cb2") = True Then
            System.IO.File.Delete("breakdown04.cb2")
        End If
        If System.IO.File.Exists("breakdown05.cb2") = True Then
            System.IO.File.Delete("breakdown05.cb2")
        End If
        If System.IO.File.Exists("breakdown06.cb2") = True Then
            System.IO.File.Delete("breakdown06.cb2")
        End If
        If System.IO.File.Exists("breakdown07.cb2") = True Then
            System.IO.File.Delete("breakdown07.cb2")
        End If
        If System.IO.File.Exists("breakdown08.cb2") = True Then
            System.IO.File.Delete("breakdown08.cb2")
        End If
        If System.IO.File.Exists("breakdown09.cb2") = True Then
            System.IO.File.Delete("breakdown09.cb2")
        End If
        If System.IO.File.Exists("breakdown10.cb2") = True Then
            System.IO.File.Delete("breakdown10.cb2")
        End If
        If System.IO.File.Exists("breakdown11.cb2") = True Then
            System.IO.File.Delete("breakdown11.cb2")
        End If
        If System.IO.File.Exists("breakdown12.cb2") = True Then
            System.IO.File.Delete("breakdown12.cb2")
        End If
        If System.IO.File.Exists("breakdown13.cb2") = True Then
            System.IO.File.Delete("breakdown13.cb2")
        End If
        If System.IO.File.Exists("breakdown14.cb2") = True Then
            System.IO.File.Delete("breakdown14.cb2")
        End If
        If System.IO.File.Exists("breakdown15.cb2") = True Then
            System.IO.File.Delete("breakdown15.cb2")
        End If
        If System.IO.File.Exists("breakdown16.cb2") = True Then
            System.IO.File.Delete("breakdown16.cb2")
        End If
        If System.IO.File.Exists("breakdown17.cb2") = True Then
            System.IO.File.Delete("breakdown17.cb2")
        End If
        If System.IO.File.Exists("breakdown18.cb2") = True Then
            System.IO.File.Delete("breakdown18.cb2")
        End If
        If System.IO.File.Exists("breakdown19.cb2") = True Then
            System.IO.File.Delete("breakdown19.cb2")
        End If
        If System.IO.File.Exists("breakdown20.cb2") = True Then
            System.IO.File.Delete("breakdown20.cb2")
        End If
        If System.IO.File.Exists("breakdown21.cb2") = True Then
            System.IO.File.Delete("breakdown21.cb2")
        End If
        If System.IO.File.Exists("breakdown22.cb2") = True Then
            System.IO.File.Delete("breakdown22.cb2")
        End If
        If System.IO.File.Exists("breakdown23.cb2") = True Then
            System.IO.File.Delete("breakdown23.cb2")
        End If
        If System.IO.File.Exists("breakdown24.cb2") = True Then
            System.IO.File.Delete("breakdown24.cb2")
        End If
        If System.IO.File.Exists("breakdown25.cb2") = True Then
            System.IO.File.Delete("breakdown25.cb2")
        End If
        If System.IO.File.Exists("breakdown26.cb2") = True Then
            System.IO.File.Delete("breakdown26.cb2")
        End If
        If System.IO.File.Exists("breakdown27.cb2") = True Then
            System.IO.File.Delete("breakdown27.cb2")
        End If
        If System.IO.File.Exists("breakdown28.cb2") = True Then
            System.IO.File.Delete("breakdown28.cb2")
        End If
        If System.IO.File.Exists("breakdown29.cb2") = True Then
            System.IO.File.Delete("breakdown29.cb2")
        End If
        If System.IO.File.Exists("breakdown30.cb2") = True Then
            System.IO.File.Delete("breakdown30.cb2")
        End If
        If System.IO.File.Exists("breakdown31.cb2") = True Then
            System.IO.File.Delete("breakdown31.cb2")
        End If

        ' Removes the third breakdown's .cb3 files.
        If System.IO.File.Exists("breakdown01.cb3") = True Then
            System.IO.File.Delete("breakdown01.cb3")
        End If
        If System.IO.File.Exists("breakdown02.cb3") = True Then
            System.IO.File.Delete("breakdown02.cb3")
        End If
        If System.IO.File.Exists("breakdown03.cb3") = True Then
            System.IO.File.Delete("breakdown03.cb3")
        End If
        If System.IO.File.Exists("breakdown04.cb3") = True Then
            System.IO.File.Delete("breakdown04.cb3")
        End If
        If System.IO.File.Exists("breakdown05.cb3") = True Then
            System.IO.File.Delete("breakdown05.cb3")
        End If
        If System.IO.File.Exists("breakdown06.cb3") = True Then
            System.IO.File.Delete("breakdown06.cb3")
        End If
        If System.IO.File.Exists("breakdown07.cb3") = True Then
            System.IO.File.Delete("breakdown07.cb3")
        End If
        If System.IO.File.Exists("breakdown08.cb3") = True Then
            System.IO.File.Delete("breakdown08.cb3")
        End If
        If System.IO.File.Exists("breakdown09.cb3") = True Then
            System.IO.File.Delete("breakdown09.cb3")
        End If
        If System.IO.File.Exists("breakdown10.cb3") = True Then
            System.IO.File.Delete("breakdown10.cb3")
        End If
        If System.IO.File.Exists("breakdown11.cb3") = True Then
            System.IO.File.Delete("breakdown11.cb3")
        End If
        If System.IO.File.Exists("breakdown12.cb3") = True Then
            System.IO.File.Delete("breakdown12.cb3")
        End If
        If System.IO.File.Exists("breakdown13.cb3") = True Then
            System.IO.File.Delete("breakdown13.cb3")
        End If
        If System.IO.File.Exists("breakdown14.cb3") = True Then
            System.IO.File.Delete("breakdown14.cb3")
        End If
        If System.IO.File.Exists("breakdown15.cb3") = True Then
            System.IO.File.Delete("breakdown15.cb3")
        End If
        If System.IO.File.Exists("breakdown16.cb3") = True Then
            System.IO.File.Delete("breakdown16.cb3")
        End If
        If System.IO.File.Exists("breakdown17.cb3") = True Then
            System.IO.File.Delete("breakdown17.cb3")
        End If
        If System.IO.File.Exists("breakdown18.cb3") = True Then
            System.IO.File.Delete("breakdown18.cb3")
        End If
        If System.IO.File.Exists("breakdown19.cb3") = True Then
            System.IO.File.Delete("breakdown19.cb3")
        End If
        If System.IO.File.Exists("breakdown20.cb3") = True Then
            System.IO.File.Delete("breakdown20.cb3")
        End If
        If System.IO.File.Exists("breakdown21.cb3") = True Then
            System.IO.File.Delete("breakdown21.cb3")
        End If
        If System.IO.File.Exists("breakdown22.cb3") = True Then
            System.IO.File.Delete("breakdown22.cb3")
        End If
        If System.IO.File.Exists("breakdown23.cb3") = True Then
            System.IO.File.Delete("breakdown23.cb3")
        End If
        If System.IO.File.Exists("breakdown24.cb3") = True Then
            System.IO.File.Delete("breakdown24.cb3")
        End If
        If System.IO.File.Exists("breakdown25.cb3") = True Then
            System.IO.File.Delete("breakdown25.cb3")
        End If
        If System.IO.File.Exists("breakdown26.cb3") = True Then
            System.IO.File.Delete("breakdown26.cb3")
        End If
        If System.IO.File.Exists("breakdown27.cb3") = True Then
            System.IO.File.Delete("breakdown27.cb3")
        End If
        If System.IO.File.Exists("breakdown28.cb3") = True Then
            System.IO.File.Delete("breakdown28.cb3")
        End If
        If System.IO.File.Exists("breakdown29.cb3") = True Then
            System.IO.File.Delete("breakdown29.cb3")
        End If
        If System.IO.File.Exists("breakdown30.cb3") = True Then
            System.IO.File.Delete("breakdown30.cb3")
        End If
        If System.IO.File.Exists("breakdown31.cb3") = True Then
            System.IO.File.Delete("breakdown31.cb3")
        End If

        ' Removes the fourth breakdown's .cb4 files, the last group written by the downloads
        ' above.
        If System.IO.File.Exists("breakdown01.cb4") = True Then
            System.IO.File.Delete("breakdown01.cb4")
        End If
        If System.IO.File.Exists("breakdown02.cb4") = True Then
            System.IO.File.Delete("breakdown02.cb4")
        End If
        If System.IO.File.Exists("breakdown03.cb4") = True Then
            System.IO.File.Delete("breakdown03.cb4")
        End If
        If System.IO.File.Exists("breakdown04.cb4") = True Then
            System.IO.File.Delete("breakdown04.cb4")
        End If
        If System.IO.File.Exists("breakdown05.cb4") = True Then
            System.IO.File.Delete("breakdown05.cb4")
        End If
        If System.IO.File.Exists("breakdown06.cb4") = True Then
            System.IO.File.Delete("breakdown06.cb4")
        End If
        If System.IO.File.Exists("breakdown07.cb4") = True Then
            System.IO.File.Delete("breakdown07.cb4")
        End If
        If System.IO.File.Exists("breakdown08.cb4") = True Then
            System.IO.File.Delete("breakdown08.cb4")
        End If
        If System.IO.File.Exists("breakdown09.cb4") = True Then
            System.IO.File.Delete("breakdown09.cb4")
        End If
        If System.IO.File.Exists("breakdown10.cb4") = True Then
            System.IO.File.Delete("breakdown10.cb4")
        End If
        If System.IO.File.Exists("breakdown11.cb4") = True Then
            System.IO.File.Delete("breakdown11.cb4")
        End If
        If System.IO.File.Exists("breakdown12.cb4") = True Then
            System.IO.File.Delete("breakdown12.cb4")
        End If
        If System.IO.File.Exists("breakdown13.cb4") = True Then
            System.IO.File.Delete("breakdown13.cb4")
        End If
        If System.IO.File.Exists("breakdown14.cb4") = True Then
            System.IO.File.Delete("breakdown14.cb4")
        End If
        If System.IO.File.Exists("breakdown15.cb4") = True Then
            System.IO.File.Delete("breakdown15.cb4")
        End If
        If System.IO.File.Exists("breakdown16.cb4") = True Then
            System.IO.File.Delete("breakdown16.cb4")
        End If
        If System.IO.File.Exists("breakdown17.cb4") = True Then
            System.IO.File.Delete("breakdown17.cb4")
        End If
        If System.IO.File.Exists("breakdown18.cb4") = True Then
            System.IO.File.Delete("breakdown18.cb4")
        End If
        If System.IO.File.Exists("breakdown19.cb4") = True Then
            System.IO.File.Delete("breakdown19.cb4")
        End If
        If System.IO.File.Exists("breakdown20.cb4") = True Then
            System.IO.File.Delete("breakdown20.cb4")
        End If
        If System.IO.File.Exists("breakdown21.cb4") = True Then
            System.IO.File.Delete("breakdown21.cb4")
        End If
        If System.IO.File.Exists("breakdown22.cb4") = True Then
            System.IO.File.Delete("breakdown22.cb4")
        End If
        If System.IO.File.Exists("breakdown23.cb4") = True Then
            System.IO.File.Delete("breakdown23.cb4")
        End If
        If System.IO.File.Exists("breakdown24.cb4") = True Then
            System.IO.File.Delete("breakdown24.cb4")
        End If
        If System.IO.File.Exists("breakdown25.cb4") = True Then
            System.IO.File.Delete("breakdown25.cb4")
        End If
        If System.IO.File.Exists("breakdown26.cb4") = True Then
            System.IO.File.Delete("breakdown26.cb4")
        End If
        If System.IO.File.Exists("breakdown27.cb4") = True Then
            System.IO.File.Delete("breakdown27.cb4")
        End If
        If System.IO.File.Exists("breakdown28.cb4") = True Then
            System.IO.File.Delete("breakdown28.cb4")
        End If
        If System.IO.File.Exists("breakdown29.cb4") = True Then
            System.IO.File.Delete("breakdown29.cb4")
        End If
        If System.IO.File.Exists("breakdown30.cb4") = True Then
            System.IO.File.Delete("breakdown30.cb4")
        End If
        If System.IO.File.Exists("breakdown31.cb4") = True Then
            System.IO.File.Delete("breakdown31.cb4")
        End If

        ' Shows the takings, deduction, net, fifth and remainder boxes together with the stock,
        ' bonus, staff name and divider boxes. TextBox56 and the breakdown boxes are left to the
        ' check on the total below.
        TextBox3.Visible = True
        TextBox4.Visible = True
        TextBox9.Visible = True
        TextBox10.Visible = True
        TextBox5.Visible = True
        TextBox6.Visible = True
        TextBox7.Visible = True
        TextBox8.Visible = True
        TextBox55.Visible = True
        TextBox57.Visible = True
        TextBox58.Visible = True
        TextBox59.Visible = True
        TextBox53.Visible = True
        TextBox91.Visible = True
        TextBox124.Visible = True
        TextBox154.Visible = True
        TextBox155.Visible = True
        TextBox156.Visible = True
        TextBox157.Visible = True
        TextBox158.Visible = True
        TextBox159.Visible = True
        TextBox160.Visible = True
        TextBox161.Visible = True
        TextBox162.Visible = True
        TextBox163.Visible = True
        TextBox164.Visible = True
        TextBox165.Visible = True
        TextBox166.Visible = True
        TextBox167.Visible = True
        ' When a breakdown was skipped, its header and amount are blanked after TextBox13 has
        ' already been computed. The user sees empty boxes for a breakdown that did not run, while
        ' the total keeps the 0.00 it added.
        If index(242) = "N" Then
            TextBox14.Text = ""
            TextBox18.Text = ""
        End If
        If index(243) = "N" Then
            TextBox15.Text = ""
            TextBox19.Text = ""
        End If
        If index(244) = "N" Then
            TextBox16.Text = ""
            TextBox20.Text = ""
        End If
        If index(245) = "N" Then
            TextBox17.Text = ""
            TextBox21.Text = ""
        End If


        ' The text is compared with 0 as a number. The breakdown headers, amounts and total appear
        ' only when the total is above zero, so when every breakdown is skipped, or they all come
        ' to 0.00, that whole area stays hidden.
        If TextBox13.Text > 0 Then
            TextBox56.Visible = True
            TextBox11.Visible = True
            TextBox12.Visible = True
            TextBox13.Visible = True
            TextBox14.Visible = True
            TextBox15.Visible = True
            TextBox16.Visible = True
            TextBox17.Visible = True
            TextBox18.Visible = True
            TextBox19.Visible = True
            TextBox20.Visible = True
            TextBox21.Visible = True
        End If
        ' The button gets its normal text and enabled state back and is then hidden. Form12_Load
        ' shows it again only after a Yes answer, so after one calculation Button1 is the control
        ' left for moving on to Form1.
        Button3.Enabled = True
        Button3.Text = "Enter Months Takings and click here to display take home pay"
        Button3.Visible = False

    End Sub


    ''' <summary>
    ''' Closes this form and any Form15, then shows Form1. Me.Close does not end the handler, so the
    ''' two following lines still run.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        Form15.Close()
        Form1.Show()
    End Sub

    ''' <summary>
    ''' Opens Form15 if it is hidden and closes it otherwise. Button3_Click hides this button when a
    ''' calculation starts, so the toggle is available only before figures are produced.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Form15.Visible = False Then
            Form15.Show()
        Else
            ' Close disposes the default instance, so the next Show opens a fresh Form15 without
            ' earlier state.
            Form15.Close()
        End If
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub
End Class
