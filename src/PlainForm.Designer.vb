<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Red
        Me.Button11.Image = Global.BarberShop.My.Resources.Resources.exit4
        Me.Button11.Location = New System.Drawing.Point(884, 651)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(112, 66)
        Me.Button11.TabIndex = 0
        Me.Button11.UseVisualStyleBackColor = False
        '
        'PlainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.Button11)
        Me.Name = "PlainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Barbershop"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button11 As System.Windows.Forms.Button
End Class
