<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form16
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'The key buttons have no art, so each is captioned with its character and laid out in rows.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Dim keys As String = "1234567890QWERTYUIOPASDFGHJKLZXCVBNM"
        For k As Integer = 0 To keys.Length - 1
            Me.AddKey(keys.Substring(k, 1), keys.Substring(k, 1), 12 + (k Mod 10) * 82, 12 + (k \ 10) * 62, 76)
        Next
        Me.AddKey("Space", " ", 176, 260, 322)
        Me.AddKey("Backspace", "{BACKSPACE}", 504, 260, 158)
        Me.AddKey("Enter", "{ENTER}", 668, 260, 158)
        Me.Button13 = New System.Windows.Forms.Button()
        '
        'Button13
        '
        Me.Button13.BackgroundImage = Global.BarberShop.My.Resources.Resources.close
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Location = New System.Drawing.Point(12, 260)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(158, 50)
        Me.Button13.Text = "Close"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Form16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(838, 322)
        Me.Controls.Add(Me.Button13)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form16"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Barbershop - Keyboard"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

    Private Sub AddKey(caption As String, sent As String, x As Integer, y As Integer, width As Integer)
        Dim key As New System.Windows.Forms.Button()
        key.Location = New System.Drawing.Point(x, y)
        key.Name = "Key" & caption
        key.Size = New System.Drawing.Size(width, 50)
        key.Tag = sent
        key.Text = caption
        key.UseVisualStyleBackColor = True
        AddHandler key.Click, AddressOf Key_Click
        Me.Controls.Add(key)
    End Sub
    Friend WithEvents Button13 As System.Windows.Forms.Button
End Class
