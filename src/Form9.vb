''' <summary>
''' Masonry Estimating. The main window hides while it is open and comes back when it closes.
''' </summary>
Public Class Form9

    Private Sub Form9_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.Show()
    End Sub
End Class
