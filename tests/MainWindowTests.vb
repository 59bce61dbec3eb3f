' Start, calculate, save, new item, delete and browse, through Form1's buttons.
Public Class MainWindowTests

    <Fact>
    Sub StartOpensTheMainWindowOnTheSavedItems()
        RunUI(Sub()
                  NewDatabase()
                  Dim f = StartMain()
                  ' Label30 reads the current item's position and the item count; on an empty
                  ' database both are 0.
                  Assert.Equal("البند0من0", f.Label30.Text)
                  ' Save stays off until a calculation succeeds.
                  Assert.False(f.Button2.Enabled)
                  SaveItem(f, "Room A", "20")
                  f.Close()
              End Sub)
        ' The same database, opened by a new start.
        RunUI(Sub()
                  ' With no NewDatabase call, ConStr still names the same file. The new thread
                  ' gets a fresh default Form1, which loads the saved item on start.
                  Dim f = StartMain()
                  Assert.Equal("البند1من1", f.Label30.Text)
                  Assert.Equal("Room A", f.TextBox1.Text)
              End Sub)
    End Sub

    <Fact>
    Sub CalculateFillsTheQuantities()
        RunUI(Sub()
                  NewDatabase()
                  Dim f = StartMain()
                  Fill(f, "20", "18", "3", "0.1")
                  f.Button1.PerformClick()
                  ' The results run floor, cladding, wall paint and ceiling, rounded to four
                  ' places and compared element by element.
                  Assert.Equal({19.64, 1.4336, 1.4336, 19.6416}, Results(f).Select(Function(x) Math.Round(x, 4)))
                  ' A successful calculation turns Save on.
                  Assert.True(f.Button2.Enabled)
              End Sub)
    End Sub

    <Fact>
    Sub CalculateRefusesMissingOrWrongInput()
        RunUI(Sub()
                  NewDatabase()
                  Dim f = StartMain()
                  ' Each case breaks one rule: an empty area, an empty cladding height with kind 0
                  ' chosen by Fill, and a height of 3.5 above the room's 3.
                  Dim cases = {({"", "18", "3", "0.1"}, "You have not filled all required texts !!!"),
                               ({"20", "18", "3", ""}, "You have not filled Skirting or Cadding height , but You entered Skirting or Cadding kind !!!"),
                               ({"20", "18", "3", "3.5"}, "You have  filled Skirting or Cadding height bigger than roof height !!!")}
                  For Each c In cases
                      Fill(f, c.Item1(0), c.Item1(1), c.Item1(2), c.Item1(3))
                      Using boxes As New MsgBoxes()
                          f.Button1.PerformClick()
                          Assert.Equal({c.Item2}, boxes.Shown)
                      End Using
                      ' A refused calculation writes no results and keeps Save off.
                      Assert.Equal("", f.TextBox6.Text)
                      Assert.False(f.Button2.Enabled)
                  Next
                  ' A kind left unchosen is missing input too.
                  Fill(f, "20", "18", "3", "0.1", ceiling:=-1)
                  Using boxes As New MsgBoxes()
                      f.Button1.PerformClick()
                      Assert.Equal({"You have not filled all required texts !!!"}, boxes.Shown)
                  End Using
              End Sub)
    End Sub

    <Fact>
    Sub SaveAddsTheItemAndReloads()
        RunUI(Sub()
                  NewDatabase()
                  Dim f = StartMain()
                  Fill(f, "20", "18", "3", "0.1")
                  f.Button1.PerformClick()
                  f.TextBox1.Text = "Room A"
                  ' TextBox10 is saved as wall_plaster_amount, as the row read below shows.
                  f.TextBox10.Text = "50"
                  Using boxes As New MsgBoxes()
                      f.Button2.PerformClick()
                      ' A successful save shows exactly one message box.
                      Assert.Equal({"تمت عملية الاضافة في قاعدة البيانات بنجاح"}, boxes.Shown)
                  End Using
                  ' Save reloads DataSet1, so the new row can be read from the totalq table.
                  Dim row = f.DataSet1.Tables("totalq").Rows(0)
                  Assert.Equal((50.0, 1.4336), (CDbl(row("wall_plaster_amount")), Math.Round(CDbl(row("wall_paint_amount")), 4)))
                  Assert.Equal("البند1من1", f.Label30.Text)
                  ' After a save, Calculate is off and New item is on, until New item clears the
                  ' form.
                  Assert.False(f.Button1.Enabled)
                  Assert.True(f.Button3.Enabled)
                  f.Button3.PerformClick()
                  SaveItem(f, "Room B", "30")
                  ' After the second save and New item, the counter reads two items, with the
                  ' position still on the first.
                  Assert.Equal("البند1من2", f.Label30.Text)
                  ' With no title only the title message shows and nothing is written.
                  Fill(f, "20", "18", "3", "0.1")
                  f.Button1.PerformClick()
                  f.TextBox1.Text = ""
                  Using boxes As New MsgBoxes()
                      f.Button2.PerformClick()
                      Assert.Equal({"يجب ملء خانة اسم البند"}, boxes.Shown)
                  End Using
                  ' The table still holds only the two rows saved before.
                  Assert.Equal(2, f.DataSet1.Tables("totalq").Rows.Count)
              End Sub)
    End Sub

    <Fact>
    Sub NewItemEmptiesEveryBox()
        RunUI(Sub()
                  NewDatabase()
                  Dim f = StartMain()
                  Fill(f, "20", "18", "3", "0.1")
                  ' ComboBox38 is typed 3 here, so the check below can show that New item sets it
                  ' back to 1.
                  f.ComboBox38.Text = "3"
                  ' Choosing openings fills combo boxes on the tab pages, which New item must
                  ' clear too.
                  f.ComboBox19.SelectedIndex = 0
                  f.ComboBox31.SelectedIndex = 4
                  f.ComboBox13.SelectedIndex = 1
                  f.Button1.PerformClick()
                  f.TextBox1.Text = "Room A"
                  Using New MsgBoxes()
                      f.Button2.PerformClick()
                  End Using
                  f.Button3.PerformClick()
                  For Each box In {f.TextBox1, f.TextBox2, f.TextBox3, f.TextBox4, f.TextBox5, f.TextBox6, f.TextBox7, f.TextBox8, f.TextBox9}
                      Assert.Equal("", box.Text)
                  Next
                  For Each box In {f.ComboBox37, f.ComboBox40, f.ComboBox41}
                      ' Each kind box ends with no selection and no text.
                      Assert.Equal((-1, ""), (box.SelectedIndex, box.Text))
                  Next
                  For Each page As TabPage In f.TabControl1.TabPages
                      For Each box In page.Controls.OfType(Of ComboBox)()
                          Assert.Equal(-1, box.SelectedIndex)
                          Assert.Equal("", box.Text)
                      Next
                  Next
                  Assert.Equal("1", f.ComboBox38.Text)
                  Assert.True(f.Button1.Enabled)
                  Assert.False(f.Button3.Enabled)
              End Sub)
    End Sub

    <Fact>
    Sub DeleteRemovesTheItemAfterOk()
        RunUI(Sub()
                  NewDatabase()
                  Dim f = StartMain()
                  SaveItem(f, "Room A", "20")
                  SaveItem(f, "Room B", "30")
                  ' Button9 goes to the last item, and Button8 to the first, Room A.
                  f.Button9.PerformClick()
                  f.Button8.PerformClick()
                  Assert.Equal("Room A", f.TextBox1.Text)
                  ' Answering Cancel to the confirmation keeps both items.
                  Using New MsgBoxes("Cancel")
                      f.Button4.PerformClick()
                  End Using
                  Assert.Equal("البند1من2", f.Label30.Text)
                  Using boxes As New MsgBoxes()
                      f.Button4.PerformClick()
                      ' The confirmation box comes first, so the success message is the last one
                      ' shown.
                      Assert.Equal("تمت عملية الحذف في قاعدة البيانات بنجاح", boxes.Shown.Last())
                  End Using
                  Assert.Equal("البند1من1", f.Label30.Text)
                  ' After the delete the form shows Room B, now the only item.
                  Assert.Equal("Room B", f.TextBox1.Text)
              End Sub)
    End Sub

    <Fact>
    Sub BrowseMovesThroughTheItems()
        RunUI(Sub()
                  NewDatabase()
                  Dim f = StartMain()
                  For Each title In {"Room A", "Room B", "Room C"}
                      SaveItem(f, title, "20")
                  Next
                  f.Button9.PerformClick()
                  Assert.Equal(("Room C", "البند3من3"), (f.TextBox1.Text, f.Label30.Text))
                  ' Next on the last item stays where it is.
                  f.Button7.PerformClick()
                  Assert.Equal("البند3من3", f.Label30.Text)
                  ' Button6 goes back one item.
                  f.Button6.PerformClick()
                  Assert.Equal(("Room B", "البند2من3"), (f.TextBox1.Text, f.Label30.Text))
                  f.Button8.PerformClick()
                  Assert.Equal(("Room A", "البند1من3"), (f.TextBox1.Text, f.Label30.Text))
                  ' Previous on the first item stays where it is.
                  f.Button6.PerformClick()
                  Assert.Equal("البند1من3", f.Label30.Text)
                  f.Button7.PerformClick()
                  Assert.Equal("Room B", f.TextBox1.Text)
              End Sub)
    End Sub
End Class
