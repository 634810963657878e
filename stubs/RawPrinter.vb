' STAND-IN for the receipt printer and its cash drawer (a device this machine lacks).
' PrintRaw appends the bytes it is sent to a file named after the printer in the working folder.
Public Class RawPrinter
    Public Shared Sub PrintRaw(printerName As String, text As String)
        Dim bytes() As Byte = System.Text.Encoding.GetEncoding(28591).GetBytes(text)
        Using f As New System.IO.FileStream(printerName, System.IO.FileMode.Append)
            f.Write(bytes, 0, bytes.Length)
        End Using
    End Sub
End Class
