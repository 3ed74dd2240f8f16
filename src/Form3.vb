''' <summary>
''' Closes itself from its exit button and opens a fixed web address when its link is clicked.
''' </summary>
Public Class Form3

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            Process.Start("http://author-site.example")
        Catch
            ' Any failure to launch the address is reported as a warning rather than left
            ' unhandled.
            MsgBox("There is some error opening this website ! Please Try Again...", MsgBoxStyle.Exclamation)
        End Try
    End Sub

End Class
