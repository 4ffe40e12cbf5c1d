<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.cmd_color = New System.Windows.Forms.Button()
        Me.p_color = New System.Windows.Forms.Panel()
        Me.txt_text = New System.Windows.Forms.TextBox()
        Me.cmd_create = New System.Windows.Forms.Button()
        Me.txt_fin = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_preview = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpDeutschToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl_rgb1 = New System.Windows.Forms.Label()
        Me.lbl_rgb2 = New System.Windows.Forms.Label()
        Me.lbl_rgb3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmd_color
        '
        Me.cmd_color.Location = New System.Drawing.Point(12, 43)
        Me.cmd_color.Name = "cmd_color"
        Me.cmd_color.Size = New System.Drawing.Size(87, 22)
        Me.cmd_color.TabIndex = 0
        Me.cmd_color.Text = "choose Color"
        Me.cmd_color.UseVisualStyleBackColor = True
        '
        'p_color
        '
        Me.p_color.BackColor = System.Drawing.Color.Black
        Me.p_color.Location = New System.Drawing.Point(115, 44)
        Me.p_color.Name = "p_color"
        Me.p_color.Size = New System.Drawing.Size(55, 20)
        Me.p_color.TabIndex = 1
        '
        'txt_text
        '
        Me.txt_text.Location = New System.Drawing.Point(13, 73)
        Me.txt_text.Name = "txt_text"
        Me.txt_text.Size = New System.Drawing.Size(278, 20)
        Me.txt_text.TabIndex = 2
        Me.txt_text.Text = "your Text"
        '
        'cmd_create
        '
        Me.cmd_create.Location = New System.Drawing.Point(13, 102)
        Me.cmd_create.Name = "cmd_create"
        Me.cmd_create.Size = New System.Drawing.Size(102, 29)
        Me.cmd_create.TabIndex = 3
        Me.cmd_create.Text = "Create Text"
        Me.cmd_create.UseVisualStyleBackColor = True
        '
        'txt_fin
        '
        Me.txt_fin.BackColor = System.Drawing.SystemColors.Window
        Me.txt_fin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_fin.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_fin.Location = New System.Drawing.Point(13, 144)
        Me.txt_fin.Name = "txt_fin"
        Me.txt_fin.ReadOnly = True
        Me.txt_fin.Size = New System.Drawing.Size(277, 26)
        Me.txt_fin.TabIndex = 4
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 172)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Preview:"
        '
        'lbl_preview
        '
        Me.lbl_preview.AutoSize = True
        Me.lbl_preview.Location = New System.Drawing.Point(66, 172)
        Me.lbl_preview.Name = "lbl_preview"
        Me.lbl_preview.Size = New System.Drawing.Size(0, 13)
        Me.lbl_preview.TabIndex = 6
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramToolStripMenuItem, Me.LanguageToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(305, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ProgramToolStripMenuItem
        '
        Me.ProgramToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ProgramToolStripMenuItem.Name = "ProgramToolStripMenuItem"
        Me.ProgramToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ProgramToolStripMenuItem.Text = "Program"
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ResetToolStripMenuItem.Text = "Reset"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.[End]), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.GermanToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        Me.LanguageToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.LanguageToolStripMenuItem.Text = "Language"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.EnglishToolStripMenuItem.Text = "English"
        '
        'GermanToolStripMenuItem
        '
        Me.GermanToolStripMenuItem.Name = "GermanToolStripMenuItem"
        Me.GermanToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.GermanToolStripMenuItem.Text = "Deutsch"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.HelpDeutschToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(25, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.HelpToolStripMenuItem.Text = "Help (English)"
        '
        'HelpDeutschToolStripMenuItem
        '
        Me.HelpDeutschToolStripMenuItem.Name = "HelpDeutschToolStripMenuItem"
        Me.HelpDeutschToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.HelpDeutschToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.HelpDeutschToolStripMenuItem.Text = "Help (Deutsch)"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'lbl_rgb1
        '
        Me.lbl_rgb1.AutoSize = True
        Me.lbl_rgb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_rgb1.ForeColor = System.Drawing.Color.Black
        Me.lbl_rgb1.Location = New System.Drawing.Point(216, 48)
        Me.lbl_rgb1.Name = "lbl_rgb1"
        Me.lbl_rgb1.Size = New System.Drawing.Size(27, 15)
        Me.lbl_rgb1.TabIndex = 8
        Me.lbl_rgb1.Text = "123"
        '
        'lbl_rgb2
        '
        Me.lbl_rgb2.AutoSize = True
        Me.lbl_rgb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_rgb2.ForeColor = System.Drawing.Color.Black
        Me.lbl_rgb2.Location = New System.Drawing.Point(240, 48)
        Me.lbl_rgb2.Name = "lbl_rgb2"
        Me.lbl_rgb2.Size = New System.Drawing.Size(27, 15)
        Me.lbl_rgb2.TabIndex = 9
        Me.lbl_rgb2.Text = "123"
        '
        'lbl_rgb3
        '
        Me.lbl_rgb3.AutoSize = True
        Me.lbl_rgb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_rgb3.ForeColor = System.Drawing.Color.Black
        Me.lbl_rgb3.Location = New System.Drawing.Point(264, 48)
        Me.lbl_rgb3.Name = "lbl_rgb3"
        Me.lbl_rgb3.Size = New System.Drawing.Size(27, 15)
        Me.lbl_rgb3.TabIndex = 10
        Me.lbl_rgb3.Text = "123"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(181, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "RGB:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(305, 194)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_rgb3)
        Me.Controls.Add(Me.lbl_rgb2)
        Me.Controls.Add(Me.lbl_rgb1)
        Me.Controls.Add(Me.lbl_preview)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_fin)
        Me.Controls.Add(Me.cmd_create)
        Me.Controls.Add(Me.txt_text)
        Me.Controls.Add(Me.p_color)
        Me.Controls.Add(Me.cmd_color)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WarCraft3 - Colormaker"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents cmd_color As System.Windows.Forms.Button
    Friend WithEvents p_color As System.Windows.Forms.Panel
    Friend WithEvents txt_text As System.Windows.Forms.TextBox
    Friend WithEvents cmd_create As System.Windows.Forms.Button
    Friend WithEvents txt_fin As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_preview As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpDeutschToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_rgb1 As System.Windows.Forms.Label
    Friend WithEvents lbl_rgb2 As System.Windows.Forms.Label
    Friend WithEvents lbl_rgb3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
