Public Class Form1

    ''' <summary>
    ''' Clearing RadioButton1 here matters because it is the only radio button in its group, and
    ''' clicking a checked radio button does not uncheck it, so this button is the only way to turn
    ''' the ×16 scaling off. It also empties the latest-position box and the accumulated log.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        RadioButton1.Checked = False
        TextBox1.Text = ""
        TextBox7.Text = ""

    End Sub


    ''' <summary>
    ''' Timer1_Tick polls this key-state query instead of handling form key events, so F4 is noticed
    ''' even while another window has focus.
    ''' </summary>
    Private Declare Function GetAsyncKeyState Lib "user32" (ByVal vKey As Integer) As Integer


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim G As Double
        ' The value read here is the one Button3 writes back, so reading first also fills the box
        ' that Button3 requires.
        G = ReadFloat("GTA-vc.exe", &H68F5F0, &H4)
        TextBox2.Text = G
    End Sub


    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If Not IsNumeric(TextBox2.Text) Then
            MsgBox("First open GTA Vice City")
            Exit Sub
        End If
        WriteFloat("GTA-vc.exe", &H68F5F0, CDbl(TextBox2.Text), &H4)
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim DD As Double
        DD = ReadFloat("GTA-vc.exe", &H690220, &H4)
        TextBox3.Text = DD
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        If Not IsNumeric(TextBox3.Text) Then
            MsgBox("First open GTA Vice City")
            Exit Sub
        End If
        Dim F As Double = CDbl(TextBox3.Text)
        'Write draw distance
        WriteFloat("GTA-vc.exe", &H690220, F, &H4)
        ' The same value goes to all three addresses, so they always stay equal after a write from
        ' here.
        WriteFloat("GTA-vc.exe", &H7E4778, F, &H4)
        WriteFloat("GTA-vc.exe", &H86964C, F, &H4)
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Dim Waves As Double
        Waves = ReadFloat("GTA-vc.exe", &H69CBF4, &H4)
        TextBox4.Text = Waves
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        If Not IsNumeric(TextBox4.Text) Then
            MsgBox("First open GTA Vice City")
            Exit Sub
        End If
        Dim F As Double
        F = CDbl(TextBox4.Text)
        WriteFloat("GTA-vc.exe", &H69CBF4, F, &H4)
        ' Each address gets a fixed fraction of the entered value; for example, 8 writes 8, 2, 8,
        ' 0.2, 0.2, 1 and 5 in the order below.
        WriteFloat("GTA-vc.exe", &H69CBFC, F / 4, &H4)
        WriteFloat("GTA-vc.exe", &H69CC00, F, &H4)
        WriteFloat("GTA-vc.exe", &H69CD0C, F / 40, &H4)
        WriteFloat("GTA-vc.exe", &H69CD2C, F / 40, &H4)
        WriteFloat("GTA-vc.exe", &H69CD3C, F / 8, &H4)
        WriteFloat("GTA-vc.exe", &H69CD44, F / 1.6, &H4)


    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Form2.Show()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' Only the first address differs between the two states; both branches write 1 to the
            ' second.
            WriteInteger("GTA-vc.exe", &H869652, 1, 4)
            WriteInteger("GTA-vc.exe", &H869655, 1, 4)
        ElseIf CheckBox1.Checked = False Then
            WriteInteger("GTA-vc.exe", &H869652, 0, 4)
            WriteInteger("GTA-vc.exe", &H869655, 1, 4)
        End If
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        TextBox15.Text = ReadInteger("GTA-vc.exe", &H86965A, 1)
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            WriteInteger("GTA-vc.exe", &H86963A, 0, 4)
        ElseIf CheckBox2.Checked = False Then
            WriteInteger("GTA-vc.exe", &H86963A, 1, 4)
        End If
    End Sub
    ''' <summary>
    ''' Timer1 is enabled in the designer, so this runs for the form's whole life; each tick that
    ''' sees F4 as nonzero appends one line, so holding the key logs several entries.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Dim X As Double
        Dim Y As Double
        Dim Z As Double


        Dim pressed As Boolean = GetAsyncKeyState(Keys.F4) <> 0
        If pressed = True Then
            X = ReadFloat("GTA-vc.exe", &H7036C0, &H4)
            ' An X of exactly 0 is treated as no position available and nothing is logged.
            If X = 0 Then
                Exit Sub

            End If
            Y = ReadFloat("GTA-vc.exe", &H7036C4, &H4)
            Z = ReadFloat("GTA-vc.exe", &H7036FC, &H4)

            If RadioButton1.Checked = True Then
                ' Scaling multiplies all three values, so an X of 12.5 is shown as 200.
                X = X * 16
                Y = Y * 16
                Z = Z * 16
            End If
            TextBox1.Text = X & ", " & Y & ", " & Z
            ' The first entry is copied as is, so the log never starts with a blank line.
            If TextBox7.Text = "" Then
                TextBox7.Text = TextBox1.Text
            Else
                TextBox7.Text = TextBox7.Text & vbCrLf & TextBox1.Text

            End If
            Beep()
        End If


    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        TextBox5.Text = ReadFloat("GTA-vc.exe", &H78D658, &H4)

    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            ' The checked and unchecked states differ only at the middle address, 0.17 versus 1.5;
            ' the other two are rewritten with the same values either way.
            WriteFloat("GTA-vc.exe", &H68FD28, 0.5F, &H4)
            WriteFloat("GTA-vc.exe", &H68FD38, 0.17F, &H4)
            WriteFloat("GTA-vc.exe", &H68FD3C, 0.17F, &H4)
        ElseIf CheckBox3.Checked = False Then
            WriteFloat("GTA-vc.exe", &H68FD28, 0.5F, &H4)
            WriteFloat("GTA-vc.exe", &H68FD38, 1.5F, &H4)
            WriteFloat("GTA-vc.exe", &H68FD3C, 0.17F, &H4)
        End If
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Dim Clarity As Integer
        If IsNumeric(TextBox15.Text) Then
            Clarity = TextBox15.Text
        Else
            MsgBox("No value specified")
            Exit Sub
        End If
        WriteInteger("GTA-vc.exe", &H86965A, Clarity, &H1)
        WriteInteger("GTA-vc.exe", &H86968A, Clarity, &H4)
        WriteInteger("GTA-vc.exe", &H869659, Clarity, &H1)
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Dim Level As Single
        If IsNumeric(TextBox5.Text) Then
            ' Text is converted to Single implicitly and written unchanged to both addresses
            ' below.
            Level = TextBox5.Text
        Else
            MsgBox("No value specified")
            Exit Sub
        End If

        WriteFloat("GTA-vc.exe", &H78D658, Level, &H4)
        WriteFloat("GTA-vc.exe", &H78D65C, Level, &H4)

    End Sub

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        ' The form is hidden rather than closed, so its timer and F4 logging keep running while
        ' Form3 is shown.
        Me.Hide()
        Form3.Show()
    End Sub
End Class
