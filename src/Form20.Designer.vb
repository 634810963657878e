<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form20
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form20))
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button7
        '
        Me.Button7.Image = Global.BarberShop.My.Resources.Resources.POSimage
        Me.Button7.Location = New System.Drawing.Point(373, 12)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(245, 34)
        Me.Button7.TabIndex = 27
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2.Location = New System.Drawing.Point(334, 52)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(309, 20)
        Me.TextBox2.TabIndex = 100
        Me.TextBox2.Text = "Staff Files"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Red
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Image = Global.BarberShop.My.Resources.Resources.exit4
        Me.Button11.Location = New System.Drawing.Point(884, 651)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(112, 66)
        Me.Button11.TabIndex = 101
        Me.Button11.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(161, 125)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(116, 20)
        Me.TextBox1.TabIndex = 102
        Me.TextBox1.Text = "First Name"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(161, 151)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(116, 20)
        Me.TextBox3.TabIndex = 103
        Me.TextBox3.Text = "Last Name"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(161, 249)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(116, 20)
        Me.TextBox4.TabIndex = 104
        Me.TextBox4.Text = "House Number"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(161, 275)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(116, 20)
        Me.TextBox5.TabIndex = 105
        Me.TextBox5.Text = "Street"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(161, 301)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(116, 20)
        Me.TextBox6.TabIndex = 106
        Me.TextBox6.Text = "Street"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(161, 327)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(116, 20)
        Me.TextBox7.TabIndex = 107
        Me.TextBox7.Text = "County"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(161, 353)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(116, 20)
        Me.TextBox8.TabIndex = 108
        Me.TextBox8.Text = "Country"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(161, 379)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(116, 20)
        Me.TextBox9.TabIndex = 109
        Me.TextBox9.Text = "Postcode"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(529, 323)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(116, 20)
        Me.TextBox10.TabIndex = 110
        Me.TextBox10.Text = "Telephone Number"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(529, 349)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(116, 20)
        Me.TextBox11.TabIndex = 111
        Me.TextBox11.Text = "Mobile Number"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(529, 375)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(116, 20)
        Me.TextBox12.TabIndex = 112
        Me.TextBox12.Text = "Email Address"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(161, 203)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(116, 20)
        Me.TextBox13.TabIndex = 113
        Me.TextBox13.Text = "N.I. Number"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(161, 177)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(116, 20)
        Me.TextBox14.TabIndex = 114
        Me.TextBox14.Text = "Date Of Birth"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(529, 147)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(116, 20)
        Me.TextBox15.TabIndex = 115
        Me.TextBox15.Text = "Payroll Number"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(529, 173)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(116, 20)
        Me.TextBox16.TabIndex = 116
        Me.TextBox16.Text = "Position"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(529, 249)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(116, 20)
        Me.TextBox17.TabIndex = 117
        Me.TextBox17.Text = "Employment Start Date"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(529, 275)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(116, 20)
        Me.TextBox18.TabIndex = 118
        Me.TextBox18.Text = "Employment End Date"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(529, 121)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(116, 20)
        Me.TextBox19.TabIndex = 119
        Me.TextBox19.Text = "Pay Rate"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(283, 125)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(155, 20)
        Me.TextBox20.TabIndex = 120
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(283, 151)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(155, 20)
        Me.TextBox21.TabIndex = 121
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(283, 177)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(155, 20)
        Me.TextBox22.TabIndex = 122
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(283, 203)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(155, 20)
        Me.TextBox23.TabIndex = 123
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(283, 249)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(155, 20)
        Me.TextBox24.TabIndex = 124
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(283, 275)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(155, 20)
        Me.TextBox25.TabIndex = 125
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(283, 301)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(155, 20)
        Me.TextBox26.TabIndex = 126
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(283, 327)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(155, 20)
        Me.TextBox27.TabIndex = 127
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(283, 353)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(155, 20)
        Me.TextBox28.TabIndex = 128
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(283, 379)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(155, 20)
        Me.TextBox29.TabIndex = 129
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(651, 121)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(155, 20)
        Me.TextBox30.TabIndex = 130
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(651, 147)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(155, 20)
        Me.TextBox31.TabIndex = 131
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(651, 173)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(155, 20)
        Me.TextBox32.TabIndex = 132
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(651, 249)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(155, 20)
        Me.TextBox33.TabIndex = 133
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(651, 275)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(155, 20)
        Me.TextBox34.TabIndex = 134
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(651, 323)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(155, 20)
        Me.TextBox35.TabIndex = 135
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(651, 349)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(155, 20)
        Me.TextBox36.TabIndex = 136
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(651, 375)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(155, 20)
        Me.TextBox37.TabIndex = 137
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(12, 595)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(143, 20)
        Me.TextBox38.TabIndex = 138
        Me.TextBox38.Text = "Additional Employee Notes"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(12, 621)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(845, 20)
        Me.TextBox39.TabIndex = 139
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(12, 647)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(845, 20)
        Me.TextBox40.TabIndex = 140
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(12, 673)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(845, 20)
        Me.TextBox41.TabIndex = 141
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(12, 699)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(845, 20)
        Me.TextBox42.TabIndex = 142
        '
        'Form20
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.BarberShop.My.Resources.Resources.smallback
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button7)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form20"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Barbershop - Staff Files"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
End Class
