' Form whose only shown behavior is closing itself when its exit button is clicked.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Public Class Form5

    Private Sub btnexit_Click(sender As Object, e As EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub
End Class
