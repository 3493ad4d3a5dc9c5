''' <summary>
''' The preview window: Form1's Generate writes the post into RichTextBox2, and Label1 tells the
''' user to copy it into a new thread.
''' </summary>
Public Class Form2

End Class
