' Drives the program's own forms, through the default instances its code uses.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test works on the project's default form instances, the same ones Form1 reaches by
    ''' name.
    ''' </summary>
    Private ReadOnly Forms As Global.Ultimate_Backgrounds.My.MyProject.MyForms = Global.Ultimate_Backgrounds.My.MyProject.Forms

    ' Shows Form1 unregistered and lets Paws's check run out, its timer shortened.
    Private Function Start() As Form1
        Dim main As Form1 = Forms.Form1
        main.Show()
        Dim check As Paws = Forms.Paws
        ' This shortens Paws's timer to 50 ms so its check ends in a fraction of a second.
        check.Timer1.Interval = 50
        Pump(Function() check.IsDisposed)
        Return main
    End Function

    Private Shared Sub Pump(ByVal done As Func(Of Boolean))
        ' Pump waits at most ten seconds and then returns quietly, leaving the caller's asserts to
        ' report the timeout.
        Dim giveUp As Date = Now.AddSeconds(10)
        While Not done() AndAlso Now < giveUp
            ' DoEvents runs the queued timer and window messages on this thread, which is what
            ' lets Paws tick while the test waits.
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ' Register, as Form1 opens the Key Entry window.
    Private Function OpenKeyEntry() As Secure1
        Start().RegisterMenuItem.PerformClick()
        Return Forms.Secure1
    End Function

    Private Shared Function RegisteredName() As Object
        ' The null-conditional gives Nothing when the key is missing rather than throwing.
        Return Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\\Ixravo Ultimate Backgrounds\\Username")?.GetValue("ifjrub9903v")
    End Function

    <Fact>
    Public Sub UnregisteredStartGreysTheMenuUntilPawsTicks()
        Dim main As Form1 = Forms.Form1
        main.Show()
        Dim check As Paws = Forms.Paws
        ' These asserts run before Paws's timer can fire, so they see the disabled state set by
        ' Form1's Load.
        Assert.True(check.Visible)
        Assert.All(main.MenuStrip1.Items.Cast(Of ToolStripItem), Sub(item) Assert.False(item.Enabled))

        ' Start gets the same default Form1 and Paws again, so waiting here for Paws to be
        ' disposed shows what the timer does to main's menu.
        Start()
        Assert.True(check.IsDisposed)
        Assert.All(main.MenuStrip1.Items.Cast(Of ToolStripItem), Sub(item) Assert.True(item.Enabled))
    End Sub

    <Fact>
    Public Sub ExitClosesForm1()
        Dim main As Form1 = Start()
        main.ExitMenuItem.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub WrongCodeCountsOneTryAndRegistersNobody()
        Dim key As Secure1 = OpenKeyEntry()
        Assert.True(key.Visible)
        key.codeentrybox.Text = "not the code"
        key.Button1.PerformClick()
        ' counttries shows the number of failed tries as text.
        Assert.Equal("1", key.counttries.Text)
        Assert.Null(RegisteredName())
    End Sub

    <Fact>
    Public Sub FifthOkayAsksToLogOff()
        Dim log As String = Path.GetTempFileName()
        ' The file is deleted so that File.Exists becomes true only once the log-off arguments are
        ' written to it.
        File.Delete(log)
        Environment.SetEnvironmentVariable("SHUTDOWN_LOG", log)
        Dim key As Secure1 = OpenKeyEntry()
        For tries As Integer = 1 To 5
            key.Button1.PerformClick()
        Next
        Pump(Function() File.Exists(log))
        ' In shutdown's arguments, -l means log off and -t 00 sets no delay.
        Assert.Equal("-l -t 00", File.ReadAllText(log).Trim())
    End Sub

    <Fact>
    Public Sub CancelEmptiesTheCodeAndHides()
        Dim key As Secure1 = OpenKeyEntry()
        key.codeentrybox.Text = "half typed"
        key.Button2.PerformClick()
        Assert.Equal("", key.codeentrybox.Text)
        Assert.False(key.Visible)
    End Sub

    <Fact>
    Public Sub HelpShowsTheHelpPageAndExitClosesIt()
        Start().HelpMenuItem.PerformClick()
        Dim help As zhelp = Forms.zhelp
        Assert.True(help.Visible)
        Assert.Equal(New ComponentModel.ComponentResourceManager(GetType(zhelp)).GetString("RichTextBox1.Text"), help.RichTextBox1.Text)
        help.ExitToolStripMenuItem1.PerformClick()
        Assert.True(help.IsDisposed)
    End Sub

    <Fact>
    Public Sub CopyBackgroundsFillsThePicturesFolderOverEarlierCopies()
        ' A random folder under temp keeps real pictures untouched and keeps runs apart.
        Dim pictures As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim copies As String = Path.Combine(pictures, "Ultimate Backgrounds")
        Dim shipped As String() = Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Backgrounds"))
        Assert.NotEmpty(shipped)
        Directory.CreateDirectory(copies)
        ' A stale copy of one shipped file checks that the copy overwrites it.
        File.WriteAllText(Path.Combine(copies, Path.GetFileName(shipped(0))), "left from an earlier run")
        ' The test relies on this variable to point MyPictures at the temporary folder.
        Environment.SetEnvironmentVariable("XDG_PICTURES_DIR", pictures)

        Start().CopyBackgroundsMenuItem.PerformClick()

        For Each background As String In shipped
            Assert.Equal(File.ReadAllBytes(background), File.ReadAllBytes(Path.Combine(copies, Path.GetFileName(background))))
        Next
        Assert.Empty(Application.OpenForms.OfType(Of wate))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting each default instance to Nothing makes the next test get new forms rather than
        ' disposed ones.
        Forms.wate = Nothing
        Forms.zhelp = Nothing
        Forms.Secure1 = Nothing
        Forms.Paws = Nothing
        Forms.Form1 = Nothing
    End Sub
End Class
