Public Class AboutBox1

    ''' <summary>
    ''' The program's name and version are those of Form1's title, and the site is the one that
    ''' Form1's Label8 shows.
    ''' </summary>
    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = Form1.Text
        Label2.Text = Form1.Label8.Text
    End Sub
End Class
