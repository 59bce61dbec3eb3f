''' <summary>
''' Search by item title: Dialog18 lists the items whose title holds the text, with their
''' quantities, and the sum of their repetitions as total.
''' </summary>
Public Class Dialog27

    ' The form has no control box: the caller hides the main window when it closes, and only
    ' Dialog18, opened here, brings it back.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        required_1 = " , floor_amount AS [الارضية], SkirtingorCadding_amount AS [السفل], wall_paint_amount AS [الدهان], ceiling_amount AS [السقف] "
        required_2 = "  item_repetion   )  "
        req_sql = "  where item_title Like ?   "
        req_value = "%" + TextBox1.Text + "%"

        Dim a18 As New Dialog18
        a18.Show()
        Me.Close()
    End Sub
End Class
