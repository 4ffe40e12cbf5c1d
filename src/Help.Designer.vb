<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Help
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txt_help = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txt_help
        '
        Me.txt_help.BackColor = System.Drawing.SystemColors.Window
        Me.txt_help.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_help.Lines = New String() {"Press ""choose Color"" and pick a colour; the box beside the button shows it.",
            "Type your text into the text box.",
            "Press ""Create Text"". The result box shows the coded text, e.g. |cffff0000Hi|r for red and ""Hi"".",
            "Copy the code from the result box into the text field in the game.",
            "",
            "Preview: your text in the chosen colour.",
            "RGB: the red, green and blue values (0-255) of the colour.",
            "",
            "Program > Reset: clears the result and the preview, sets the text to ""your Text"" and the colour to black.",
            "Program > Exit (Ctrl+End): ends the program.",
            "Language: shows the captions in English or German (Deutsch).",
            "",
            "Shortcuts: Ctrl+End Exit, F1 Help (English), F2 Help (Deutsch), F3 About."}
        Me.txt_help.Multiline = True
        Me.txt_help.Name = "txt_help"
        Me.txt_help.ReadOnly = True
        Me.txt_help.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_help.TabIndex = 0
        Me.txt_help.TabStop = False
        '
        'Help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 300)
        Me.Controls.Add(Me.txt_help)
        Me.Name = "Help"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help (English)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_help As System.Windows.Forms.TextBox
End Class
