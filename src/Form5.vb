' Edits part of the store settings kept in storeconfig.cfg, where line n of the file is held as
' slot n of a string array. On load, every line is read into that array, and fixed slot ranges are
' shown in text boxes and checkboxes. The Button1 handler copies the controls back into the same
' slots and rewrites the whole file from the array, then returns to Form1. Both handlers therefore
' depend on the same slot-to-control mapping, and a change to one must be matched in the other. A
' second button opens or closes Form15.
Imports System.IO
Partial Public Class Form5
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Declaring index(999) gives slots 0 through 999. Slot 0 stays unused because reading starts
    ''' at 1, so slot n is line n of the file. A file longer than 999 lines makes the load loop
    ''' throw an index-out-of-range exception.
    ''' </summary>
    Dim index(999) As String

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form stays hidden while the controls are filled and is made visible again at the end
        ' of this handler, so the user never sees half-loaded values.
        Visible = False
        Dim i As Integer = 1
        ' The relative file name is resolved against the process's current directory. If the file
        ' is not there, the constructor throws FileNotFoundException and the rest of the load does
        ' not run.
        Dim reader As StreamReader = New StreamReader("storeconfig.cfg")
        ' Peek returns -1 once the stream is exhausted, so each remaining line is copied into the
        ' next slot. Slots past the last line keep Nothing.
        While reader.Peek() >= 0
            index(i) = reader.ReadLine()
            i = i + 1
        End While
        reader.Close()
        ' Only an exact "N" in slot 208 removes the window border; any other value, or a missing
        ' line, keeps the designer's border style.
        If index(208) = "N" Then
            FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If
        ' Slots 47 to 58 map to the text boxes with the same numbers, so no offset applies here.
        ' Button1_Click writes them back to the same slots.
        TextBox47.Text = index(47)
        TextBox49.Text = index(49)
        TextBox51.Text = index(51)
        TextBox53.Text = index(53)
        TextBox55.Text = index(55)
        TextBox57.Text = index(57)
        TextBox48.Text = index(48)
        TextBox50.Text = index(50)
        TextBox52.Text = index(52)
        TextBox54.Text = index(54)
        TextBox56.Text = index(56)
        TextBox58.Text = index(58)
        ' Slots 151 to 186 fill TextBox1 to TextBox36, an offset of 150. For example, slot 160
        ' goes to TextBox10.
        TextBox1.Text = index(151)
        TextBox2.Text = index(152)
        TextBox3.Text = index(153)
        TextBox4.Text = index(154)
        TextBox5.Text = index(155)
        TextBox6.Text = index(156)
        TextBox7.Text = index(157)
        TextBox8.Text = index(158)
        TextBox9.Text = index(159)
        TextBox10.Text = index(160)
        TextBox11.Text = index(161)
        TextBox12.Text = index(162)
        TextBox13.Text = index(163)
        TextBox14.Text = index(164)
        TextBox15.Text = index(165)
        TextBox16.Text = index(166)
        TextBox17.Text = index(167)
        TextBox18.Text = index(168)
        TextBox19.Text = index(169)
        TextBox20.Text = index(170)
        TextBox21.Text = index(171)
        TextBox22.Text = index(172)
        TextBox23.Text = index(173)
        TextBox24.Text = index(174)
        TextBox25.Text = index(175)
        TextBox26.Text = index(176)
        TextBox27.Text = index(177)
        TextBox28.Text = index(178)
        TextBox29.Text = index(179)
        TextBox30.Text = index(180)
        TextBox31.Text = index(181)
        TextBox32.Text = index(182)
        TextBox33.Text = index(183)
        TextBox34.Text = index(184)
        TextBox35.Text = index(185)
        TextBox36.Text = index(186)
        ' Slots 214 to 222 fill TextBox38 to TextBox46, an offset of 176. In Visual Basic,
        ' comparing Nothing with "" is true, so both an empty line and a line past the end of the
        ' file show "N". Saving later writes that "N" into the file.
        TextBox38.Text = index(214)
        If TextBox38.Text = "" Then
            TextBox38.Text = "N"
        End If
        TextBox39.Text = index(215)
        If TextBox39.Text = "" Then
            TextBox39.Text = "N"
        End If
        TextBox40.Text = index(216)
        If TextBox40.Text = "" Then
            TextBox40.Text = "N"
        End If
        TextBox41.Text = index(217)
        If TextBox41.Text = "" Then
            TextBox41.Text = "N"
        End If
        TextBox42.Text = index(218)
        If TextBox42.Text = "" Then
            TextBox42.Text = "N"
        End If
        TextBox43.Text = index(219)
        If TextBox43.Text = "" Then
            TextBox43.Text = "N"
        End If
        TextBox44.Text = index(220)
        If TextBox44.Text = "" Then
            TextBox44.Text = "N"
        End If
        TextBox45.Text = index(221)
        If TextBox45.Text = "" Then
            TextBox45.Text = "N"
        End If
        TextBox46.Text = index(222)
        If TextBox46.Text = "" Then
            TextBox46.Text = "N"
        End If
        ' Slots 223 to 237 fill TextBox59 to TextBox73, an offset of 164, with the same
        ' empty-to-"N" default as the previous block. For example, slot 230 goes to TextBox66.
        TextBox59.Text = index(223)
        If TextBox59.Text = "" Then
            TextBox59.Text = "N"
        End If
        TextBox60.Text = index(224)
        If TextBox60.Text = "" Then
            TextBox60.Text = "N"
        End If
        TextBox61.Text = index(225)
        If TextBox61.Text = "" Then
            TextBox61.Text = "N"
        End If
        TextBox62.Text = index(226)
        If TextBox62.Text = "" Then
            TextBox62.Text = "N"
        End If
        TextBox63.Text = index(227)
        If TextBox63.Text = "" Then
            TextBox63.Text = "N"
        End If
        TextBox64.Text = index(228)
        If TextBox64.Text = "" Then
            TextBox64.Text = "N"
        End If
        TextBox65.Text = index(229)
        If TextBox65.Text = "" Then
            TextBox65.Text = "N"
        End If
        TextBox66.Text = index(230)
        If TextBox66.Text = "" Then
            TextBox66.Text = "N"
        End If
        TextBox67.Text = index(231)
        If TextBox67.Text = "" Then
            TextBox67.Text = "N"
        End If
        TextBox68.Text = index(232)
        If TextBox68.Text = "" Then
            TextBox68.Text = "N"
        End If
        TextBox69.Text = index(233)
        If TextBox69.Text = "" Then
            TextBox69.Text = "N"
        End If
        TextBox70.Text = index(234)
        If TextBox70.Text = "" Then
            TextBox70.Text = "N"
        End If
        TextBox71.Text = index(235)
        If TextBox71.Text = "" Then
            TextBox71.Text = "N"
        End If
        TextBox72.Text = index(236)
        If TextBox72.Text = "" Then
            TextBox72.Text = "N"
        End If
        TextBox73.Text = index(237)
        If TextBox73.Text = "" Then
            TextBox73.Text = "N"
        End If
        ' Slots 301 to 412 drive CheckBox1 to CheckBox112 (slot 300 + n). Only an exact "Y" ticks
        ' a box. Any other value, including lower-case "y", leaves the designer's initial state,
        ' and saving then stores "Y" or "N" based on that state.
        If index(301) = "Y" Then
            CheckBox1.Checked = True
        End If
        If index(302) = "Y" Then
            CheckBox2.Checked = True
        End If
        If index(303) = "Y" Then
            CheckBox3.Checked = True
        End If
        If index(304) = "Y" Then
            CheckBox4.Checked = True
        End If
        If index(305) = "Y" Then
            CheckBox5.Checked = True
        End If
        If index(306) = "Y" Then
            CheckBox6.Checked = True
        End If
        If index(307) = "Y" Then
            CheckBox7.Checked = True
        End If
        If index(308) = "Y" Then
            CheckBox8.Checked = True
        End If
        If index(309) = "Y" Then
            CheckBox9.Checked = True
        End If
        If index(310) = "Y" Then
            CheckBox10.Checked = True
        End If
        If index(311) = "Y" Then
            CheckBox11.Checked = True
        End If
        If index(312) = "Y" Then
            CheckBox12.Checked = True
        End If
        If index(313) = "Y" Then
            CheckBox13.Checked = True
        End If
        If index(314) = "Y" Then
            CheckBox14.Checked = True
        End If
        If index(315) = "Y" Then
            CheckBox15.Checked = True
        End If
        If index(316) = "Y" Then
            CheckBox16.Checked = True
        End If
        If index(317) = "Y" Then
            CheckBox17.Checked = True
        End If
        If index(318) = "Y" Then
            CheckBox18.Checked = True
        End If
        If index(319) = "Y" Then
            CheckBox19.Checked = True
        End If
        If index(320) = "Y" Then
            CheckBox20.Checked = True
        End If
        If index(321) = "Y" Then
            CheckBox21.Checked = True
        End If
        If index(322) = "Y" Then
            CheckBox22.Checked = True
        End If
        If index(323) = "Y" Then
            CheckBox23.Checked = True
        End If
        If index(324) = "Y" Then
            CheckBox24.Checked = True
        End If
        If index(325) = "Y" Then
            CheckBox25.Checked = True
        End If
        If index(326) = "Y" Then
            CheckBox26.Checked = True
        End If
        If index(327) = "Y" Then
            CheckBox27.Checked = True
        End If
        If index(328) = "Y" Then
            CheckBox28.Checked = True
        End If
        If index(329) = "Y" Then
            CheckBox29.Checked = True
        End If
        If index(330) = "Y" Then
            CheckBox30.Checked = True
        End If
        If index(331) = "Y" Then
            CheckBox31.Checked = True
        End If
        If index(332) = "Y" Then
            CheckBox32.Checked = True
        End If
        If index(333) = "Y" Then
            CheckBox33.Checked = True
        End If
        If index(334) = "Y" Then
            CheckBox34.Checked = True
        End If
        If index(335) = "Y" Then
            CheckBox35.Checked = True
        End If
        If index(336) = "Y" Then
            CheckBox36.Checked = True
        End If
        If index(337) = "Y" Then
            CheckBox37.Checked = True
        End If
        If index(338) = "Y" Then
            CheckBox38.Checked = True
        End If
        If index(339) = "Y" Then
            CheckBox39.Checked = True
        End If
        If index(340) = "Y" Then
            CheckBox40.Checked = True
        End If
        If index(341) = "Y" Then
            CheckBox41.Checked = True
        End If
        If index(342) = "Y" Then
            CheckBox42.Checked = True
        End If
        If index(343) = "Y" Then
            CheckBox43.Checked = True
        End If
        If index(344) = "Y" Then
            CheckBox44.Checked = True
        End If
        If index(345) = "Y" Then
            CheckBox45.Checked = True
        End If
        If index(346) = "Y" Then
            CheckBox46.Checked = True
        End If
        If index(347) = "Y" Then
            CheckBox47.Checked = True
        End If
        If index(348) = "Y" Then
            CheckBox48.Checked = True
        End If
        If index(349) = "Y" Then
            CheckBox49.Checked = True
        End If
        If index(350) = "Y" Then
            CheckBox50.Checked = True
        End If
        If index(351) = "Y" Then
            CheckBox51.Checked = True
        End If
        If index(352) = "Y" Then
            CheckBox52.Checked = True
        End If
        If index(353) = "Y" Then
            CheckBox53.Checked = True
        End If
        If index(354) = "Y" Then
            CheckBox54.Checked = True
        End If
        If index(355) = "Y" Then
            CheckBox55.Checked = True
        End If
        If index(356) = "Y" Then
            CheckBox56.Checked = True
        End If
        If index(357) = "Y" Then
            CheckBox57.Checked = True
        End If
        If index(358) = "Y" Then
            CheckBox58.Checked = True
        End If
        If index(359) = "Y" Then
            CheckBox59.Checked = True
        End If
        If index(360) = "Y" Then
            CheckBox60.Checked = True
        End If
        If index(361) = "Y" Then
            CheckBox61.Checked = True
        End If
        If index(362) = "Y" Then
            CheckBox62.Checked = True
        End If
        If index(363) = "Y" Then
            CheckBox63.Checked = True
        End If
        If index(364) = "Y" Then
            CheckBox64.Checked = True
        End If
        If index(365) = "Y" Then
            CheckBox65.Checked = True
        End If
        If index(366) = "Y" Then
            CheckBox66.Checked = True
        End If
        If index(367) = "Y" Then
            CheckBox67.Checked = True
        End If
        If index(368) = "Y" Then
            CheckBox68.Checked = True
        End If
        If index(369) = "Y" Then
            CheckBox69.Checked = True
        End If
        If index(370) = "Y" Then
            CheckBox70.Checked = True
        End If
        If index(371) = "Y" Then
            CheckBox71.Checked = True
        End If
        If index(372) = "Y" Then
            CheckBox72.Checked = True
        End If
        If index(373) = "Y" Then
            CheckBox73.Checked = True
        End If
        If index(374) = "Y" Then
            CheckBox74.Checked = True
        End If
        If index(375) = "Y" Then
            CheckBox75.Checked = True
        End If
        If index(376) = "Y" Then
            CheckBox76.Checked = True
        End If
        If index(377) = "Y" Then
            CheckBox77.Checked = True
        End If
        If index(378) = "Y" Then
            CheckBox78.Checked = True
        End If
        If index(379) = "Y" Then
            CheckBox79.Checked = True
        End If
        If index(380) = "Y" Then
            CheckBox80.Checked = True
        End If
        If index(381) = "Y" Then
            CheckBox81.Checked = True
        End If
        If index(382) = "Y" Then
            CheckBox82.Checked = True
        End If
        If index(383) = "Y" Then
            CheckBox83.Checked = True
        End If
        If index(384) = "Y" Then
            CheckBox84.Checked = True
        End If
        If index(385) = "Y" Then
            CheckBox85.Checked = True
        End If
        If index(386) = "Y" Then
            CheckBox86.Checked = True
        End If
        If index(387) = "Y" Then
            CheckBox87.Checked = True
        End If
        If index(388) = "Y" Then
            CheckBox88.Checked = True
        End If
        If index(389) = "Y" Then
            CheckBox89.Checked = True
        End If
        If index(390) = "Y" Then
            CheckBox90.Checked = True
        End If
        If index(391) = "Y" Then
            CheckBox91.Checked = True
        End If
        If index(392) = "Y" Then
            CheckBox92.Checked = True
        End If
        If index(393) = "Y" Then
            CheckBox93.Checked = True
        End If
        If index(394) = "Y" Then
            CheckBox94.Checked = True
        End If
        If index(395) = "Y" Then
            CheckBox95.Checked = True
        End If
        If index(396) = "Y" Then
            CheckBox96.Checked = True
        End If
        If index(397) = "Y" Then
            CheckBox97.Checked = True
        End If
        If index(398) = "Y" Then
            CheckBox98.Checked = True
        End If
        If index(399) = "Y" Then
            CheckBox99.Checked = True
        End If
        If index(400) = "Y" Then
            CheckBox100.Checked = True
        End If
        If index(401) = "Y" Then
            CheckBox101.Checked = True
        End If
        If index(402) = "Y" Then
            CheckBox102.Checked = True
        End If
        If index(403) = "Y" Then
            CheckBox103.Checked = True
        End If
        If index(404) = "Y" Then
            CheckBox104.Checked = True
        End If
        If index(405) = "Y" Then
            CheckBox105.Checked = True
        End If
        If index(406) = "Y" Then
            CheckBox106.Checked = True
        End If
        If index(407) = "Y" Then
            CheckBox107.Checked = True
        End If
        If index(408) = "Y" Then
            CheckBox108.Checked = True
        End If
        If index(409) = "Y" Then
            CheckBox109.Checked = True
        End If
        If index(410) = "Y" Then
            CheckBox110.Checked = True
        End If
        If index(411) = "Y" Then
            CheckBox111.Checked = True
        End If
        If index(412) = "Y" Then
            CheckBox112.Checked = True
        End If
        ' All controls now hold their values, so the form is shown.
        Visible = True
    End Sub

    ''' <summary>
    ''' Writes every box and checkbox back to the slot Form5_Load read it from ("Y" or "N" for a
    ''' checkbox) and rewrites storeconfig.cfg with all other lines kept in place, as Form6 does.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Rebuilds each text-box slot from the same mapping the load used. Traced: n = 10 goes to
        ' slot 160, n = 40 to slot 216, n = 50 to slot 50, and n = 60 to slot 224. When n = 37, no
        ' branch matches, so nothing is written for it.
        For n As Integer = 1 To 73
            If n <= 36 Then
                ' Find with True also searches nested containers, so a box inside a panel or group
                ' box is still found. Indexing (0) throws if no control has that name, so renaming
                ' a text box breaks saving.
                index(150 + n) = Controls.Find("TextBox" & n, True)(0).Text
            ElseIf n >= 38 And n <= 46 Then
                index(176 + n) = Controls.Find("TextBox" & n, True)(0).Text
            ElseIf n >= 47 And n <= 58 Then
                index(n) = Controls.Find("TextBox" & n, True)(0).Text
            ElseIf n >= 59 Then
                index(164 + n) = Controls.Find("TextBox" & n, True)(0).Text
            End If
        Next
        For n As Integer = 1 To 112
            ' Every checkbox slot becomes "Y" or "N". A slot that was empty or held another value
            ' in the file is normalized by the save.
            index(300 + n) = If(CType(Controls.Find("CheckBox" & n, True)(0), CheckBox).Checked, "Y", "N")
        Next
        ' The old file is deleted first. Opening the writer in append mode on the missing file
        ' then creates a new one, so the result holds only what the loop below writes. If deleting
        ' fails, the exception stops the save before anything is written.
        My.Computer.FileSystem.DeleteFile("storeconfig.cfg")
        Dim w As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter("storeconfig.cfg", True)
        ' Writes slots 1 through 998 in order, so each line returns to its original position.
        ' Slots the file never filled are written as empty lines, which makes the saved file 998
        ' lines long however short it was before.
        For counter As Integer = 1 To 998
            w.WriteLine(index(counter))
        Next
        ' Closing the writer flushes the buffered lines to disk, and it must happen before another
        ' form reads the file.
        w.Close()
        ' Closes this form and shows Form1's default instance, so the user goes back there after
        ' saving.
        Close()
        Form1.Show()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Toggles Form15: it is shown when not visible, and closed otherwise. Closing a Visual
        ' Basic default form instance disposes it, so the next Show creates a fresh instance.
        If Form15.Visible = False Then
            Form15.Show()
        Else
            Form15.Close()
        End If
    End Sub
End Class
