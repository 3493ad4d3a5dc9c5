<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(8, 8)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(476, 300)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "Thread Title: the title, with a colour and a font size from 1 to 7." & Global.Microsoft.VisualBasic.ControlChars.CrLf & _
            "Cover: the URL of the cover image; untick Enabled? to leave the cover out." & Global.Microsoft.VisualBasic.ControlChars.CrLf & _
            "Icon Set: pick one of four sets of header images. Without one, the information, download links and password are left out." & Global.Microsoft.VisualBasic.ControlChars.CrLf & _
            "Information: the text about the release; Paste Info puts the clipboard's text here, and [CODE]? puts it in a code box." & Global.Microsoft.VisualBasic.ControlChars.CrLf & _
            "Screenshots: up to three image URLs." & Global.Microsoft.VisualBasic.ControlChars.CrLf & _
            "Download Links: the links, each on its own line; Paste Links puts the clipboard's text here." & Global.Microsoft.VisualBasic.ControlChars.CrLf & _
            "Password: tick Enabled? to add the password." & Global.Microsoft.VisualBasic.ControlChars.CrLf & _
            "Additional Comments: the closing words, with a colour, a font size from 1 to 7 and Bold?." & Global.Microsoft.VisualBasic.ControlChars.CrLf & _
            "Generate: writes the post into a new window; copy it from there into a new thread." & Global.Microsoft.VisualBasic.ControlChars.CrLf & _
            "Clear All: empties the text fields and keeps colours, sizes and ticks."
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(365, 314)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(119, 24)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Dialog1
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 346)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Instructions"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
