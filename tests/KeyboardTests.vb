''' <summary>
''' Drives the on-screen keyboard Form16, opened from the access-code screen Form10. DoEvents runs
''' after each key click so that SendKeys reaches Form10's box, and the close button then hides the
''' keyboard.
''' </summary>
Public Class KeyboardTests
    <Fact>
    Public Sub KeysTypeIntoTheAccessCodeBoxAndCloseShutsTheKeyboard()
        Dim typed As String = Nothing
        Act(Sub()
                With BarberShop.My.MyProject.Forms
                    .Form1.Show()
                    .Form1.Button17.PerformClick()
                    .Form10.TextBox1.Focus()
                    .Form10.Button9.PerformClick()
                    Assert.True(.Form16.Visible)
                    For Each key In {"KeyA", "KeyB", "Key7", "KeySpace", "KeyC", "KeyBackspace"}
                        CType(.Form16.Controls(key), Button).PerformClick()
                        For i = 1 To 5
                            Application.DoEvents()
                        Next
                    Next
                    typed = .Form10.TextBox1.Text
                    .Form16.Button13.PerformClick()
                    Assert.False(.Form16.Visible)
                    .Form10.Button2.PerformClick()
                End With
            End Sub)
        ' A, B, 7 and space type "AB7 "; C adds a C, and Backspace removes it again.
        Assert.Equal("AB7 ", typed)
    End Sub
End Class
