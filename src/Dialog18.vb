Imports System.Data.OleDb
''' <summary>
''' Lists the saved items that the results menus and the search choose (required_1, required_2
''' and req_sql of Module1) and their total quantity.
''' </summary>
Public Class Dialog18

    Private Sub Dialog18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Conn As New OleDbConnection(ConStr)
        Dim Dad As New OleDbDataAdapter("select item_title" + required_1 + " from totalq " + req_sql, Conn)
        Dim Total As New OleDbDataAdapter("select sum(" + required_2 + " from totalq " + req_sql, Conn)
        ' A filter with a placeholder takes its value from req_value.
        If InStr(req_sql, "?") > 0 Then
            Dad.SelectCommand.Parameters.AddWithValue("?", req_value)
            Total.SelectCommand.Parameters.AddWithValue("?", req_value)
        End If
        Dad.Fill(DataSet1, "totalq")
        Total.Fill(DataSet1, "total")
        DataGridView1.DataSource = DataSet1.Tables("totalq")
        TextBox1.Text = DataSet1.Tables("total").Rows(0)(0).ToString
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    ' The menus hide the main window while the results are shown.
    Private Sub Dialog18_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.Show()
    End Sub
End Class
