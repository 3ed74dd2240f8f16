''' <summary>
''' Checks the colour string and dragging. The first test builds a theme from the listed colours and
''' expects Customization to give the stored string and Form5's theme to hold the same colours in
''' order. The second drags on Form3's ShapeContainer1, which hands the mouse to its parent; a title
''' drag should move the window by (50, 20) and a corner drag should keep its size. On Form2, a
''' corner drag adds (30, 40) and re-pins the exit button, and a 20-pixel left-edge drag then moves
''' the window left and widens it 50 past the start.
''' </summary>
Public Class FlowThemeTests
    Private Const Designed As String = "KCgo/xISEv//hAD/KCgo/xYWFv9BQUH/AAAA/ycnJ/8jIyP/HR0d/xoaGv8HBwcy////AA=="

    ' The thirteen colours that the designers set, from Sides to Shade2.
    Private Shared ReadOnly Colours As Integer() = {&HFF282828, &HFF121212, &HFF0084FF, &HFF282828, &HFF161616, &HFF414141, &HFF000000,
                                                    &HFF272727, &HFF232323, &HFF1D1D1D, &HFF1A1A1A, &H32070707, &HFFFFFF}

    <Fact>
    Public Sub CustomizationIsTheThirteenColours()
        Dim theme As New FlowTheme With {.Colors = Colours.Select(Function(c) New Bloom With {.Value = Color.FromArgb(c)}).ToArray()}
        Assert.Equal(Designed, theme.Customization)
        Using f As New Form5
            Assert.Equal(Colours, f.FlowTheme1.Colors.Select(Function(b) b.Value.ToArgb()).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub TitleDragMovesAndEdgesResizeOnlyASizableWindow()
        Using about As New Form3
            about.Show()
            Pump()
            Dim start As Rectangle = about.Bounds
            Drag(about.ShapeContainer1, New Point(100, 10), 50, 20)
            Assert.Equal(New Point(start.X + 50, start.Y + 20), about.Location)
            Drag(about.ShapeContainer1, New Point(about.Width - 2, about.Height - 2), 30, 40)
            Assert.Equal(start.Size, about.Size)
        End Using
        Using output As New Form2
            output.Show()
            Pump()
            Dim start As Rectangle = output.Bounds
            Drag(output.FlowTheme1, New Point(output.Width - 2, output.Height - 2), 30, 40)
            Assert.Equal(New Size(start.Width + 30, start.Height + 40), output.Size)
            Assert.Equal(output.Width - 46, output.btnexit.Left)
            Drag(output.FlowTheme1, New Point(2, 200), -20, 0)
            Assert.Equal(New Rectangle(start.X - 20, start.Y, start.Width + 50, start.Height + 40), output.Bounds)
        End Using
    End Sub
End Class
