<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Help__Deutsch_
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
        Me.txt_help.Lines = New String() {"Klicke auf ""Farbe wählen"" und wähle eine Farbe; das Feld neben dem Knopf zeigt sie.",
            "Gib deinen Text in das Textfeld ein.",
            "Klicke auf ""Text erstellen"". Das Ergebnisfeld zeigt den codierten Text, z. B. |cffff0000Hi|r für Rot und ""Hi"".",
            "Kopiere den Code aus dem Ergebnisfeld in das Textfeld im Spiel.",
            "",
            "Vorschau: dein Text in der gewählten Farbe.",
            "RGB: die Rot-, Grün- und Blauwerte (0-255) der Farbe.",
            "",
            "Programm > Zurücksetzen: leert Ergebnis und Vorschau, setzt den Text auf ""your Text"" und die Farbe auf Schwarz.",
            "Programm > Beenden (Strg+Ende): beendet das Programm.",
            "Sprache: zeigt die Beschriftungen auf Englisch (English) oder Deutsch.",
            "",
            "Tastenkürzel: Strg+Ende Beenden, F1 Help (English), F2 Help (Deutsch), F3 About."}
        Me.txt_help.Multiline = True
        Me.txt_help.Name = "txt_help"
        Me.txt_help.ReadOnly = True
        Me.txt_help.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_help.TabIndex = 0
        Me.txt_help.TabStop = False
        '
        'Help__Deutsch_
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 300)
        Me.Controls.Add(Me.txt_help)
        Me.Name = "Help__Deutsch_"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help (Deutsch)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_help As System.Windows.Forms.TextBox
End Class
