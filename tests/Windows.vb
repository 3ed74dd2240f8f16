''' <summary>
''' Drives the program's windows as a user would, from the test's own thread.
''' </summary>
Friend Module Windows
    ''' <summary>
    ''' Lets the windows handle what is queued for them, the window manager's answers included.
    ''' </summary>
    Friend Sub Pump()
        For i As Integer = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(30)
        Next
    End Sub

    ''' <summary>
    ''' Does act on the next modal window, from within that window's own message loop.
    ''' </summary>
    Friend Sub OnDialog(ByVal act As Action(Of Form))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim d As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                               If d Is Nothing Then Return
                               t.Dispose()
                               act(d)
                           End Sub
        t.Start()
    End Sub

    Friend Sub Press(ByVal d As Form, ByVal button As String)
        d.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
    End Sub

    Friend Sub Mouse(ByVal c As Control, ByVal handler As String, ByVal x As Integer, ByVal y As Integer)
        GetType(Control).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic) _
            .Invoke(c, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    Friend Sub Drag(ByVal c As Control, ByVal from As Point, ByVal dx As Integer, ByVal dy As Integer)
        Mouse(c, "OnMouseDown", from.X, from.Y)
        Mouse(c, "OnMouseMove", from.X + dx, from.Y + dy)
        Mouse(c, "OnMouseUp", from.X + dx, from.Y + dy)
        Pump()
    End Sub
End Module
