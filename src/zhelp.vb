Public Class zhelp

    Private Sub xitToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles xitToolStripMenuItem1.Click
        Close()
    End Sub

    Private Sub zhelp_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
