' Keeps the rows of the totalq table in DataSet1 and lets the user browse, add and delete them.
' Form1_Load fills DataSet1 and binds TextBox1 to item_title, and the four navigation buttons move
' the shared BindingContext position. Button2 inserts a row built from the text and combo boxes,
' and Button4 deletes rows by title. Both then empty and refill DataSet1, and position() relabels
' after each change. Most menu items set required_1, required_2 and req_sql before showing
' Dialog18 and hiding this form; the rest open other forms, back up roba.mdb, empty totalq or pick
' a drawing file.
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Form-level connection used by Form1_Load and Button4 through their adapters and commands.
    ''' Button2 and CleanToolStripMenuItem_Click declare their own local Conn on the same ConStr,
    ''' which hides this field inside those methods.
    ''' </summary>
    Dim Conn As New OleDbConnection(ConStr)
    ''' <summary>
    ''' Every load and refill uses this query, so the "totalq" table in DataSet1 gets all columns
    ''' and all rows of the database table.
    ''' </summary>
    Dim SQlstr As String = "select * from totalq"

    ''' <summary>
    ''' The connection is not opened here because a data adapter's Fill opens a closed connection
    ''' itself and closes it again afterwards.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Dad As New OleDbDataAdapter(SQlstr, Conn)
        Dad.Fill(DataSet1, "totalq")
        ' The binding path "totalq.item_title" only resolves because the Fill above named its
        ' table "totalq". Binding through DataSet1 also makes TextBox1 follow the same
        ' BindingContext entry that the navigation buttons move.
        TextBox1.DataBindings.Add("Text", DataSet1, "totalq.item_title")
        ' This runs after Fill so that the label shows the real row count, not the count of an
        ' empty table.
        Call position()
    End Sub

    ' Empties the window and door choices on the tab pages, which the loops of Button3 do not
    ' reach. Button1 reads SelectedIndex, so it is set back to -1 as well as the text.
    Sub clear_tabs()
        Dim t As TabPage
        Dim c As Control
        For Each t In TabControl1.TabPages
            For Each c In t.Controls
                If TypeOf c Is ComboBox Then CType(c, ComboBox).SelectedIndex = -1 : c.Text = ""
            Next
        Next
    End Sub

    ''' <summary>
    ''' Clears the inputs for a new entry. Button2 turns Button1 off and Button3 on, and this
    ''' handler turns them back the other way.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button1.Enabled = True
        Button3.Enabled = False
        Dim c As Control
        ' Me.Controls holds only the form's direct children, so text boxes inside containers such
        ' as the tab pages are left alone.
        For Each c In Me.Controls
            If TypeOf c Is TextBox Then c.Text = ""
        Next

        Dim l As Control
        For Each l In Me.Controls
            ' Button1 reads SelectedIndex, which an emptied text leaves as it was.
            If TypeOf l Is ComboBox Then CType(l, ComboBox).SelectedIndex = -1
            If TypeOf l Is ComboBox Then l.Text = ""
        Next
        ' The tab pages are containers that the loops above do not reach, so their combo boxes are
        ' cleared separately.
        clear_tabs()
        ' This is set after clearing so that the loop does not wipe it. ComboBox38 feeds
        ' item_repetion in Button2, so a new item starts with a repetition of 1.
        ComboBox38.Text = "1"
    End Sub
    'ezay nt7kkm fe el totals
    Sub position()

        ' BindingContext positions are zero-based and the label is one-based. With 3 rows at
        ' position 0 it reads 1 and 3. With an empty table the position is -1 and the count is 0,
        ' so it reads 0 and 0.
        Label30.Text = "البند" + (Me.BindingContext(Me.DataSet1, "totalq").Position + 1).ToString + "من" + Me.BindingContext(Me.DataSet1, "totalq").Count.ToString()
    End Sub

    ''' <summary>
    ''' Steps one row back. The manager clamps its position to the valid range, so at the first row
    ''' the position stays 0 and the label does not change.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.BindingContext(Me.DataSet1, "totalq").Position -= 1
        Call position()
    End Sub

    ''' <summary>
    ''' Jumps to the first row, position 0.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.BindingContext(Me.DataSet1, "totalq").Position = 0
        Call position()
    End Sub

    ''' <summary>
    ''' Steps one row forward. The position is clamped at Count - 1, so at the last row it stays
    ''' put.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.BindingContext(Me.DataSet1, "totalq").Position += 1
        Call position()
    End Sub

    ''' <summary>
    ''' Jumps to the last row. With 5 rows it sets position 4 and the label reads 5 and 5.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.BindingContext(Me.DataSet1, "totalq").Position = Me.BindingContext(Me.DataSet1, "totalq").Count - 1
        Call position()
    End Sub

    ''' <summary>
    ''' Adds one row to totalq from the current inputs and then reloads DataSet1. An empty TextBox1
    ''' only shows a message and changes nothing.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text <> "" Then
            ' Button1 and Button2 stay off after an insert. Only Button3 turns Button1 back on,
            ' and Button2 is not turned back on anywhere here.
            Button1.Enabled = False
            Button2.Enabled = False
            Button3.Enabled = True

            Dim p As String
            Dim q As String

            Dim cmd As New OleDbCommand
            ' This local Conn hides the form-level field, so this method opens and closes its own
            ' connection.
            Dim Conn As OleDbConnection
            Dim Dad As OleDbDataAdapter
            Conn = New OleDbConnection(ConStr)
            cmd.Connection = Conn
            cmd.CommandType = CommandType.Text
            ' The adapter is built on the local connection, which is already closed again by the
            ' time Fill runs below, so Fill opens and closes it on its own.
            Dad = New OleDbDataAdapter(SQlstr, Conn)
            Conn.Open()

            ' p and q together name 13 columns. r1 holds 3 placeholders, r2 holds 4, a1 holds 5
            ' and a2 holds 1, which adds up to 13, one for each column.
            p = "INSERT INTO totalq(item_title,item_repetion,area,circumference,height,floor_kind,floor_amount,"
            q = "ceiling_kind,ceiling_amount,wall_plaster_amount,wall_paint_amount,SkirtingorCadding_kind,SkirtingorCadding_amount"
            Dim r1, r2, a1, a2 As String

            r1 = "values (?,?,?,"
            r2 = "?,?,?,?,"
            a1 = "?,?,?,?,?,"
            a2 = "? "

            ' Adding a column means changing both the column list and the placeholder count, or
            ' the provider rejects the statement.
            cmd.CommandText = p + q + ")" + r1 + r2 + a1 + a2 + ")"
            ' OleDb placeholders are positional, and the "?" names are ignored. Values bind in the
            ' order they are added, so this sequence must follow the column list: TextBox1 for
            ' item_title, ComboBox38 for item_repetion, then TextBox3, TextBox4 and TextBox5 for
            ' area, circumference and height, and so on down to TextBox2 for
            ' SkirtingorCadding_amount. Every value is passed as trimmed text.
            cmd.Parameters.AddWithValue("?", Trim(TextBox1.Text))
            cmd.Parameters.AddWithValue("?", Trim(ComboBox38.Text))
            cmd.Parameters.AddWithValue("?", Trim(TextBox3.Text))
            cmd.Parameters.AddWithValue("?", Trim(TextBox4.Text))
            cmd.Parameters.AddWithValue("?", Trim(TextBox5.Text))
            cmd.Parameters.AddWithValue("?", Trim(ComboBox37.Text))
            cmd.Parameters.AddWithValue("?", Trim(TextBox6.Text))
            cmd.Parameters.AddWithValue("?", Trim(ComboBox40.Text))
            cmd.Parameters.AddWithValue("?", Trim(TextBox7.Text))
            cmd.Parameters.AddWithValue("?", Trim(TextBox10.Text))
            cmd.Parameters.AddWithValue("?", Trim(TextBox8.Text))
            cmd.Parameters.AddWithValue("?", Trim(ComboBox41.Text))
            cmd.Parameters.AddWithValue("?", Trim(TextBox2.Text))

            ' Finally closes the connection even when the insert throws. The exception still
            ' leaves the method, so the refill and the success message are skipped, while the
            ' button states set above stay changed.
            Try
                cmd.ExecuteNonQuery() '(LAZEM TGEE HNAAA 3SHAN YEDELHA EL INSERT
                Call position()
            Finally
                Conn.Close()
            End Try
            ' Fill adds rows to whatever the table already holds. No primary key is set up here,
            ' so without this Clear every earlier row would be listed twice after the refill.
            DataSet1.Clear() '3SHAN TFADY EL DATASET ELLI HY MAWGOODA ABL EL DAM
            Dad.Fill(DataSet1, "totalq")
            Call position()
            MsgBox("تمت عملية الاضافة في قاعدة البيانات بنجاح")
        Else
            MsgBox("يجب ملء خانة اسم البند")
        End If
    End Sub

    ''' <summary>
    ''' Deletes from totalq after an OK/Cancel prompt, and Cancel leaves at once.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If (MsgBox("هل تريد حذف البند الحالي", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel) Then Exit Sub
        Dim cmd As New OleDbCommand
        Dim Dad As OleDbDataAdapter

        ' This adapter and the command both use the form-level Conn, opened explicitly below
        ' because ExecuteNonQuery needs an open connection.
        Dad = New OleDbDataAdapter(SQlstr, Conn)
        cmd.Connection = Conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM totalq WHERE item_title = ?"
        ' The title comes from TextBox1, which shows the current row's item_title, and it is
        ' matched exactly after trimming. Every row with that title is deleted, not only the one
        ' on screen.
        cmd.Parameters.AddWithValue("?", Trim(TextBox1.Text))
        Conn.Open()
        cmd.ExecuteNonQuery()
        ' DataSet1 is emptied before the refill so the deleted rows disappear and the remaining
        ' ones are not doubled. Fill finds the connection already open and leaves it open for the
        ' Close below.
        DataSet1.Clear()
        Dad.Fill(DataSet1, "totalq")
        Conn.Close()
        MsgBox("تمت عملية الحذف في قاعدة البيانات بنجاح")
        Call position()
    End Sub

    Private Sub FinishrequirementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinishrequirementsToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Each floor-finish menu item follows the same pattern. required_1 is a select-list fragment
    ''' starting with a comma that adds floor_kind and floor_amount with Arabic column captions.
    ''' required_2 is the amount column followed by a closing parenthesis. req_sql filters
    ''' floor_kind by the item's own Text. Then Dialog18 is shown modelessly and this form is
    ''' hidden, staying loaded.
    ''' </summary>
    Private Sub GraniteFloorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraniteFloorsToolStripMenuItem.Click
        required_1 = " ,floor_kind AS  [نوع تشطيب الارضية], floor_amount  AS [الكمية] "
        required_2 = "  floor_amount   )  "

        ' The filter is a substring match. A menu text of X gives "where floor_kind Like '%X%'",
        ' so any stored kind containing X matches.
        req_sql = "  where floor_kind Like '%" + GraniteFloorsToolStripMenuItem.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Same pattern as the granite item; only the menu text used in the filter differs.
    ''' </summary>
    Private Sub Porcelain4040090CmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Porcelain4040090CmToolStripMenuItem.Click
        required_1 = " ,floor_kind AS  [نوع تشطيب الارضية], floor_amount  AS [الكمية] "
        required_2 = "  floor_amount   )  "

        req_sql = "  where floor_kind Like '%" + Porcelain4040090CmToolStripMenuItem.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub CarpetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarpetToolStripMenuItem.Click
        required_1 = " ,floor_kind AS  [نوع تشطيب الارضية], floor_amount  AS [الكمية] "
        required_2 = "  floor_amount   )  "

        req_sql = "  where floor_kind Like '%" + CarpetToolStripMenuItem.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub BarkaiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarkaiToolStripMenuItem.Click
        required_1 = " ,floor_kind AS  [نوع تشطيب الارضية], floor_amount  AS [الكمية] "
        required_2 = "  floor_amount   )  "

        req_sql = "  where floor_kind Like '%" + BarkaiToolStripMenuItem.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub FinilleAntiStaticToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FinilleAntiStaticToolStripMenuItem.Click
        required_1 = " ,floor_kind AS  [نوع تشطيب الارضية], floor_amount  AS [الكمية] "
        required_2 = "  floor_amount   )  "

        req_sql = "  where floor_kind Like '%" + FinilleAntiStaticToolStripMenuItem.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub CementTiles20202CmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CementTiles20202CmToolStripMenuItem.Click
        required_1 = " ,floor_kind AS  [نوع تشطيب الارضية], floor_amount  AS [الكمية] "
        required_2 = "  floor_amount   )  "

        req_sql = "  where floor_kind Like '%" + CementTiles20202CmToolStripMenuItem.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' For these numbered items too, the visible menu caption is the filter value, so changing a
    ''' caption in the designer changes which rows match.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        required_1 = " ,floor_kind AS  [نوع تشطيب الارضية], floor_amount  AS [الكمية] "
        required_2 = "  floor_amount   )  "

        req_sql = "  where floor_kind Like '%" + ToolStripMenuItem2.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        required_1 = " ,floor_kind AS  [نوع تشطيب الارضية], floor_amount  AS [الكمية] "
        required_2 = "  floor_amount   )  "

        req_sql = "  where floor_kind Like '%" + ToolStripMenuItem3.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        required_1 = " ,floor_kind AS  [نوع تشطيب الارضية], floor_amount  AS [الكمية] "
        required_2 = "  floor_amount   )  "

        req_sql = "  where floor_kind Like '%" + ToolStripMenuItem4.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        required_1 = " ,floor_kind AS  [نوع تشطيب الارضية], floor_amount  AS [الكمية] "
        required_2 = "  floor_amount   )  "

        req_sql = "  where floor_kind Like '%" + ToolStripMenuItem5.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        required_1 = " ,floor_kind AS  [نوع تشطيب الارضية], floor_amount  AS [الكمية] "
        required_2 = "  floor_amount   )  "

        req_sql = "  where floor_kind Like '%" + ToolStripMenuItem6.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        required_1 = " ,floor_kind AS  [نوع تشطيب الارضية], floor_amount  AS [الكمية] "
        required_2 = "  floor_amount   )  "

        req_sql = "  where floor_kind Like '%" + ToolStripMenuItem7.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' This handler and the next end in _Click_1, but it is the Handles clause, not the method
    ''' name, that ties each one to its menu item.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        required_1 = " ,floor_kind AS  [نوع تشطيب الارضية], floor_amount  AS [الكمية] "
        required_2 = "  floor_amount   )  "

        req_sql = "  where floor_kind Like '%" + ToolStripMenuItem8.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        required_1 = " ,floor_kind AS  [نوع تشطيب الارضية], floor_amount  AS [الكمية] "
        required_2 = "  floor_amount   )  "

        req_sql = "  where floor_kind Like '%" + ToolStripMenuItem9.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Items 10 through 26 use the same pattern on the skirting or cladding columns. required_1,
    ''' required_2 and req_sql all name SkirtingorCadding_kind or SkirtingorCadding_amount instead
    ''' of the floor columns.
    ''' </summary>
    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem10.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem11.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem12.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem13.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem14.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem15.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem16.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem17.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem18.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem19.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem20.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' As with the other skirting items, a caption that is a substring of another caption also
    ''' matches that other kind's rows.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem21.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem22.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem23.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem24.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem25.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click

        required_1 = " ,SkirtingorCadding_kind AS  [تشطيب السفل ], SkirtingorCadding_amount  AS [الكمية] "
        required_2 = "  SkirtingorCadding_amount   )  "

        req_sql = "  where SkirtingorCadding_kind Like '%" + ToolStripMenuItem26.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Items 27 through 32 switch the three shared values to ceiling_kind and ceiling_amount. Item
    ''' 32 is handled here between 27 and 28, and the order of the handlers has no effect.
    ''' </summary>
    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click
        required_1 = " , ceiling_kind AS  [تشطيب السقف ], ceiling_amount  AS [الكمية] "
        required_2 = "  ceiling_amount   )  "

        req_sql = "  where ceiling_kind Like '%" + ToolStripMenuItem27.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click
        required_1 = " , ceiling_kind AS  [تشطيب السقف ], ceiling_amount  AS [الكمية] "
        required_2 = "  ceiling_amount   )  "

        req_sql = "  where ceiling_kind Like '%" + ToolStripMenuItem32.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        required_1 = " , ceiling_kind AS  [تشطيب السقف ], ceiling_amount  AS [الكمية] "
        required_2 = "  ceiling_amount   )  "

        req_sql = "  where ceiling_kind Like '%" + ToolStripMenuItem28.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        required_1 = " , ceiling_kind AS  [تشطيب السقف ], ceiling_amount  AS [الكمية] "
        required_2 = "  ceiling_amount   )  "

        req_sql = "  where ceiling_kind Like '%" + ToolStripMenuItem29.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.Click
        required_1 = " , ceiling_kind AS  [تشطيب السقف ], ceiling_amount  AS [الكمية] "
        required_2 = "  ceiling_amount   )  "

        req_sql = "  where ceiling_kind Like '%" + ToolStripMenuItem30.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        required_1 = " , ceiling_kind AS  [تشطيب السقف ], ceiling_amount  AS [الكمية] "
        required_2 = "  ceiling_amount   )  "

        req_sql = "  where ceiling_kind Like '%" + ToolStripMenuItem31.Text + "%'   "

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Wall paint has only an amount column, so required_1 adds no kind column. req_sql is set to
    ''' an empty string instead of a where clause, which replaces any filter an earlier menu choice
    ''' left behind.
    ''' </summary>
    Private Sub WallpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WallpToolStripMenuItem.Click
        required_1 = " , wall_paint_amount  AS [الكمية] "
        required_2 = "  wall_paint_amount   )  "

        req_sql = ""

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Same as wall paint but for wall_plaster_amount. req_sql is again overwritten, so no floor,
    ''' ceiling or skirting filter carries over.
    ''' </summary>
    Private Sub WallPlasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WallPlasterToolStripMenuItem.Click
        required_1 = " , wall_plaster_amount  AS [الكمية] "
        required_2 = "  wall_plaster_amount   )  "

        req_sql = ""

        Dim a18 As New Dialog18
        a18.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Lets the user pick one .dwg file and passes its full path to ReflectionCommands.TestACAD.
    ''' </summary>
    Private Sub OpenAnAutoCadDrawingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenAnAutoCadDrawingToolStripMenuItem.Click

        Dim theSource As String
        Dim theDialog As New OpenFileDialog
        With theDialog
            ' The dialog starts at the root of the drive that holds the executable, for example
            ' C:\ when the program runs from C:\Apps.
            .InitialDirectory = IO.Directory.GetDirectoryRoot(Application.StartupPath)
            .CheckPathExists = True
            .DefaultExt = "dwg"
            .DereferenceLinks = True
            .Multiselect = False
            .Filter = "Drawing(*.dwg)|*.dwg|All files (*.*)|*.*"
            .Title = "Select a Source Drawing"
            .FilterIndex = 1
        End With
        ' Cancelling the dialog leaves the method, so TestACAD is only reached with a path the
        ' user chose.
        If theDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            theSource = theDialog.FileName
        Else
            Exit Sub
        End If

        ReflectionCommands.TestACAD(theSource)

    End Sub

    Private Sub MakeABackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MakeABackupToolStripMenuItem.Click
        ' The copy goes to a folder named by day (ddMMyy) with a subfolder named by 24-hour time (HHmmss).
        ' Backups taken on the same day in different seconds land in separate folders.
        My.Computer.FileSystem.CopyFile(Application.StartupPath & "\roba.mdb", Application.StartupPath & "\Back up\" & Format(Today, "ddMMyy") & "\" & Format(Now, "HHmmss") & "\" & "roba.mdb")
        ' The message rebuilds the folder path from the current date and time instead of reusing
        ' the one passed to CopyFile.
        MsgBox("Successfully transported to " & Application.StartupPath & "\Back up\" & Format(Today, "ddMMyy") & "\" & Format(Now, "HHmmss"))
    End Sub

    ''' <summary>
    ''' Sets the shared flag noneed before Dialog26 opens. ShowDialog is modal, so this handler
    ''' waits until that dialog closes.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        noneed = True
        Dim d26 As New Dialog26
        d26.ShowDialog()
    End Sub

    ''' <summary>
    ''' Dialog27 is modal, so this form is hidden only after that dialog has closed.
    ''' </summary>
    Private Sub SearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchToolStripMenuItem.Click

        Dim d27 As New Dialog27
        d27.ShowDialog()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Empties the whole totalq table after an OK/Cancel prompt. Cancel runs the empty branch and
    ''' nothing happens.
    ''' </summary>
    Private Sub CleanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleanToolStripMenuItem.Click

        If MsgBox("Are You sure , All data for finishes Estimating will never be recovered!!!", MsgBoxStyle.OkCancel, "Final decision ") = MsgBoxResult.Cancel Then

        Else

            Dim cmd As New OleDbCommand
            Dim Conn As OleDbConnection
            ' Like Button2, this uses a local connection that hides the form-level Conn, opened
            ' just for this one statement.
            Conn = New OleDbConnection(ConStr)
            cmd.Connection = Conn
            cmd.CommandType = CommandType.Text


            Conn.Open()

            ' "delete * from" is the Access form of an unconditional DELETE, so every row goes
            ' whatever its contents.
            cmd.CommandText = "delete * from totalq "
            cmd.ExecuteNonQuery()
            Conn.Close()

            MsgBox("Your datadase rrlated to finishes Estimating has been cleaned", MsgBoxStyle.Information, "Estimation")
        End If
    End Sub

    ''' <summary>
    ''' Opens Form9 modelessly and hides this form, which stays loaded.
    ''' </summary>
    Private Sub MasonryEstimatingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MasonryEstimatingToolStripMenuItem.Click
        Dim f9 As New Form9
        f9.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Form21 opens modelessly while this form stays visible.
    ''' </summary>
    Private Sub AboutEstimationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutEstimationToolStripMenuItem.Click
        Dim f21 As New Form21
        f21.Show()
    End Sub

    Private Sub HowToBeginToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToBeginToolStripMenuItem.Click
        ' The help page is how.mht next to the executable and is opened in Internet Explorer.
        ' The path is quoted so that it reaches the browser whole, spaces and backslashes too.
        Process.Start("iexplore.exe", """" + Application.StartupPath + "\how.mht""")
    End Sub

    ' The sizes of the windows (w) and doors (d, v) that Button1 takes off, and the levels.
    Private Sub WindowsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsToolStripMenuItem.Click
        ' Each click creates a new modeless instance, so clicking again opens another copy. The
        ' same holds for the door and level items below.
        Dim frm_w As New Form2
        frm_w.Show()
    End Sub

    Private Sub DoorsDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoorsDToolStripMenuItem.Click
        Dim frm_d As New Form3
        frm_d.Show()
    End Sub

    Private Sub DoorsVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoorsVToolStripMenuItem.Click
        Dim frm_v As New Form4
        frm_v.Show()
    End Sub

    Private Sub LevelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LevelsToolStripMenuItem.Click
        ' Form7 is opened the same way as the window and door forms.
        Dim frm_levels As New Form7
        frm_levels.Show()
    End Sub

End Class
