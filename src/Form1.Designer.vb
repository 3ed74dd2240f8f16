<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim Bloom1 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Bloom2 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Bloom3 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Bloom4 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Bloom5 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Bloom6 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Bloom7 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Bloom8 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Bloom9 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Bloom10 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Bloom11 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Bloom12 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Bloom13 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Me.FlowTheme1 = New HTML_Compiler.FlowTheme()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeeOutputInNewScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShortcutsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeaturesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.btnmin = New System.Windows.Forms.Button()
        Me.btnmax = New System.Windows.Forms.Button()
        Me.btnexit = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.FlowTheme1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowTheme1
        '
        Me.FlowTheme1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.FlowTheme1.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Bloom1.Name = "Sides"
        Bloom1.Value = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Bloom2.Name = "Gradient"
        Bloom2.Value = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer))
        Bloom3.Name = "Text"
        Bloom3.Value = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(255, Byte), Integer))
        Bloom4.Name = "Border1"
        Bloom4.Value = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Bloom5.Name = "Border2"
        Bloom5.Value = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Bloom6.Name = "Border3"
        Bloom6.Value = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Bloom7.Name = "Border4"
        Bloom7.Value = System.Drawing.Color.Black
        Bloom8.Name = "Hatch1"
        Bloom8.Value = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(39, Byte), Integer))
        Bloom9.Name = "Hatch2"
        Bloom9.Value = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Bloom10.Name = "Hatch3"
        Bloom10.Value = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Bloom11.Name = "Hatch4"
        Bloom11.Value = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(26, Byte), Integer))
        Bloom12.Name = "Shade1"
        Bloom12.Value = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer))
        Bloom13.Name = "Shade2"
        Bloom13.Value = System.Drawing.Color.Transparent
        Me.FlowTheme1.Colors = New HTML_Compiler.Bloom() {Bloom1, Bloom2, Bloom3, Bloom4, Bloom5, Bloom6, Bloom7, Bloom8, Bloom9, Bloom10, Bloom11, Bloom12, Bloom13}
        Me.FlowTheme1.Controls.Add(Me.MenuStrip1)
        Me.FlowTheme1.Controls.Add(Me.RichTextBox1)
        Me.FlowTheme1.Controls.Add(Me.WebBrowser1)
        Me.FlowTheme1.Controls.Add(Me.btnmin)
        Me.FlowTheme1.Controls.Add(Me.btnmax)
        Me.FlowTheme1.Controls.Add(Me.btnexit)
        Me.FlowTheme1.Customization = "KCgo/xISEv//hAD/KCgo/xYWFv9BQUH/AAAA/ycnJ/8jIyP/HR0d/xoaGv8HBwcy////AA=="
        Me.FlowTheme1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowTheme1.Font = New System.Drawing.Font("Segoe UI Symbol", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlowTheme1.Image = Nothing
        Me.FlowTheme1.Location = New System.Drawing.Point(0, 0)
        Me.FlowTheme1.Movable = True
        Me.FlowTheme1.Name = "FlowTheme1"
        Me.FlowTheme1.NoRounding = False
        Me.FlowTheme1.Sizable = True
        Me.FlowTheme1.Size = New System.Drawing.Size(768, 469)
        Me.FlowTheme1.SmartBounds = True
        Me.FlowTheme1.TabIndex = 0
        Me.FlowTheme1.Text = "HTML Compiler"
        Me.FlowTheme1.TransparencyKey = System.Drawing.Color.Fuchsia
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.RunToolStripMenuItem, Me.SeeOutputInNewScreenToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.Location = New System.Drawing.Point(12, 40)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(744, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.FontToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'RunToolStripMenuItem
        '
        Me.RunToolStripMenuItem.Name = "RunToolStripMenuItem"
        Me.RunToolStripMenuItem.Text = "&Run"
        '
        'SeeOutputInNewScreenToolStripMenuItem
        '
        Me.SeeOutputInNewScreenToolStripMenuItem.Name = "SeeOutputInNewScreenToolStripMenuItem"
        Me.SeeOutputInNewScreenToolStripMenuItem.Text = "&See Output in New Screen"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem1, Me.ShortcutsToolStripMenuItem, Me.FeaturesToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'ShortcutsToolStripMenuItem
        '
        Me.ShortcutsToolStripMenuItem.Name = "ShortcutsToolStripMenuItem"
        Me.ShortcutsToolStripMenuItem.Text = "Shortcuts"
        '
        'FeaturesToolStripMenuItem
        '
        Me.FeaturesToolStripMenuItem.Name = "FeaturesToolStripMenuItem"
        Me.FeaturesToolStripMenuItem.Text = "Features"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Consolas", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 68)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(368, 389)
        Me.RichTextBox1.TabIndex = 2
        Me.RichTextBox1.Text = ""
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(388, 68)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(368, 389)
        Me.WebBrowser1.TabIndex = 11
        '
        'btnmin
        '
        Me.btnmin.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.btnmin.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnmin.FlatAppearance.BorderSize = 0
        Me.btnmin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmin.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmin.ForeColor = System.Drawing.Color.Black
        Me.btnmin.Location = New System.Drawing.Point(663, 0)
        Me.btnmin.Name = "btnmin"
        Me.btnmin.Size = New System.Drawing.Size(23, 28)
        Me.btnmin.TabIndex = 10
        Me.btnmin.Text = "_"
        Me.btnmin.UseVisualStyleBackColor = False
        '
        'btnmax
        '
        Me.btnmax.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.btnmax.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnmax.FlatAppearance.BorderSize = 0
        Me.btnmax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmax.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmax.ForeColor = System.Drawing.Color.Black
        Me.btnmax.Location = New System.Drawing.Point(688, 0)
        Me.btnmax.Name = "btnmax"
        Me.btnmax.Size = New System.Drawing.Size(28, 28)
        Me.btnmax.TabIndex = 9
        Me.btnmax.Text = "□"
        Me.btnmax.UseVisualStyleBackColor = False
        '
        'btnexit
        '
        Me.btnexit.BackColor = System.Drawing.Color.Firebrick
        Me.btnexit.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnexit.FlatAppearance.BorderSize = 0
        Me.btnexit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnexit.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.ForeColor = System.Drawing.Color.White
        Me.btnexit.Location = New System.Drawing.Point(722, 0)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(43, 28)
        Me.btnexit.TabIndex = 8
        Me.btnexit.Text = "X"
        Me.btnexit.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "All Files (*.*)|*.*|Text Files (*.txt)|*.txt|HTML Files (*.htm;*.html)|*.htm;*.html|VB Files (*.vb)|*.vb"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "HTML File (*.htm)|*.htm|HTML File (*.html)|*.html|Text File (*.txt)|*.txt"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 469)
        Me.Controls.Add(Me.FlowTheme1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HTML Compiler"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.FlowTheme1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FlowTheme1 As HTML_Compiler.FlowTheme
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeeOutputInNewScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortcutsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeaturesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents btnmin As System.Windows.Forms.Button
    Friend WithEvents btnmax As System.Windows.Forms.Button
    Friend WithEvents btnexit As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
End Class
