' One test a job of shared/JOBS.md, through Form1 as the program shows it.
Public Class Form1Tests

    ''' <summary>
    ''' Pumps pending messages once after showing, so Load and other show-time handlers have run
    ''' before a test reads any control. Callers dispose the form through Using.
    ''' </summary>
    Private Shared Function ShownForm1() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Returns Nothing when no window of type T is open. SingleOrDefault throws if two are open, so
    ''' a leftover duplicate fails the test here.
    ''' </summary>
    Private Shared Function OpenWindow(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    <Fact>
    Public Sub Start_TheBuiltProgramComesUpAndLoadSetsRgbToZero()
        ' Runs the built executable under mono from the test output folder. Without the shell, the
        ' returned Process is the program itself.
        Dim info As New Diagnostics.ProcessStartInfo("mono", "WarCraft3Colormaker.exe")
        info.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory
        info.UseShellExecute = False
        Using program = Diagnostics.Process.Start(info)
            ' A program still running after four seconds counts as started and is killed so it
            ' does not outlive the test. One that exits sooner fails.
            Dim stayedUp = Not program.WaitForExit(4000)
            If stayedUp Then program.Kill()
            Assert.True(stayedUp)
        End Using

        ' Load is expected to set all three RGB labels to "0" and to give the form a 16-pixel-wide
        ' icon.
        Using form = ShownForm1()
            Assert.Equal({"0", "0", "0"}, {form.lbl_rgb1.Text, form.lbl_rgb2.Text, form.lbl_rgb3.Text})
            Assert.Equal(16, form.Icon.Width)
        End Using
    End Sub

    <Fact>
    Public Sub ChooseColor_TheSwatchFollowsTheDialogColour()
        Using form = ShownForm1()
            form.ColorDialog1.Color = Color.Blue
            ' Polls for up to five seconds while pumping messages, because the swatch is expected
            ' to follow the dialog colour through the form's own event handling rather than at
            ' once. The assert after the loop reports a timeout.
            Dim until = Date.Now.AddSeconds(5)
            While form.p_color.BackColor <> Color.Blue AndAlso Date.Now < until
                Application.DoEvents()
            End While
            Assert.Equal(Color.Blue, form.p_color.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub CreateText_NamedColour()
        Using form = ShownForm1()
            form.ColorDialog1.Color = Color.Red
            form.txt_text.Text = "Hi"
            ' Create is expected to produce "|cff", six hex digits, the text and "|r". It should
            ' also colour the preview and put decimal channel values in the RGB labels. Red's
            ' digits are expected in lowercase, Orange's below in uppercase.
            form.cmd_create.PerformClick()
            Assert.Equal("|cffff0000Hi|r", form.txt_fin.Text)
            Assert.Equal("Hi", form.lbl_preview.Text)
            Assert.Equal(Color.Red, form.lbl_preview.ForeColor)
            Assert.Equal({"255", "0", "0"}, {form.lbl_rgb1.Text, form.lbl_rgb2.Text, form.lbl_rgb3.Text})
            form.ColorDialog1.Color = Color.Orange
            form.cmd_create.PerformClick()
            Assert.Equal("|cffFFA500Hi|r", form.txt_fin.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CreateText_HtmlColourLosesItsHash()
        Using form = ShownForm1()
            ' 26, 43 and 60 are 1A, 2B and 3C in hex, so the expected output is "|cff1A2B3CHi|r",
            ' with no '#' before the digits.
            form.ColorDialog1.Color = Color.FromArgb(26, 43, 60)
            form.txt_text.Text = "Hi"
            form.cmd_create.PerformClick()
            Assert.Equal("|cff1A2B3CHi|r", form.txt_fin.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Reset_RestoresTheStartValues()
        Using form = ShownForm1()
            form.ColorDialog1.Color = Color.Red
            form.txt_text.Text = "Hi"
            form.cmd_create.PerformClick()
            ' Reset should restore the start state: single spaces in the output and preview, the
            ' "your Text" placeholder, a black dialog colour and zero RGB labels.
            form.ResetToolStripMenuItem.PerformClick()
            Assert.Equal(" ", form.txt_fin.Text)
            Assert.Equal("your Text", form.txt_text.Text)
            Assert.Equal(Color.Black, form.ColorDialog1.Color)
            Assert.Equal(" ", form.lbl_preview.Text)
            Assert.Equal({"0", "0", "0"}, {form.lbl_rgb1.Text, form.lbl_rgb2.Text, form.lbl_rgb3.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Exit_EndsTheProgramsMessageLoop()
        Dim form As New Form1()
        ' Application.Run returns only when the message loop ends, so reaching the assert shows
        ' Exit ended it. The form must be disposed by then.
        AddHandler form.Shown, Sub() form.ExitToolStripMenuItem.PerformClick()
        Application.Run(form)
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Language_SwitchesTheCaptions()
        Using form = ShownForm1()
            ' Switching to German and then back checks that each listed caption changes in both
            ' directions.
            form.GermanToolStripMenuItem.PerformClick()
            Assert.Equal({"Vorschau:", "Farbe wählen", "Text erstellen", "Sprache", "Programm", "Zurücksetzen", "Beenden"},
                         {form.Label1.Text, form.cmd_color.Text, form.cmd_create.Text, form.LanguageToolStripMenuItem.Text,
                          form.ProgramToolStripMenuItem.Text, form.ResetToolStripMenuItem.Text, form.ExitToolStripMenuItem.Text})
            form.EnglishToolStripMenuItem.PerformClick()
            Assert.Equal({"Preview:", "choose Color", "Create Text", "Language", "Program", "Reset", "Exit"},
                         {form.Label1.Text, form.cmd_color.Text, form.cmd_create.Text, form.LanguageToolStripMenuItem.Text,
                          form.ProgramToolStripMenuItem.Text, form.ResetToolStripMenuItem.Text, form.ExitToolStripMenuItem.Text})
        End Using
    End Sub

    ''' <summary>
    ''' Opens a window through the menu, closes it, then clicks again. The second click must bring
    ''' up a visible window of type T. content checks that window's text, and closing it leaves no
    ''' duplicate for later lookups.
    ''' </summary>
    Private Shared Sub AssertOpensAgainAfterItWasClosed(Of T As Form)(menuItem As Func(Of Form1, ToolStripMenuItem), content As Action(Of T))
        Using form = ShownForm1()
            menuItem(form).PerformClick()
            OpenWindow(Of T)().Close()
            menuItem(form).PerformClick()
            Dim window = OpenWindow(Of T)()
            Assert.True(window.Visible)
            content(window)
            window.Close()
        End Using
    End Sub

    <Fact>
    Public Sub HelpEnglish_OpensAgainAfterItWasClosed()
        ' English help is expected to name the "Create Text" button.
        AssertOpensAgainAfterItWasClosed(Of Help)(Function(form) form.HelpToolStripMenuItem,
                                                  Sub(window) Assert.Contains("Create Text", window.txt_help.Text))
    End Sub

    <Fact>
    Public Sub HelpDeutsch_OpensAgainAfterItWasClosed()
        ' German help is expected to name the "Text erstellen" button.
        AssertOpensAgainAfterItWasClosed(Of Help__Deutsch_)(Function(form) form.HelpDeutschToolStripMenuItem,
                                                            Sub(window) Assert.Contains("Text erstellen", window.txt_help.Text))
    End Sub

    <Fact>
    Public Sub About_OpensAgainAfterItWasClosed()
        ' The About text is expected to contain "colour-coded".
        AssertOpensAgainAfterItWasClosed(Of About)(Function(form) form.AboutToolStripMenuItem,
                                                   Sub(window) Assert.Contains("colour-coded", window.lbl_about.Text))
    End Sub
End Class
