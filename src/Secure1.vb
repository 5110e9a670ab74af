''' <summary>
''' Unlocks the program with a fixed entry code and counts attempts in the counttries text, which
''' Button1 converts to a number, increments and writes back. On the fifth count it starts a Windows
''' log-off and exits the application. A matching code calls saveinfo, which joins the two name
''' boxes and stores them under a per-user registry key, creating the key if it cannot be opened.
''' Button2 clears the code and hides the form, and a menu item shows the computer name to send when
''' ordering.
''' </summary>
Public Class Secure1


    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click

        Dim numright As Integer
        numright = counttries.Text

        numright = numright + 1
        Me.counttries.Text = numright
        If numright = 5 Then
            Process.Start("shutdown", "-l -t 00")
            Application.Exit()

        End If

        If codeentrybox.Text = "y7&Eejrfjf^&*&76rQdq" Then
            saveinfo()

        End If


    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        codeentrybox.Text = ""
        Hide()
    End Sub
    Public Sub saveinfo()
        Dim Reg As Microsoft.Win32.RegistryKey
        Dim mynamer As String
        mynamer = firstnamebox.Text.ToString + secndnambox.Text.ToString

        Reg = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Ultimate Backgrounds\\Username", True)
        If Reg Is Nothing Then
            Reg = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("SOFTWARE\\Ixravo Ultimate Backgrounds\\Username")
        End If
        Reg.SetValue("ifjrub9903v", mynamer)
        Reg.Close()
        MsgBox("Program unlocked. Congratulations" & vbCr & "Please restart the progam.")

    End Sub

    Private Sub MyComputerMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MyComputerMenuItem.Click
        MsgBox("Send this when ordering " & vbCr & My.Computer.Name)

    End Sub

    Private Sub ExitMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitMenuItem.Click
        Close()

    End Sub
End Class
