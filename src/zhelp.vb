''' <summary>
''' Closes itself from its Exit menu item, and its Load handler does nothing.
''' </summary>
Public Class zhelp

    Private Sub ExitToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem1.Click
        Close()
    End Sub

    Private Sub zhelp_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
