<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.FlowTheme1 = New HTML_Compiler.FlowTheme()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.btnmin = New System.Windows.Forms.Button()
        Me.btnmax = New System.Windows.Forms.Button()
        Me.btnexit = New System.Windows.Forms.Button()
        Me.FlowTheme1.SuspendLayout()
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
        Me.FlowTheme1.Text = "Web Browser"
        Me.FlowTheme1.TransparencyKey = System.Drawing.Color.Fuchsia
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(12, 40)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(744, 417)
        Me.WebBrowser1.TabIndex = 11
        '
        'btnmin
        '
        Me.btnmin.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.btnmin.BackgroundImage = CType(resources.GetObject("btnmin.BackgroundImage"), System.Drawing.Image)
        Me.btnmin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnmin.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnmin.FlatAppearance.BorderSize = 0
        Me.btnmin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmin.Font = New System.Drawing.Font("Segoe UI Symbol", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmin.ForeColor = System.Drawing.Color.White
        Me.btnmin.Location = New System.Drawing.Point(666, 2)
        Me.btnmin.Name = "btnmin"
        Me.btnmin.Size = New System.Drawing.Size(17, 28)
        Me.btnmin.TabIndex = 10
        Me.btnmin.UseVisualStyleBackColor = False
        '
        'btnmax
        '
        Me.btnmax.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.btnmax.BackgroundImage = CType(resources.GetObject("btnmax.BackgroundImage"), System.Drawing.Image)
        Me.btnmax.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnmax.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnmax.FlatAppearance.BorderSize = 0
        Me.btnmax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmax.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmax.ForeColor = System.Drawing.Color.Black
        Me.btnmax.Location = New System.Drawing.Point(689, 0)
        Me.btnmax.Name = "btnmax"
        Me.btnmax.Size = New System.Drawing.Size(28, 28)
        Me.btnmax.TabIndex = 9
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
        Me.btnexit.Location = New System.Drawing.Point(721, 0)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(43, 28)
        Me.btnexit.TabIndex = 8
        Me.btnexit.Text = "X"
        Me.btnexit.UseVisualStyleBackColor = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 469)
        Me.Controls.Add(Me.FlowTheme1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.FlowTheme1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FlowTheme1 As HTML_Compiler.FlowTheme
    Friend WithEvents btnmin As System.Windows.Forms.Button
    Friend WithEvents btnmax As System.Windows.Forms.Button
    Friend WithEvents btnexit As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
End Class
