Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox160 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox161 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox162 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox163 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox164 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox165 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox166 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox167 As System.Windows.Forms.TextBox

    Dim index() As String
    Dim profit As String

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden while settings load and fields are prepared, and is shown only
        ' just before the month-end check, so any prompt appears over a finished form.
        Me.Hide()
        Dim x As Integer = 1
        ' This is a relative path, so it is resolved against the process's current working
        ' directory.
        Dim sr As New System.IO.StreamReader("storeconfig.cfg")
        While sr.Peek >= 0
            index(x) = sr.ReadLine()
            x = x + 1
        End While
        sr.Close()
        ' This is an exact, case-sensitive match. Only "N" removes the border; any other value
        ' keeps the designer's style.
        If index(208) = "N" Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If
        TextBox4.Text = index(77)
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
            Dim result = MessageBox.Show("Today is not the last day of the month. Do you really want to continue calculating profit/loss figures? (You might want to run this report if it is the last WORKING day of the month, for example)", "Checkpoint.", MessageBoxButtons.YesNo)
            ' With YesNo buttons the result is either No or Yes. No closes this form and opens
            ' Form22.
            If (result = DialogResult.No) Then
                Close()
                Form22.Show()
            ElseIf (result = DialogResult.Yes) Then
                TextBox1.Visible = True
                TextBox2.Visible = True
                Button3.Visible = True
                TextBox2.Focus()
            End If
        End If
    End Sub
End Class
