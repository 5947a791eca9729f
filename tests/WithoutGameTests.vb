''' <summary>The start, the buttons that need no game, and the rule for reads with no game running.</summary>
Public Class WithoutGameTests
    Implements IDisposable

    ''' <summary>
    ''' This drops the default forms after each test, so each test starts with new ones.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
    End Sub

    <Fact>
    Public Sub ProgramStartsAndKeepsItsWindowWhileTheTimerTicks()
        ' This runs the built program under mono, as a user would start it. After three seconds it
        ' must still be alive, and xdotool search exits 0 only when it finds a window owned by
        ' that process id.
        Dim Program As Process = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication4.exe") & """")
        Try
            Threading.Thread.Sleep(3000)
            Assert.False(Program.HasExited)
            Dim Search As Process = Process.Start(New ProcessStartInfo("xdotool", "search --pid " & Program.Id) With {
                .UseShellExecute = False, .RedirectStandardOutput = True})
            Search.WaitForExit()
            Assert.Equal(0, Search.ExitCode)
        Finally
            ' The program is killed even when an assert fails, so no copy outlives the test.
            If Not Program.HasExited Then Program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ResetAllClearsTheScalingAndBothBoxes()
        Dim Form = ShownForm1()
        Form.RadioButton1.Checked = True
        Form.TextBox1.Text = "1, 2, 3"
        Form.TextBox7.Text = "1, 2, 3" & vbCrLf & "4, 5, 6"
        Form.Button1.PerformClick()
        Assert.False(Form.RadioButton1.Checked)
        Assert.Equal("", Form.TextBox1.Text)
        Assert.Equal("", Form.TextBox7.Text)
    End Sub

    ''' <summary>
    ''' This class has no Game fixture and tests run one at a time, so no GTA-vc process exists and
    ''' the read yields 0.
    ''' </summary>
    <Fact>
    Public Sub ReadGivesZeroWithNoGameRunning()
        Dim Form = ShownForm1()
        Form.Button2.PerformClick()
        Assert.Equal("0", Form.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub ProgramInfoOpensForm2()
        Dim Form = ShownForm1()
        Form.Button11.PerformClick()
        ' Form2 is checked through its default instance, which is the one Button11 shows.
        Assert.True(WindowsApplication4.My.MyProject.Forms.Form2.Visible)
    End Sub

    <Fact>
    Public Sub NextPageHidesForm1UntilForm3Closes()
        Dim Form = ShownForm1()
        Form.Button15.PerformClick()
        Dim Page As WindowsApplication4.Form3 = WindowsApplication4.My.MyProject.Forms.Form3
        Assert.False(Form.Visible)
        Assert.True(Page.Visible)
        ' Form3's FormClosed handler is what makes Form1 visible again after this Close.
        Page.Close()
        Assert.True(Form.Visible)
    End Sub
End Class
