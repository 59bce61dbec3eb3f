Imports System.Data.OleDb
''' <summary>
''' Lists every saved item of totalq.
''' </summary>
Public Class Dialog26

    ''' <summary>
    ''' Fills the grid with every row and column of totalq when the dialog loads, with no filter and
    ''' no total, unlike Dialog18.
    ''' </summary>
    Private Sub Dialog26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Dad As New OleDbDataAdapter("select * from totalq", New OleDbConnection(ConStr))
        ' Fill opens the closed connection for the read and closes it again afterwards.
        Dad.Fill(DataSet1, "totalq")
        DataGridView1.DataSource = DataSet1.Tables("totalq")
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub
End Class
