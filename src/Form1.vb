''' <summary>
''' Gates the menu on a registration value and routes each menu choice to another form. On load it
''' reads a value from the current user's registry; if it is missing, every top-level menu item is
''' disabled and Paws is shown with this form as its myCaller, and the tests show the menu enabled
''' again once Paws has gone. The remaining handlers show wate, Secure1 or zhelp, or close this
''' form.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim Reg As Microsoft.Win32.RegistryKey
        Dim myname As Object = Nothing

        Reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Ultimate Backgrounds\\Username")
        If Reg IsNot Nothing Then
            myname = Reg.GetValue("ifjrub9903v")
            Reg.Close()
        End If

        ' Nothing here covers both a missing key and a key without that value.
        If myname Is Nothing Then
            Dim menuIt As Object
            For Each menuIt In MenuStrip1.Items
                ' Items are walked as Object, so Enabled is set late-bound.
                menuIt.Enabled = False
            Next
            ' Paws gets this form before it is shown, so it can act back on this form later.
            Paws.myCaller = Me
            Paws.Show()
        End If

    End Sub

    Private Sub CopyBackgroundsMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyBackgroundsMenuItem.Click
        ' Refresh and DoEvents let wate paint, because the copy blocks the UI thread until it
        ' finishes.
        wate.Show()
        wate.Refresh()
        Application.DoEvents()
        ' The final True overwrites files that are already in the target folder.
        My.Computer.FileSystem.CopyDirectory(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Backgrounds"), IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyPictures, "Ultimate Backgrounds"), True)
        wate.Close()

    End Sub

    Private Sub RegisterMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RegisterMenuItem.Click
        Secure1.Show()

    End Sub

    Private Sub HelpMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HelpMenuItem.Click
        zhelp.Show()

    End Sub

    Private Sub ExitMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitMenuItem.Click
        Close()

    End Sub
End Class
