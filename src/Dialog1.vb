''' <summary>
''' The Instructions dialog: a read-only text on how to use Form1, closed by its OK button.
''' </summary>
Public Class Dialog1

End Class
