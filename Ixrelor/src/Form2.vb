''' <summary>
''' The recipient window (宛名ウィンドウ). Form1.Hyouji2 draws the current card on PictureBox1 while
''' this window is visible.
''' </summary>
Public Class Form2

    ' Form1 keeps this window for the whole run and reads its Visible: closing it only hides it.
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
End Class
