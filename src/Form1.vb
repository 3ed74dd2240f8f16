''' <summary>
''' Edits markup in the rich text box. Open and Save move the text to or from the file chosen in
''' their dialogs, and do nothing unless OK comes back. Font starts its dialog at the editor's
''' current font. Run renders the text in the side browser, and the other output item renders it in
''' Form2's browser and shows that window. On every resize the controls keep fixed distances from
''' the right and bottom, so at 900x600 the menu is 876 wide, the editor is 520 high, the browser is
''' 500x520, and the exit, maximise and minimise buttons sit at 854, 820 and 795.
''' </summary>
Public Class Form1
    Private Sub Form1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Fixed offsets keep the menu, editor, browser and buttons pinned to the right and bottom
        ' edges; a 768x469 window gives a 744-wide menu and a 368x389 editor and browser.
        MenuStrip1.Width = Me.Width - 24
        RichTextBox1.Height = Me.Height - 80
        WebBrowser1.Width = Me.Width - 400
        WebBrowser1.Height = Me.Height - 80
        btnexit.Left = Me.Width - 46
        btnmax.Left = Me.Width - 80
        btnmin.Left = Me.Width - 105
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click, ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub btnmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnmax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmax.Click
        ' Any state other than Normal restores to Normal.
        If Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            RichTextBox1.Text = IO.File.ReadAllText(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            IO.File.WriteAllText(SaveFileDialog1.FileName, RichTextBox1.Text)
        End If
    End Sub

    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem.Click
        FontDialog1.Font = RichTextBox1.Font
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            RichTextBox1.Font = FontDialog1.Font
        End If
    End Sub

    Private Sub RunToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunToolStripMenuItem.Click
        WebBrowser1.DocumentText = RichTextBox1.Text
    End Sub

    Private Sub SeeOutputInNewScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeeOutputInNewScreenToolStripMenuItem.Click
        Form2.WebBrowser1.DocumentText = RichTextBox1.Text
        Form2.Show()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        Form3.Show()
    End Sub

    Private Sub ShortcutsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShortcutsToolStripMenuItem.Click
        Form4.Show()
    End Sub

    Private Sub FeaturesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeaturesToolStripMenuItem.Click
        Form5.Show()
    End Sub
End Class
