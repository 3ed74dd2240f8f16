''' <summary>
''' A named colour of a FlowTheme.
''' </summary>
Public Class Bloom
    Public Property Name As String
    Public Property Value As Color
End Class

''' <summary>
''' The frame that every borderless window is built on: it draws the title bar and the frame in
''' its named colours, moves the form by its title and resizes it by its edges.
''' </summary>
Public Class FlowTheme
    Inherits ContainerControl

    ''' <summary>
    ''' Height of the title bar: its gradient band, the area where a press moves the form, and the
    ''' top of the inner body.
    ''' </summary>
    Private Const TitleHeight As Integer = 36
    ''' <summary>
    ''' Width of the edge band that starts a resize, and of the frame left around the body on the
    ''' left, right and bottom.
    ''' </summary>
    Private Const Grip As Integer = 6

    Public Property Colors As Bloom() = New Bloom() {}
    Public Property Image As Image
    Public Property Movable As Boolean = True
    Public Property Sizable As Boolean = True
    Public Property SmartBounds As Boolean = True
    Public Property NoRounding As Boolean
    Public Property BorderStyle As FormBorderStyle = FormBorderStyle.None
    Public Property TransparencyKey As Color = Color.Fuchsia

    ''' <summary>
    ''' Drag state set by OnMouseDown for OnMouseMove: Zone holds the grabbed edges (None means a
    ''' move), Pressed holds the press in screen coordinates, and Start holds the form's bounds at
    ''' that moment.
    ''' </summary>
    Private Dragging As Boolean
    Private Zone As AnchorStyles
    Private Pressed As Point
    Private Start As Rectangle

    Public Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
    End Sub

    ''' <summary>
    ''' The colours as one string: Base64 of each colour's ARGB value as four little-endian
    ''' bytes, in the order of Colors.
    ''' </summary>
    Public Property Customization As String
        Get
            ' For example, ARGB &H80102030 becomes bytes &H30, &H20, &H10 and &H80, with blue
            ' first and alpha last.
            Dim bytes As New List(Of Byte)
            For Each b As Bloom In Colors
                Dim argb As Integer = b.Value.ToArgb()
                bytes.AddRange(New Byte() {CByte(argb And &HFF), CByte((argb >> 8) And &HFF), CByte((argb >> 16) And &HFF), CByte((argb >> 24) And &HFF)})
            Next
            Return Convert.ToBase64String(bytes.ToArray())
        End Get
        Set(ByVal value As String)
            ' Bad Base64 throws here, before any colour changes. Only whole four-byte groups are
            ' read, and no more than Colors holds, so eight bytes on thirteen colours set the
            ' first two and leave the rest.
            Dim bytes As Byte() = Convert.FromBase64String(value)
            For i As Integer = 0 To Math.Min(Colors.Length, bytes.Length \ 4) - 1
                ' The Blooms are changed in place by position, and their names are not checked.
                Colors(i).Value = Color.FromArgb(bytes(i * 4 + 3), bytes(i * 4 + 2), bytes(i * 4 + 1), bytes(i * 4))
            Next
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The first Bloom with that name wins. A missing name gives Color.Empty, whose ARGB is 0, so
    ''' that part paints transparent.
    ''' </summary>
    Private Function GetColor(ByVal name As String) As Color
        For Each b As Bloom In Colors
            If b.Name = name Then Return b.Value
        Next
        Return Color.Empty
    End Function

    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        MyBase.OnParentChanged(e)
        Dim form As Form = TryCast(Parent, Form)
        If form Is Nothing Then Return
        form.FormBorderStyle = BorderStyle
        form.TransparencyKey = TransparencyKey
        ' SmartBounds: a maximised form fills the screen's working area and no more.
        If SmartBounds Then form.MaximumSize = Screen.FromControl(form).WorkingArea.Size
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        Dim title As New Rectangle(0, 0, Width, TitleHeight)
        ' Inset by Grip on the left, right and bottom. The -1s allow for DrawRectangle covering
        ' one pixel more than its size, so at 768x469 the body is (6, 36, 755, 426).
        Dim inner As New Rectangle(Grip, TitleHeight, Width - 2 * Grip - 1, Height - TitleHeight - Grip - 1)
        ' Each fill paints over the last, so the hatched frame shows only outside the title and
        ' the body.
        Using frame As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.DarkDownwardDiagonal, GetColor("Hatch1"), GetColor("Hatch2"))
            g.FillRectangle(frame, ClientRectangle)
        End Using
        Using sides As New Drawing2D.LinearGradientBrush(title, GetColor("Sides"), GetColor("Gradient"), 90.0F)
            g.FillRectangle(sides, title)
        End Using
        Using body As New Drawing2D.HatchBrush(Drawing2D.HatchStyle.Percent20, GetColor("Hatch3"), GetColor("Hatch4"))
            g.FillRectangle(body, inner)
        End Using
        ' The brush spans nine rows while eight are filled, which keeps the band inside one run of
        ' the gradient before it repeats.
        Using shade As New Drawing2D.LinearGradientBrush(New Rectangle(inner.X, inner.Y, inner.Width, 9), GetColor("Shade1"), GetColor("Shade2"), 90.0F)
            g.FillRectangle(shade, inner.X, inner.Y, inner.Width, 8)
        End Using
        Using border As New Pen(GetColor("Border1"))
            g.DrawRectangle(border, Rectangle.Inflate(inner, 1, 1))
        End Using
        Using border As New Pen(GetColor("Border2"))
            g.DrawRectangle(border, inner)
        End Using
        Using border As New Pen(GetColor("Border3"))
            g.DrawRectangle(border, 1, 1, Width - 3, Height - 3)
        End Using
        Using border As New Pen(GetColor("Border4"))
            g.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
        End Using
        ' The 16x16 icon sits centred in the title and pushes the text start from x 10 to x 32.
        Dim x As Integer = 10
        If Image IsNot Nothing Then
            g.DrawImage(Image, x, (TitleHeight - 16) \ 2, 16, 16)
            x += 22
        End If
        Using text As New SolidBrush(GetColor("Text"))
            g.DrawString(Me.Text, Font, text, x, (TitleHeight - Font.Height) \ 2)
        End Using
        ' Three pixels per corner take TransparencyKey, which OnParentChanged also gives the form,
        ' so those pixels show through and the corners look rounded.
        If Not NoRounding Then
            Using key As New SolidBrush(TransparencyKey)
                g.FillRectangles(key, New Rectangle() {New Rectangle(0, 0, 2, 1), New Rectangle(0, 1, 1, 1), New Rectangle(Width - 2, 0, 2, 1), New Rectangle(Width - 1, 1, 1, 1),
                    New Rectangle(0, Height - 1, 2, 1), New Rectangle(0, Height - 2, 1, 1), New Rectangle(Width - 2, Height - 1, 2, 1), New Rectangle(Width - 1, Height - 2, 1, 1)})
            End Using
        End If
    End Sub

    ''' <summary>
    ''' The edges of a Sizable, normal form under the point; None for elsewhere.
    ''' </summary>
    Private Function EdgesAt(ByVal p As Point) As AnchorStyles
        Dim edges As AnchorStyles = AnchorStyles.None
        If Not Sizable OrElse ParentForm Is Nothing OrElse ParentForm.WindowState <> FormWindowState.Normal Then Return edges
        ' A point within Grip of two edges is a corner: at Width 768, (2, 2) gives Left|Top and
        ' (765, 3) gives Right|Top.
        If p.X < Grip Then edges = edges Or AnchorStyles.Left
        If p.X >= Width - Grip Then edges = edges Or AnchorStyles.Right
        If p.Y < Grip Then edges = edges Or AnchorStyles.Top
        If p.Y >= Height - Grip Then edges = edges Or AnchorStyles.Bottom
        Return edges
    End Function

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        If e.Button <> MouseButtons.Left OrElse ParentForm Is Nothing OrElse ParentForm.WindowState <> FormWindowState.Normal Then Return
        Zone = EdgesAt(e.Location)
        ' A press in the edge band resizes even inside the title; elsewhere, a press in the title
        ' moves the form only when Movable.
        Dragging = Zone <> AnchorStyles.None OrElse (Movable AndAlso e.Y < TitleHeight)
        ' Kept in screen coordinates, because the form moves under the pointer and client
        ' coordinates would shift with it.
        Pressed = PointToScreen(e.Location)
        Start = ParentForm.Bounds
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If Not Dragging Then
            Select Case EdgesAt(e.Location)
                Case AnchorStyles.Left, AnchorStyles.Right : Cursor = Cursors.SizeWE
                Case AnchorStyles.Top, AnchorStyles.Bottom : Cursor = Cursors.SizeNS
                Case AnchorStyles.Left Or AnchorStyles.Top, AnchorStyles.Right Or AnchorStyles.Bottom : Cursor = Cursors.SizeNWSE
                Case AnchorStyles.Right Or AnchorStyles.Top, AnchorStyles.Left Or AnchorStyles.Bottom : Cursor = Cursors.SizeNESW
                Case Else : Cursor = Cursors.Default
            End Select
            Return
        End If
        Dim p As Point = PointToScreen(e.Location)
        Dim dx As Integer = p.X - Pressed.X
        Dim dy As Integer = p.Y - Pressed.Y
        ' Each move recomputes from Start and the total offset since the press, so steps never add
        ' up. For example, Start (100, 100, 768, 469) with Zone Left and the pointer 20 to the
        ' left gives (80, 100, 788, 469).
        Dim bounds As Rectangle = Start
        If Zone = AnchorStyles.None Then bounds.Offset(dx, dy)
        ' Left and Top move that edge and resize by the opposite amount, so the far edge stays
        ' put.
        If (Zone And AnchorStyles.Left) <> 0 Then bounds.X += dx : bounds.Width -= dx
        If (Zone And AnchorStyles.Right) <> 0 Then bounds.Width += dx
        If (Zone And AnchorStyles.Top) <> 0 Then bounds.Y += dy : bounds.Height -= dy
        If (Zone And AnchorStyles.Bottom) <> 0 Then bounds.Height += dy
        ParentForm.Bounds = bounds
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        Dragging = False
    End Sub
End Class
