' Results by finish kind, search, open, clean and backup, through Form1's menus.
Public Class ResultsTests

    ' Two granite floors and a carpet; the first has skirting kind 2 and ceiling kind 3.
    Private Shared Function StartWithThreeItems() As Form1
        ' NewDatabase runs before StartMain, so these three saves are the only rows in totalq, in
        ' the order Room 1, Room 2, Hall; tests below that use Take depend on that order.
        NewDatabase()
        Dim f = StartMain()
        SaveItem(f, "Room 1", "20", floor:=0, skirting:=1, ceiling:=2)
        SaveItem(f, "Room 2", "30", floor:=0)
        SaveItem(f, "Hall", "40", floor:=2)
        Return f
    End Function

    ' The rows that the open Dialog18 lists and its total.
    Private Shared Function Listed() As (Rows As List(Of Object()), Total As String)
        Dim results = OpenForm(Of Dialog18)()
        ' Each grid row becomes an array of its cell values, so the tests read columns by index:
        ' r(0) for the title, r(1) for the finish kind and Last() for the quantity.
        Dim rows = results.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value).ToArray()).ToList()
        Return (rows, results.TextBox1.Text)
    End Function

    <Fact>
    Sub FloorKindListsItsItemsAndTotal()
        RunUI(Sub()
                  Dim f = StartWithThreeItems()
                  f.GraniteFloorsToolStripMenuItem.PerformClick()
                  Dim result = Listed()
                  Assert.Equal({"Room 1", "Room 2"}, result.Rows.Select(Function(r) r(0)))
                  Assert.All(result.Rows, Sub(r) Assert.Equal("Granite Floors", r(1)))
                  ' Val reads the leading number of the total text, and the two granite floors,
                  ' 19.01 + 29.64 = 48.65, are compared to six decimal places.
                  Assert.Equal(19.01 + 29.64, Val(result.Total), 6)
                  ' The main form is hidden while the results dialog is open and is shown again
                  ' once its OK button is clicked.
                  Assert.False(f.Visible)
                  OpenForm(Of Dialog18)().OK_Button.PerformClick()
                  Assert.True(f.Visible)
              End Sub)
    End Sub

    <Fact>
    Sub EachResultsMenuListsItsOwnColumn()
        RunUI(Sub()
                  Dim f = StartWithThreeItems()
                  ' The menu, the rows it lists and the column of their quantity in totalq.
                  Dim menus = {(f.ToolStripMenuItem11, 1, "SkirtingorCadding_amount"), (f.ToolStripMenuItem29, 1, "ceiling_amount"),
                               (f.WallpToolStripMenuItem, 3, "wall_paint_amount"), (f.WallPlasterToolStripMenuItem, 3, "wall_plaster_amount")}
                  For Each m In menus
                      m.Item1.PerformClick()
                      Dim result = Listed()
                      ' Take counts rows in save order, so a count of 1 keeps only Room 1, which
                      ' alone was saved with skirting and ceiling kinds, while a count of 3 keeps
                      ' every item for the wall menus.
                      Dim saved = f.DataSet1.Tables("totalq").Rows.Cast(Of DataRow).Take(m.Item2).Select(Function(r) r(m.Item3))
                      Assert.Equal(saved, result.Rows.Select(Function(r) r.Last()))
                      ' When there is a single row, its second column must equal the menu's own
                      ' text, just as the floor rows above carry "Granite Floors".
                      If m.Item2 = 1 Then Assert.Equal(m.Item1.Text, result.Rows(0)(1))
                      ' The total must equal the sum of the saved quantities; for the wall menus,
                      ' that is the sum over all three rows.
                      Assert.Equal(saved.Sum(Function(x) CDbl(x)), Val(result.Total), 6)
                      OpenForm(Of Dialog18)().Close()
                  Next
              End Sub)
    End Sub

    <Fact>
    Sub SearchListsTheItemsWhoseTitleHoldsTheText()
        RunUI(Sub()
                  Dim f = StartWithThreeItems()
                  SaveItem(f, "Ali's room", "10")
                  ' "Room" must also find "Ali's room", so the match ignores case, and "Ali's"
                  ' checks that an apostrophe in the search text still finds its item.
                  For Each c In {("Room", {"Room 1", "Room 2", "Ali's room"}), ("Ali's", {"Ali's room"})}
                      ' The search menu's click does not return while the search dialog is open,
                      ' so a 30 ms timer fills and submits that dialog from the message loop.
                      Dim t As New Timer With {.Interval = 30, .Enabled = True}
                      AddHandler t.Tick, Sub()
                                             ' The timer is stopped first so that the handler runs
                                             ' only once.
                                             t.Stop()
                                             Dim search = OpenForm(Of Dialog27)()
                                             search.TextBox1.Text = c.Item1
                                             search.Button1.PerformClick()
                                         End Sub
                      f.SearchToolStripMenuItem.PerformClick()
                      Dim result = Listed()
                      Assert.Equal(c.Item2, result.Rows.Select(Function(r) r(0)))
                      ' Search rows have five columns, and the total is the row count: 3 for
                      ' "Room" and 1 for "Ali's".
                      Assert.Equal(5, result.Rows(0).Length)
                      Assert.Equal(c.Item2.Length, Val(result.Total))
                      Assert.False(f.Visible)
                      OpenForm(Of Dialog18)().Close()
                      Assert.True(f.Visible)
                  Next
              End Sub)
    End Sub

    <Fact>
    Sub OpenListsEverySavedItem()
        RunUI(Sub()
                  Dim f = StartWithThreeItems()
                  ' This uses the same timer pattern: the dialog's counts are stored in locals
                  ' from the tick and checked after the menu click returns.
                  Dim t As New Timer With {.Interval = 30, .Enabled = True}
                  Dim rows = 0, columns = 0
                  AddHandler t.Tick, Sub()
                                         t.Stop()
                                         Dim all = OpenForm(Of Dialog26)()
                                         rows = all.DataGridView1.Rows.Count
                                         columns = all.DataGridView1.Columns.Count
                                         all.OK_Button.PerformClick()
                                     End Sub
                  f.OpenToolStripMenuItem.PerformClick()
                  ' The three saved items should give three rows, each shown across thirteen
                  ' columns.
                  Assert.Equal((3, 13), (rows, columns))
              End Sub)
    End Sub

    <Fact>
    Sub CleanEmptiesTheDatabaseAfterOk()
        RunUI(Sub()
                  Dim f = StartWithThreeItems()
                  ' Answering the message box with "Cancel" must leave the three rows in place,
                  ' which the next save confirms by bringing the count to four.
                  Using New MsgBoxes("Cancel")
                      f.CleanToolStripMenuItem.PerformClick()
                  End Using
                  SaveItem(f, "Check", "20")
                  Assert.Equal(4, f.DataSet1.Tables("totalq").Rows.Count)
                  ' With no answer given, the clean goes ahead, so a single save after it leaves
                  ' exactly one row in totalq.
                  Using boxes As New MsgBoxes()
                      f.CleanToolStripMenuItem.PerformClick()
                      Assert.Equal("Your datadase rrlated to finishes Estimating has been cleaned", boxes.Shown.Last())
                  End Using
                  SaveItem(f, "After", "20")
                  Assert.Equal(1, f.DataSet1.Tables("totalq").Rows.Count)
              End Sub)
    End Sub

    <Fact>
    Sub BackupCopiesTheDatabaseBesideTheProgram()
        Dim database = IO.Path.Combine(Application.StartupPath, "roba.mdb")
        Dim backups = IO.Path.Combine(Application.StartupPath, "Back up")
        RunUI(Sub()
                  NewDatabase()
                  ' ConStr points at roba.mdb beside the program, and the file is deleted before
                  ' StartMain so the test starts without it; the backup copy is later compared
                  ' with it byte for byte.
                  ConStr = "Provider=Microsoft.Jet.OleDB.4.0;Data Source =" & Application.StartupPath & "\roba.mdb;Persist Security Info=True"
                  IO.File.Delete(database)
                  Dim f = StartMain()
                  SaveItem(f, "Room 1", "20")
                  Using boxes As New MsgBoxes()
                      f.MakeABackupToolStripMenuItem.PerformClick()
                      ' The message ends with the backup folder's path, which must start under the
                      ' backups folder, inside a subfolder named for today in ddMMyy form.
                      Dim folder = boxes.Shown.Single().Replace("Successfully transported to ", "").Replace("\", "/")
                      Assert.StartsWith(backups & "/" & Format(Today, "ddMMyy") & "/", folder)
                      Dim copy = IO.Directory.GetFiles(backups, "roba.mdb", IO.SearchOption.AllDirectories).Single()
                      Assert.Equal(IO.File.ReadAllBytes(database), IO.File.ReadAllBytes(copy))
                  End Using
              End Sub)
        ' This cleanup runs outside RunUI and removes the backup tree and the database file.
        IO.Directory.Delete(backups, True)
        IO.File.Delete(database)
    End Sub
End Class
