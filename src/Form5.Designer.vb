<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.CheckBox48 = New System.Windows.Forms.CheckBox()
        Me.CheckBox47 = New System.Windows.Forms.CheckBox()
        Me.CheckBox46 = New System.Windows.Forms.CheckBox()
        Me.CheckBox45 = New System.Windows.Forms.CheckBox()
        Me.CheckBox44 = New System.Windows.Forms.CheckBox()
        Me.CheckBox43 = New System.Windows.Forms.CheckBox()
        Me.CheckBox42 = New System.Windows.Forms.CheckBox()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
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
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.CheckBox64 = New System.Windows.Forms.CheckBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.CheckBox63 = New System.Windows.Forms.CheckBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.CheckBox62 = New System.Windows.Forms.CheckBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.CheckBox61 = New System.Windows.Forms.CheckBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.CheckBox60 = New System.Windows.Forms.CheckBox()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.CheckBox59 = New System.Windows.Forms.CheckBox()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.CheckBox58 = New System.Windows.Forms.CheckBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.CheckBox57 = New System.Windows.Forms.CheckBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.CheckBox56 = New System.Windows.Forms.CheckBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.CheckBox55 = New System.Windows.Forms.CheckBox()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.CheckBox54 = New System.Windows.Forms.CheckBox()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.CheckBox53 = New System.Windows.Forms.CheckBox()
        Me.TextBox136 = New System.Windows.Forms.TextBox()
        Me.CheckBox52 = New System.Windows.Forms.CheckBox()
        Me.TextBox137 = New System.Windows.Forms.TextBox()
        Me.CheckBox51 = New System.Windows.Forms.CheckBox()
        Me.TextBox138 = New System.Windows.Forms.TextBox()
        Me.CheckBox50 = New System.Windows.Forms.CheckBox()
        Me.TextBox139 = New System.Windows.Forms.TextBox()
        Me.CheckBox49 = New System.Windows.Forms.CheckBox()
        Me.TextBox140 = New System.Windows.Forms.TextBox()
        Me.TextBox141 = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.CheckBox65 = New System.Windows.Forms.CheckBox()
        Me.CheckBox66 = New System.Windows.Forms.CheckBox()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.CheckBox67 = New System.Windows.Forms.CheckBox()
        Me.TextBox143 = New System.Windows.Forms.TextBox()
        Me.CheckBox68 = New System.Windows.Forms.CheckBox()
        Me.TextBox144 = New System.Windows.Forms.TextBox()
        Me.CheckBox69 = New System.Windows.Forms.CheckBox()
        Me.TextBox145 = New System.Windows.Forms.TextBox()
        Me.CheckBox70 = New System.Windows.Forms.CheckBox()
        Me.TextBox146 = New System.Windows.Forms.TextBox()
        Me.CheckBox71 = New System.Windows.Forms.CheckBox()
        Me.TextBox147 = New System.Windows.Forms.TextBox()
        Me.CheckBox72 = New System.Windows.Forms.CheckBox()
        Me.TextBox148 = New System.Windows.Forms.TextBox()
        Me.CheckBox73 = New System.Windows.Forms.CheckBox()
        Me.TextBox149 = New System.Windows.Forms.TextBox()
        Me.CheckBox74 = New System.Windows.Forms.CheckBox()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.CheckBox75 = New System.Windows.Forms.CheckBox()
        Me.TextBox151 = New System.Windows.Forms.TextBox()
        Me.CheckBox76 = New System.Windows.Forms.CheckBox()
        Me.TextBox152 = New System.Windows.Forms.TextBox()
        Me.CheckBox77 = New System.Windows.Forms.CheckBox()
        Me.TextBox153 = New System.Windows.Forms.TextBox()
        Me.CheckBox78 = New System.Windows.Forms.CheckBox()
        Me.TextBox154 = New System.Windows.Forms.TextBox()
        Me.CheckBox79 = New System.Windows.Forms.CheckBox()
        Me.TextBox155 = New System.Windows.Forms.TextBox()
        Me.CheckBox80 = New System.Windows.Forms.CheckBox()
        Me.TextBox156 = New System.Windows.Forms.TextBox()
        Me.TextBox157 = New System.Windows.Forms.TextBox()
        Me.TextBox158 = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.CheckBox81 = New System.Windows.Forms.CheckBox()
        Me.CheckBox82 = New System.Windows.Forms.CheckBox()
        Me.TextBox159 = New System.Windows.Forms.TextBox()
        Me.CheckBox83 = New System.Windows.Forms.CheckBox()
        Me.TextBox160 = New System.Windows.Forms.TextBox()
        Me.CheckBox84 = New System.Windows.Forms.CheckBox()
        Me.TextBox161 = New System.Windows.Forms.TextBox()
        Me.CheckBox85 = New System.Windows.Forms.CheckBox()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.CheckBox86 = New System.Windows.Forms.CheckBox()
        Me.TextBox163 = New System.Windows.Forms.TextBox()
        Me.CheckBox87 = New System.Windows.Forms.CheckBox()
        Me.TextBox164 = New System.Windows.Forms.TextBox()
        Me.CheckBox88 = New System.Windows.Forms.CheckBox()
        Me.TextBox165 = New System.Windows.Forms.TextBox()
        Me.CheckBox89 = New System.Windows.Forms.CheckBox()
        Me.TextBox166 = New System.Windows.Forms.TextBox()
        Me.CheckBox90 = New System.Windows.Forms.CheckBox()
        Me.TextBox167 = New System.Windows.Forms.TextBox()
        Me.CheckBox91 = New System.Windows.Forms.CheckBox()
        Me.TextBox168 = New System.Windows.Forms.TextBox()
        Me.CheckBox92 = New System.Windows.Forms.CheckBox()
        Me.TextBox169 = New System.Windows.Forms.TextBox()
        Me.CheckBox93 = New System.Windows.Forms.CheckBox()
        Me.TextBox170 = New System.Windows.Forms.TextBox()
        Me.CheckBox94 = New System.Windows.Forms.CheckBox()
        Me.TextBox171 = New System.Windows.Forms.TextBox()
        Me.CheckBox95 = New System.Windows.Forms.CheckBox()
        Me.TextBox172 = New System.Windows.Forms.TextBox()
        Me.CheckBox96 = New System.Windows.Forms.CheckBox()
        Me.TextBox173 = New System.Windows.Forms.TextBox()
        Me.TextBox174 = New System.Windows.Forms.TextBox()
        Me.TextBox175 = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.CheckBox97 = New System.Windows.Forms.CheckBox()
        Me.CheckBox98 = New System.Windows.Forms.CheckBox()
        Me.TextBox176 = New System.Windows.Forms.TextBox()
        Me.CheckBox99 = New System.Windows.Forms.CheckBox()
        Me.TextBox177 = New System.Windows.Forms.TextBox()
        Me.CheckBox100 = New System.Windows.Forms.CheckBox()
        Me.TextBox178 = New System.Windows.Forms.TextBox()
        Me.CheckBox101 = New System.Windows.Forms.CheckBox()
        Me.TextBox179 = New System.Windows.Forms.TextBox()
        Me.CheckBox102 = New System.Windows.Forms.CheckBox()
        Me.TextBox180 = New System.Windows.Forms.TextBox()
        Me.CheckBox103 = New System.Windows.Forms.CheckBox()
        Me.TextBox181 = New System.Windows.Forms.TextBox()
        Me.CheckBox104 = New System.Windows.Forms.CheckBox()
        Me.TextBox182 = New System.Windows.Forms.TextBox()
        Me.CheckBox105 = New System.Windows.Forms.CheckBox()
        Me.TextBox183 = New System.Windows.Forms.TextBox()
        Me.CheckBox106 = New System.Windows.Forms.CheckBox()
        Me.TextBox184 = New System.Windows.Forms.TextBox()
        Me.CheckBox107 = New System.Windows.Forms.CheckBox()
        Me.TextBox185 = New System.Windows.Forms.TextBox()
        Me.CheckBox108 = New System.Windows.Forms.CheckBox()
        Me.TextBox186 = New System.Windows.Forms.TextBox()
        Me.CheckBox109 = New System.Windows.Forms.CheckBox()
        Me.TextBox187 = New System.Windows.Forms.TextBox()
        Me.CheckBox110 = New System.Windows.Forms.CheckBox()
        Me.TextBox188 = New System.Windows.Forms.TextBox()
        Me.CheckBox111 = New System.Windows.Forms.CheckBox()
        Me.TextBox189 = New System.Windows.Forms.TextBox()
        Me.CheckBox112 = New System.Windows.Forms.CheckBox()
        Me.TextBox190 = New System.Windows.Forms.TextBox()
        Me.TextBox191 = New System.Windows.Forms.TextBox()
        Me.TextBox192 = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        'Button2
        Me.Button2.Image = My.Resources.Resources.POSimage
        Me.Button2.Location = New System.Drawing.Point(373, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(245, 34)
        Me.Button2.TabIndex = 25
        Me.Button2.UseVisualStyleBackColor = True
        'TextBox47
        Me.TextBox47.Location = New System.Drawing.Point(32, 134)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(67, 20)
        Me.TextBox47.TabIndex = 83
        Me.TextBox47.Text = "Haircut 1"
        'TextBox48
        Me.TextBox48.Location = New System.Drawing.Point(92, 54)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(40, 20)
        Me.TextBox48.TabIndex = 84
        'TextBox49
        Me.TextBox49.Location = New System.Drawing.Point(188, 134)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(71, 20)
        Me.TextBox49.TabIndex = 85
        Me.TextBox49.Text = "Haircut 2"
        'TextBox50
        Me.TextBox50.Location = New System.Drawing.Point(252, 54)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(36, 20)
        Me.TextBox50.TabIndex = 86
        'TextBox51
        Me.TextBox51.Location = New System.Drawing.Point(351, 134)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(68, 20)
        Me.TextBox51.TabIndex = 87
        Me.TextBox51.Text = "Haircut 3"
        'TextBox52
        Me.TextBox52.Location = New System.Drawing.Point(412, 54)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(37, 20)
        Me.TextBox52.TabIndex = 88
        'TextBox53
        Me.TextBox53.Location = New System.Drawing.Point(516, 134)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(67, 20)
        Me.TextBox53.TabIndex = 89
        Me.TextBox53.Text = "Haircut 4"
        'TextBox54
        Me.TextBox54.Location = New System.Drawing.Point(576, 54)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(41, 20)
        Me.TextBox54.TabIndex = 90
        'TextBox55
        Me.TextBox55.Location = New System.Drawing.Point(668, 54)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(67, 20)
        Me.TextBox55.TabIndex = 91
        Me.TextBox55.Text = "Haircut 5"
        'TextBox56
        Me.TextBox56.Location = New System.Drawing.Point(741, 54)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(40, 20)
        Me.TextBox56.TabIndex = 92
        'TextBox57
        Me.TextBox57.Location = New System.Drawing.Point(846, 134)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(66, 20)
        Me.TextBox57.TabIndex = 93
        Me.TextBox57.Text = "Haircut 6"
        'TextBox58
        Me.TextBox58.Location = New System.Drawing.Point(906, 54)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(38, 20)
        Me.TextBox58.TabIndex = 94
        'Button1
        Me.Button1.BackgroundImage = My.Resources.Resources.ok_icon
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Location = New System.Drawing.Point(866, 643)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 75)
        Me.Button1.TabIndex = 96
        Me.Button1.Text = "Save configuration and go back to main screen"
        Me.Button1.UseVisualStyleBackColor = True
        'TextBox1
        Me.TextBox1.Location = New System.Drawing.Point(32, 160)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(67, 20)
        Me.TextBox1.TabIndex = 97
        Me.TextBox1.Text = "Haircut 7"
        'TextBox2
        Me.TextBox2.Location = New System.Drawing.Point(92, 80)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(40, 20)
        Me.TextBox2.TabIndex = 98
        'TextBox3
        Me.TextBox3.Location = New System.Drawing.Point(188, 160)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(71, 20)
        Me.TextBox3.TabIndex = 99
        Me.TextBox3.Text = "Haircut 8"
        'TextBox4
        Me.TextBox4.Location = New System.Drawing.Point(252, 80)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(36, 20)
        Me.TextBox4.TabIndex = 100
        'TextBox5
        Me.TextBox5.Location = New System.Drawing.Point(351, 160)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(68, 20)
        Me.TextBox5.TabIndex = 101
        Me.TextBox5.Text = "Haircut 9"
        'TextBox6
        Me.TextBox6.Location = New System.Drawing.Point(412, 80)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(37, 20)
        Me.TextBox6.TabIndex = 102
        'TextBox7
        Me.TextBox7.Location = New System.Drawing.Point(516, 160)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(67, 20)
        Me.TextBox7.TabIndex = 103
        Me.TextBox7.Text = "Haircut 10"
        'TextBox8
        Me.TextBox8.Location = New System.Drawing.Point(576, 80)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(41, 20)
        Me.TextBox8.TabIndex = 104
        'TextBox9
        Me.TextBox9.Location = New System.Drawing.Point(668, 80)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(67, 20)
        Me.TextBox9.TabIndex = 105
        Me.TextBox9.Text = "Haircut 11"
        'TextBox10
        Me.TextBox10.Location = New System.Drawing.Point(741, 80)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(40, 20)
        Me.TextBox10.TabIndex = 106
        'TextBox11
        Me.TextBox11.Location = New System.Drawing.Point(846, 160)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(66, 20)
        Me.TextBox11.TabIndex = 107
        Me.TextBox11.Text = "Haircut 12"
        'TextBox12
        Me.TextBox12.Location = New System.Drawing.Point(905, 80)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(39, 20)
        Me.TextBox12.TabIndex = 108
        'TextBox13
        Me.TextBox13.Location = New System.Drawing.Point(32, 186)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(67, 20)
        Me.TextBox13.TabIndex = 109
        Me.TextBox13.Text = "Haircut 13"
        'TextBox14
        Me.TextBox14.Location = New System.Drawing.Point(92, 106)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(40, 20)
        Me.TextBox14.TabIndex = 110
        'TextBox15
        Me.TextBox15.Location = New System.Drawing.Point(188, 186)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(71, 20)
        Me.TextBox15.TabIndex = 111
        Me.TextBox15.Text = "Haircut 14"
        'TextBox16
        Me.TextBox16.Location = New System.Drawing.Point(252, 106)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(36, 20)
        Me.TextBox16.TabIndex = 112
        'TextBox17
        Me.TextBox17.Location = New System.Drawing.Point(351, 186)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(68, 20)
        Me.TextBox17.TabIndex = 113
        Me.TextBox17.Text = "Haircut 15"
        'TextBox18
        Me.TextBox18.Location = New System.Drawing.Point(412, 106)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(37, 20)
        Me.TextBox18.TabIndex = 114
        'TextBox19
        Me.TextBox19.Location = New System.Drawing.Point(516, 186)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(67, 20)
        Me.TextBox19.TabIndex = 115
        Me.TextBox19.Text = "Haircut 16"
        'TextBox20
        Me.TextBox20.Location = New System.Drawing.Point(576, 106)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(41, 20)
        Me.TextBox20.TabIndex = 116
        'TextBox21
        Me.TextBox21.Location = New System.Drawing.Point(668, 106)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(67, 20)
        Me.TextBox21.TabIndex = 117
        Me.TextBox21.Text = "Haircut 17"
        'TextBox22
        Me.TextBox22.Location = New System.Drawing.Point(741, 106)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(40, 20)
        Me.TextBox22.TabIndex = 118
        'TextBox23
        Me.TextBox23.Location = New System.Drawing.Point(846, 186)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(66, 20)
        Me.TextBox23.TabIndex = 119
        Me.TextBox23.Text = "Haircut 18"
        'TextBox24
        Me.TextBox24.Location = New System.Drawing.Point(904, 106)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(40, 20)
        Me.TextBox24.TabIndex = 120
        'TextBox25
        Me.TextBox25.Location = New System.Drawing.Point(32, 212)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(67, 20)
        Me.TextBox25.TabIndex = 121
        Me.TextBox25.Text = "Haircut 19"
        'TextBox27
        Me.TextBox27.Location = New System.Drawing.Point(188, 212)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(71, 20)
        Me.TextBox27.TabIndex = 123
        Me.TextBox27.Text = "Haircut 20"
        'TextBox28
        Me.TextBox28.Location = New System.Drawing.Point(252, 132)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(36, 20)
        Me.TextBox28.TabIndex = 124
        'TextBox29
        Me.TextBox29.Location = New System.Drawing.Point(351, 212)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(68, 20)
        Me.TextBox29.TabIndex = 125
        Me.TextBox29.Text = "Haircut 21"
        'TextBox30
        Me.TextBox30.Location = New System.Drawing.Point(412, 132)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(37, 20)
        Me.TextBox30.TabIndex = 126
        'TextBox31
        Me.TextBox31.Location = New System.Drawing.Point(516, 212)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(67, 20)
        Me.TextBox31.TabIndex = 127
        Me.TextBox31.Text = "Haircut 22"
        'TextBox32
        Me.TextBox32.Location = New System.Drawing.Point(576, 132)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(41, 20)
        Me.TextBox32.TabIndex = 128
        'TextBox33
        Me.TextBox33.Location = New System.Drawing.Point(668, 132)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(67, 20)
        Me.TextBox33.TabIndex = 129
        Me.TextBox33.Text = "Haircut 23"
        'TextBox34
        Me.TextBox34.Location = New System.Drawing.Point(741, 132)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(40, 20)
        Me.TextBox34.TabIndex = 130
        'TextBox35
        Me.TextBox35.Location = New System.Drawing.Point(846, 212)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(66, 20)
        Me.TextBox35.TabIndex = 131
        Me.TextBox35.Text = "Haircut 24"
        'TextBox36
        Me.TextBox36.Location = New System.Drawing.Point(904, 132)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(40, 20)
        Me.TextBox36.TabIndex = 132
        'Panel1
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TextBox73)
        Me.Panel1.Controls.Add(Me.TextBox72)
        Me.Panel1.Controls.Add(Me.TextBox71)
        Me.Panel1.Controls.Add(Me.TextBox70)
        Me.Panel1.Controls.Add(Me.TextBox69)
        Me.Panel1.Controls.Add(Me.TextBox68)
        Me.Panel1.Controls.Add(Me.TextBox67)
        Me.Panel1.Controls.Add(Me.TextBox66)
        Me.Panel1.Controls.Add(Me.TextBox65)
        Me.Panel1.Controls.Add(Me.TextBox64)
        Me.Panel1.Controls.Add(Me.TextBox63)
        Me.Panel1.Controls.Add(Me.TextBox62)
        Me.Panel1.Controls.Add(Me.TextBox61)
        Me.Panel1.Controls.Add(Me.TextBox60)
        Me.Panel1.Controls.Add(Me.TextBox59)
        Me.Panel1.Controls.Add(Me.TextBox46)
        Me.Panel1.Controls.Add(Me.TextBox45)
        Me.Panel1.Controls.Add(Me.TextBox44)
        Me.Panel1.Controls.Add(Me.TextBox43)
        Me.Panel1.Controls.Add(Me.TextBox42)
        Me.Panel1.Controls.Add(Me.TextBox41)
        Me.Panel1.Controls.Add(Me.TextBox40)
        Me.Panel1.Controls.Add(Me.TextBox39)
        Me.Panel1.Controls.Add(Me.TextBox38)
        Me.Panel1.Controls.Add(Me.TextBox36)
        Me.Panel1.Controls.Add(Me.TextBox26)
        Me.Panel1.Controls.Add(Me.TextBox37)
        Me.Panel1.Controls.Add(Me.TextBox34)
        Me.Panel1.Controls.Add(Me.TextBox14)
        Me.Panel1.Controls.Add(Me.TextBox33)
        Me.Panel1.Controls.Add(Me.TextBox48)
        Me.Panel1.Controls.Add(Me.TextBox24)
        Me.Panel1.Controls.Add(Me.TextBox32)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox16)
        Me.Panel1.Controls.Add(Me.TextBox22)
        Me.Panel1.Controls.Add(Me.TextBox30)
        Me.Panel1.Controls.Add(Me.TextBox50)
        Me.Panel1.Controls.Add(Me.TextBox12)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox21)
        Me.Panel1.Controls.Add(Me.TextBox28)
        Me.Panel1.Controls.Add(Me.TextBox18)
        Me.Panel1.Controls.Add(Me.TextBox52)
        Me.Panel1.Controls.Add(Me.TextBox10)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.TextBox20)
        Me.Panel1.Controls.Add(Me.TextBox54)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.TextBox55)
        Me.Panel1.Controls.Add(Me.TextBox58)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.TextBox56)
        Me.Panel1.Location = New System.Drawing.Point(12, 79)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(984, 173)
        Me.Panel1.TabIndex = 133
        'TextBox73
        Me.TextBox73.Location = New System.Drawing.Point(950, 132)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(27, 20)
        Me.TextBox73.TabIndex = 134
        'TextBox72
        Me.TextBox72.Location = New System.Drawing.Point(787, 132)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(24, 20)
        Me.TextBox72.TabIndex = 134
        'TextBox71
        Me.TextBox71.Location = New System.Drawing.Point(623, 132)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(25, 20)
        Me.TextBox71.TabIndex = 134
        'TextBox70
        Me.TextBox70.Location = New System.Drawing.Point(455, 132)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(22, 20)
        Me.TextBox70.TabIndex = 134
        'TextBox69
        Me.TextBox69.Location = New System.Drawing.Point(294, 132)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(21, 20)
        Me.TextBox69.TabIndex = 134
        'TextBox68
        Me.TextBox68.Location = New System.Drawing.Point(138, 132)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(21, 20)
        Me.TextBox68.TabIndex = 134
        'TextBox67
        Me.TextBox67.Location = New System.Drawing.Point(949, 106)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(28, 20)
        Me.TextBox67.TabIndex = 134
        'TextBox66
        Me.TextBox66.Location = New System.Drawing.Point(787, 106)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(24, 20)
        Me.TextBox66.TabIndex = 134
        'TextBox65
        Me.TextBox65.Location = New System.Drawing.Point(623, 106)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(25, 20)
        Me.TextBox65.TabIndex = 134
        'TextBox64
        Me.TextBox64.Location = New System.Drawing.Point(455, 106)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(22, 20)
        Me.TextBox64.TabIndex = 134
        'TextBox63
        Me.TextBox63.Location = New System.Drawing.Point(294, 106)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(21, 20)
        Me.TextBox63.TabIndex = 134
        'TextBox62
        Me.TextBox62.Location = New System.Drawing.Point(137, 106)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(22, 20)
        Me.TextBox62.TabIndex = 134
        'TextBox61
        Me.TextBox61.Location = New System.Drawing.Point(949, 80)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(28, 20)
        Me.TextBox61.TabIndex = 134
        'TextBox60
        Me.TextBox60.Location = New System.Drawing.Point(787, 80)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(24, 20)
        Me.TextBox60.TabIndex = 134
        'TextBox59
        Me.TextBox59.Location = New System.Drawing.Point(623, 80)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(25, 20)
        Me.TextBox59.TabIndex = 134
        'TextBox46
        Me.TextBox46.Location = New System.Drawing.Point(455, 80)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(22, 20)
        Me.TextBox46.TabIndex = 134
        'TextBox45
        Me.TextBox45.Location = New System.Drawing.Point(294, 80)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(21, 20)
        Me.TextBox45.TabIndex = 134
        'TextBox44
        Me.TextBox44.Location = New System.Drawing.Point(138, 80)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(21, 20)
        Me.TextBox44.TabIndex = 134
        'TextBox43
        Me.TextBox43.Location = New System.Drawing.Point(950, 54)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(27, 20)
        Me.TextBox43.TabIndex = 134
        'TextBox42
        Me.TextBox42.Location = New System.Drawing.Point(787, 54)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(24, 20)
        Me.TextBox42.TabIndex = 134
        'TextBox41
        Me.TextBox41.Location = New System.Drawing.Point(623, 54)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(25, 20)
        Me.TextBox41.TabIndex = 134
        'TextBox40
        Me.TextBox40.Location = New System.Drawing.Point(455, 54)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(22, 20)
        Me.TextBox40.TabIndex = 134
        'TextBox39
        Me.TextBox39.Location = New System.Drawing.Point(294, 54)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(21, 20)
        Me.TextBox39.TabIndex = 134
        'TextBox38
        Me.TextBox38.Location = New System.Drawing.Point(138, 54)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(21, 20)
        Me.TextBox38.TabIndex = 134
        'TextBox26
        Me.TextBox26.Location = New System.Drawing.Point(92, 132)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(40, 20)
        Me.TextBox26.TabIndex = 134
        'TextBox37
        Me.TextBox37.Location = New System.Drawing.Point(265, 16)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(434, 20)
        Me.TextBox37.TabIndex = 0
        Me.TextBox37.Text = "Service names and prices, and should FREE HAIRCUT code apply to this item."
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Button9
        Me.Button9.BackgroundImage = My.Resources.Resources.keypadsmall
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Location = New System.Drawing.Point(12, 12)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(53, 53)
        Me.Button9.TabIndex = 134
        Me.Button9.UseVisualStyleBackColor = True
        'TextBox74
        Me.TextBox74.Location = New System.Drawing.Point(5, 40)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = True
        Me.TextBox74.Size = New System.Drawing.Size(71, 20)
        Me.TextBox74.TabIndex = 135
        Me.TextBox74.Text = "07:00 - 08:00"
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox75
        Me.TextBox75.Location = New System.Drawing.Point(5, 66)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.ReadOnly = True
        Me.TextBox75.Size = New System.Drawing.Size(71, 20)
        Me.TextBox75.TabIndex = 136
        Me.TextBox75.Text = "08:00 - 09:00"
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox76
        Me.TextBox76.Location = New System.Drawing.Point(5, 92)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(71, 20)
        Me.TextBox76.TabIndex = 137
        Me.TextBox76.Text = "09:00 - 10:00"
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox77
        Me.TextBox77.Location = New System.Drawing.Point(5, 118)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        Me.TextBox77.Size = New System.Drawing.Size(71, 20)
        Me.TextBox77.TabIndex = 138
        Me.TextBox77.Text = "10:00 - 11:00"
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox78
        Me.TextBox78.Location = New System.Drawing.Point(5, 144)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.ReadOnly = True
        Me.TextBox78.Size = New System.Drawing.Size(71, 20)
        Me.TextBox78.TabIndex = 139
        Me.TextBox78.Text = "11:00 - 12:00"
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox79
        Me.TextBox79.Location = New System.Drawing.Point(5, 170)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.ReadOnly = True
        Me.TextBox79.Size = New System.Drawing.Size(71, 20)
        Me.TextBox79.TabIndex = 140
        Me.TextBox79.Text = "12:00 - 13:00"
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox80
        Me.TextBox80.Location = New System.Drawing.Point(5, 196)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.ReadOnly = True
        Me.TextBox80.Size = New System.Drawing.Size(71, 20)
        Me.TextBox80.TabIndex = 141
        Me.TextBox80.Text = "13:00 - 14:00"
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox81
        Me.TextBox81.Location = New System.Drawing.Point(5, 222)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.ReadOnly = True
        Me.TextBox81.Size = New System.Drawing.Size(71, 20)
        Me.TextBox81.TabIndex = 142
        Me.TextBox81.Text = "14:00 - 15:00"
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox82
        Me.TextBox82.Location = New System.Drawing.Point(5, 248)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.ReadOnly = True
        Me.TextBox82.Size = New System.Drawing.Size(71, 20)
        Me.TextBox82.TabIndex = 143
        Me.TextBox82.Text = "15:00 - 16:00"
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox83
        Me.TextBox83.Location = New System.Drawing.Point(5, 274)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.ReadOnly = True
        Me.TextBox83.Size = New System.Drawing.Size(71, 20)
        Me.TextBox83.TabIndex = 144
        Me.TextBox83.Text = "16:00 - 17:00"
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox84
        Me.TextBox84.Location = New System.Drawing.Point(5, 300)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.ReadOnly = True
        Me.TextBox84.Size = New System.Drawing.Size(71, 20)
        Me.TextBox84.TabIndex = 145
        Me.TextBox84.Text = "17:00 - 18:00"
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox85
        Me.TextBox85.Location = New System.Drawing.Point(5, 326)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.ReadOnly = True
        Me.TextBox85.Size = New System.Drawing.Size(71, 20)
        Me.TextBox85.TabIndex = 146
        Me.TextBox85.Text = "18:00 - 19:00"
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox86
        Me.TextBox86.Location = New System.Drawing.Point(5, 352)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(71, 20)
        Me.TextBox86.TabIndex = 147
        Me.TextBox86.Text = "19:00 - 20:00"
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox87
        Me.TextBox87.Location = New System.Drawing.Point(5, 378)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.ReadOnly = True
        Me.TextBox87.Size = New System.Drawing.Size(71, 20)
        Me.TextBox87.TabIndex = 148
        Me.TextBox87.Text = "20:00 - 21:00"
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox88
        Me.TextBox88.Location = New System.Drawing.Point(5, 404)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.ReadOnly = True
        Me.TextBox88.Size = New System.Drawing.Size(71, 20)
        Me.TextBox88.TabIndex = 149
        Me.TextBox88.Text = "21:00 - 22:00"
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox89
        Me.TextBox89.Location = New System.Drawing.Point(5, 430)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.ReadOnly = True
        Me.TextBox89.Size = New System.Drawing.Size(71, 20)
        Me.TextBox89.TabIndex = 150
        Me.TextBox89.Text = "22:00 - 00:00"
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Panel2
        Me.Panel2.Controls.Add(Me.CheckBox16)
        Me.Panel2.Controls.Add(Me.CheckBox15)
        Me.Panel2.Controls.Add(Me.CheckBox14)
        Me.Panel2.Controls.Add(Me.CheckBox13)
        Me.Panel2.Controls.Add(Me.CheckBox12)
        Me.Panel2.Controls.Add(Me.CheckBox11)
        Me.Panel2.Controls.Add(Me.CheckBox10)
        Me.Panel2.Controls.Add(Me.CheckBox9)
        Me.Panel2.Controls.Add(Me.CheckBox8)
        Me.Panel2.Controls.Add(Me.CheckBox7)
        Me.Panel2.Controls.Add(Me.CheckBox6)
        Me.Panel2.Controls.Add(Me.CheckBox5)
        Me.Panel2.Controls.Add(Me.CheckBox4)
        Me.Panel2.Controls.Add(Me.CheckBox3)
        Me.Panel2.Controls.Add(Me.CheckBox2)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(Me.TextBox90)
        Me.Panel2.Controls.Add(Me.TextBox80)
        Me.Panel2.Controls.Add(Me.TextBox89)
        Me.Panel2.Controls.Add(Me.TextBox74)
        Me.Panel2.Controls.Add(Me.TextBox88)
        Me.Panel2.Controls.Add(Me.TextBox75)
        Me.Panel2.Controls.Add(Me.TextBox87)
        Me.Panel2.Controls.Add(Me.TextBox76)
        Me.Panel2.Controls.Add(Me.TextBox86)
        Me.Panel2.Controls.Add(Me.TextBox77)
        Me.Panel2.Controls.Add(Me.TextBox85)
        Me.Panel2.Controls.Add(Me.TextBox78)
        Me.Panel2.Controls.Add(Me.TextBox84)
        Me.Panel2.Controls.Add(Me.TextBox79)
        Me.Panel2.Controls.Add(Me.TextBox83)
        Me.Panel2.Controls.Add(Me.TextBox81)
        Me.Panel2.Controls.Add(Me.TextBox82)
        Me.Panel2.Location = New System.Drawing.Point(12, 259)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(102, 459)
        Me.Panel2.TabIndex = 151
        'CheckBox16
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(80, 433)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox16.TabIndex = 167
        Me.CheckBox16.UseVisualStyleBackColor = True
        'CheckBox15
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(80, 407)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox15.TabIndex = 166
        Me.CheckBox15.UseVisualStyleBackColor = True
        'CheckBox14
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(80, 382)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox14.TabIndex = 165
        Me.CheckBox14.UseVisualStyleBackColor = True
        'CheckBox13
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(80, 356)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 164
        Me.CheckBox13.UseVisualStyleBackColor = True
        'CheckBox12
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(80, 330)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox12.TabIndex = 163
        Me.CheckBox12.UseVisualStyleBackColor = True
        'CheckBox11
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(80, 303)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox11.TabIndex = 162
        Me.CheckBox11.UseVisualStyleBackColor = True
        'CheckBox10
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(80, 277)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 161
        Me.CheckBox10.UseVisualStyleBackColor = True
        'CheckBox9
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(80, 252)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 160
        Me.CheckBox9.UseVisualStyleBackColor = True
        'CheckBox8
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(80, 225)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 159
        Me.CheckBox8.UseVisualStyleBackColor = True
        'CheckBox7
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(80, 199)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 158
        Me.CheckBox7.UseVisualStyleBackColor = True
        'CheckBox6
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(80, 174)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 157
        Me.CheckBox6.UseVisualStyleBackColor = True
        'CheckBox5
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(80, 148)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 156
        Me.CheckBox5.UseVisualStyleBackColor = True
        'CheckBox4
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(80, 122)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 155
        Me.CheckBox4.UseVisualStyleBackColor = True
        'CheckBox3
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(80, 97)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 154
        Me.CheckBox3.UseVisualStyleBackColor = True
        'CheckBox2
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(80, 70)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 153
        Me.CheckBox2.UseVisualStyleBackColor = True
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(80, 44)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 152
        Me.CheckBox1.UseVisualStyleBackColor = True
        'TextBox90
        Me.TextBox90.Location = New System.Drawing.Point(5, 14)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(90, 20)
        Me.TextBox90.TabIndex = 152
        Me.TextBox90.Text = "Opening Mon"
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Panel3
        Me.Panel3.Controls.Add(Me.TextBox92)
        Me.Panel3.Controls.Add(Me.CheckBox17)
        Me.Panel3.Controls.Add(Me.TextBox93)
        Me.Panel3.Controls.Add(Me.TextBox91)
        Me.Panel3.Controls.Add(Me.TextBox94)
        Me.Panel3.Controls.Add(Me.TextBox95)
        Me.Panel3.Controls.Add(Me.CheckBox18)
        Me.Panel3.Controls.Add(Me.TextBox96)
        Me.Panel3.Controls.Add(Me.CheckBox19)
        Me.Panel3.Controls.Add(Me.TextBox97)
        Me.Panel3.Controls.Add(Me.CheckBox20)
        Me.Panel3.Controls.Add(Me.TextBox98)
        Me.Panel3.Controls.Add(Me.CheckBox21)
        Me.Panel3.Controls.Add(Me.TextBox99)
        Me.Panel3.Controls.Add(Me.CheckBox22)
        Me.Panel3.Controls.Add(Me.TextBox100)
        Me.Panel3.Controls.Add(Me.CheckBox23)
        Me.Panel3.Controls.Add(Me.TextBox101)
        Me.Panel3.Controls.Add(Me.CheckBox24)
        Me.Panel3.Controls.Add(Me.TextBox102)
        Me.Panel3.Controls.Add(Me.CheckBox25)
        Me.Panel3.Controls.Add(Me.TextBox103)
        Me.Panel3.Controls.Add(Me.CheckBox26)
        Me.Panel3.Controls.Add(Me.TextBox104)
        Me.Panel3.Controls.Add(Me.CheckBox32)
        Me.Panel3.Controls.Add(Me.TextBox105)
        Me.Panel3.Controls.Add(Me.CheckBox31)
        Me.Panel3.Controls.Add(Me.TextBox106)
        Me.Panel3.Controls.Add(Me.CheckBox27)
        Me.Panel3.Controls.Add(Me.TextBox107)
        Me.Panel3.Controls.Add(Me.CheckBox30)
        Me.Panel3.Controls.Add(Me.CheckBox29)
        Me.Panel3.Controls.Add(Me.CheckBox28)
        Me.Panel3.Location = New System.Drawing.Point(120, 259)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(102, 459)
        Me.Panel3.TabIndex = 152
        'TextBox92
        Me.TextBox92.Location = New System.Drawing.Point(5, 196)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(71, 20)
        Me.TextBox92.TabIndex = 159
        Me.TextBox92.Text = "13:00 - 14:00"
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox17
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(82, 43)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox17.TabIndex = 167
        Me.CheckBox17.UseVisualStyleBackColor = True
        'TextBox93
        Me.TextBox93.Location = New System.Drawing.Point(5, 430)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.ReadOnly = True
        Me.TextBox93.Size = New System.Drawing.Size(71, 20)
        Me.TextBox93.TabIndex = 168
        Me.TextBox93.Text = "22:00 - 00:00"
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox91
        Me.TextBox91.Location = New System.Drawing.Point(3, 14)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(94, 20)
        Me.TextBox91.TabIndex = 152
        Me.TextBox91.Text = "Opening Tue"
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox94
        Me.TextBox94.Location = New System.Drawing.Point(5, 40)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.ReadOnly = True
        Me.TextBox94.Size = New System.Drawing.Size(71, 20)
        Me.TextBox94.TabIndex = 153
        Me.TextBox94.Text = "07:00 - 08:00"
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox95
        Me.TextBox95.Location = New System.Drawing.Point(5, 404)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(71, 20)
        Me.TextBox95.TabIndex = 167
        Me.TextBox95.Text = "21:00 - 22:00"
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox18
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(82, 69)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox18.TabIndex = 166
        Me.CheckBox18.UseVisualStyleBackColor = True
        'TextBox96
        Me.TextBox96.Location = New System.Drawing.Point(5, 66)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.ReadOnly = True
        Me.TextBox96.Size = New System.Drawing.Size(71, 20)
        Me.TextBox96.TabIndex = 154
        Me.TextBox96.Text = "08:00 - 09:00"
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox19
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(82, 96)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox19.TabIndex = 165
        Me.CheckBox19.UseVisualStyleBackColor = True
        'TextBox97
        Me.TextBox97.Location = New System.Drawing.Point(5, 378)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.ReadOnly = True
        Me.TextBox97.Size = New System.Drawing.Size(71, 20)
        Me.TextBox97.TabIndex = 166
        Me.TextBox97.Text = "20:00 - 21:00"
        Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox20
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(82, 121)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox20.TabIndex = 164
        Me.CheckBox20.UseVisualStyleBackColor = True
        'TextBox98
        Me.TextBox98.Location = New System.Drawing.Point(5, 92)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.ReadOnly = True
        Me.TextBox98.Size = New System.Drawing.Size(71, 20)
        Me.TextBox98.TabIndex = 155
        Me.TextBox98.Text = "09:00 - 10:00"
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox21
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(82, 147)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox21.TabIndex = 163
        Me.CheckBox21.UseVisualStyleBackColor = True
        'TextBox99
        Me.TextBox99.Location = New System.Drawing.Point(5, 352)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.ReadOnly = True
        Me.TextBox99.Size = New System.Drawing.Size(71, 20)
        Me.TextBox99.TabIndex = 165
        Me.TextBox99.Text = "19:00 - 20:00"
        Me.TextBox99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox22
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(82, 172)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox22.TabIndex = 162
        Me.CheckBox22.UseVisualStyleBackColor = True
        'TextBox100
        Me.TextBox100.Location = New System.Drawing.Point(5, 118)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.ReadOnly = True
        Me.TextBox100.Size = New System.Drawing.Size(71, 20)
        Me.TextBox100.TabIndex = 156
        Me.TextBox100.Text = "10:00 - 11:00"
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox23
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(82, 198)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox23.TabIndex = 161
        Me.CheckBox23.UseVisualStyleBackColor = True
        'TextBox101
        Me.TextBox101.Location = New System.Drawing.Point(5, 326)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.ReadOnly = True
        Me.TextBox101.Size = New System.Drawing.Size(71, 20)
        Me.TextBox101.TabIndex = 164
        Me.TextBox101.Text = "18:00 - 19:00"
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox24
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(82, 224)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox24.TabIndex = 160
        Me.CheckBox24.UseVisualStyleBackColor = True
        'TextBox102
        Me.TextBox102.Location = New System.Drawing.Point(5, 144)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(71, 20)
        Me.TextBox102.TabIndex = 157
        Me.TextBox102.Text = "11:00 - 12:00"
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox25
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(82, 252)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox25.TabIndex = 159
        Me.CheckBox25.UseVisualStyleBackColor = True
        'TextBox103
        Me.TextBox103.Location = New System.Drawing.Point(5, 300)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.ReadOnly = True
        Me.TextBox103.Size = New System.Drawing.Size(71, 20)
        Me.TextBox103.TabIndex = 163
        Me.TextBox103.Text = "17:00 - 18:00"
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox26
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(82, 277)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox26.TabIndex = 158
        Me.CheckBox26.UseVisualStyleBackColor = True
        'TextBox104
        Me.TextBox104.Location = New System.Drawing.Point(5, 170)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.ReadOnly = True
        Me.TextBox104.Size = New System.Drawing.Size(71, 20)
        Me.TextBox104.TabIndex = 158
        Me.TextBox104.Text = "12:00 - 13:00"
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox32
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(82, 433)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox32.TabIndex = 152
        Me.CheckBox32.UseVisualStyleBackColor = True
        'TextBox105
        Me.TextBox105.Location = New System.Drawing.Point(5, 274)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.ReadOnly = True
        Me.TextBox105.Size = New System.Drawing.Size(71, 20)
        Me.TextBox105.TabIndex = 162
        Me.TextBox105.Text = "16:00 - 17:00"
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox31
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(82, 406)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox31.TabIndex = 153
        Me.CheckBox31.UseVisualStyleBackColor = True
        'TextBox106
        Me.TextBox106.Location = New System.Drawing.Point(5, 222)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(71, 20)
        Me.TextBox106.TabIndex = 160
        Me.TextBox106.Text = "14:00 - 15:00"
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox27
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(82, 304)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox27.TabIndex = 157
        Me.CheckBox27.UseVisualStyleBackColor = True
        'TextBox107
        Me.TextBox107.Location = New System.Drawing.Point(5, 248)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.ReadOnly = True
        Me.TextBox107.Size = New System.Drawing.Size(71, 20)
        Me.TextBox107.TabIndex = 161
        Me.TextBox107.Text = "15:00 - 16:00"
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox30
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(82, 381)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox30.TabIndex = 154
        Me.CheckBox30.UseVisualStyleBackColor = True
        'CheckBox29
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(82, 355)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox29.TabIndex = 155
        Me.CheckBox29.UseVisualStyleBackColor = True
        'CheckBox28
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(82, 329)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox28.TabIndex = 156
        Me.CheckBox28.UseVisualStyleBackColor = True
        'Panel4
        Me.Panel4.Controls.Add(Me.CheckBox48)
        Me.Panel4.Controls.Add(Me.CheckBox47)
        Me.Panel4.Controls.Add(Me.CheckBox46)
        Me.Panel4.Controls.Add(Me.CheckBox45)
        Me.Panel4.Controls.Add(Me.CheckBox44)
        Me.Panel4.Controls.Add(Me.CheckBox43)
        Me.Panel4.Controls.Add(Me.CheckBox42)
        Me.Panel4.Controls.Add(Me.CheckBox41)
        Me.Panel4.Controls.Add(Me.CheckBox40)
        Me.Panel4.Controls.Add(Me.CheckBox39)
        Me.Panel4.Controls.Add(Me.CheckBox38)
        Me.Panel4.Controls.Add(Me.CheckBox37)
        Me.Panel4.Controls.Add(Me.CheckBox36)
        Me.Panel4.Controls.Add(Me.CheckBox35)
        Me.Panel4.Controls.Add(Me.CheckBox34)
        Me.Panel4.Controls.Add(Me.CheckBox33)
        Me.Panel4.Controls.Add(Me.TextBox108)
        Me.Panel4.Controls.Add(Me.TextBox109)
        Me.Panel4.Controls.Add(Me.TextBox110)
        Me.Panel4.Controls.Add(Me.TextBox111)
        Me.Panel4.Controls.Add(Me.TextBox112)
        Me.Panel4.Controls.Add(Me.TextBox113)
        Me.Panel4.Controls.Add(Me.TextBox114)
        Me.Panel4.Controls.Add(Me.TextBox115)
        Me.Panel4.Controls.Add(Me.TextBox116)
        Me.Panel4.Controls.Add(Me.TextBox117)
        Me.Panel4.Controls.Add(Me.TextBox118)
        Me.Panel4.Controls.Add(Me.TextBox119)
        Me.Panel4.Controls.Add(Me.TextBox120)
        Me.Panel4.Controls.Add(Me.TextBox121)
        Me.Panel4.Controls.Add(Me.TextBox122)
        Me.Panel4.Controls.Add(Me.TextBox123)
        Me.Panel4.Controls.Add(Me.TextBox124)
        Me.Panel4.Location = New System.Drawing.Point(228, 259)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(102, 459)
        Me.Panel4.TabIndex = 153
        'CheckBox48
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Location = New System.Drawing.Point(79, 433)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox48.TabIndex = 176
        Me.CheckBox48.UseVisualStyleBackColor = True
        'CheckBox47
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(79, 408)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox47.TabIndex = 175
        Me.CheckBox47.UseVisualStyleBackColor = True
        'CheckBox46
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(79, 381)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox46.TabIndex = 174
        Me.CheckBox46.UseVisualStyleBackColor = True
        'CheckBox45
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(79, 356)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox45.TabIndex = 173
        Me.CheckBox45.UseVisualStyleBackColor = True
        'CheckBox44
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(79, 330)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox44.TabIndex = 172
        Me.CheckBox44.UseVisualStyleBackColor = True
        'CheckBox43
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(79, 304)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox43.TabIndex = 171
        Me.CheckBox43.UseVisualStyleBackColor = True
        'CheckBox42
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(79, 277)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox42.TabIndex = 170
        Me.CheckBox42.UseVisualStyleBackColor = True
        'CheckBox41
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(79, 252)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox41.TabIndex = 169
        Me.CheckBox41.UseVisualStyleBackColor = True
        'CheckBox40
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(79, 225)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox40.TabIndex = 154
        Me.CheckBox40.UseVisualStyleBackColor = True
        'CheckBox39
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(79, 200)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox39.TabIndex = 154
        Me.CheckBox39.UseVisualStyleBackColor = True
        'CheckBox38
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(79, 173)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox38.TabIndex = 154
        Me.CheckBox38.UseVisualStyleBackColor = True
        'CheckBox37
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(79, 148)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox37.TabIndex = 154
        Me.CheckBox37.UseVisualStyleBackColor = True
        'CheckBox36
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(79, 122)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox36.TabIndex = 154
        Me.CheckBox36.UseVisualStyleBackColor = True
        'CheckBox35
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(79, 95)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox35.TabIndex = 154
        Me.CheckBox35.UseVisualStyleBackColor = True
        'CheckBox34
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(80, 70)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox34.TabIndex = 154
        Me.CheckBox34.UseVisualStyleBackColor = True
        'CheckBox33
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(80, 44)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox33.TabIndex = 154
        Me.CheckBox33.UseVisualStyleBackColor = True
        'TextBox108
        Me.TextBox108.Location = New System.Drawing.Point(5, 196)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Size = New System.Drawing.Size(71, 20)
        Me.TextBox108.TabIndex = 159
        Me.TextBox108.Text = "13:00 - 14:00"
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox109
        Me.TextBox109.Location = New System.Drawing.Point(5, 430)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.ReadOnly = True
        Me.TextBox109.Size = New System.Drawing.Size(71, 20)
        Me.TextBox109.TabIndex = 168
        Me.TextBox109.Text = "22:00 - 00:00"
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox110
        Me.TextBox110.Location = New System.Drawing.Point(3, 14)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(91, 20)
        Me.TextBox110.TabIndex = 152
        Me.TextBox110.Text = "Opening Wed"
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox111
        Me.TextBox111.Location = New System.Drawing.Point(5, 40)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.ReadOnly = True
        Me.TextBox111.Size = New System.Drawing.Size(71, 20)
        Me.TextBox111.TabIndex = 153
        Me.TextBox111.Text = "07:00 - 08:00"
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox112
        Me.TextBox112.Location = New System.Drawing.Point(5, 404)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(71, 20)
        Me.TextBox112.TabIndex = 167
        Me.TextBox112.Text = "21:00 - 22:00"
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox113
        Me.TextBox113.Location = New System.Drawing.Point(5, 66)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.ReadOnly = True
        Me.TextBox113.Size = New System.Drawing.Size(71, 20)
        Me.TextBox113.TabIndex = 154
        Me.TextBox113.Text = "08:00 - 09:00"
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox114
        Me.TextBox114.Location = New System.Drawing.Point(5, 378)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.ReadOnly = True
        Me.TextBox114.Size = New System.Drawing.Size(71, 20)
        Me.TextBox114.TabIndex = 166
        Me.TextBox114.Text = "20:00 - 21:00"
        Me.TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox115
        Me.TextBox115.Location = New System.Drawing.Point(5, 92)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.ReadOnly = True
        Me.TextBox115.Size = New System.Drawing.Size(71, 20)
        Me.TextBox115.TabIndex = 155
        Me.TextBox115.Text = "09:00 - 10:00"
        Me.TextBox115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox116
        Me.TextBox116.Location = New System.Drawing.Point(5, 352)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.ReadOnly = True
        Me.TextBox116.Size = New System.Drawing.Size(71, 20)
        Me.TextBox116.TabIndex = 165
        Me.TextBox116.Text = "19:00 - 20:00"
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox117
        Me.TextBox117.Location = New System.Drawing.Point(5, 118)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.ReadOnly = True
        Me.TextBox117.Size = New System.Drawing.Size(71, 20)
        Me.TextBox117.TabIndex = 156
        Me.TextBox117.Text = "10:00 - 11:00"
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox118
        Me.TextBox118.Location = New System.Drawing.Point(5, 326)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Size = New System.Drawing.Size(71, 20)
        Me.TextBox118.TabIndex = 164
        Me.TextBox118.Text = "18:00 - 19:00"
        Me.TextBox118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox119
        Me.TextBox119.Location = New System.Drawing.Point(5, 144)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.ReadOnly = True
        Me.TextBox119.Size = New System.Drawing.Size(71, 20)
        Me.TextBox119.TabIndex = 157
        Me.TextBox119.Text = "11:00 - 12:00"
        Me.TextBox119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox120
        Me.TextBox120.Location = New System.Drawing.Point(5, 300)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.ReadOnly = True
        Me.TextBox120.Size = New System.Drawing.Size(71, 20)
        Me.TextBox120.TabIndex = 163
        Me.TextBox120.Text = "17:00 - 18:00"
        Me.TextBox120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox121
        Me.TextBox121.Location = New System.Drawing.Point(5, 170)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.ReadOnly = True
        Me.TextBox121.Size = New System.Drawing.Size(71, 20)
        Me.TextBox121.TabIndex = 158
        Me.TextBox121.Text = "12:00 - 13:00"
        Me.TextBox121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox122
        Me.TextBox122.Location = New System.Drawing.Point(5, 274)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.ReadOnly = True
        Me.TextBox122.Size = New System.Drawing.Size(71, 20)
        Me.TextBox122.TabIndex = 162
        Me.TextBox122.Text = "16:00 - 17:00"
        Me.TextBox122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox123
        Me.TextBox123.Location = New System.Drawing.Point(5, 222)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.ReadOnly = True
        Me.TextBox123.Size = New System.Drawing.Size(71, 20)
        Me.TextBox123.TabIndex = 160
        Me.TextBox123.Text = "14:00 - 15:00"
        Me.TextBox123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox124
        Me.TextBox124.Location = New System.Drawing.Point(5, 248)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Size = New System.Drawing.Size(71, 20)
        Me.TextBox124.TabIndex = 161
        Me.TextBox124.Text = "15:00 - 16:00"
        Me.TextBox124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Panel5
        Me.Panel5.Controls.Add(Me.CheckBox64)
        Me.Panel5.Controls.Add(Me.TextBox125)
        Me.Panel5.Controls.Add(Me.CheckBox63)
        Me.Panel5.Controls.Add(Me.TextBox126)
        Me.Panel5.Controls.Add(Me.CheckBox62)
        Me.Panel5.Controls.Add(Me.TextBox127)
        Me.Panel5.Controls.Add(Me.CheckBox61)
        Me.Panel5.Controls.Add(Me.TextBox128)
        Me.Panel5.Controls.Add(Me.CheckBox60)
        Me.Panel5.Controls.Add(Me.TextBox129)
        Me.Panel5.Controls.Add(Me.CheckBox59)
        Me.Panel5.Controls.Add(Me.TextBox130)
        Me.Panel5.Controls.Add(Me.CheckBox58)
        Me.Panel5.Controls.Add(Me.TextBox131)
        Me.Panel5.Controls.Add(Me.CheckBox57)
        Me.Panel5.Controls.Add(Me.TextBox132)
        Me.Panel5.Controls.Add(Me.CheckBox56)
        Me.Panel5.Controls.Add(Me.TextBox133)
        Me.Panel5.Controls.Add(Me.CheckBox55)
        Me.Panel5.Controls.Add(Me.TextBox134)
        Me.Panel5.Controls.Add(Me.CheckBox54)
        Me.Panel5.Controls.Add(Me.TextBox135)
        Me.Panel5.Controls.Add(Me.CheckBox53)
        Me.Panel5.Controls.Add(Me.TextBox136)
        Me.Panel5.Controls.Add(Me.CheckBox52)
        Me.Panel5.Controls.Add(Me.TextBox137)
        Me.Panel5.Controls.Add(Me.CheckBox51)
        Me.Panel5.Controls.Add(Me.TextBox138)
        Me.Panel5.Controls.Add(Me.CheckBox50)
        Me.Panel5.Controls.Add(Me.TextBox139)
        Me.Panel5.Controls.Add(Me.CheckBox49)
        Me.Panel5.Controls.Add(Me.TextBox140)
        Me.Panel5.Controls.Add(Me.TextBox141)
        Me.Panel5.Location = New System.Drawing.Point(336, 259)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(102, 459)
        Me.Panel5.TabIndex = 154
        'CheckBox64
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Location = New System.Drawing.Point(82, 434)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox64.TabIndex = 154
        Me.CheckBox64.UseVisualStyleBackColor = True
        'TextBox125
        Me.TextBox125.Location = New System.Drawing.Point(5, 196)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.ReadOnly = True
        Me.TextBox125.Size = New System.Drawing.Size(71, 20)
        Me.TextBox125.TabIndex = 159
        Me.TextBox125.Text = "13:00 - 14:00"
        Me.TextBox125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox63
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(82, 408)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox63.TabIndex = 154
        Me.CheckBox63.UseVisualStyleBackColor = True
        'TextBox126
        Me.TextBox126.Location = New System.Drawing.Point(5, 430)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.ReadOnly = True
        Me.TextBox126.Size = New System.Drawing.Size(71, 20)
        Me.TextBox126.TabIndex = 168
        Me.TextBox126.Text = "22:00 - 00:00"
        Me.TextBox126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox62
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(82, 382)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox62.TabIndex = 154
        Me.CheckBox62.UseVisualStyleBackColor = True
        'TextBox127
        Me.TextBox127.Location = New System.Drawing.Point(3, 14)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(91, 20)
        Me.TextBox127.TabIndex = 152
        Me.TextBox127.Text = "Opening Thurs"
        Me.TextBox127.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox61
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(82, 357)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox61.TabIndex = 154
        Me.CheckBox61.UseVisualStyleBackColor = True
        'TextBox128
        Me.TextBox128.Location = New System.Drawing.Point(5, 40)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.ReadOnly = True
        Me.TextBox128.Size = New System.Drawing.Size(71, 20)
        Me.TextBox128.TabIndex = 153
        Me.TextBox128.Text = "07:00 - 08:00"
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox60
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Location = New System.Drawing.Point(82, 330)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox60.TabIndex = 154
        Me.CheckBox60.UseVisualStyleBackColor = True
        'TextBox129
        Me.TextBox129.Location = New System.Drawing.Point(5, 404)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.ReadOnly = True
        Me.TextBox129.Size = New System.Drawing.Size(71, 20)
        Me.TextBox129.TabIndex = 167
        Me.TextBox129.Text = "21:00 - 22:00"
        Me.TextBox129.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox59
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Location = New System.Drawing.Point(82, 304)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox59.TabIndex = 154
        Me.CheckBox59.UseVisualStyleBackColor = True
        'TextBox130
        Me.TextBox130.Location = New System.Drawing.Point(5, 66)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.ReadOnly = True
        Me.TextBox130.Size = New System.Drawing.Size(71, 20)
        Me.TextBox130.TabIndex = 154
        Me.TextBox130.Text = "08:00 - 09:00"
        Me.TextBox130.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox58
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(82, 278)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox58.TabIndex = 154
        Me.CheckBox58.UseVisualStyleBackColor = True
        'TextBox131
        Me.TextBox131.Location = New System.Drawing.Point(5, 378)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.ReadOnly = True
        Me.TextBox131.Size = New System.Drawing.Size(71, 20)
        Me.TextBox131.TabIndex = 166
        Me.TextBox131.Text = "20:00 - 21:00"
        Me.TextBox131.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox57
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Location = New System.Drawing.Point(82, 252)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox57.TabIndex = 154
        Me.CheckBox57.UseVisualStyleBackColor = True
        'TextBox132
        Me.TextBox132.Location = New System.Drawing.Point(5, 92)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.ReadOnly = True
        Me.TextBox132.Size = New System.Drawing.Size(71, 20)
        Me.TextBox132.TabIndex = 155
        Me.TextBox132.Text = "09:00 - 10:00"
        Me.TextBox132.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox56
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(82, 226)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox56.TabIndex = 169
        Me.CheckBox56.UseVisualStyleBackColor = True
        'TextBox133
        Me.TextBox133.Location = New System.Drawing.Point(5, 352)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.ReadOnly = True
        Me.TextBox133.Size = New System.Drawing.Size(71, 20)
        Me.TextBox133.TabIndex = 165
        Me.TextBox133.Text = "19:00 - 20:00"
        Me.TextBox133.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox55
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(82, 200)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox55.TabIndex = 170
        Me.CheckBox55.UseVisualStyleBackColor = True
        'TextBox134
        Me.TextBox134.Location = New System.Drawing.Point(5, 118)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.ReadOnly = True
        Me.TextBox134.Size = New System.Drawing.Size(71, 20)
        Me.TextBox134.TabIndex = 156
        Me.TextBox134.Text = "10:00 - 11:00"
        Me.TextBox134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox54
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Location = New System.Drawing.Point(82, 174)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox54.TabIndex = 171
        Me.CheckBox54.UseVisualStyleBackColor = True
        'TextBox135
        Me.TextBox135.Location = New System.Drawing.Point(5, 326)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.ReadOnly = True
        Me.TextBox135.Size = New System.Drawing.Size(71, 20)
        Me.TextBox135.TabIndex = 164
        Me.TextBox135.Text = "18:00 - 19:00"
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox53
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(82, 148)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox53.TabIndex = 172
        Me.CheckBox53.UseVisualStyleBackColor = True
        'TextBox136
        Me.TextBox136.Location = New System.Drawing.Point(5, 144)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.ReadOnly = True
        Me.TextBox136.Size = New System.Drawing.Size(71, 20)
        Me.TextBox136.TabIndex = 157
        Me.TextBox136.Text = "11:00 - 12:00"
        Me.TextBox136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox52
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(82, 122)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox52.TabIndex = 173
        Me.CheckBox52.UseVisualStyleBackColor = True
        'TextBox137
        Me.TextBox137.Location = New System.Drawing.Point(5, 300)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.ReadOnly = True
        Me.TextBox137.Size = New System.Drawing.Size(71, 20)
        Me.TextBox137.TabIndex = 163
        Me.TextBox137.Text = "17:00 - 18:00"
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox51
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(82, 96)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox51.TabIndex = 174
        Me.CheckBox51.UseVisualStyleBackColor = True
        'TextBox138
        Me.TextBox138.Location = New System.Drawing.Point(5, 170)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.ReadOnly = True
        Me.TextBox138.Size = New System.Drawing.Size(71, 20)
        Me.TextBox138.TabIndex = 158
        Me.TextBox138.Text = "12:00 - 13:00"
        Me.TextBox138.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox50
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(82, 70)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox50.TabIndex = 175
        Me.CheckBox50.UseVisualStyleBackColor = True
        'TextBox139
        Me.TextBox139.Location = New System.Drawing.Point(5, 274)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.ReadOnly = True
        Me.TextBox139.Size = New System.Drawing.Size(71, 20)
        Me.TextBox139.TabIndex = 162
        Me.TextBox139.Text = "16:00 - 17:00"
        Me.TextBox139.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox49
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(82, 44)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox49.TabIndex = 176
        Me.CheckBox49.UseVisualStyleBackColor = True
        'TextBox140
        Me.TextBox140.Location = New System.Drawing.Point(5, 222)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.ReadOnly = True
        Me.TextBox140.Size = New System.Drawing.Size(71, 20)
        Me.TextBox140.TabIndex = 160
        Me.TextBox140.Text = "14:00 - 15:00"
        Me.TextBox140.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox141
        Me.TextBox141.Location = New System.Drawing.Point(5, 248)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.ReadOnly = True
        Me.TextBox141.Size = New System.Drawing.Size(71, 20)
        Me.TextBox141.TabIndex = 161
        Me.TextBox141.Text = "15:00 - 16:00"
        Me.TextBox141.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Panel6
        Me.Panel6.Controls.Add(Me.CheckBox65)
        Me.Panel6.Controls.Add(Me.CheckBox66)
        Me.Panel6.Controls.Add(Me.TextBox142)
        Me.Panel6.Controls.Add(Me.CheckBox67)
        Me.Panel6.Controls.Add(Me.TextBox143)
        Me.Panel6.Controls.Add(Me.CheckBox68)
        Me.Panel6.Controls.Add(Me.TextBox144)
        Me.Panel6.Controls.Add(Me.CheckBox69)
        Me.Panel6.Controls.Add(Me.TextBox145)
        Me.Panel6.Controls.Add(Me.CheckBox70)
        Me.Panel6.Controls.Add(Me.TextBox146)
        Me.Panel6.Controls.Add(Me.CheckBox71)
        Me.Panel6.Controls.Add(Me.TextBox147)
        Me.Panel6.Controls.Add(Me.CheckBox72)
        Me.Panel6.Controls.Add(Me.TextBox148)
        Me.Panel6.Controls.Add(Me.CheckBox73)
        Me.Panel6.Controls.Add(Me.TextBox149)
        Me.Panel6.Controls.Add(Me.CheckBox74)
        Me.Panel6.Controls.Add(Me.TextBox150)
        Me.Panel6.Controls.Add(Me.CheckBox75)
        Me.Panel6.Controls.Add(Me.TextBox151)
        Me.Panel6.Controls.Add(Me.CheckBox76)
        Me.Panel6.Controls.Add(Me.TextBox152)
        Me.Panel6.Controls.Add(Me.CheckBox77)
        Me.Panel6.Controls.Add(Me.TextBox153)
        Me.Panel6.Controls.Add(Me.CheckBox78)
        Me.Panel6.Controls.Add(Me.TextBox154)
        Me.Panel6.Controls.Add(Me.CheckBox79)
        Me.Panel6.Controls.Add(Me.TextBox155)
        Me.Panel6.Controls.Add(Me.CheckBox80)
        Me.Panel6.Controls.Add(Me.TextBox156)
        Me.Panel6.Controls.Add(Me.TextBox157)
        Me.Panel6.Controls.Add(Me.TextBox158)
        Me.Panel6.Location = New System.Drawing.Point(444, 259)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(102, 459)
        Me.Panel6.TabIndex = 155
        'CheckBox65
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Location = New System.Drawing.Point(82, 44)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox65.TabIndex = 154
        Me.CheckBox65.UseVisualStyleBackColor = True
        'CheckBox66
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Location = New System.Drawing.Point(82, 68)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox66.TabIndex = 154
        Me.CheckBox66.UseVisualStyleBackColor = True
        'TextBox142
        Me.TextBox142.Location = New System.Drawing.Point(5, 196)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.ReadOnly = True
        Me.TextBox142.Size = New System.Drawing.Size(71, 20)
        Me.TextBox142.TabIndex = 159
        Me.TextBox142.Text = "13:00 - 14:00"
        Me.TextBox142.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox67
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Location = New System.Drawing.Point(82, 93)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox67.TabIndex = 154
        Me.CheckBox67.UseVisualStyleBackColor = True
        'TextBox143
        Me.TextBox143.Location = New System.Drawing.Point(5, 430)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.ReadOnly = True
        Me.TextBox143.Size = New System.Drawing.Size(71, 20)
        Me.TextBox143.TabIndex = 168
        Me.TextBox143.Text = "22:00 - 00:00"
        Me.TextBox143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox68
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Location = New System.Drawing.Point(82, 122)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox68.TabIndex = 154
        Me.CheckBox68.UseVisualStyleBackColor = True
        'TextBox144
        Me.TextBox144.Location = New System.Drawing.Point(3, 14)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(91, 20)
        Me.TextBox144.TabIndex = 152
        Me.TextBox144.Text = "Opening Fri"
        Me.TextBox144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox69
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(82, 147)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox69.TabIndex = 154
        Me.CheckBox69.UseVisualStyleBackColor = True
        'TextBox145
        Me.TextBox145.Location = New System.Drawing.Point(5, 40)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.ReadOnly = True
        Me.TextBox145.Size = New System.Drawing.Size(71, 20)
        Me.TextBox145.TabIndex = 153
        Me.TextBox145.Text = "07:00 - 08:00"
        Me.TextBox145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox70
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New System.Drawing.Point(82, 173)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox70.TabIndex = 154
        Me.CheckBox70.UseVisualStyleBackColor = True
        'TextBox146
        Me.TextBox146.Location = New System.Drawing.Point(5, 404)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.ReadOnly = True
        Me.TextBox146.Size = New System.Drawing.Size(71, 20)
        Me.TextBox146.TabIndex = 167
        Me.TextBox146.Text = "21:00 - 22:00"
        Me.TextBox146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox71
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Location = New System.Drawing.Point(82, 199)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox71.TabIndex = 154
        Me.CheckBox71.UseVisualStyleBackColor = True
        'TextBox147
        Me.TextBox147.Location = New System.Drawing.Point(5, 66)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.ReadOnly = True
        Me.TextBox147.Size = New System.Drawing.Size(71, 20)
        Me.TextBox147.TabIndex = 154
        Me.TextBox147.Text = "08:00 - 09:00"
        Me.TextBox147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox72
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(82, 227)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox72.TabIndex = 154
        Me.CheckBox72.UseVisualStyleBackColor = True
        'TextBox148
        Me.TextBox148.Location = New System.Drawing.Point(5, 378)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.ReadOnly = True
        Me.TextBox148.Size = New System.Drawing.Size(71, 20)
        Me.TextBox148.TabIndex = 166
        Me.TextBox148.Text = "20:00 - 21:00"
        Me.TextBox148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox73
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Location = New System.Drawing.Point(82, 253)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox73.TabIndex = 169
        Me.CheckBox73.UseVisualStyleBackColor = True
        'TextBox149
        Me.TextBox149.Location = New System.Drawing.Point(5, 92)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.ReadOnly = True
        Me.TextBox149.Size = New System.Drawing.Size(71, 20)
        Me.TextBox149.TabIndex = 155
        Me.TextBox149.Text = "09:00 - 10:00"
        Me.TextBox149.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox74
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(82, 278)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox74.TabIndex = 170
        Me.CheckBox74.UseVisualStyleBackColor = True
        'TextBox150
        Me.TextBox150.Location = New System.Drawing.Point(5, 352)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.ReadOnly = True
        Me.TextBox150.Size = New System.Drawing.Size(71, 20)
        Me.TextBox150.TabIndex = 165
        Me.TextBox150.Text = "19:00 - 20:00"
        Me.TextBox150.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox75
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Location = New System.Drawing.Point(82, 304)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox75.TabIndex = 171
        Me.CheckBox75.UseVisualStyleBackColor = True
        'TextBox151
        Me.TextBox151.Location = New System.Drawing.Point(5, 118)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.ReadOnly = True
        Me.TextBox151.Size = New System.Drawing.Size(71, 20)
        Me.TextBox151.TabIndex = 156
        Me.TextBox151.Text = "10:00 - 11:00"
        Me.TextBox151.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox76
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(82, 330)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox76.TabIndex = 172
        Me.CheckBox76.UseVisualStyleBackColor = True
        'TextBox152
        Me.TextBox152.Location = New System.Drawing.Point(5, 326)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.ReadOnly = True
        Me.TextBox152.Size = New System.Drawing.Size(71, 20)
        Me.TextBox152.TabIndex = 164
        Me.TextBox152.Text = "18:00 - 19:00"
        Me.TextBox152.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox77
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Location = New System.Drawing.Point(82, 356)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox77.TabIndex = 173
        Me.CheckBox77.UseVisualStyleBackColor = True
        'TextBox153
        Me.TextBox153.Location = New System.Drawing.Point(5, 144)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.ReadOnly = True
        Me.TextBox153.Size = New System.Drawing.Size(71, 20)
        Me.TextBox153.TabIndex = 157
        Me.TextBox153.Text = "11:00 - 12:00"
        Me.TextBox153.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox78
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Location = New System.Drawing.Point(82, 382)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox78.TabIndex = 174
        Me.CheckBox78.UseVisualStyleBackColor = True
        'TextBox154
        Me.TextBox154.Location = New System.Drawing.Point(5, 300)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.ReadOnly = True
        Me.TextBox154.Size = New System.Drawing.Size(71, 20)
        Me.TextBox154.TabIndex = 163
        Me.TextBox154.Text = "17:00 - 18:00"
        Me.TextBox154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox79
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Location = New System.Drawing.Point(82, 408)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox79.TabIndex = 175
        Me.CheckBox79.UseVisualStyleBackColor = True
        'TextBox155
        Me.TextBox155.Location = New System.Drawing.Point(5, 170)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.ReadOnly = True
        Me.TextBox155.Size = New System.Drawing.Size(71, 20)
        Me.TextBox155.TabIndex = 158
        Me.TextBox155.Text = "12:00 - 13:00"
        Me.TextBox155.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox80
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Location = New System.Drawing.Point(82, 434)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox80.TabIndex = 176
        Me.CheckBox80.UseVisualStyleBackColor = True
        'TextBox156
        Me.TextBox156.Location = New System.Drawing.Point(5, 274)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.ReadOnly = True
        Me.TextBox156.Size = New System.Drawing.Size(71, 20)
        Me.TextBox156.TabIndex = 162
        Me.TextBox156.Text = "16:00 - 17:00"
        Me.TextBox156.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox157
        Me.TextBox157.Location = New System.Drawing.Point(5, 222)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.ReadOnly = True
        Me.TextBox157.Size = New System.Drawing.Size(71, 20)
        Me.TextBox157.TabIndex = 160
        Me.TextBox157.Text = "14:00 - 15:00"
        Me.TextBox157.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox158
        Me.TextBox158.Location = New System.Drawing.Point(5, 248)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.ReadOnly = True
        Me.TextBox158.Size = New System.Drawing.Size(71, 20)
        Me.TextBox158.TabIndex = 161
        Me.TextBox158.Text = "15:00 - 16:00"
        Me.TextBox158.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Panel7
        Me.Panel7.Controls.Add(Me.CheckBox81)
        Me.Panel7.Controls.Add(Me.CheckBox82)
        Me.Panel7.Controls.Add(Me.TextBox159)
        Me.Panel7.Controls.Add(Me.CheckBox83)
        Me.Panel7.Controls.Add(Me.TextBox160)
        Me.Panel7.Controls.Add(Me.CheckBox84)
        Me.Panel7.Controls.Add(Me.TextBox161)
        Me.Panel7.Controls.Add(Me.CheckBox85)
        Me.Panel7.Controls.Add(Me.TextBox162)
        Me.Panel7.Controls.Add(Me.CheckBox86)
        Me.Panel7.Controls.Add(Me.TextBox163)
        Me.Panel7.Controls.Add(Me.CheckBox87)
        Me.Panel7.Controls.Add(Me.TextBox164)
        Me.Panel7.Controls.Add(Me.CheckBox88)
        Me.Panel7.Controls.Add(Me.TextBox165)
        Me.Panel7.Controls.Add(Me.CheckBox89)
        Me.Panel7.Controls.Add(Me.TextBox166)
        Me.Panel7.Controls.Add(Me.CheckBox90)
        Me.Panel7.Controls.Add(Me.TextBox167)
        Me.Panel7.Controls.Add(Me.CheckBox91)
        Me.Panel7.Controls.Add(Me.TextBox168)
        Me.Panel7.Controls.Add(Me.CheckBox92)
        Me.Panel7.Controls.Add(Me.TextBox169)
        Me.Panel7.Controls.Add(Me.CheckBox93)
        Me.Panel7.Controls.Add(Me.TextBox170)
        Me.Panel7.Controls.Add(Me.CheckBox94)
        Me.Panel7.Controls.Add(Me.TextBox171)
        Me.Panel7.Controls.Add(Me.CheckBox95)
        Me.Panel7.Controls.Add(Me.TextBox172)
        Me.Panel7.Controls.Add(Me.CheckBox96)
        Me.Panel7.Controls.Add(Me.TextBox173)
        Me.Panel7.Controls.Add(Me.TextBox174)
        Me.Panel7.Controls.Add(Me.TextBox175)
        Me.Panel7.Location = New System.Drawing.Point(552, 259)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(102, 459)
        Me.Panel7.TabIndex = 156
        'CheckBox81
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Location = New System.Drawing.Point(79, 44)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox81.TabIndex = 154
        Me.CheckBox81.UseVisualStyleBackColor = True
        'CheckBox82
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Location = New System.Drawing.Point(79, 71)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox82.TabIndex = 154
        Me.CheckBox82.UseVisualStyleBackColor = True
        'TextBox159
        Me.TextBox159.Location = New System.Drawing.Point(5, 196)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.ReadOnly = True
        Me.TextBox159.Size = New System.Drawing.Size(71, 20)
        Me.TextBox159.TabIndex = 159
        Me.TextBox159.Text = "13:00 - 14:00"
        Me.TextBox159.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox83
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Location = New System.Drawing.Point(79, 95)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox83.TabIndex = 154
        Me.CheckBox83.UseVisualStyleBackColor = True
        'TextBox160
        Me.TextBox160.Location = New System.Drawing.Point(5, 430)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.ReadOnly = True
        Me.TextBox160.Size = New System.Drawing.Size(71, 20)
        Me.TextBox160.TabIndex = 168
        Me.TextBox160.Text = "22:00 - 00:00"
        Me.TextBox160.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox84
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Location = New System.Drawing.Point(79, 124)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox84.TabIndex = 154
        Me.CheckBox84.UseVisualStyleBackColor = True
        'TextBox161
        Me.TextBox161.Location = New System.Drawing.Point(3, 14)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(91, 20)
        Me.TextBox161.TabIndex = 152
        Me.TextBox161.Text = "Opening Sat"
        Me.TextBox161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox85
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Location = New System.Drawing.Point(79, 150)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox85.TabIndex = 154
        Me.CheckBox85.UseVisualStyleBackColor = True
        'TextBox162
        Me.TextBox162.Location = New System.Drawing.Point(5, 40)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.ReadOnly = True
        Me.TextBox162.Size = New System.Drawing.Size(71, 20)
        Me.TextBox162.TabIndex = 153
        Me.TextBox162.Text = "07:00 - 08:00"
        Me.TextBox162.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox86
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Location = New System.Drawing.Point(79, 176)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox86.TabIndex = 154
        Me.CheckBox86.UseVisualStyleBackColor = True
        'TextBox163
        Me.TextBox163.Location = New System.Drawing.Point(5, 404)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.ReadOnly = True
        Me.TextBox163.Size = New System.Drawing.Size(71, 20)
        Me.TextBox163.TabIndex = 167
        Me.TextBox163.Text = "21:00 - 22:00"
        Me.TextBox163.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox87
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Location = New System.Drawing.Point(79, 200)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox87.TabIndex = 154
        Me.CheckBox87.UseVisualStyleBackColor = True
        'TextBox164
        Me.TextBox164.Location = New System.Drawing.Point(5, 66)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.ReadOnly = True
        Me.TextBox164.Size = New System.Drawing.Size(71, 20)
        Me.TextBox164.TabIndex = 154
        Me.TextBox164.Text = "08:00 - 09:00"
        Me.TextBox164.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox88
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Location = New System.Drawing.Point(79, 227)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox88.TabIndex = 154
        Me.CheckBox88.UseVisualStyleBackColor = True
        'TextBox165
        Me.TextBox165.Location = New System.Drawing.Point(5, 378)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.ReadOnly = True
        Me.TextBox165.Size = New System.Drawing.Size(71, 20)
        Me.TextBox165.TabIndex = 166
        Me.TextBox165.Text = "20:00 - 21:00"
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox89
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Location = New System.Drawing.Point(79, 252)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox89.TabIndex = 169
        Me.CheckBox89.UseVisualStyleBackColor = True
        'TextBox166
        Me.TextBox166.Location = New System.Drawing.Point(5, 92)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.ReadOnly = True
        Me.TextBox166.Size = New System.Drawing.Size(71, 20)
        Me.TextBox166.TabIndex = 155
        Me.TextBox166.Text = "09:00 - 10:00"
        Me.TextBox166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox90
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Location = New System.Drawing.Point(79, 277)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox90.TabIndex = 170
        Me.CheckBox90.UseVisualStyleBackColor = True
        'TextBox167
        Me.TextBox167.Location = New System.Drawing.Point(5, 352)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.ReadOnly = True
        Me.TextBox167.Size = New System.Drawing.Size(71, 20)
        Me.TextBox167.TabIndex = 165
        Me.TextBox167.Text = "19:00 - 20:00"
        Me.TextBox167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox91
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.Location = New System.Drawing.Point(79, 303)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox91.TabIndex = 171
        Me.CheckBox91.UseVisualStyleBackColor = True
        'TextBox168
        Me.TextBox168.Location = New System.Drawing.Point(5, 118)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.ReadOnly = True
        Me.TextBox168.Size = New System.Drawing.Size(71, 20)
        Me.TextBox168.TabIndex = 156
        Me.TextBox168.Text = "10:00 - 11:00"
        Me.TextBox168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox92
        Me.CheckBox92.AutoSize = True
        Me.CheckBox92.Location = New System.Drawing.Point(79, 330)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox92.TabIndex = 172
        Me.CheckBox92.UseVisualStyleBackColor = True
        'TextBox169
        Me.TextBox169.Location = New System.Drawing.Point(5, 326)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.ReadOnly = True
        Me.TextBox169.Size = New System.Drawing.Size(71, 20)
        Me.TextBox169.TabIndex = 164
        Me.TextBox169.Text = "18:00 - 19:00"
        Me.TextBox169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox93
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.Location = New System.Drawing.Point(79, 357)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox93.TabIndex = 173
        Me.CheckBox93.UseVisualStyleBackColor = True
        'TextBox170
        Me.TextBox170.Location = New System.Drawing.Point(5, 144)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.ReadOnly = True
        Me.TextBox170.Size = New System.Drawing.Size(71, 20)
        Me.TextBox170.TabIndex = 157
        Me.TextBox170.Text = "11:00 - 12:00"
        Me.TextBox170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox94
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Location = New System.Drawing.Point(79, 381)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox94.TabIndex = 174
        Me.CheckBox94.UseVisualStyleBackColor = True
        'TextBox171
        Me.TextBox171.Location = New System.Drawing.Point(5, 300)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.ReadOnly = True
        Me.TextBox171.Size = New System.Drawing.Size(71, 20)
        Me.TextBox171.TabIndex = 163
        Me.TextBox171.Text = "17:00 - 18:00"
        Me.TextBox171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox95
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Location = New System.Drawing.Point(79, 407)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox95.TabIndex = 175
        Me.CheckBox95.UseVisualStyleBackColor = True
        'TextBox172
        Me.TextBox172.Location = New System.Drawing.Point(5, 170)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.ReadOnly = True
        Me.TextBox172.Size = New System.Drawing.Size(71, 20)
        Me.TextBox172.TabIndex = 158
        Me.TextBox172.Text = "12:00 - 13:00"
        Me.TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox96
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Location = New System.Drawing.Point(79, 434)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox96.TabIndex = 176
        Me.CheckBox96.UseVisualStyleBackColor = True
        'TextBox173
        Me.TextBox173.Location = New System.Drawing.Point(5, 274)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.ReadOnly = True
        Me.TextBox173.Size = New System.Drawing.Size(71, 20)
        Me.TextBox173.TabIndex = 162
        Me.TextBox173.Text = "16:00 - 17:00"
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox174
        Me.TextBox174.Location = New System.Drawing.Point(5, 222)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.ReadOnly = True
        Me.TextBox174.Size = New System.Drawing.Size(71, 20)
        Me.TextBox174.TabIndex = 160
        Me.TextBox174.Text = "14:00 - 15:00"
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox175
        Me.TextBox175.Location = New System.Drawing.Point(5, 248)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.ReadOnly = True
        Me.TextBox175.Size = New System.Drawing.Size(71, 20)
        Me.TextBox175.TabIndex = 161
        Me.TextBox175.Text = "15:00 - 16:00"
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Panel8
        Me.Panel8.Controls.Add(Me.CheckBox97)
        Me.Panel8.Controls.Add(Me.CheckBox98)
        Me.Panel8.Controls.Add(Me.TextBox176)
        Me.Panel8.Controls.Add(Me.CheckBox99)
        Me.Panel8.Controls.Add(Me.TextBox177)
        Me.Panel8.Controls.Add(Me.CheckBox100)
        Me.Panel8.Controls.Add(Me.TextBox178)
        Me.Panel8.Controls.Add(Me.CheckBox101)
        Me.Panel8.Controls.Add(Me.TextBox179)
        Me.Panel8.Controls.Add(Me.CheckBox102)
        Me.Panel8.Controls.Add(Me.TextBox180)
        Me.Panel8.Controls.Add(Me.CheckBox103)
        Me.Panel8.Controls.Add(Me.TextBox181)
        Me.Panel8.Controls.Add(Me.CheckBox104)
        Me.Panel8.Controls.Add(Me.TextBox182)
        Me.Panel8.Controls.Add(Me.CheckBox105)
        Me.Panel8.Controls.Add(Me.TextBox183)
        Me.Panel8.Controls.Add(Me.CheckBox106)
        Me.Panel8.Controls.Add(Me.TextBox184)
        Me.Panel8.Controls.Add(Me.CheckBox107)
        Me.Panel8.Controls.Add(Me.TextBox185)
        Me.Panel8.Controls.Add(Me.CheckBox108)
        Me.Panel8.Controls.Add(Me.TextBox186)
        Me.Panel8.Controls.Add(Me.CheckBox109)
        Me.Panel8.Controls.Add(Me.TextBox187)
        Me.Panel8.Controls.Add(Me.CheckBox110)
        Me.Panel8.Controls.Add(Me.TextBox188)
        Me.Panel8.Controls.Add(Me.CheckBox111)
        Me.Panel8.Controls.Add(Me.TextBox189)
        Me.Panel8.Controls.Add(Me.CheckBox112)
        Me.Panel8.Controls.Add(Me.TextBox190)
        Me.Panel8.Controls.Add(Me.TextBox191)
        Me.Panel8.Controls.Add(Me.TextBox192)
        Me.Panel8.Location = New System.Drawing.Point(660, 259)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(102, 459)
        Me.Panel8.TabIndex = 157
        'CheckBox97
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Location = New System.Drawing.Point(79, 44)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox97.TabIndex = 154
        Me.CheckBox97.UseVisualStyleBackColor = True
        'CheckBox98
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.Location = New System.Drawing.Point(79, 71)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox98.TabIndex = 154
        Me.CheckBox98.UseVisualStyleBackColor = True
        'TextBox176
        Me.TextBox176.Location = New System.Drawing.Point(5, 196)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.ReadOnly = True
        Me.TextBox176.Size = New System.Drawing.Size(71, 20)
        Me.TextBox176.TabIndex = 159
        Me.TextBox176.Text = "13:00 - 14:00"
        Me.TextBox176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox99
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.Location = New System.Drawing.Point(79, 96)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox99.TabIndex = 154
        Me.CheckBox99.UseVisualStyleBackColor = True
        'TextBox177
        Me.TextBox177.Location = New System.Drawing.Point(5, 430)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.ReadOnly = True
        Me.TextBox177.Size = New System.Drawing.Size(71, 20)
        Me.TextBox177.TabIndex = 168
        Me.TextBox177.Text = "22:00 - 00:00"
        Me.TextBox177.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox100
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Location = New System.Drawing.Point(79, 122)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox100.TabIndex = 154
        Me.CheckBox100.UseVisualStyleBackColor = True
        'TextBox178
        Me.TextBox178.Location = New System.Drawing.Point(3, 14)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(91, 20)
        Me.TextBox178.TabIndex = 152
        Me.TextBox178.Text = "Opening Sun"
        Me.TextBox178.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox101
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Location = New System.Drawing.Point(79, 147)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox101.TabIndex = 154
        Me.CheckBox101.UseVisualStyleBackColor = True
        'TextBox179
        Me.TextBox179.Location = New System.Drawing.Point(5, 40)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.ReadOnly = True
        Me.TextBox179.Size = New System.Drawing.Size(71, 20)
        Me.TextBox179.TabIndex = 153
        Me.TextBox179.Text = "07:00 - 08:00"
        Me.TextBox179.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox102
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Location = New System.Drawing.Point(79, 173)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox102.TabIndex = 154
        Me.CheckBox102.UseVisualStyleBackColor = True
        'TextBox180
        Me.TextBox180.Location = New System.Drawing.Point(5, 404)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.ReadOnly = True
        Me.TextBox180.Size = New System.Drawing.Size(71, 20)
        Me.TextBox180.TabIndex = 167
        Me.TextBox180.Text = "21:00 - 22:00"
        Me.TextBox180.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox103
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.Location = New System.Drawing.Point(79, 199)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox103.TabIndex = 154
        Me.CheckBox103.UseVisualStyleBackColor = True
        'TextBox181
        Me.TextBox181.Location = New System.Drawing.Point(5, 66)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.ReadOnly = True
        Me.TextBox181.Size = New System.Drawing.Size(71, 20)
        Me.TextBox181.TabIndex = 154
        Me.TextBox181.Text = "08:00 - 09:00"
        Me.TextBox181.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox104
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.Location = New System.Drawing.Point(79, 227)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox104.TabIndex = 154
        Me.CheckBox104.UseVisualStyleBackColor = True
        'TextBox182
        Me.TextBox182.Location = New System.Drawing.Point(5, 378)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.ReadOnly = True
        Me.TextBox182.Size = New System.Drawing.Size(71, 20)
        Me.TextBox182.TabIndex = 166
        Me.TextBox182.Text = "20:00 - 21:00"
        Me.TextBox182.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox105
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.Location = New System.Drawing.Point(79, 251)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox105.TabIndex = 169
        Me.CheckBox105.UseVisualStyleBackColor = True
        'TextBox183
        Me.TextBox183.Location = New System.Drawing.Point(5, 92)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.ReadOnly = True
        Me.TextBox183.Size = New System.Drawing.Size(71, 20)
        Me.TextBox183.TabIndex = 155
        Me.TextBox183.Text = "09:00 - 10:00"
        Me.TextBox183.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox106
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.Location = New System.Drawing.Point(79, 277)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox106.TabIndex = 170
        Me.CheckBox106.UseVisualStyleBackColor = True
        'TextBox184
        Me.TextBox184.Location = New System.Drawing.Point(5, 352)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.ReadOnly = True
        Me.TextBox184.Size = New System.Drawing.Size(71, 20)
        Me.TextBox184.TabIndex = 165
        Me.TextBox184.Text = "19:00 - 20:00"
        Me.TextBox184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox107
        Me.CheckBox107.AutoSize = True
        Me.CheckBox107.Location = New System.Drawing.Point(79, 303)
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox107.TabIndex = 171
        Me.CheckBox107.UseVisualStyleBackColor = True
        'TextBox185
        Me.TextBox185.Location = New System.Drawing.Point(5, 118)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.ReadOnly = True
        Me.TextBox185.Size = New System.Drawing.Size(71, 20)
        Me.TextBox185.TabIndex = 156
        Me.TextBox185.Text = "10:00 - 11:00"
        Me.TextBox185.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox108
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Location = New System.Drawing.Point(79, 329)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox108.TabIndex = 172
        Me.CheckBox108.UseVisualStyleBackColor = True
        'TextBox186
        Me.TextBox186.Location = New System.Drawing.Point(5, 326)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.ReadOnly = True
        Me.TextBox186.Size = New System.Drawing.Size(71, 20)
        Me.TextBox186.TabIndex = 164
        Me.TextBox186.Text = "18:00 - 19:00"
        Me.TextBox186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox109
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Location = New System.Drawing.Point(79, 357)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox109.TabIndex = 173
        Me.CheckBox109.UseVisualStyleBackColor = True
        'TextBox187
        Me.TextBox187.Location = New System.Drawing.Point(5, 144)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.ReadOnly = True
        Me.TextBox187.Size = New System.Drawing.Size(71, 20)
        Me.TextBox187.TabIndex = 157
        Me.TextBox187.Text = "11:00 - 12:00"
        Me.TextBox187.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox110
        Me.CheckBox110.AutoSize = True
        Me.CheckBox110.Location = New System.Drawing.Point(79, 381)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox110.TabIndex = 174
        Me.CheckBox110.UseVisualStyleBackColor = True
        'TextBox188
        Me.TextBox188.Location = New System.Drawing.Point(5, 300)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.ReadOnly = True
        Me.TextBox188.Size = New System.Drawing.Size(71, 20)
        Me.TextBox188.TabIndex = 163
        Me.TextBox188.Text = "17:00 - 18:00"
        Me.TextBox188.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox111
        Me.CheckBox111.AutoSize = True
        Me.CheckBox111.Location = New System.Drawing.Point(79, 407)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox111.TabIndex = 175
        Me.CheckBox111.UseVisualStyleBackColor = True
        'TextBox189
        Me.TextBox189.Location = New System.Drawing.Point(5, 170)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.ReadOnly = True
        Me.TextBox189.Size = New System.Drawing.Size(71, 20)
        Me.TextBox189.TabIndex = 158
        Me.TextBox189.Text = "12:00 - 13:00"
        Me.TextBox189.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'CheckBox112
        Me.CheckBox112.AutoSize = True
        Me.CheckBox112.Location = New System.Drawing.Point(79, 433)
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox112.TabIndex = 176
        Me.CheckBox112.UseVisualStyleBackColor = True
        'TextBox190
        Me.TextBox190.Location = New System.Drawing.Point(5, 274)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.ReadOnly = True
        Me.TextBox190.Size = New System.Drawing.Size(71, 20)
        Me.TextBox190.TabIndex = 162
        Me.TextBox190.Text = "16:00 - 17:00"
        Me.TextBox190.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox191
        Me.TextBox191.Location = New System.Drawing.Point(5, 222)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.ReadOnly = True
        Me.TextBox191.Size = New System.Drawing.Size(71, 20)
        Me.TextBox191.TabIndex = 160
        Me.TextBox191.Text = "14:00 - 15:00"
        Me.TextBox191.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TextBox192
        Me.TextBox192.Location = New System.Drawing.Point(5, 248)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.ReadOnly = True
        Me.TextBox192.Size = New System.Drawing.Size(71, 20)
        Me.TextBox192.TabIndex = 161
        Me.TextBox192.Text = "15:00 - 16:00"
        Me.TextBox192.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Form5
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.BackgroundImage = My.Resources.Resources.greentest
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Barbershop - Till button configuration"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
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
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox126 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox67 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox68 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox69 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox70 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox71 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox147 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox72 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox73 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox74 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox75 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox76 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox77 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox78 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox79 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox

    Friend WithEvents CheckBox80 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox81 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox82 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox83 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox160 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox84 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox161 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox85 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox162 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox86 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox163 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox87 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox164 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox88 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox165 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox89 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox166 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox90 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox167 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox91 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox168 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox92 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox169 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox93 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox170 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox94 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox171 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox95 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox172 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox96 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox173 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox174 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox97 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox98 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox176 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox99 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox177 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox100 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox178 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox101 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox179 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox102 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox180 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox103 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox181 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox104 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox182 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox105 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox183 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox106 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox184 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox107 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox185 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox108 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox186 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox109 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox187 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox110 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox188 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox111 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox189 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox112 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox190 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox191 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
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
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
End Class
