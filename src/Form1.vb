''' <summary>
''' Builds a forum-style markup post from the inputs on this form and shows it in Form2's
''' RichTextBox2. Button1's handler clears that box, then writes the sections in a fixed order: a
''' sized, bold title with an optional colour, an optional cover image, the RichTextBox1 text, up to
''' three image URLs, download links, an optional TextBox6 block, and a final sized text block.
''' Which header image comes before each section depends on which of Form4's four radio buttons is
''' checked. Form4 is read through its default instance, so its choice must be set before
''' generating. The other buttons open Form4, AboutBox1 and Dialog1, paste clipboard text, clear the
''' inputs, or close the form.
''' </summary>
Public Class Form1


    ''' <summary>
    ''' The result is built from AppendText calls, so the order of the If blocks is the order of the
    ''' sections in the output. Only the title assigns Text outright, which is safe because the box
    ''' was cleared first. Comparisons such as NumericUpDown1.Text &lt;= 0 depend on late binding
    ''' converting the text to a number.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form2.RichTextBox2.Clear()
        Form2.Show()
        Form2.Focus()
        ' The range checks run after Form2 is already shown. For example, a text of "9" shows the
        ' max message here and is reset to "2" a few steps later.
        If NumericUpDown1.Text <= 0 Then
            MessageBox.Show("The Font size is min 1 and max 7.")
        End If
        If NumericUpDown1.Text > 7 Then
            MessageBox.Show("The Font size is max 7 and min 1.")
        End If
        ' Replacing an out-of-range title size with "2" keeps the SIZE tag within 1 to 7.
        ' NumericUpDown2 only gets a message below and keeps its value.
        If NumericUpDown1.Text <= 0 Or NumericUpDown1.Text > 7 Then
            NumericUpDown1.Text = "2"
        End If
        If NumericUpDown2.Text <= 0 Then
            MessageBox.Show("The Font size is min 1 and max 7.")
        ElseIf NumericUpDown2.Text > 7 Then
            MessageBox.Show("The Font size is max 7 and min 1.")
        End If
        ' The limits are set only after the checks above. Any value entered before this first
        ' click is therefore handled by the messages and reset, not by the control.
        NumericUpDown1.Minimum = 1
        NumericUpDown1.Maximum = 7
        NumericUpDown2.Minimum = 1
        NumericUpDown2.Maximum = 7
        ' The placeholder counts as no selection. Both the placeholder and an empty text end up as
        ' "Default", which the title code reads as "leave out the COLOR tag".
        If ComboBox1.Text = "Select Color..." Then
            MessageBox.Show("You didn't select any color, default color has been selected.")
        End If
        If ComboBox1.Text = "Select Color..." Then
            ComboBox1.Text = "Default"
        End If
        If ComboBox1.Text = "" Then
            ComboBox1.Text = "Default"
        End If
        ' With TextBox1 "Hi", size 3 and "Default", the box becomes "[SIZE=3][B]Hi" followed by
        ' the closing tags. A colour such as "Red" adds a COLOR tag around it. An empty title
        ' leaves the box empty, so later sections start with their own line breaks.
        If TextBox1.Text <> "" And ComboBox1.Text = "Default" Then
            Form2.RichTextBox2.Text = "[SIZE=" & NumericUpDown1.Text & "][B]" & TextBox1.Text + "[/SIZE][/B]"
        ElseIf TextBox1.Text <> "" Then
            Form2.RichTextBox2.Text = "[COLOR=" & ComboBox1.Text & "][SIZE=" & NumericUpDown1.Text & "][B]" & TextBox1.Text + "[/SIZE][/B][/COLOR]"
        End If
        ' The cover needs CheckBox2 to be checked. If it is checked but the URL is empty, only a
        ' warning is shown and nothing is appended.
        If CheckBox2.Checked = True And TextBox2.Text <> "" Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & "[IMG]" & TextBox2.Text & "[/IMG]")
        ElseIf CheckBox2.Checked = True And TextBox2.Text = "" Then
            MessageBox.Show("You have choosen to use a Cover, please provide the URL to image.")
        End If
        ' Each of the four radio buttons pairs a different header image with the RichTextBox1
        ' text. CheckBox1 decides whether that text is wrapped in CODE tags. If no radio button is
        ' checked, this text is not written at all.
        If RichTextBox1.Text <> "" And CheckBox1.Checked = True And Form4.RadioButton1.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & "[IMG]http://i29.tinypic.com/x3imgi.png[/IMG]" & ControlChars.CrLf & "[CODE]" & RichTextBox1.Text & "[/CODE]")
        ElseIf RichTextBox1.Text <> "" And Form4.RadioButton1.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & "[IMG]http://i29.tinypic.com/x3imgi.png[/IMG]" & ControlChars.CrLf & RichTextBox1.Text & ControlChars.CrLf)
        End If
        If RichTextBox1.Text <> "" And CheckBox1.Checked = True And Form4.RadioButton2.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & "[IMG]http://i29.tinypic.com/95qwl0.png[/IMG]" & ControlChars.CrLf & "[CODE]" & RichTextBox1.Text & "[/CODE]")
        ElseIf RichTextBox1.Text <> "" And Form4.RadioButton2.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & "[IMG]http://i29.tinypic.com/95qwl0.png[/IMG]" & ControlChars.CrLf & RichTextBox1.Text & ControlChars.CrLf)
        End If
        If RichTextBox1.Text <> "" And CheckBox1.Checked = True And Form4.RadioButton3.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & "[IMG]http://i47.tinypic.com/rbjt5g.png[/IMG]" & ControlChars.CrLf & "[CODE]" & RichTextBox1.Text & "[/CODE]")
        ElseIf RichTextBox1.Text <> "" And Form4.RadioButton3.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & "[IMG]http://i47.tinypic.com/rbjt5g.png[/IMG]" & ControlChars.CrLf & RichTextBox1.Text & ControlChars.CrLf)
        End If
        If RichTextBox1.Text <> "" And CheckBox1.Checked = True And Form4.RadioButton4.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & "[IMG]http://i36.tinypic.com/339um3b.png[/IMG]" & ControlChars.CrLf & "[CODE]" & RichTextBox1.Text & "[/CODE]")
        ElseIf RichTextBox1.Text <> "" And Form4.RadioButton4.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & "[IMG]http://i36.tinypic.com/339um3b.png[/IMG]" & ControlChars.CrLf & RichTextBox1.Text & ControlChars.CrLf)
        End If
        ' A single header image is added when any of the three image fields has text, before the
        ' images themselves.
        If (TextBox3.Text <> "" Or TextBox4.Text <> "" Or TextBox5.Text <> "") And Form4.RadioButton1.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & "[IMG]http://i19.tinypic.com/4ys0q3o.png[/IMG]" & ControlChars.CrLf)
        End If
        If (TextBox3.Text <> "" Or TextBox4.Text <> "" Or TextBox5.Text <> "") And Form4.RadioButton2.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & "[IMG]http://i26.tinypic.com/ne70rc.png[/IMG]" & ControlChars.CrLf)
        End If
        If (TextBox3.Text <> "" Or TextBox4.Text <> "" Or TextBox5.Text <> "") And Form4.RadioButton3.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & "[IMG]http://i50.tinypic.com/25in2w2.png[/IMG]" & ControlChars.CrLf)
        End If
        If (TextBox3.Text <> "" Or TextBox4.Text <> "" Or TextBox5.Text <> "") And Form4.RadioButton4.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & "[IMG]http://i33.tinypic.com/20ifa4m.png[/IMG]" & ControlChars.CrLf)
        End If
        ' Each non-empty URL becomes its own IMG line ending in a line break, in the order
        ' TextBox3, TextBox4, TextBox5.
        If TextBox3.Text <> "" Then
            Form2.RichTextBox2.AppendText("[IMG]" & TextBox3.Text + "[/IMG]" + ControlChars.CrLf)
        End If
        If TextBox4.Text <> "" Then
            Form2.RichTextBox2.AppendText("[IMG]" & TextBox4.Text + "[/IMG]" + ControlChars.CrLf)
        ElseIf TextBox3.Text = "" And TextBox4.Text <> "" Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & "[IMG]" & TextBox4.Text + "[/IMG]")
        End If

        If TextBox5.Text <> "" Then
            Form2.RichTextBox2.AppendText("[IMG]" & TextBox5.Text + "[/IMG]" + ControlChars.CrLf)
        ElseIf TextBox4.Text = "" And TextBox5.Text <> "" Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & "[IMG]" & TextBox5.Text + "[/IMG]")
        End If
        ' When a radio button is checked and RichTextBox3 is empty, only a message appears.
        ' Otherwise the links go inside CODE tags under that style's header image. With no radio
        ' button checked, neither happens and no message is shown.
        If RichTextBox3.Text = "" And Form4.RadioButton1.Checked = True Then
            MessageBox.Show("Please provide Download Links!")
        ElseIf Form4.RadioButton1.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & "[IMG]http://i26.tinypic.com/96cjee.jpg[/IMG]" & ControlChars.CrLf & "[CODE]" & RichTextBox3.Text & "[/CODE]")
        End If
        If RichTextBox3.Text = "" And Form4.RadioButton2.Checked = True Then
            MessageBox.Show("Please provide Download Links!")
        ElseIf Form4.RadioButton2.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & "[IMG]http://i31.tinypic.com/o55ez6.png[/IMG]" & ControlChars.CrLf & "[CODE]" & RichTextBox3.Text & "[/CODE]")
        End If
        If RichTextBox3.Text = "" And Form4.RadioButton3.Checked = True Then
            MessageBox.Show("Please provide Download Links!")
        ElseIf Form4.RadioButton3.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & "[IMG]http://i46.tinypic.com/dnhsmo.png[/IMG]" & ControlChars.CrLf & "[CODE]" & RichTextBox3.Text & "[/CODE]")
        End If
        If RichTextBox3.Text = "" And Form4.RadioButton4.Checked = True Then
            MessageBox.Show("Please provide Download Links!")
        ElseIf Form4.RadioButton4.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & "[IMG]http://i33.tinypic.com/23uvonn.png[/IMG]" & ControlChars.CrLf & "[CODE]" & RichTextBox3.Text & "[/CODE]")
        End If
        ' With CheckBox4 checked, the TextBox6 block is appended even when TextBox6 is empty,
        ' giving an empty CODE pair under the header image.
        If CheckBox4.Checked = True And Form4.RadioButton1.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & "[IMG]http://i26.tinypic.com/2zjg9p1.png[/IMG]" & ControlChars.CrLf & "[CODE]" & TextBox6.Text & "[/CODE]")
        End If
        If CheckBox4.Checked = True And Form4.RadioButton2.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & "[IMG]http://i32.tinypic.com/rbi5mt.png[/IMG]" & ControlChars.CrLf & "[CODE]" & TextBox6.Text & "[/CODE]")
        End If
        If CheckBox4.Checked = True And Form4.RadioButton3.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & "[IMG]http://i47.tinypic.com/16ivdkw.png[/IMG]" & ControlChars.CrLf & "[CODE]" & TextBox6.Text & "[/CODE]")
        End If
        If CheckBox4.Checked = True And Form4.RadioButton4.Checked = True Then
            Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & "[IMG]http://i35.tinypic.com/2cdidj4.png[/IMG]" & ControlChars.CrLf & "[CODE]" & TextBox6.Text & "[/CODE]")
        End If
        ' The warning appears only when ComboBox1 is not "Default". Either way, the placeholder
        ' and an empty text become "Default" below, and the final block then leaves out the COLOR
        ' tag.
        If ComboBox2.Text = "Select Color..." AndAlso ComboBox1.Text <> "Default" Then
            MessageBox.Show("You didn't select any color, default color has been selected.")
        End If
        If ComboBox2.Text = "Select Color..." Then
            ComboBox2.Text = "Default"
        End If
        If ComboBox2.Text = "" Then
            ComboBox2.Text = "Default"
        End If
        If NumericUpDown2.Text <= 0 And NumericUpDown2.TextAlign > 7 AndAlso (NumericUpDown2.Text <> "7" And NumericUpDown2.TextAlign <> HorizontalAlignment.Right) Then
            MessageBox.Show("Size range hast to be min. 1 and max. 7!")
        End If
            ' The four branches cover bold or not with a colour or "Default". Three line breaks
            ' separate the comments from the previous section.
            If CheckBox3.Checked = True And RichTextBox4.Text <> "" And ComboBox2.Text = "Default" Then
                ' The Checked test and the CheckState.Unchecked test are exclusive only while the
                ' box cannot show the indeterminate state. An indeterminate CheckBox3 would match
                ' none of the four branches.
                Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & "[SIZE=" & NumericUpDown2.Text & "][B]" & RichTextBox4.Text + "[/SIZE][/B]")
            End If
            If CheckBox3.Checked = True And RichTextBox4.Text <> "" And ComboBox2.Text <> "Default" Then
                Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & "[COLOR=" & ComboBox2.Text & "][SIZE=" & NumericUpDown2.Text & "][B]" & RichTextBox4.Text + "[/COLOR][/SIZE][/B]")
            End If
            If CheckBox3.CheckState = CheckState.Unchecked And RichTextBox4.Text <> "" And ComboBox2.Text <> "Default" Then
                Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & "[COLOR=" & ComboBox2.Text & "][SIZE=" & NumericUpDown2.Text & "]" & RichTextBox4.Text + "[/SIZE][/COLOR]")
            End If
            If CheckBox3.CheckState = CheckState.Unchecked And RichTextBox4.Text <> "" And ComboBox2.Text = "Default" Then
                Form2.RichTextBox2.AppendText(ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & "[SIZE=" & NumericUpDown2.Text & "]" & RichTextBox4.Text + "[/SIZE]")
            End If

        ' TextBox7 is cleared before writing, so repeated clicks do not stack the message.
        TextBox7.Clear()
            TextBox7.AppendText(" *Thank you for using vBTM v0.3*")
            ' An empty box at this point means no branch above produced output. The fixed notice
            ' takes its place.
            If Form2.RichTextBox2.Text = "" Then
                Form2.RichTextBox2.AppendText("You didn't enter any text for the variables, please go back and try again.")
            End If
            ' Label1 on Form2 is hidden exactly when the whole output is that notice, and shown
            ' for any real output.
            If Form2.RichTextBox2.Text = "You didn't enter any text for the variables, please go back and try again." Then
                Form2.Label1.Visible = False
            End If
            If Form2.RichTextBox2.Text <> "You didn't enter any text for the variables, please go back and try again." Then
                Form2.Label1.Visible = True
            End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' SelectAll before Paste makes the clipboard text replace the whole contents instead of
        ' being inserted at the caret.
        RichTextBox3.SelectAll()
        RichTextBox3.Paste()
    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Same replace-all paste as Button5, here for the RichTextBox1 text.
        RichTextBox1.SelectAll()
        RichTextBox1.Paste()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Modal, so this form waits until the about box is closed.
        AboutBox1.ShowDialog()
    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Opened modeless, so Form4 can stay open while Button1 reads its radio buttons.
        Form4.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Modal, like the about box.
        Dialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Clears only the text inputs. Sizes, colour choices, check boxes, Form4's choice and Form2's
    ''' output keep their current values.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Clear()
        TextBox2.Clear()
        TextBox3.Clear()
        TextBox4.Clear()
        TextBox5.Clear()
        TextBox6.Clear()
        RichTextBox1.Clear()
        RichTextBox3.Clear()
        RichTextBox4.Clear()
    End Sub
End Class
