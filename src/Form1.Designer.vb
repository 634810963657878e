<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.CheckNetConnection = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.UpdateTotalSales = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.ShutdownPC = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox2
        '
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2.Location = New System.Drawing.Point(341, 65)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(309, 20)
        Me.TextBox2.TabIndex = 21
        Me.TextBox2.Text = "Menu Screen"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckNetConnection
        '
        Me.CheckNetConnection.Enabled = True
        Me.CheckNetConnection.Interval = 1000
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button19)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Location = New System.Drawing.Point(38, 117)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(248, 505)
        Me.Panel1.TabIndex = 27
        '
        'Button19
        '
        Me.Button19.BackgroundImage = My.Resources.Resources.NOTEPAD1
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.Location = New System.Drawing.Point(44, 290)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(151, 41)
        Me.Button19.TabIndex = 39
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.BackgroundImage = My.Resources.Resources.SPC1
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button18.Location = New System.Drawing.Point(44, 437)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(151, 49)
        Me.Button18.TabIndex = 30
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Image = My.Resources.Resources.NOSALE1
        Me.Button13.Location = New System.Drawing.Point(44, 242)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(151, 38)
        Me.Button13.TabIndex = 37
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Visible = False
        '
        'Button10
        '
        Me.Button10.BackgroundImage = My.Resources.Resources.CASHDROP1
        Me.Button10.Location = New System.Drawing.Point(44, 390)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(151, 41)
        Me.Button10.TabIndex = 24
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.STOCKDELIVERY1
        Me.Button8.Location = New System.Drawing.Point(44, 340)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(151, 41)
        Me.Button8.TabIndex = 16
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.BackgroundImage = My.Resources.Resources.LOGIN1
        Me.Button15.Location = New System.Drawing.Point(44, 141)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(151, 41)
        Me.Button15.TabIndex = 27
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.SALE1
        Me.Button1.Location = New System.Drawing.Point(44, 192)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(151, 41)
        Me.Button1.TabIndex = 22
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.tillfinal
        Me.Button2.Location = New System.Drawing.Point(70, 30)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(101, 90)
        Me.Button2.TabIndex = 23
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Button12)
        Me.Panel2.Location = New System.Drawing.Point(361, 117)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(270, 505)
        Me.Panel2.TabIndex = 28
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.customers
        Me.Button3.Location = New System.Drawing.Point(84, 31)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(102, 90)
        Me.Button3.TabIndex = 24
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Lime
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Image = My.Resources.Resources.NEWCUSTOMER1
        Me.Button6.Location = New System.Drawing.Point(56, 141)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(151, 41)
        Me.Button6.TabIndex = 10
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Lime
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Image = My.Resources.Resources.EDITCUSTOMER2
        Me.Button12.Location = New System.Drawing.Point(56, 190)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(151, 41)
        Me.Button12.TabIndex = 20
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.Button17)
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Panel3.Location = New System.Drawing.Point(730, 117)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(264, 505)
        Me.Panel3.TabIndex = 29
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.REPORTBUG
        Me.Button4.Location = New System.Drawing.Point(58, 194)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(151, 39)
        Me.Button4.TabIndex = 130
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.BackgroundImage = My.Resources.Resources.managermenu
        Me.Button17.Location = New System.Drawing.Point(58, 141)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(151, 39)
        Me.Button17.TabIndex = 129
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.sets
        Me.Button5.Location = New System.Drawing.Point(83, 30)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(102, 90)
        Me.Button5.TabIndex = 25
        Me.Button5.UseVisualStyleBackColor = True
        '
        'UpdateTotalSales
        '
        Me.UpdateTotalSales.Enabled = True
        Me.UpdateTotalSales.Interval = 5000
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(926, 11)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(68, 20)
        Me.TextBox4.TabIndex = 33
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(820, 11)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 34
        Me.TextBox5.Text = "Software version #"
        '
        'ShutdownPC
        '
        Me.ShutdownPC.Enabled = True
        Me.ShutdownPC.Interval = 300000
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(820, 37)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 35
        Me.TextBox6.Text = "Store number #"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(926, 37)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(68, 20)
        Me.TextBox7.TabIndex = 36
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(12, 698)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(64, 20)
        Me.TextBox3.TabIndex = 31
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources.POSimage
        Me.Button7.Location = New System.Drawing.Point(373, 12)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(245, 34)
        Me.Button7.TabIndex = 26
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Red
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Image = My.Resources.Resources.exit4
        Me.Button11.Location = New System.Drawing.Point(884, 652)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(112, 66)
        Me.Button11.TabIndex = 19
        Me.Button11.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(820, 63)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 37
        Me.TextBox1.Text = "Licenced Until"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(926, 63)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(68, 20)
        Me.TextBox8.TabIndex = 38
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGreen
        Me.BackgroundImage = My.Resources.Resources.smallback
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(1024, 768)
        Me.MinimumSize = New System.Drawing.Size(1024, 768)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Barbershop"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents CheckNetConnection As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents UpdateTotalSales As System.Windows.Forms.Timer
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ShutdownPC As System.Windows.Forms.Timer
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button

End Class
