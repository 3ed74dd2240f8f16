' Stand-in for Microsoft Visual Basic PowerPacks, which is not to be had here: only what Form3
' uses (a ShapeContainer that draws a LineShape). It is not the PowerPacks library.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(ByVal g As Graphics)
            g.DrawLine(SystemPens.WindowText, X1, Y1, X2, Y2)
        End Sub
    End Class

    ''' <summary>
    ''' A transparent control that draws its shapes over its parent and hands the mouse on to
    ''' the parent, so that what lies under it still shows and works.
    ''' </summary>
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            HandOn("OnMouseDown", e)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            HandOn("OnMouseMove", e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            HandOn("OnMouseUp", e)
        End Sub

        Private Sub HandOn(ByVal handler As String, ByVal e As MouseEventArgs)
            If Parent Is Nothing Then Return
            Dim p As Point = Parent.PointToClient(PointToScreen(e.Location))
            GetType(Control).GetMethod(handler, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic) _
                .Invoke(Parent, New Object() {New MouseEventArgs(e.Button, e.Clicks, p.X, p.Y, e.Delta)})
        End Sub
    End Class

End Namespace
