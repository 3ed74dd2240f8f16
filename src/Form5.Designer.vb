<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim Sides1 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Gradient1 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Text1 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Border1_1 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Border2_1 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Border3_1 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Border4 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Hatch1_1 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Hatch2_1 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Hatch3_1 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Hatch4_1 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Shade1 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Dim Shade2 As HTML_Compiler.Bloom = New HTML_Compiler.Bloom()
        Me.FlowTheme1 = New HTML_Compiler.FlowTheme()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnexit = New System.Windows.Forms.Button()
        Me.FlowTheme1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowTheme1
        '
        Me.FlowTheme1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.FlowTheme1.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Sides1.Name = "Sides"
        Sides1.Value = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Gradient1.Name = "Gradient"
        Gradient1.Value = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(18, Byte), Integer))
        Text1.Name = "Text"
        Text1.Value = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(255, Byte), Integer))
        Border1_1.Name = "Border1"
        Border1_1.Value = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Border2_1.Name = "Border2"
        Border2_1.Value = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Border3_1.Name = "Border3"
        Border3_1.Value = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Border4.Name = "Border4"
        Border4.Value = System.Drawing.Color.Black
        Hatch1_1.Name = "Hatch1"
        Hatch1_1.Value = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(39, Byte), Integer))
        Hatch2_1.Name = "Hatch2"
        Hatch2_1.Value = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Hatch3_1.Name = "Hatch3"
        Hatch3_1.Value = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Hatch4_1.Name = "Hatch4"
        Hatch4_1.Value = System.Drawing.Color.FromArgb(CType(CType(26, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(26, Byte), Integer))
        Shade1.Name = "Shade1"
        Shade1.Value = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(7, Byte), Integer))
        Shade2.Name = "Shade2"
        Shade2.Value = System.Drawing.Color.Transparent
        Me.FlowTheme1.Colors = New HTML_Compiler.Bloom() {Sides1, Gradient1, Text1, Border1_1, Border2_1, Border3_1, Border4, Hatch1_1, Hatch2_1, Hatch3_1, Hatch4_1, Shade1, Shade2}
        Me.FlowTheme1.Controls.Add(Me.Label10)
        Me.FlowTheme1.Controls.Add(Me.Label11)
        Me.FlowTheme1.Controls.Add(Me.Label8)
        Me.FlowTheme1.Controls.Add(Me.Label9)
        Me.FlowTheme1.Controls.Add(Me.Label7)
        Me.FlowTheme1.Controls.Add(Me.Label4)
        Me.FlowTheme1.Controls.Add(Me.Label2)
        Me.FlowTheme1.Controls.Add(Me.Label3)
        Me.FlowTheme1.Controls.Add(Me.Label1)
        Me.FlowTheme1.Controls.Add(Me.Label5)
        Me.FlowTheme1.Controls.Add(Me.Label6)
        Me.FlowTheme1.Controls.Add(Me.btnexit)
        Me.FlowTheme1.Customization = "KCgo/xISEv//hAD/KCgo/xYWFv9BQUH/AAAA/ycnJ/8jIyP/HR0d/xoaGv8HBwcy////AA=="
        Me.FlowTheme1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowTheme1.Font = New System.Drawing.Font("Franklin Gothic Demi", 12.0!)
        Me.FlowTheme1.Image = Nothing
        Me.FlowTheme1.Location = New System.Drawing.Point(0, 0)
        Me.FlowTheme1.Movable = True
        Me.FlowTheme1.Name = "FlowTheme1"
        Me.FlowTheme1.NoRounding = False
        Me.FlowTheme1.Sizable = False
        Me.FlowTheme1.Size = New System.Drawing.Size(455, 410)
        Me.FlowTheme1.SmartBounds = True
        Me.FlowTheme1.TabIndex = 0
        Me.FlowTheme1.Text = "Features"
        Me.FlowTheme1.TransparencyKey = System.Drawing.Color.Fuchsia
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 345)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(18, 19)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "* "
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(28, 342)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(418, 50)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "User can change the font size and othe font related options."
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 295)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 19)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "* "
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(28, 292)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(418, 50)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "If User's output is big in screen size then User can use See output in new Screen" & _
            " option."
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 238)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 19)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "* "
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 236)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(418, 56)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "User can also save the file." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Supported Extension for Save File :" & _
            " (.htm,.html,.txt)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 167)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 19)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "* "
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(28, 164)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(418, 72)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "User can open files from any extension." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Supported Extension for Opne File :" & _
            " (.txt,.htm,.html,.vb, etc). The File that contain the HTML code that can be ope" & _
            "ned." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 19)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "* "
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(28, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(370, 71)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "In this new version, user can manually run the code." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I have updated this b" & _
            "ecause in some CSS type code it generate an error. So I have done it manually."
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(139, 26)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "New Features :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnexit
        '
        Me.btnexit.BackColor = System.Drawing.Color.Firebrick
        Me.btnexit.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnexit.FlatAppearance.BorderSize = 0
        Me.btnexit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnexit.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.ForeColor = System.Drawing.Color.White
        Me.btnexit.Location = New System.Drawing.Point(409, 1)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(43, 28)
        Me.btnexit.TabIndex = 13
        Me.btnexit.Text = "X"
        Me.btnexit.UseVisualStyleBackColor = False
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(455, 410)
        Me.Controls.Add(Me.FlowTheme1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form5"
        Me.Text = "Form5"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.FlowTheme1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowTheme1 As Global.HTML_Compiler.FlowTheme
    Friend WithEvents btnexit As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
