''' <summary>
''' Keeps a WebBrowser control sized to the form and supplies its own close, minimize and
''' maximize/restore buttons, which are re-anchored to the right edge on every resize.
''' </summary>
Public Class Form2
    Private Sub Form2_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' Fixed pixel offsets keep each button a constant distance from the right edge, e.g. at
        ' width 800 exit sits at 754.
        WebBrowser1.Width = Me.Width - 25
        WebBrowser1.Height = Me.Height - 55
        btnexit.Left = Me.Width - 46
        btnmax.Left = Me.Width - 80
        btnmin.Left = Me.Width - 105
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub btnmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnmax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmax.Click
        ' Only Normal goes to Maximized; every other state restores to Normal.
        If Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

End Class
