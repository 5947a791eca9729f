Public Class Form3

    ''' <summary>
    ''' Form1 is only hidden while this page is open and stays the application's main form, so it
    ''' is shown again here; otherwise the program would go on running with no window.
    ''' </summary>
    Private Sub Form3_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.Show()
    End Sub
End Class
