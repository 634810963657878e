' The Sale screen, opened from Form1's menu: the first commit holds nothing of what it shows.
Public Class Form2
    Inherits PlainForm
End Class
