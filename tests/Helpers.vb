<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The game stand-in stubs/bin/GTA-vc (on PATH), started for a test class and ended after it.</summary>
Public Class Game
    Implements IDisposable

    Private ReadOnly Stub As Process = Process.Start(New ProcessStartInfo("GTA-vc") With {
        .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})

    Public Sub New()
        Ask("geti 0x680000") ' answers once its memory is mapped
    End Sub

    ''' <summary>Sends one line to the stand-in and gives the line it prints, if any.</summary>
    Public Function Ask(Line As String) As String
        Stub.StandardInput.WriteLine(Line)
        If Line.StartsWith("set") Then Return Nothing
        Return Stub.StandardOutput.ReadLine()
    End Function

    ''' <summary>The floats at these addresses, printed by the stand-in, joined by spaces.</summary>
    Public Function Floats(ParamArray Addresses() As Integer) As String
        Return String.Join(" ", Addresses.Select(Function(A) Ask("getf " & Hex(A))))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Stub.Kill()
        Stub.WaitForExit()
    End Sub
End Class

Public Module Helpers

    ''' <summary>Form1 as the program's own start makes it (its default instance), shown.</summary>
    Public Function ShownForm1() As WindowsApplication4.Form1
        Dim Form As WindowsApplication4.Form1 = WindowsApplication4.My.MyProject.Forms.Form1
        Form.Show()
        Return Form
    End Function

    ''' <summary>Disposes the default instances, so that each test starts with new forms.</summary>
    Public Sub CloseForms()
        WindowsApplication4.My.MyProject.Forms.Form3 = Nothing
        WindowsApplication4.My.MyProject.Forms.Form2 = Nothing
        WindowsApplication4.My.MyProject.Forms.Form1 = Nothing
    End Sub

    ''' <summary>Handles the window's messages, Timer1's ticks among them, for a while.</summary>
    Public Sub Pump(Milliseconds As Integer)
        Dim Until As Date = Date.Now.AddMilliseconds(Milliseconds)
        Do While Date.Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Holds F4 down on the X display for a while, as a user does.</summary>
    Public Sub HoldF4(Milliseconds As Integer)
        Process.Start("xdotool", "keydown F4").WaitForExit()
        Pump(Milliseconds)
        Process.Start("xdotool", "keyup F4").WaitForExit()
        Pump(200)
    End Sub
End Module
