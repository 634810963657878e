' The Report bug screen, opened from Form1's menu: the first commit holds nothing of what it shows.
Public Class Form23
    Inherits PlainForm
End Class
