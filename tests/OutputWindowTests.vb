''' <summary>
''' Checks Form2's layout and title buttons. It opens at 768x469 with buttons at 722, 688 and 663;
''' at 900x600 the browser is 875x545 and the buttons sit at 854, 820 and 795. Maximise grows it
''' within the screen's working area, restore returns it to 768x469, then minimise and exit follow,
''' with Pump between clicks so the window manager applies each state.
''' </summary>
Public Class OutputWindowTests
    <Fact>
    Public Sub ResizingKeepsTheBrowserAndButtonsPinned()
        Using f As New Form2
            f.Show()
            Assert.Equal(New Size(768, 469), f.Size)
            Assert.Equal(New Integer() {722, 688, 663}, New Integer() {f.btnexit.Left, f.btnmax.Left, f.btnmin.Left})
            f.Size = New Size(900, 600)
            Assert.Equal(New Size(875, 545), f.WebBrowser1.Size)
            Assert.Equal(New Integer() {854, 820, 795}, New Integer() {f.btnexit.Left, f.btnmax.Left, f.btnmin.Left})
        End Using
    End Sub

    <Fact>
    Public Sub MaximizeRestoreMinimizeAndClose()
        Dim f As New Form2
        f.Show()
        Pump()
        f.btnmax.PerformClick()
        Pump()
        Assert.Equal(FormWindowState.Maximized, f.WindowState)
        Assert.True(f.Width > 768 AndAlso Screen.FromControl(f).WorkingArea.Contains(f.Bounds), f.Bounds.ToString())
        Assert.Equal(f.Width - 46, f.btnexit.Left)
        f.btnmax.PerformClick()
        Pump()
        Assert.Equal(FormWindowState.Normal, f.WindowState)
        Assert.Equal(New Size(768, 469), f.Size)
        f.btnmin.PerformClick()
        Pump()
        Assert.Equal(FormWindowState.Minimized, f.WindowState)
        f.btnexit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
