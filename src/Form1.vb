''' <summary>
''' Builds a color-tagged text string from a color picked in ColorDialog1 and the text typed in
''' txt_text. The dialog holds the color that every handler shares. The Timer1 handler copies it
''' into the p_color swatch, and the create handler reads it to produce the tagged string, a preview
''' and the R, G, B values. Reset writes black back into it, and the menu handlers switch captions
''' between German and English, open the help and about forms, or exit.
''' </summary>
Public Class Form1
    Dim Farbe As String
    Dim Farbe2 As Color

    Private Sub cmd_color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_color.Click
        ' The dialog result is ignored, so Cancel keeps whatever color the dialog held before. The
        ' chosen color is only read later, by the timer and the create handler.
        ColorDialog1.ShowDialog()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Polling keeps the swatch in step with the dialog color on each tick, including the black
        ' that Reset sets, rather than updating it at the moment of change.
        p_color.BackColor = ColorDialog1.Color
    End Sub


    Private Sub cmd_create_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_create.Click
        ' Farbe2 keeps the original color so that the check further down can compare Farbe against
        ' its unchanged ToHtml text.
        Farbe2 = ColorDialog1.Color
        ' ToHtml gives a color name for some named colors and "#RRGGBB" otherwise; the steps below
        ' bring both forms down to six bare hex digits.
        Farbe = System.Drawing.ColorTranslator.ToHtml(Farbe2)

        If Farbe = "Black" Then
            Farbe = "000000"
        End If

        If Farbe = "Yellow" Then
            Farbe = "ffff00"
        End If

        If Farbe = "White" Then
            Farbe = "FFFFFF"
        End If

        If Farbe = "Red" Then
            Farbe = "ff0000"
        End If

        ' The names listed here are converted; any other name is turned into "#RRGGBB" below.
        If Farbe = "Blue" Then
            Farbe = "0000ff"
        End If

        If Farbe = "Maroon" Then
            Farbe = "800000"
        End If

        If Farbe = "Lime" Then
            Farbe = "00FF00"
        End If

        If Farbe = "Olive" Then
            Farbe = "808000"
        End If

        If Farbe = "Green" Then
            Farbe = "008000"
        End If

        If Farbe = "Teal" Then
            Farbe = "008080"
        End If

        If Farbe = "Gray" Then
            Farbe = "808080"
        End If

        If Farbe = "Aqua" Then
            Farbe = "00FFFF"
        End If

        If Farbe = "Navy" Then
            Farbe = "000080"
        End If

        If Farbe = "Silver" Then
            Farbe = "C0C0C0"
        End If

        If Farbe = "Purple" Then
            Farbe = "800080"
        End If

        If Farbe = "Fuchsia" Then
            Farbe = "FF00FF"
        End If

        If Farbe = "Fuchsia" Then
            Farbe = "FF00FF"
        End If

        ' Farbe still equal to the ToHtml text and without "#" means the name matched none of the
        ' checks above. Rebuilding the color from its ARGB value drops the name, so ToHtml then
        ' returns "#RRGGBB".
        If Farbe = System.Drawing.ColorTranslator.ToHtml(Farbe2) AndAlso Not Farbe.StartsWith("#") Then
            Farbe = System.Drawing.ColorTranslator.ToHtml(Color.FromArgb(Farbe2.ToArgb()))
        End If

        If Farbe.StartsWith("#") Then
            ' Keeps characters 1 to 6 and drops the leading "#". For example, R=255, G=128, B=0
            ' gives "#FF8000", which becomes "FF8000".
            Farbe = Farbe(1) & Farbe(2) & Farbe(3) & Farbe(4) & Farbe(5) & Farbe(6)
        End If

        ' With that color and the text "Hello" the result is "|cffFF8000Hello|r". The hex casing
        ' varies because names matched above use the casing written in each branch.
        txt_fin.Text = "|cff" & Farbe & txt_text.Text & "|r"
        lbl_preview.Text = txt_text.Text
        lbl_preview.ForeColor = ColorDialog1.Color


        ' Each Byte component is converted to text implicitly.
        lbl_rgb1.Text = ColorDialog1.Color.R
        lbl_rgb2.Text = ColorDialog1.Color.G
        lbl_rgb3.Text = ColorDialog1.Color.B

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub ResetToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ResetToolStripMenuItem.Click
        ' The swatch is not set here; the timer repaints it from the black dialog color on its
        ' next tick.
        txt_fin.Text = " "
        txt_text.Text = "your Text"
        ColorDialog1.Color = Color.Black
        lbl_preview.Text = " "
        lbl_rgb1.Text = "0"
        lbl_rgb2.Text = "0"
        lbl_rgb3.Text = "0"
    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Help.Show()
    End Sub

    Private Sub GermanToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GermanToolStripMenuItem.Click
        ' Only these captions change, and every other control keeps its current text.
        Label1.Text = "Vorschau:"
        cmd_color.Text = "Farbe wählen"
        cmd_create.Text = "Text erstellen"
        LanguageToolStripMenuItem.Text = "Sprache"
        ProgramToolStripMenuItem.Text = "Programm"
        ResetToolStripMenuItem.Text = "Zurücksetzen"
        ExitToolStripMenuItem.Text = "Beenden"
    End Sub

    Private Sub HelpDeutschToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HelpDeutschToolStripMenuItem.Click
        Help__Deutsch_.Show()
    End Sub

    Private Sub EnglishToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        Label1.Text = "Preview:"
        cmd_color.Text = "choose Color"
        cmd_create.Text = "Create Text"
        LanguageToolStripMenuItem.Text = "Language"
        ProgramToolStripMenuItem.Text = "Program"
        ResetToolStripMenuItem.Text = "Reset"
        ExitToolStripMenuItem.Text = "Exit"
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' These start at 0, matching the values that Reset restores.
        lbl_rgb1.Text = "0"
        lbl_rgb2.Text = "0"
        lbl_rgb3.Text = "0"
    End Sub
End Class
