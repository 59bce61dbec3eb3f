''' <summary>
''' Keeps a shared table w of up to 20 rows, each holding three numbers, and lets the user edit it
''' one row at a time. The combo box picks the row, with index 0 meaning row 1. Picking a row fills
''' the three text boxes from it, and the accept button parses them back with Val and stores them.
''' The menu items zero rows 1 to 20 and clear the inputs. Two of them then load a fixed preset,
''' while the erase item leaves every row at zero.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' SelectedIndex is -1 when nothing is chosen, so the sum is 0 and nothing is stored.
        If Val(ComboBox1.SelectedIndex) + 1 = 0 Then
        Else
            ' Val returns 0 for text with no leading number, so a blank or non-numeric box stores
            ' 0.
            w(Val(ComboBox1.SelectedIndex) + 1, 1) = Val(TextBox1.Text)
            w(Val(ComboBox1.SelectedIndex) + 1, 2) = Val(TextBox2.Text)
            w(Val(ComboBox1.SelectedIndex) + 1, 3) = Val(TextBox3.Text)
            MsgBox("accepted----> w" & (Val(ComboBox1.SelectedIndex) + 1).ToString)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Uses the same index-plus-one mapping as Button1, so the boxes show the row that
        ' accepting would overwrite.
        TextBox1.Text = w(Val(ComboBox1.SelectedIndex) + 1, 1)
        TextBox2.Text = w(Val(ComboBox1.SelectedIndex) + 1, 2)
        TextBox3.Text = w(Val(ComboBox1.SelectedIndex) + 1, 3)
    End Sub

    Private Sub MaktabaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaktabaToolStripMenuItem.Click
        'default windows for maktaba
        Dim i As Integer
        ' Clearing all 20 rows first stops rows from an earlier preset or edit from surviving past
        ' the 12 rows set below.
        For i = 1 To 20
            w(i, 1) = 0
            w(i, 2) = 0
            w(i, 3) = 0
        Next
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        ComboBox1.Text = ""
        i = 1
        w(i, 1) = 0.6
        w(i, 2) = 2.3
        ' The third value is what remains of 2.65 after the second; for row 1 that is 2.65 - 2.3 =
        ' 0.35.
        w(i, 3) = 2.65 - w(i, 2)
        i = i + 1
        w(i, 1) = 0.7
        w(i, 2) = 2.3
        w(i, 3) = 2.65 - w(i, 2)
        i = i + 1
        w(i, 1) = 1.6
        w(i, 2) = 2.5
        w(i, 3) = 2.65 - w(i, 2)
        i = i + 1
        w(i, 1) = 1.6
        w(i, 2) = 1.8
        w(i, 3) = 2.65 - w(i, 2)
        i = i + 1
        w(i, 1) = 1
        w(i, 2) = 2.5
        w(i, 3) = 2.65 - w(i, 2)
        i = i + 1
        w(i, 1) = 0.8
        w(i, 2) = 2.5
        w(i, 3) = 2.65 - w(i, 2)
        i = i + 1
        w(i, 1) = 0.6
        w(i, 2) = 1.4
        w(i, 3) = 2.65 - w(i, 2)
        i = i + 1
        w(i, 1) = 0.8
        w(i, 2) = 1.6
        w(i, 3) = 2.65 - w(i, 2)
        i = i + 1
        w(i, 1) = 0.8
        w(i, 2) = 0.8
        w(i, 3) = 2.65 - w(i, 2)
        i = i + 1
        w(i, 1) = 0.5
        w(i, 2) = 0.9
        w(i, 3) = 2.65 - w(i, 2)
        i = i + 1
        w(i, 1) = 0.9
        w(i, 2) = 0.6
        w(i, 3) = 2.65 - w(i, 2)
        i = i + 1
        w(i, 1) = 0.6
        w(i, 2) = 1.3
        w(i, 3) = 2.65 - w(i, 2)
        MsgBox("accepted all mahkama windows")
    End Sub

    Private Sub EskanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EskanToolStripMenuItem.Click
        'default windows for Eskan
        Dim i As Integer
        ' Same full clear as the other preset, after which only rows 1 and 2 are filled.
        For i = 1 To 20
            w(i, 1) = 0
            w(i, 2) = 0
            w(i, 3) = 0
        Next
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        ComboBox1.Text = ""
        i = 1
        w(i, 1) = 1
        w(i, 2) = 1.1
        ' Unlike the other preset, these rows set the third value directly rather than deriving it
        ' from 2.65.
        w(i, 3) = 1
        i = i + 1
        w(i, 1) = 0.6
        w(i, 2) = 0.8
        w(i, 3) = 1.3
        MsgBox("accepted all Eskan windows")
    End Sub

    Private Sub EraseDefaultToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EraseDefaultToolStripMenuItem.Click
        Dim i As Integer
        ' Only zeroes the rows and loads no preset afterwards.
        For i = 1 To 20
            w(i, 1) = 0
            w(i, 2) = 0
            w(i, 3) = 0
        Next
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        ComboBox1.Text = ""
        MsgBox("Erased all default windows")
    End Sub
End Class
