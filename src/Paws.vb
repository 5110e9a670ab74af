''' <summary>
''' Acts as a timed pause: at its first Timer1 tick it stops the timer, re-enables every item in
''' Form1's MenuStrip1, then closes.
''' </summary>
Public Class Paws

    Public myCaller As Form1

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Timer1.Enabled = False

        Dim menuIt As Object
        For Each menuIt In Form1.MenuStrip1.Items
            menuIt.Enabled = True
        Next
        Close()
    End Sub
End Class
