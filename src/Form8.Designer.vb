<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
    Me.Button7 = New System.Windows.Forms.Button()
    Me.Button13 = New System.Windows.Forms.Button()
    Me.Button3 = New System.Windows.Forms.Button()
    Me.TextBox1 = New System.Windows.Forms.TextBox()
    Me.TextBox2 = New System.Windows.Forms.TextBox()
    Me.Button16 = New System.Windows.Forms.Button()
    Me.Button19 = New System.Windows.Forms.Button()
    Me.Button18 = New System.Windows.Forms.Button()
    Me.Button17 = New System.Windows.Forms.Button()
    Me.TextBox4 = New System.Windows.Forms.TextBox()
    Me.TextBox6 = New System.Windows.Forms.TextBox()
    Me.TextBox5 = New System.Windows.Forms.TextBox()
    Me.Button38 = New System.Windows.Forms.Button()
    Me.SuspendLayout()
    '
    'Button7
    '
    Me.Button7.Image = My.Resources.Resources.POSimage
    Me.Button7.Location = New System.Drawing.Point(373, 12)
    Me.Button7.Name = "Button7"
    Me.Button7.Size = New System.Drawing.Size(245, 34)
    Me.Button7.TabIndex = 27
    Me.Button7.UseVisualStyleBackColor = True
    '
    'Button13
    '
    Me.Button13.Image = My.Resources.Resources.nosale
    Me.Button13.Location = New System.Drawing.Point(434, 246)
    Me.Button13.Name = "Button13"
    Me.Button13.Size = New System.Drawing.Size(151, 38)
    Me.Button13.TabIndex = 38
    Me.Button13.UseVisualStyleBackColor = True
    '
    'Button3
    '
    Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Button3.Image = My.Resources.Resources.exit4
    Me.Button3.Location = New System.Drawing.Point(883, 653)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(113, 64)
    Me.Button3.TabIndex = 39
    Me.Button3.UseVisualStyleBackColor = True
    '
    'TextBox1
    '
    Me.TextBox1.Location = New System.Drawing.Point(395, 208)
    Me.TextBox1.MaxLength = 300
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Size = New System.Drawing.Size(307, 20)
    Me.TextBox1.TabIndex = 40
    '
    'TextBox2
    '
    Me.TextBox2.Location = New System.Drawing.Point(282, 208)
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Size = New System.Drawing.Size(107, 20)
    Me.TextBox2.TabIndex = 41
    Me.TextBox2.Text = "Reason for No Sale:"
    '
    'Button16
    '
    Me.Button16.Location = New System.Drawing.Point(21, 643)
    Me.Button16.Name = "Button16"
    Me.Button16.Size = New System.Drawing.Size(156, 75)
    Me.Button16.TabIndex = 42
    Me.Button16.Text = "Button16"
    Me.Button16.UseVisualStyleBackColor = True
    '
    'Button19
    '
    Me.Button19.Location = New System.Drawing.Point(568, 643)
    Me.Button19.Name = "Button19"
    Me.Button19.Size = New System.Drawing.Size(156, 75)
    Me.Button19.TabIndex = 45
    Me.Button19.Text = "Button19"
    Me.Button19.UseVisualStyleBackColor = True
    '
    'Button18
    '
    Me.Button18.Location = New System.Drawing.Point(389, 643)
    Me.Button18.Name = "Button18"
    Me.Button18.Size = New System.Drawing.Size(156, 75)
    Me.Button18.TabIndex = 44
    Me.Button18.Text = "Button18"
    Me.Button18.UseVisualStyleBackColor = True
    '
    'Button17
    '
    Me.Button17.Location = New System.Drawing.Point(200, 643)
    Me.Button17.Name = "Button17"
    Me.Button17.Size = New System.Drawing.Size(156, 75)
    Me.Button17.TabIndex = 43
    Me.Button17.Text = "Button17"
    Me.Button17.UseVisualStyleBackColor = True
    '
    'TextBox4
    '
    Me.TextBox4.Location = New System.Drawing.Point(332, 607)
    Me.TextBox4.Name = "TextBox4"
    Me.TextBox4.Size = New System.Drawing.Size(221, 20)
    Me.TextBox4.TabIndex = 48
    Me.TextBox4.Text = "then select your name from the boxes below."
    '
    'TextBox6
    '
    Me.TextBox6.Location = New System.Drawing.Point(211, 607)
    Me.TextBox6.Name = "TextBox6"
    Me.TextBox6.Size = New System.Drawing.Size(115, 20)
    Me.TextBox6.TabIndex = 47
    '
    'TextBox5
    '
    Me.TextBox5.Location = New System.Drawing.Point(21, 607)
    Me.TextBox5.Name = "TextBox5"
    Me.TextBox5.Size = New System.Drawing.Size(184, 20)
    Me.TextBox5.TabIndex = 46
    Me.TextBox5.Text = "Please enter your password here >>>"
    '
    'Button38
    '
    Me.Button38.BackgroundImage = My.Resources.Resources.keypadsmall
    Me.Button38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Button38.Location = New System.Drawing.Point(944, 12)
    Me.Button38.Name = "Button38"
    Me.Button38.Size = New System.Drawing.Size(52, 52)
    Me.Button38.TabIndex = 49
    Me.Button38.UseVisualStyleBackColor = True
    '
    'Form8
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.LightGreen
    Me.BackgroundImage = My.Resources.Resources.smallback
    Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.ClientSize = New System.Drawing.Size(1008, 729)
    Me.Controls.Add(Me.Button38)
    Me.Controls.Add(Me.TextBox4)
    Me.Controls.Add(Me.TextBox6)
    Me.Controls.Add(Me.TextBox5)
    Me.Controls.Add(Me.Button19)
    Me.Controls.Add(Me.Button18)
    Me.Controls.Add(Me.Button17)
    Me.Controls.Add(Me.Button16)
    Me.Controls.Add(Me.TextBox2)
    Me.Controls.Add(Me.TextBox1)
    Me.Controls.Add(Me.Button3)
    Me.Controls.Add(Me.Button13)
    Me.Controls.Add(Me.Button7)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "Form8"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Barbershop - NoSale"
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button38 As System.Windows.Forms.Button
End Class
