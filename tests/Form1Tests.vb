''' <summary>
''' The jobs of the main window, run through the program's own default instances (My.Forms), as
''' Form1 reaches Form2, Form4, AboutBox1 and Dialog1 itself. Each test starts from fresh forms.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' The program's own My.Forms collection, so the tests reach the very instances that Form1
    ''' opens. Setting an entry to Nothing disposes that form, and the next read of the entry
    ''' creates a new one.
    ''' </summary>
    Private ReadOnly Forms As Global.WindowsApplication1.My.MyProject.MyForms = Global.WindowsApplication1.My.MyProject.Forms
    ''' <summary>
    ''' The text Form2 shows in place of a post when both the title and the comment are empty.
    ''' </summary>
    Private Const EmptyMessage As String = "You didn't enter any text for the variables, please go back and try again."

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this constructor resets Form1, Form2 and Form4
    ''' before every test. Form1 is then shown, as the program would show it.
    ''' </summary>
    Public Sub New()
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        Forms.Form4 = Nothing
        Forms.Form1.Show()
    End Sub

    ''' <summary>Clicks Generate and gives the post that Form2 shows, with its lines joined by CrLf.</summary>
    Private Function Generate() As String
        Forms.Form1.Button1.PerformClick()
        ' Brings every line break to CrLf, whether the box holds Lf or CrLf; for example "a" CrLf
        ' "b" Lf "c" becomes "a" Lf "b" Lf "c" and then "a" CrLf "b" CrLf "c", with no doubled Cr.
        Return Forms.Form2.RichTextBox2.Text.Replace(ControlChars.CrLf, ControlChars.Lf).Replace(ControlChars.Lf, ControlChars.CrLf)
    End Function

    <Fact>
    Public Sub StartOpensForm1AndClosingItEndsTheProgram()
        Dim main As Form1 = Forms.Form1
        Dim app As Global.WindowsApplication1.My.MyApplication = Global.WindowsApplication1.My.MyProject.Application
        Dim mainForm As Form = Nothing
        ' Run blocks in its message loop until the main form closes, so only a timer on that loop
        ' can close it. The timer stops itself first so that it fires just once.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   mainForm = app.ApplicationContext.MainForm
                                   mainForm.Close()
                               End Sub
        timer.Start()
        app.Run(New String() {})
        timer.Dispose()
        ' The startup form is the default Form1 instance, and closing it ends Run.
        Assert.Same(main, mainForm)
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub GenerateWritesEverySectionInOrder()
        With Forms.Form1
            ' Every field is filled, so each section appears: the title and the comment are
            ' wrapped in colour, size and bold, and the info, links and password are each wrapped
            ' in CODE.
            .TextBox1.Text = "My Post" : .ComboBox1.Text = "Red" : .NumericUpDown1.Value = 5
            .TextBox2.Text = "http://cover.example/c.png"
            .RichTextBox1.Text = "Info" : .CheckBox1.Checked = True
            .TextBox3.Text = "s1" : .TextBox4.Text = "s2"
            .RichTextBox3.Text = "links"
            .CheckBox4.Checked = True : .TextBox6.Text = "pw"
            .RichTextBox4.Text = "Thanks" : .ComboBox2.Text = "Blue" : .NumericUpDown2.Value = 3 : .CheckBox3.Checked = True
        End With
        ' The first icon set gives the header images before the info, the screenshots, the links
        ' and the password.
        Forms.Form4.RadioButton1.Checked = True
        ' Each screenshot gets its own IMG line. The title closes SIZE, then B, then COLOR, while
        ' the comment closes COLOR, then SIZE, then B.
        Assert.Equal("[COLOR=Red][SIZE=5][B]My Post[/SIZE][/B][/COLOR]" & ControlChars.CrLf &
                     "[IMG]http://cover.example/c.png[/IMG]" & ControlChars.CrLf & ControlChars.CrLf &
                     "[IMG]http://i29.tinypic.com/x3imgi.png[/IMG]" & ControlChars.CrLf & "[CODE]Info[/CODE]" & ControlChars.CrLf &
                     "[IMG]http://i19.tinypic.com/4ys0q3o.png[/IMG]" & ControlChars.CrLf &
                     "[IMG]s1[/IMG]" & ControlChars.CrLf & "[IMG]s2[/IMG]" & ControlChars.CrLf & ControlChars.CrLf &
                     "[IMG]http://i26.tinypic.com/96cjee.jpg[/IMG]" & ControlChars.CrLf & "[CODE]links[/CODE]" & ControlChars.CrLf & ControlChars.CrLf &
                     "[IMG]http://i26.tinypic.com/2zjg9p1.png[/IMG]" & ControlChars.CrLf & "[CODE]pw[/CODE]" & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf &
                     "[COLOR=Blue][SIZE=3][B]Thanks[/COLOR][/SIZE][/B]", Generate())
        Assert.True(Forms.Form2.Visible)
        Assert.True(Forms.Form2.Label1.Visible)
        ' Generate also writes a thank-you line into TextBox7.
        Assert.StartsWith(" *Thank you for using ", Forms.Form1.TextBox7.Text)
    End Sub

    <Fact>
    Public Sub GenerateRulesForColoursCommentsAndTheEmptyForm()
        With Forms.Form1
            ' "Default" colours leave out the COLOR tag.
            .ComboBox1.Text = "Default" : .ComboBox2.Text = "Default" : .CheckBox2.Checked = False
            Dim comment As String = ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf
            ' A title size out of 1 to 7 warns (the timer closes the message box) and goes back to 2;
            ' the comment size stays.
            .TextBox1.Text = "T" : .NumericUpDown1.Value = 9 : .RichTextBox4.Text = "c" : .NumericUpDown2.Value = 3
            ' The warning is a modal message box, so the timer looks among the open forms for the
            ' modal one and closes it; otherwise Generate would never return.
            Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms
                                           If open.Modal Then timer.Stop() : open.Close() : Exit For
                                       Next
                                   End Sub
            timer.Start()
            ' Size 9 falls back to 2. The comment follows three CrLf.
            Assert.Equal("[SIZE=2][B]T[/SIZE][/B]" & comment & "[SIZE=3]c[/SIZE]", Generate())
            timer.Dispose()
            .TextBox1.Clear() : .RichTextBox4.Clear()
            ' With no title and no comment, Form2 shows EmptyMessage and hides the copy hint.
            Assert.Equal(EmptyMessage, Generate())
            Assert.False(Forms.Form2.Label1.Visible)
            .TextBox1.Text = "T" : .NumericUpDown1.Value = 4
            ' A title alone gives no comment block.
            Assert.Equal("[SIZE=4][B]T[/SIZE][/B]", Generate())
            Assert.True(Forms.Form2.Label1.Visible)
            .TextBox1.Clear() : .RichTextBox4.Text = "c" : .NumericUpDown2.Value = 2
            ' A comment alone still opens with the three CrLf.
            Assert.Equal(comment & "[SIZE=2]c[/SIZE]", Generate())
            .CheckBox3.Checked = True
            ' Bold wraps the text inside SIZE, and B closes last.
            Assert.Equal(comment & "[SIZE=2][B]c[/SIZE][/B]", Generate())
            .ComboBox2.Text = "Green"
            Assert.Equal(comment & "[COLOR=Green][SIZE=2][B]c[/COLOR][/SIZE][/B]", Generate())
            .CheckBox3.Checked = False
            ' Without bold and with a colour, SIZE closes before COLOR.
            Assert.Equal(comment & "[COLOR=Green][SIZE=2]c[/SIZE][/COLOR]", Generate())
        End With
    End Sub

    <Fact>
    Public Sub IconSetPicksTheHeaderImages()
        With Forms.Form1
            .ComboBox1.Text = "Default" : .ComboBox2.Text = "Default" : .CheckBox2.Checked = False
            .RichTextBox1.Text = "i" : .TextBox3.Text = "s" : .RichTextBox3.Text = "l" : .CheckBox4.Checked = True
            ' Button7 opens the icon set chooser, which is Form4.
            .Button7.PerformClick()
        End With
        Dim iconSet As Form4 = Forms.Form4
        Assert.True(iconSet.Visible)
        iconSet.RadioButton3.Checked = True
        ' OK closes Form4, and its FormClosing only hides it, so the chosen set is kept.
        iconSet.Button1.PerformClick()
        Assert.False(iconSet.Visible)
        ' The third set uses its own header images. The info, with CheckBox1 left clear, is not in
        ' CODE. The password box is checked but TextBox6 is empty, which gives an empty CODE pair.
        ' The two leading CrLf come from the empty title.
        Assert.Equal(ControlChars.CrLf & ControlChars.CrLf & "[IMG]http://i47.tinypic.com/rbjt5g.png[/IMG]" & ControlChars.CrLf & "i" & ControlChars.CrLf & ControlChars.CrLf &
                     "[IMG]http://i50.tinypic.com/25in2w2.png[/IMG]" & ControlChars.CrLf & "[IMG]s[/IMG]" & ControlChars.CrLf & ControlChars.CrLf &
                     "[IMG]http://i46.tinypic.com/dnhsmo.png[/IMG]" & ControlChars.CrLf & "[CODE]l[/CODE]" & ControlChars.CrLf & ControlChars.CrLf &
                     "[IMG]http://i47.tinypic.com/16ivdkw.png[/IMG]" & ControlChars.CrLf & "[CODE][/CODE]", Generate())
        ' Generate read the hidden instance; it did not build a new one.
        Assert.Same(iconSet, Forms.Form4)
    End Sub

    <Fact>
    Public Sub WithoutAnIconSetInformationLinksAndPasswordAreLeftOut()
        With Forms.Form1
            .ComboBox1.Text = "Default" : .ComboBox2.Text = "Default" : .CheckBox2.Checked = False
            .RichTextBox1.Text = "i" : .TextBox3.Text = "s" : .RichTextBox3.Text = "l" : .CheckBox4.Checked = True
        End With
        ' Form4 is left untouched after the reset, and then only the screenshots are written: the
        ' info, links and password sections need a chosen icon set.
        Assert.Equal("[IMG]s[/IMG]" & ControlChars.CrLf, Generate())
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesOnlyTheTextFields()
        With Forms.Form1
            Dim fields As Control() = {.TextBox1, .TextBox2, .TextBox3, .TextBox4, .TextBox5, .TextBox6, .RichTextBox1, .RichTextBox3, .RichTextBox4}
            For Each field As Control In fields
                field.Text = "x"
            Next
            .ComboBox1.Text = "Red" : .ComboBox2.Text = "Blue" : .NumericUpDown1.Value = 3 : .NumericUpDown2.Value = 6
            .CheckBox1.Checked = True : .CheckBox2.Checked = False : .CheckBox3.Checked = True : .CheckBox4.Checked = True
            ' Button2 clears the nine text fields. The colours, sizes and check boxes keep their
            ' values.
            .Button2.PerformClick()
            For Each field As Control In fields
                Assert.Equal("", field.Text)
            Next
            Assert.Equal("Red", .ComboBox1.Text) : Assert.Equal("Blue", .ComboBox2.Text)
            Assert.Equal(3D, .NumericUpDown1.Value) : Assert.Equal(6D, .NumericUpDown2.Value)
            Assert.True(.CheckBox1.Checked And Not .CheckBox2.Checked And .CheckBox3.Checked And .CheckBox4.Checked)
        End With
    End Sub

    <Fact>
    Public Sub PasteInfoReplacesTheInformation()
        Clipboard.SetText("pasted info")
        Forms.Form1.RichTextBox1.Text = "old text"
        ' Button6 puts the clipboard text in place of the info; it does not add it to the end.
        Forms.Form1.Button6.PerformClick()
        Assert.Equal("pasted info", Forms.Form1.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub PasteLinksReplacesTheDownloadLinks()
        Clipboard.SetText("pasted links")
        Forms.Form1.RichTextBox3.Text = "old links"
        ' Button5 does the same for the download links.
        Forms.Form1.Button5.PerformClick()
        Assert.Equal("pasted links", Forms.Form1.RichTextBox3.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        Dim main As Form1 = Forms.Form1
        ' Exit closes Form1, and closing a form shown without ShowDialog disposes it.
        main.Button3.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub

    ''' <summary>Clicks a button that opens a modal dialog, and presses the dialog's OK once it is shown.</summary>
    Private Sub ClickAndPressOk(ByVal opener As Button, ByVal dialog As Form, ByVal ok As Button)
        Dim wasModal As Boolean = False
        ' The opener shows the dialog with ShowDialog, so PerformClick blocks until the dialog
        ' closes. The timer runs on the dialog's loop, polls every 100 ms until the dialog is
        ' visible, records whether it is modal and then presses OK.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   If dialog.Visible Then
                                       timer.Stop()
                                       wasModal = dialog.Modal
                                       ok.PerformClick()
                                   End If
                               End Sub
        timer.Start()
        opener.PerformClick()
        timer.Dispose()
        ' Proves that the dialog was modal and that OK closed it. A form closed after ShowDialog
        ' is hidden, not disposed.
        Assert.True(wasModal)
        Assert.False(dialog.Visible)
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutBoxUntilOk()
        ClickAndPressOk(Forms.Form1.Button4, Forms.AboutBox1, Forms.AboutBox1.Button1)
        ' On Load, AboutBox1 copies Form1's title into Label1.
        Assert.Equal(Forms.Form1.Text, Forms.AboutBox1.Label1.Text)
    End Sub

    <Fact>
    Public Sub InstructionsOpensTheDialogUntilOk()
        ' Button8 opens the Instructions dialog.
        ClickAndPressOk(Forms.Form1.Button8, Forms.Dialog1, Forms.Dialog1.Button1)
    End Sub

End Class
