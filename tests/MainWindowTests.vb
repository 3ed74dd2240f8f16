''' <summary>
''' Drives the main window as a user would. The start test runs the application with a 300 ms timer
''' that closes whichever form is active, and expects a borderless Form1 titled "HTML Compiler". The
''' rest click Form1's menu items and answer each modal dialog through OnDialog, from inside its own
''' loop. Open loads a .vb file, and a cancelled Open leaves the editor unchanged though the file
''' changed. A cancelled Save writes nothing, and 20 Bold picked in the font lists reaches the
''' editor. The help and output items show their windows, a Form3 link click brings up a modal box,
''' and Exit disposes the form.
''' </summary>
Public Class MainWindowTests
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    <Fact>
    Public Sub StartOpensTheThemedMainWindow()
        Dim app As New HTML_Compiler.My.MyApplication()
        Dim shown As Form = Nothing
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               t.Dispose()
                               shown = Form.ActiveForm
                               shown.Close()
                           End Sub
        t.Start()
        app.Run(New String() {})
        Dim main As Form1 = Assert.IsType(Of Form1)(shown)
        Assert.Equal(FormBorderStyle.None, main.FormBorderStyle)
        Assert.Equal("HTML Compiler", main.FlowTheme1.Text)
    End Sub

    <Fact>
    Public Sub OpenLoadsAnyFileAndCancelChangesNothing()
        Dim file As String = Path.Combine(Folder, "page.vb")
        IO.File.WriteAllText(file, "<p>opened</p>")
        Using f As New Form1
            f.Show()
            f.OpenFileDialog1.FileName = file
            OnDialog(Sub(d) Press(d, "Open"))
            f.OpenToolStripMenuItem.PerformClick()
            Assert.Equal("<p>opened</p>", f.RichTextBox1.Text)
            IO.File.WriteAllText(file, "changed")
            OnDialog(Sub(d) Press(d, "Cancel"))
            f.OpenToolStripMenuItem.PerformClick()
            Assert.Equal("<p>opened</p>", f.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheEditorAndCancelWritesNothing()
        Using f As New Form1
            f.Show()
            f.RichTextBox1.Text = "<h1>saved</h1>"
            f.SaveFileDialog1.FileName = Path.Combine(Folder, "out.htm")
            OnDialog(Sub(d) Press(d, "Cancel"))
            f.SaveToolStripMenuItem.PerformClick()
            Assert.False(IO.File.Exists(f.SaveFileDialog1.FileName))
            OnDialog(Sub(d) Press(d, "Save"))
            f.SaveToolStripMenuItem.PerformClick()
            Assert.Equal("<h1>saved</h1>", IO.File.ReadAllText(Path.Combine(Folder, "out.htm")))
        End Using
    End Sub

    <Fact>
    Public Sub FontDialogSetsTheEditorsFont()
        Using f As New Form1
            f.Show()
            OnDialog(Sub(d)
                         For Each list As ListBox In d.Controls.OfType(Of ListBox)()
                             For Each choice As String In New String() {"20", "Bold"}
                                 If list.FindStringExact(choice) >= 0 Then list.SelectedIndex = list.FindStringExact(choice)
                             Next
                         Next
                         Press(d, "OK")
                     End Sub)
            f.FontToolStripMenuItem.PerformClick()
            Assert.Equal(20.0F, f.RichTextBox1.Font.Size)
            Assert.True(f.RichTextBox1.Font.Bold)
        End Using
    End Sub

    <Fact>
    Public Sub SeeOutputShowsTheOutputWindow()
        Using f As New Form1
            f.Show()
            f.RichTextBox1.Text = "<p>out</p>"
            f.SeeOutputInNewScreenToolStripMenuItem.PerformClick()
            Dim output As Form2 = HTML_Compiler.My.MyProject.Forms.Form2
            Assert.True(output.Visible)
            output.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AboutShortcutsAndFeaturesShowTheirWindows()
        Using f As New Form1
            f.Show()
            f.AboutToolStripMenuItem1.PerformClick()
            f.ShortcutsToolStripMenuItem.PerformClick()
            f.FeaturesToolStripMenuItem.PerformClick()
            Dim shown As Form() = {HTML_Compiler.My.MyProject.Forms.Form3, HTML_Compiler.My.MyProject.Forms.Form4, HTML_Compiler.My.MyProject.Forms.Form5}
            For Each window As Form In shown
                Assert.True(window.Visible, window.Name)
                window.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AboutLinkThatFailsShowsTheMessageBox()
        Using about As New Form3
            about.Show()
            Dim box As Form = Nothing
            OnDialog(Sub(d)
                         box = d
                         d.Close()
                     End Sub)
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic) _
                .Invoke(about.LinkLabel1, New Object() {New LinkLabelLinkClickedEventArgs(about.LinkLabel1.Links(0))})
            Assert.NotNull(box)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        Dim f As New Form1
        f.Show()
        f.ExitToolStripMenuItem.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
