''' <summary>The jobs that read or write the game's memory, against the game stand-in.</summary>
Public Class WithGameTests
    Implements IClassFixture(Of Game), IDisposable

    Private ReadOnly Game As Game

    ''' <summary>
    ''' xUnit hands the same Game instance to the constructor of each test.
    ''' </summary>
    Public Sub New(Game As Game)
        Me.Game = Game
    End Sub

    ''' <summary>
    ''' This runs after each test, so the next ShownForm1 builds a new Form1 rather than reusing one
    ''' with the last test's text and settings.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
    End Sub

    <Fact>
    Public Sub F4LogsThePositionAndMultipliesItBy16WhenAsked()
        ' These lines set position x, y and z at 7036C0, 7036C4 and 7036FC. Holding F4 for 500 ms
        ' lets Timer1 tick more than once, so TextBox7 may hold several lines, and every one must
        ' match.
        Game.Ask("setf 7036C0 12.5") : Game.Ask("setf 7036C4 2") : Game.Ask("setf 7036FC -3.25")
        Dim Form = ShownForm1()
        HoldF4(500)
        Assert.Equal("12.5, 2, -3.25", Form.TextBox1.Text)
        Dim Lines() As String = Form.TextBox7.Text.Split({vbCrLf}, StringSplitOptions.None)
        Assert.All(Lines, Sub(Line) Assert.Equal("12.5, 2, -3.25", Line))

        ' With RadioButton1 checked, each coordinate is multiplied by 16: 12.5 × 16 = 200, 2 × 16
        ' = 32 and -3.25 × 16 = -52.
        Form.RadioButton1.Checked = True
        HoldF4(300)
        Assert.Equal("200, 32, -52", Form.TextBox1.Text)
        Assert.EndsWith(vbCrLf & "200, 32, -52", Form.TextBox7.Text)
        ' The earlier unscaled lines stay untouched at the start, and the new lines follow them
        ' after a vbCrLf.
        Assert.StartsWith(String.Join(vbCrLf, Lines) & vbCrLf, Form.TextBox7.Text)
    End Sub

    <Fact>
    Public Sub F4LogsNothingWhileXIsZero()
        ' x is 0 while y is not, so empty boxes after holding F4 show that x = 0 alone stops the
        ' logging.
        Game.Ask("setf 7036C0 0") : Game.Ask("setf 7036C4 2")
        Dim Form = ShownForm1()
        HoldF4(400)
        Assert.Equal("", Form.TextBox1.Text)
        Assert.Equal("", Form.TextBox7.Text)
    End Sub

    <Fact>
    Public Sub GravityEditorReadsAndWrites()
        Game.Ask("setf 68F5F0 0.5")
        Dim Form = ShownForm1()
        ' Button2 reads the float at 68F5F0 into TextBox2, and Button3 writes the box's text back
        ' there as a float.
        Form.Button2.PerformClick()
        Assert.Equal("0.5", Form.TextBox2.Text)
        Form.TextBox2.Text = "0.25"
        Form.Button3.PerformClick()
        Assert.Equal("0.25", Game.Floats(&H68F5F0))
    End Sub

    <Fact>
    Public Sub DrawDistanceEditorWritesAllThreeAddresses()
        Game.Ask("setf 690220 1.5")
        Dim Form = ShownForm1()
        ' Button4 reads only 690220, but Button5 writes the same value to all three addresses.
        Form.Button4.PerformClick()
        Assert.Equal("1.5", Form.TextBox3.Text)
        Form.TextBox3.Text = "700"
        Form.Button5.PerformClick()
        Assert.Equal("700 700 700", Game.Floats(&H690220, &H7E4778, &H86964C))
    End Sub

    <Fact>
    Public Sub WaterWavesEditorWritesTheValueAndItsFractions()
        Game.Ask("setf 69CBF4 3")
        Dim Form = ShownForm1()
        Form.Button6.PerformClick()
        Assert.Equal("3", Form.TextBox4.Text)
        Form.TextBox4.Text = "8"
        ' Button7 writes seven addresses, of which Button6 reads back only the first.
        Form.Button7.PerformClick()
        Assert.Equal("8 2 8 0.2 0.2 1 5",
                     Game.Floats(&H69CBF4, &H69CBFC, &H69CC00, &H69CD0C, &H69CD2C, &H69CD3C, &H69CD44))
    End Sub

    <Fact>
    Public Sub WidescreenWritesBothStates()
        Dim Form = ShownForm1()
        ' The flags are single bytes that the program writes as four-byte integers.
        Form.CheckBox1.Checked = True
        ' A four-byte read at 869652 spans 869652 to 869655, so the 1 written at 869655 lands in
        ' its top byte. Masking with &HFF keeps just the byte at 869652.
        Assert.Equal({1, 1}, {Game.Ask("geti 869652") And &HFF, CInt(Game.Ask("geti 869655"))})
        Form.CheckBox1.Checked = False
        ' Unchecking writes 0 to the first flag and leaves the second at 1.
        Assert.Equal({0, 1}, {Game.Ask("geti 869652") And &HFF, CInt(Game.Ask("geti 869655"))})
    End Sub

    <Fact>
    Public Sub HudTogglerWritesZeroToHideAndOneToShow()
        ' Starting from 5 makes both the 0 and the 1 written below show up as changes.
        Game.Ask("seti 86963A 5")
        Dim Form = ShownForm1()
        Form.CheckBox2.Checked = True
        Assert.Equal("0", Game.Ask("geti 86963A"))
        Form.CheckBox2.Checked = False
        Assert.Equal("1", Game.Ask("geti 86963A"))
    End Sub

    <Fact>
    Public Sub SquareRadarWritesTheFloatsOfEachState()
        Dim Form = ShownForm1()
        Form.CheckBox3.Checked = True
        Assert.Equal("0.5 0.17 0.17", Game.Floats(&H68FD28, &H68FD38, &H68FD3C))
        ' Unchecking changes only the middle float, 68FD38, from 0.17 to 1.5.
        Form.CheckBox3.Checked = False
        Assert.Equal("0.5 1.5 0.17", Game.Floats(&H68FD28, &H68FD38, &H68FD3C))
    End Sub

    <Fact>
    Public Sub AudioClarityEditorReadsOneByteAndWritesThreeAddresses()
        ' Stored little-endian, 0x7F001234 is the bytes 34 12 00 7F, so the three bytes after
        ' 86965A are not all zero and would show any overwrite.
        Game.Ask("seti 86965A 0x7F001234")
        Dim Form = ShownForm1()
        Form.Button12.PerformClick()
        Assert.Equal("52", Form.TextBox15.Text) ' 0x34, the one byte at the address
        Form.TextBox15.Text = "100"
        Form.Button13.PerformClick()
        ' 86968A takes the value as a full four-byte integer.
        Assert.Equal("100", Game.Ask("geti 86968A"))
        ' The read at 869659 also spans 86965A, which now holds 100 too, so only its low byte is
        ' compared.
        Assert.Equal(100, Game.Ask("geti 869659") And &HFF)
        ' Only the one byte changes: the three after it keep 12 00 7F.
        Assert.Equal(CStr(&H7F001264), Game.Ask("geti 86965A"))
        ' Reading again gives 100, not 0x7F001264, because Button12 takes only the single byte.
        Form.Button12.PerformClick()
        Assert.Equal("100", Form.TextBox15.Text)
    End Sub

    <Fact>
    Public Sub WaterLevelEditorWritesBothAddresses()
        Game.Ask("setf 78D658 6.5")
        Dim Form = ShownForm1()
        ' Button10 reads only 78D658, while Button14 writes the box's value both there and to
        ' 78D65C.
        Form.Button10.PerformClick()
        Assert.Equal("6.5", Form.TextBox5.Text)
        Form.TextBox5.Text = "-2.5"
        Form.Button14.PerformClick()
        Assert.Equal("-2.5 -2.5", Game.Floats(&H78D658, &H78D65C))
    End Sub
End Class
