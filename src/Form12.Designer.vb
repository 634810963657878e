<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form12
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form12))
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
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
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.TextBox136 = New System.Windows.Forms.TextBox()
        Me.TextBox137 = New System.Windows.Forms.TextBox()
        Me.TextBox138 = New System.Windows.Forms.TextBox()
        Me.TextBox139 = New System.Windows.Forms.TextBox()
        Me.TextBox140 = New System.Windows.Forms.TextBox()
        Me.TextBox141 = New System.Windows.Forms.TextBox()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.TextBox143 = New System.Windows.Forms.TextBox()
        Me.TextBox144 = New System.Windows.Forms.TextBox()
        Me.TextBox145 = New System.Windows.Forms.TextBox()
        Me.TextBox146 = New System.Windows.Forms.TextBox()
        Me.TextBox147 = New System.Windows.Forms.TextBox()
        Me.TextBox148 = New System.Windows.Forms.TextBox()
        Me.TextBox149 = New System.Windows.Forms.TextBox()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.TextBox151 = New System.Windows.Forms.TextBox()
        Me.TextBox152 = New System.Windows.Forms.TextBox()
        Me.TextBox153 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox154 = New System.Windows.Forms.TextBox()
        Me.TextBox155 = New System.Windows.Forms.TextBox()
        Me.TextBox156 = New System.Windows.Forms.TextBox()
        Me.TextBox157 = New System.Windows.Forms.TextBox()
        Me.TextBox158 = New System.Windows.Forms.TextBox()
        Me.TextBox159 = New System.Windows.Forms.TextBox()
        Me.TextBox160 = New System.Windows.Forms.TextBox()
        Me.TextBox161 = New System.Windows.Forms.TextBox()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.TextBox163 = New System.Windows.Forms.TextBox()
        Me.TextBox164 = New System.Windows.Forms.TextBox()
        Me.TextBox165 = New System.Windows.Forms.TextBox()
        Me.TextBox166 = New System.Windows.Forms.TextBox()
        Me.TextBox167 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.POSimage
        Me.Button2.Location = New System.Drawing.Point(373, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(245, 34)
        Me.Button2.TabIndex = 25
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.exit4
        Me.Button1.Location = New System.Drawing.Point(870, 654)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(126, 64)
        Me.Button1.TabIndex = 26
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(354, 120)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(171, 20)
        Me.TextBox1.TabIndex = 27
        Me.TextBox1.Text = "Months Takings"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(531, 120)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 28
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(354, 151)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(171, 20)
        Me.TextBox3.TabIndex = 29
        Me.TextBox3.Text = "Breakeven Figure (All bills paid)"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(531, 151)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 30
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(353, 297)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(171, 20)
        Me.TextBox5.TabIndex = 31
        Me.TextBox5.Text = "Tax to be paid"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(530, 297)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 32
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(353, 341)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(171, 20)
        Me.TextBox7.TabIndex = 33
        Me.TextBox7.Text = "Net Profit (Owners take home pay)"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(530, 341)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 34
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(322, 532)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(321, 53)
        Me.Button3.TabIndex = 35
        Me.Button3.Text = "Enter Months Takings and click here to display take home pay"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(353, 271)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(171, 20)
        Me.TextBox9.TabIndex = 36
        Me.TextBox9.Text = "Gross Profit"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(530, 271)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 37
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(354, 177)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(171, 20)
        Me.TextBox12.TabIndex = 40
        Me.TextBox12.Text = "Amount to be paid to chair renters"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(531, 177)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 41
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(637, 177)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(92, 20)
        Me.TextBox11.TabIndex = 42
        Me.TextBox11.Text = ">>>>>>>>>>>>>>"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(735, 178)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 43
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(735, 204)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TabIndex = 44
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(735, 230)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TabIndex = 45
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(735, 256)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(100, 20)
        Me.TextBox17.TabIndex = 46
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(841, 178)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 47
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(841, 204)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(100, 20)
        Me.TextBox19.TabIndex = 48
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(841, 230)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(100, 20)
        Me.TextBox20.TabIndex = 49
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(841, 256)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(100, 20)
        Me.TextBox21.TabIndex = 50
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(4, 539)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(26, 20)
        Me.TextBox22.TabIndex = 51
        Me.TextBox22.Visible = False
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(40, 539)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(21, 20)
        Me.TextBox23.TabIndex = 52
        Me.TextBox23.Visible = False
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(71, 539)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(19, 20)
        Me.TextBox24.TabIndex = 53
        Me.TextBox24.Visible = False
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(100, 539)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(19, 20)
        Me.TextBox25.TabIndex = 54
        Me.TextBox25.Visible = False
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(129, 539)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(19, 20)
        Me.TextBox26.TabIndex = 55
        Me.TextBox26.Visible = False
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(158, 539)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(19, 20)
        Me.TextBox27.TabIndex = 56
        Me.TextBox27.Visible = False
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(187, 539)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(19, 20)
        Me.TextBox28.TabIndex = 57
        Me.TextBox28.Visible = False
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(216, 539)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(19, 20)
        Me.TextBox29.TabIndex = 58
        Me.TextBox29.Visible = False
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(245, 539)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(19, 20)
        Me.TextBox30.TabIndex = 59
        Me.TextBox30.Visible = False
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(274, 539)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(19, 20)
        Me.TextBox31.TabIndex = 60
        Me.TextBox31.Visible = False
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(303, 539)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(19, 20)
        Me.TextBox32.TabIndex = 61
        Me.TextBox32.Visible = False
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(332, 539)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(19, 20)
        Me.TextBox33.TabIndex = 62
        Me.TextBox33.Visible = False
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(359, 539)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(21, 20)
        Me.TextBox34.TabIndex = 63
        Me.TextBox34.Visible = False
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(390, 539)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(19, 20)
        Me.TextBox35.TabIndex = 64
        Me.TextBox35.Visible = False
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(419, 539)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(19, 20)
        Me.TextBox36.TabIndex = 65
        Me.TextBox36.Visible = False
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(448, 539)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(19, 20)
        Me.TextBox37.TabIndex = 66
        Me.TextBox37.Visible = False
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(477, 539)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(19, 20)
        Me.TextBox38.TabIndex = 67
        Me.TextBox38.Visible = False
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(506, 539)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(19, 20)
        Me.TextBox39.TabIndex = 68
        Me.TextBox39.Visible = False
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(535, 539)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(19, 20)
        Me.TextBox40.TabIndex = 69
        Me.TextBox40.Visible = False
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(564, 539)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(19, 20)
        Me.TextBox41.TabIndex = 70
        Me.TextBox41.Visible = False
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(593, 539)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(19, 20)
        Me.TextBox42.TabIndex = 71
        Me.TextBox42.Visible = False
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(622, 539)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(19, 20)
        Me.TextBox43.TabIndex = 72
        Me.TextBox43.Visible = False
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(651, 539)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(19, 20)
        Me.TextBox44.TabIndex = 73
        Me.TextBox44.Visible = False
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(680, 539)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(19, 20)
        Me.TextBox45.TabIndex = 74
        Me.TextBox45.Visible = False
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(709, 539)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(19, 20)
        Me.TextBox46.TabIndex = 75
        Me.TextBox46.Visible = False
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(738, 539)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(19, 20)
        Me.TextBox47.TabIndex = 76
        Me.TextBox47.Visible = False
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(767, 539)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(19, 20)
        Me.TextBox48.TabIndex = 77
        Me.TextBox48.Visible = False
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(796, 539)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(19, 20)
        Me.TextBox49.TabIndex = 78
        Me.TextBox49.Visible = False
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(825, 539)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(19, 20)
        Me.TextBox50.TabIndex = 79
        Me.TextBox50.Visible = False
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(854, 539)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(19, 20)
        Me.TextBox51.TabIndex = 80
        Me.TextBox51.Visible = False
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(883, 539)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(19, 20)
        Me.TextBox52.TabIndex = 81
        Me.TextBox52.Visible = False
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(326, 151)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ReadOnly = True
        Me.TextBox55.Size = New System.Drawing.Size(22, 20)
        Me.TextBox55.TabIndex = 84
        Me.TextBox55.Text = "-"
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(326, 177)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(22, 20)
        Me.TextBox56.TabIndex = 85
        Me.TextBox56.Text = "-"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(325, 271)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(22, 20)
        Me.TextBox57.TabIndex = 86
        Me.TextBox57.Text = "="
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(325, 297)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(22, 20)
        Me.TextBox58.TabIndex = 87
        Me.TextBox58.Text = "-"
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(325, 341)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(22, 20)
        Me.TextBox59.TabIndex = 88
        Me.TextBox59.Text = "="
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(4, 565)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(26, 20)
        Me.TextBox60.TabIndex = 89
        Me.TextBox60.Visible = False
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(40, 565)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(21, 20)
        Me.TextBox61.TabIndex = 90
        Me.TextBox61.Visible = False
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(71, 565)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(19, 20)
        Me.TextBox62.TabIndex = 91
        Me.TextBox62.Visible = False
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(100, 565)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(19, 20)
        Me.TextBox63.TabIndex = 92
        Me.TextBox63.Visible = False
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(129, 565)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(19, 20)
        Me.TextBox64.TabIndex = 93
        Me.TextBox64.Visible = False
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(158, 565)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(19, 20)
        Me.TextBox65.TabIndex = 94
        Me.TextBox65.Visible = False
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(187, 565)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(19, 20)
        Me.TextBox66.TabIndex = 95
        Me.TextBox66.Visible = False
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(216, 565)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(19, 20)
        Me.TextBox67.TabIndex = 96
        Me.TextBox67.Visible = False
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(245, 565)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(19, 20)
        Me.TextBox68.TabIndex = 97
        Me.TextBox68.Visible = False
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(274, 565)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(19, 20)
        Me.TextBox69.TabIndex = 98
        Me.TextBox69.Visible = False
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(303, 565)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(19, 20)
        Me.TextBox70.TabIndex = 99
        Me.TextBox70.Visible = False
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(332, 565)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(19, 20)
        Me.TextBox71.TabIndex = 100
        Me.TextBox71.Visible = False
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(361, 565)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(19, 20)
        Me.TextBox72.TabIndex = 101
        Me.TextBox72.Visible = False
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(390, 565)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(19, 20)
        Me.TextBox73.TabIndex = 102
        Me.TextBox73.Visible = False
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(419, 565)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(19, 20)
        Me.TextBox74.TabIndex = 103
        Me.TextBox74.Visible = False
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(448, 565)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(19, 20)
        Me.TextBox75.TabIndex = 104
        Me.TextBox75.Visible = False
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(477, 565)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(19, 20)
        Me.TextBox76.TabIndex = 105
        Me.TextBox76.Visible = False
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(506, 565)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(19, 20)
        Me.TextBox77.TabIndex = 106
        Me.TextBox77.Visible = False
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(535, 565)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(19, 20)
        Me.TextBox78.TabIndex = 107
        Me.TextBox78.Visible = False
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(564, 565)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(19, 20)
        Me.TextBox79.TabIndex = 108
        Me.TextBox79.Visible = False
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(593, 565)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(19, 20)
        Me.TextBox80.TabIndex = 109
        Me.TextBox80.Visible = False
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(622, 565)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(19, 20)
        Me.TextBox81.TabIndex = 110
        Me.TextBox81.Visible = False
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(651, 565)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(19, 20)
        Me.TextBox82.TabIndex = 111
        Me.TextBox82.Visible = False
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(680, 565)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(19, 20)
        Me.TextBox83.TabIndex = 112
        Me.TextBox83.Visible = False
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(709, 565)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(19, 20)
        Me.TextBox84.TabIndex = 113
        Me.TextBox84.Visible = False
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(738, 565)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(19, 20)
        Me.TextBox85.TabIndex = 114
        Me.TextBox85.Visible = False
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(767, 565)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(19, 20)
        Me.TextBox86.TabIndex = 115
        Me.TextBox86.Visible = False
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(796, 565)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(19, 20)
        Me.TextBox87.TabIndex = 116
        Me.TextBox87.Visible = False
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(825, 565)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(19, 20)
        Me.TextBox88.TabIndex = 117
        Me.TextBox88.Visible = False
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(854, 565)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(19, 20)
        Me.TextBox89.TabIndex = 118
        Me.TextBox89.Visible = False
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(883, 565)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(19, 20)
        Me.TextBox90.TabIndex = 119
        Me.TextBox90.Visible = False
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(4, 591)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(26, 20)
        Me.TextBox93.TabIndex = 122
        Me.TextBox93.Visible = False
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(40, 591)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(21, 20)
        Me.TextBox94.TabIndex = 123
        Me.TextBox94.Visible = False
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(69, 591)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(21, 20)
        Me.TextBox95.TabIndex = 124
        Me.TextBox95.Visible = False
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(100, 591)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(19, 20)
        Me.TextBox96.TabIndex = 125
        Me.TextBox96.Visible = False
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(129, 591)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(21, 20)
        Me.TextBox97.TabIndex = 126
        Me.TextBox97.Visible = False
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(158, 591)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(21, 20)
        Me.TextBox98.TabIndex = 127
        Me.TextBox98.Visible = False
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(187, 591)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(19, 20)
        Me.TextBox99.TabIndex = 128
        Me.TextBox99.Visible = False
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(216, 591)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(19, 20)
        Me.TextBox100.TabIndex = 129
        Me.TextBox100.Visible = False
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(245, 591)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(19, 20)
        Me.TextBox101.TabIndex = 130
        Me.TextBox101.Visible = False
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(274, 591)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(19, 20)
        Me.TextBox102.TabIndex = 131
        Me.TextBox102.Visible = False
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(303, 591)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(19, 20)
        Me.TextBox103.TabIndex = 132
        Me.TextBox103.Visible = False
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(332, 591)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(19, 20)
        Me.TextBox104.TabIndex = 133
        Me.TextBox104.Visible = False
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(361, 591)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(19, 20)
        Me.TextBox105.TabIndex = 134
        Me.TextBox105.Visible = False
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(390, 591)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(19, 20)
        Me.TextBox106.TabIndex = 135
        Me.TextBox106.Visible = False
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(419, 591)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(19, 20)
        Me.TextBox107.TabIndex = 136
        Me.TextBox107.Visible = False
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(448, 591)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(19, 20)
        Me.TextBox108.TabIndex = 137
        Me.TextBox108.Visible = False
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(477, 591)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(19, 20)
        Me.TextBox109.TabIndex = 138
        Me.TextBox109.Visible = False
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(506, 591)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(19, 20)
        Me.TextBox110.TabIndex = 139
        Me.TextBox110.Visible = False
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(535, 591)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(19, 20)
        Me.TextBox111.TabIndex = 140
        Me.TextBox111.Visible = False
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(564, 591)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(19, 20)
        Me.TextBox112.TabIndex = 141
        Me.TextBox112.Visible = False
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(593, 591)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(19, 20)
        Me.TextBox113.TabIndex = 142
        Me.TextBox113.Visible = False
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(622, 591)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(19, 20)
        Me.TextBox114.TabIndex = 143
        Me.TextBox114.Visible = False
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(651, 591)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(19, 20)
        Me.TextBox115.TabIndex = 144
        Me.TextBox115.Visible = False
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(680, 591)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(19, 20)
        Me.TextBox116.TabIndex = 145
        Me.TextBox116.Visible = False
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(709, 591)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(19, 20)
        Me.TextBox117.TabIndex = 146
        Me.TextBox117.Visible = False
        '
        'TextBox118
        '
        Me.TextBox118.Location = New System.Drawing.Point(738, 591)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(19, 20)
        Me.TextBox118.TabIndex = 147
        Me.TextBox118.Visible = False
        '
        'TextBox119
        '
        Me.TextBox119.Location = New System.Drawing.Point(767, 591)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(19, 20)
        Me.TextBox119.TabIndex = 148
        Me.TextBox119.Visible = False
        '
        'TextBox120
        '
        Me.TextBox120.Location = New System.Drawing.Point(796, 591)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(19, 20)
        Me.TextBox120.TabIndex = 149
        Me.TextBox120.Visible = False
        '
        'TextBox121
        '
        Me.TextBox121.Location = New System.Drawing.Point(825, 591)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(19, 20)
        Me.TextBox121.TabIndex = 150
        Me.TextBox121.Visible = False
        '
        'TextBox122
        '
        Me.TextBox122.Location = New System.Drawing.Point(854, 591)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(19, 20)
        Me.TextBox122.TabIndex = 151
        Me.TextBox122.Visible = False
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(883, 591)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(19, 20)
        Me.TextBox123.TabIndex = 152
        Me.TextBox123.Visible = False
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(4, 617)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(26, 20)
        Me.TextBox54.TabIndex = 154
        Me.TextBox54.Visible = False
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(40, 617)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(21, 20)
        Me.TextBox92.TabIndex = 155
        Me.TextBox92.Visible = False
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(69, 617)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(21, 20)
        Me.TextBox125.TabIndex = 156
        Me.TextBox125.Visible = False
        '
        'TextBox126
        '
        Me.TextBox126.Location = New System.Drawing.Point(100, 617)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(19, 20)
        Me.TextBox126.TabIndex = 157
        Me.TextBox126.Visible = False
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(129, 617)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(21, 20)
        Me.TextBox127.TabIndex = 158
        Me.TextBox127.Visible = False
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(157, 617)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(21, 20)
        Me.TextBox128.TabIndex = 159
        Me.TextBox128.Visible = False
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(186, 617)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(21, 20)
        Me.TextBox129.TabIndex = 160
        Me.TextBox129.Visible = False
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(216, 617)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(19, 20)
        Me.TextBox130.TabIndex = 161
        Me.TextBox130.Visible = False
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(245, 617)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(19, 20)
        Me.TextBox131.TabIndex = 162
        Me.TextBox131.Visible = False
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(274, 617)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(19, 20)
        Me.TextBox132.TabIndex = 163
        Me.TextBox132.Visible = False
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(303, 617)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(19, 20)
        Me.TextBox133.TabIndex = 164
        Me.TextBox133.Visible = False
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(331, 617)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(20, 20)
        Me.TextBox134.TabIndex = 165
        Me.TextBox134.Visible = False
        '
        'TextBox135
        '
        Me.TextBox135.Location = New System.Drawing.Point(361, 617)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(19, 20)
        Me.TextBox135.TabIndex = 166
        Me.TextBox135.Visible = False
        '
        'TextBox136
        '
        Me.TextBox136.Location = New System.Drawing.Point(390, 617)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(19, 20)
        Me.TextBox136.TabIndex = 167
        Me.TextBox136.Visible = False
        '
        'TextBox137
        '
        Me.TextBox137.Location = New System.Drawing.Point(419, 617)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(19, 20)
        Me.TextBox137.TabIndex = 168
        Me.TextBox137.Visible = False
        '
        'TextBox138
        '
        Me.TextBox138.Location = New System.Drawing.Point(448, 617)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(19, 20)
        Me.TextBox138.TabIndex = 169
        Me.TextBox138.Visible = False
        '
        'TextBox139
        '
        Me.TextBox139.Location = New System.Drawing.Point(477, 617)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(19, 20)
        Me.TextBox139.TabIndex = 170
        Me.TextBox139.Visible = False
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(506, 617)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(19, 20)
        Me.TextBox140.TabIndex = 171
        Me.TextBox140.Visible = False
        '
        'TextBox141
        '
        Me.TextBox141.Location = New System.Drawing.Point(533, 617)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(19, 20)
        Me.TextBox141.TabIndex = 172
        Me.TextBox141.Visible = False
        '
        'TextBox142
        '
        Me.TextBox142.Location = New System.Drawing.Point(562, 617)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(19, 20)
        Me.TextBox142.TabIndex = 173
        Me.TextBox142.Visible = False
        '
        'TextBox143
        '
        Me.TextBox143.Location = New System.Drawing.Point(593, 617)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(19, 20)
        Me.TextBox143.TabIndex = 174
        Me.TextBox143.Visible = False
        '
        'TextBox144
        '
        Me.TextBox144.Location = New System.Drawing.Point(622, 617)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(19, 20)
        Me.TextBox144.TabIndex = 175
        Me.TextBox144.Visible = False
        '
        'TextBox145
        '
        Me.TextBox145.Location = New System.Drawing.Point(651, 617)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(19, 20)
        Me.TextBox145.TabIndex = 176
        Me.TextBox145.Visible = False
        '
        'TextBox146
        '
        Me.TextBox146.Location = New System.Drawing.Point(680, 617)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(19, 20)
        Me.TextBox146.TabIndex = 177
        Me.TextBox146.Visible = False
        '
        'TextBox147
        '
        Me.TextBox147.Location = New System.Drawing.Point(709, 617)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(19, 20)
        Me.TextBox147.TabIndex = 178
        Me.TextBox147.Visible = False
        '
        'TextBox148
        '
        Me.TextBox148.Location = New System.Drawing.Point(738, 617)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(19, 20)
        Me.TextBox148.TabIndex = 179
        Me.TextBox148.Visible = False
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(767, 617)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(19, 20)
        Me.TextBox149.TabIndex = 180
        Me.TextBox149.Visible = False
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(796, 617)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(19, 20)
        Me.TextBox150.TabIndex = 181
        Me.TextBox150.Visible = False
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(825, 617)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(19, 20)
        Me.TextBox151.TabIndex = 182
        Me.TextBox151.Visible = False
        '
        'TextBox152
        '
        Me.TextBox152.Location = New System.Drawing.Point(854, 617)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(19, 20)
        Me.TextBox152.TabIndex = 183
        Me.TextBox152.Visible = False
        '
        'TextBox153
        '
        Me.TextBox153.Location = New System.Drawing.Point(883, 617)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(19, 20)
        Me.TextBox153.TabIndex = 184
        Me.TextBox153.Visible = False
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.keypadsmall
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Location = New System.Drawing.Point(943, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(53, 53)
        Me.Button4.TabIndex = 185
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(326, 203)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.ReadOnly = True
        Me.TextBox53.Size = New System.Drawing.Size(22, 20)
        Me.TextBox53.TabIndex = 186
        Me.TextBox53.Text = "-"
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(354, 203)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.Size = New System.Drawing.Size(171, 20)
        Me.TextBox91.TabIndex = 187
        Me.TextBox91.Text = "Stock Replenishment Cost"
        '
        'TextBox124
        '
        Me.TextBox124.Location = New System.Drawing.Point(531, 203)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Size = New System.Drawing.Size(100, 20)
        Me.TextBox124.TabIndex = 188
        '
        'TextBox154
        '
        Me.TextBox154.Location = New System.Drawing.Point(326, 230)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.ReadOnly = True
        Me.TextBox154.Size = New System.Drawing.Size(22, 20)
        Me.TextBox154.TabIndex = 189
        Me.TextBox154.Text = "-"
        Me.TextBox154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(353, 230)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.ReadOnly = True
        Me.TextBox155.Size = New System.Drawing.Size(171, 20)
        Me.TextBox155.TabIndex = 190
        Me.TextBox155.Text = "Staff Sales Bonus"
        '
        'TextBox156
        '
        Me.TextBox156.Location = New System.Drawing.Point(531, 229)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.ReadOnly = True
        Me.TextBox156.Size = New System.Drawing.Size(100, 20)
        Me.TextBox156.TabIndex = 191
        '
        'TextBox157
        '
        Me.TextBox157.Location = New System.Drawing.Point(636, 230)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.ReadOnly = True
        Me.TextBox157.Size = New System.Drawing.Size(63, 20)
        Me.TextBox157.TabIndex = 192
        Me.TextBox157.Text = ">>>>>>>>>>>>>>"
        '
        'TextBox158
        '
        Me.TextBox158.Location = New System.Drawing.Point(680, 256)
        Me.TextBox158.Multiline = True
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.ReadOnly = True
        Me.TextBox158.Size = New System.Drawing.Size(19, 71)
        Me.TextBox158.TabIndex = 193
        '
        'TextBox159
        '
        Me.TextBox159.Location = New System.Drawing.Point(680, 333)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.ReadOnly = True
        Me.TextBox159.Size = New System.Drawing.Size(49, 20)
        Me.TextBox159.TabIndex = 194
        Me.TextBox159.Text = ">>>>>>>>>>>>>>"
        '
        'TextBox160
        '
        Me.TextBox160.Location = New System.Drawing.Point(735, 333)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.ReadOnly = True
        Me.TextBox160.Size = New System.Drawing.Size(100, 20)
        Me.TextBox160.TabIndex = 195
        Me.TextBox160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox161
        '
        Me.TextBox161.Location = New System.Drawing.Point(735, 359)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.ReadOnly = True
        Me.TextBox161.Size = New System.Drawing.Size(100, 20)
        Me.TextBox161.TabIndex = 196
        Me.TextBox161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox162
        '
        Me.TextBox162.Location = New System.Drawing.Point(735, 385)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.ReadOnly = True
        Me.TextBox162.Size = New System.Drawing.Size(100, 20)
        Me.TextBox162.TabIndex = 197
        Me.TextBox162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox163
        '
        Me.TextBox163.Location = New System.Drawing.Point(735, 411)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.ReadOnly = True
        Me.TextBox163.Size = New System.Drawing.Size(100, 20)
        Me.TextBox163.TabIndex = 198
        Me.TextBox163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox164
        '
        Me.TextBox164.Location = New System.Drawing.Point(841, 333)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.ReadOnly = True
        Me.TextBox164.Size = New System.Drawing.Size(100, 20)
        Me.TextBox164.TabIndex = 199
        Me.TextBox164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox165
        '
        Me.TextBox165.Location = New System.Drawing.Point(841, 359)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.ReadOnly = True
        Me.TextBox165.Size = New System.Drawing.Size(100, 20)
        Me.TextBox165.TabIndex = 200
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox166
        '
        Me.TextBox166.Location = New System.Drawing.Point(841, 385)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.ReadOnly = True
        Me.TextBox166.Size = New System.Drawing.Size(100, 20)
        Me.TextBox166.TabIndex = 201
        Me.TextBox166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox167
        '
        Me.TextBox167.Location = New System.Drawing.Point(841, 411)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.ReadOnly = True
        Me.TextBox167.Size = New System.Drawing.Size(100, 20)
        Me.TextBox167.TabIndex = 202
        Me.TextBox167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.smallback
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.TextBox167)
        Me.Controls.Add(Me.TextBox166)
        Me.Controls.Add(Me.TextBox165)
        Me.Controls.Add(Me.TextBox164)
        Me.Controls.Add(Me.TextBox163)
        Me.Controls.Add(Me.TextBox162)
        Me.Controls.Add(Me.TextBox161)
        Me.Controls.Add(Me.TextBox160)
        Me.Controls.Add(Me.TextBox159)
        Me.Controls.Add(Me.TextBox158)
        Me.Controls.Add(Me.TextBox157)
        Me.Controls.Add(Me.TextBox156)
        Me.Controls.Add(Me.TextBox155)
        Me.Controls.Add(Me.TextBox154)
        Me.Controls.Add(Me.TextBox124)
        Me.Controls.Add(Me.TextBox91)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextBox153)
        Me.Controls.Add(Me.TextBox152)
        Me.Controls.Add(Me.TextBox151)
        Me.Controls.Add(Me.TextBox150)
        Me.Controls.Add(Me.TextBox149)
        Me.Controls.Add(Me.TextBox148)
        Me.Controls.Add(Me.TextBox147)
        Me.Controls.Add(Me.TextBox146)
        Me.Controls.Add(Me.TextBox145)
        Me.Controls.Add(Me.TextBox144)
        Me.Controls.Add(Me.TextBox143)
        Me.Controls.Add(Me.TextBox142)
        Me.Controls.Add(Me.TextBox141)
        Me.Controls.Add(Me.TextBox140)
        Me.Controls.Add(Me.TextBox139)
        Me.Controls.Add(Me.TextBox138)
        Me.Controls.Add(Me.TextBox137)
        Me.Controls.Add(Me.TextBox136)
        Me.Controls.Add(Me.TextBox135)
        Me.Controls.Add(Me.TextBox134)
        Me.Controls.Add(Me.TextBox133)
        Me.Controls.Add(Me.TextBox132)
        Me.Controls.Add(Me.TextBox131)
        Me.Controls.Add(Me.TextBox130)
        Me.Controls.Add(Me.TextBox129)
        Me.Controls.Add(Me.TextBox128)
        Me.Controls.Add(Me.TextBox127)
        Me.Controls.Add(Me.TextBox126)
        Me.Controls.Add(Me.TextBox125)
        Me.Controls.Add(Me.TextBox92)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.TextBox123)
        Me.Controls.Add(Me.TextBox122)
        Me.Controls.Add(Me.TextBox121)
        Me.Controls.Add(Me.TextBox120)
        Me.Controls.Add(Me.TextBox119)
        Me.Controls.Add(Me.TextBox118)
        Me.Controls.Add(Me.TextBox117)
        Me.Controls.Add(Me.TextBox116)
        Me.Controls.Add(Me.TextBox115)
        Me.Controls.Add(Me.TextBox114)
        Me.Controls.Add(Me.TextBox113)
        Me.Controls.Add(Me.TextBox112)
        Me.Controls.Add(Me.TextBox111)
        Me.Controls.Add(Me.TextBox110)
        Me.Controls.Add(Me.TextBox109)
        Me.Controls.Add(Me.TextBox108)
        Me.Controls.Add(Me.TextBox107)
        Me.Controls.Add(Me.TextBox106)
        Me.Controls.Add(Me.TextBox105)
        Me.Controls.Add(Me.TextBox104)
        Me.Controls.Add(Me.TextBox103)
        Me.Controls.Add(Me.TextBox102)
        Me.Controls.Add(Me.TextBox101)
        Me.Controls.Add(Me.TextBox100)
        Me.Controls.Add(Me.TextBox99)
        Me.Controls.Add(Me.TextBox98)
        Me.Controls.Add(Me.TextBox97)
        Me.Controls.Add(Me.TextBox96)
        Me.Controls.Add(Me.TextBox95)
        Me.Controls.Add(Me.TextBox94)
        Me.Controls.Add(Me.TextBox93)
        Me.Controls.Add(Me.TextBox90)
        Me.Controls.Add(Me.TextBox89)
        Me.Controls.Add(Me.TextBox88)
        Me.Controls.Add(Me.TextBox87)
        Me.Controls.Add(Me.TextBox86)
        Me.Controls.Add(Me.TextBox85)
        Me.Controls.Add(Me.TextBox84)
        Me.Controls.Add(Me.TextBox83)
        Me.Controls.Add(Me.TextBox82)
        Me.Controls.Add(Me.TextBox81)
        Me.Controls.Add(Me.TextBox80)
        Me.Controls.Add(Me.TextBox79)
        Me.Controls.Add(Me.TextBox78)
        Me.Controls.Add(Me.TextBox77)
        Me.Controls.Add(Me.TextBox76)
        Me.Controls.Add(Me.TextBox75)
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.TextBox59)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox43)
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
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Barbershop - Profit Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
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
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox126 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox147 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
