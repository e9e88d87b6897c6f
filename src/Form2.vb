Public Class Form2

    ''' <summary>
    ''' Form1 is only hidden while this form shows, so closing this form closes Form1 too and the
    ''' program ends, rather than going on with no window.
    ''' </summary>
    Private Sub Form2_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed
        Form1.Close()
    End Sub
End Class
