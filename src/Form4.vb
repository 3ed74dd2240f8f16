''' <summary>
''' Form whose only handler closes it when its exit button is clicked.
''' </summary>
Public Class Form4

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub
End Class
