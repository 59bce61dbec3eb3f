''' <summary>
''' Door sizes of table v: Form3 on the rows v1 to v20.
''' </summary>
Public Class Form4
    Inherits Form3

    Public Sub New()
        sizes = v
        letter = "v"
        Text = "Doors v"
        ComboBox1.Items.Clear()
        For i As Integer = 1 To 20
            ComboBox1.Items.Add("v" & i)
        Next
    End Sub
End Class
