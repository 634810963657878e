<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
    Inherits PlainForm

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(140, 280)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(220, 120)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Store Configuration"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(394, 280)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(220, 120)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Profit Calculator"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(648, 280)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(220, 120)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Staff Files"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Form9
        '
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Name = "Form9"
        Me.Text = "Barbershop - Manager Menu"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
