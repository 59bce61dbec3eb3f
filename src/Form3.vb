''' <summary>
''' Door sizes: the rows of table d (Form4 uses it for table v), 1 width and 2 height.
''' </summary>
Public Class Form3
    ' The table that this form edits and the letter of its rows.
    Protected sizes As Double(,) = d
    Protected letter As String = "d"

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' SelectedIndex is -1 when no item is chosen, so a row of 0 means nothing is stored.
        If Val(ComboBox1.SelectedIndex) + 1 = 0 Then
        Else
            sizes(Val(ComboBox1.SelectedIndex) + 1, 1) = Val(TextBox1.Text)
            sizes(Val(ComboBox1.SelectedIndex) + 1, 2) = Val(TextBox2.Text)
            MsgBox("accepted----> " & letter & (Val(ComboBox1.SelectedIndex) + 1).ToString)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The form has no control box, so this button closes it.
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        TextBox1.Text = sizes(Val(ComboBox1.SelectedIndex) + 1, 1)
        TextBox2.Text = sizes(Val(ComboBox1.SelectedIndex) + 1, 2)
    End Sub
End Class
