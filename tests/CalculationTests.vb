' The rules of Button1 that the calculation rests on, with the window and door sizes entered
' on their forms.
Public Class CalculationTests

    ''' <summary>
    ''' Every case shares area 20, perimeter 18 and room height 3 with floor and ceiling kind 0, so
    ''' only the skirting height and kind vary. The returned array is floor, cladding, wall paint
    ''' and ceiling.
    ''' </summary>
    Private Shared Function Calculate(ByVal f As Form1, ByVal skirtingHeight As String, ByVal skirting As Integer) As Double()
        Fill(f, "20", "18", "3", skirtingHeight, skirting)
        f.Button1.PerformClick()
        Return Results(f)
    End Function

    <Fact>
    Sub SkirtingKindsOfOneGroupShareTheirFormulas()
        RunUI(Sub()
                  NewDatabase()
                  Dim f = StartMain()
                  ' Each kind's key joins its results at a cladding height of 1.2 and at the full
                  ' room height of 3, so two kinds match only when both heights agree; kind k is
                  ' list position k - 1.
                  Dim byKind = Enumerable.Range(1, 18).ToDictionary(Function(k) k, Function(k) String.Join(" ", Calculate(f, "1.2", k - 1).Concat(Calculate(f, "3", k - 1))))
                  Dim groups = {({1, 17}), ({2, 5, 10}), ({3, 12, 13}), ({4}), ({6, 15, 18}), ({7, 14}), ({8, 11, 16}), ({9})}
                  For Each g In groups
                      ' Every kind of a group must match the group's first kind.
                      Assert.All(g, Sub(k) Assert.Equal(byKind(g(0)), byKind(k)))
                  Next
                  ' The eight groups' first kinds give eight distinct keys, so no two groups share
                  ' formulas.
                  Assert.Equal(groups.Length, groups.Select(Function(g) byKind(g(0))).Distinct().Count())
              End Sub)
    End Sub

    <Fact>
    Sub CladdingUpToTheCeiling()
        RunUI(Sub()
                  NewDatabase()
                  Dim f = StartMain()
                  ' Only full-height cladding takes its own strip off the ceiling.
                  Assert.Equal(19.0221, Math.Round(Calculate(f, "3", 1)(3), 4))
                  ' At 2.9 the ceiling is the same 19.6416 as under a low skirting; at 3 it drops
                  ' by 0.6195 to 19.0221.
                  Assert.Equal(19.6416, Math.Round(Calculate(f, "2.9", 1)(3), 4))
                  ' Full-height cladding of kind 6 is 0.02 lower, as the wall is.
                  Assert.Equal(2.98 * 17.82, Calculate(f, "3", 5)(1), 6)
                  ' Below full height, kind 6 keeps the entered height: 2.9 times the same 17.82.
                  Assert.Equal(2.9 * 17.82, Calculate(f, "2.9", 5)(1), 6)
              End Sub)
    End Sub

    <Fact>
    Sub WindowIsTakenOffByWhereItStandsToTheCladdingLine()
        RunUI(Sub()
                  NewDatabase()
                  Dim f = StartMain()
                  f.WindowsToolStripMenuItem.PerformClick()
                  Dim sizes = OpenForm(Of Form2)()
                  sizes.ComboBox1.SelectedIndex = 0
                  sizes.TextBox1.Text = "1"
                  sizes.TextBox2.Text = "1.2"
                  sizes.TextBox3.Text = "0.9"
                  ' The form confirms the row in a message box, which MsgBoxes answers so the
                  ' click can return.
                  Using New MsgBoxes()
                      sizes.Button1.PerformClick()
                  End Using
                  ' Cladding line, then what two windows take off cladding and off wall paint.
                  For Each c In {("1.2", 0.6, 1.8), ("2.5", 2.4, 0.0), ("0.5", 0.0, 2.4)}
                      ' With no window chosen the results serve as the reference. Choosing w1,
                      ' then position 1 of ComboBox1, gives the two windows.
                      f.ComboBox19.SelectedIndex = -1
                      Dim without = Calculate(f, c.Item1, 1)
                      f.ComboBox19.SelectedIndex = 0
                      f.ComboBox1.SelectedIndex = 1
                      Dim withWindows = Calculate(f, c.Item1, 1)
                      ' At a line of 1.2 each window loses 0.3 of cladding and 0.9 of paint, as a
                      ' window 1 wide from 0.9 to 2.1 would. At 2.5 it lies wholly under the line,
                      ' and at 0.5 wholly over it.
                      Assert.Equal(c.Item2, without(1) - withWindows(1), 6)
                      Assert.Equal(c.Item3, without(2) - withWindows(2), 6)
                  Next
              End Sub)
    End Sub

    <Fact>
    Sub DoorIsTakenOffUpToTheCladdingLine()
        RunUI(Sub()
                  NewDatabase()
                  Dim f = StartMain()
                  f.DoorsDToolStripMenuItem.PerformClick()
                  f.DoorsVToolStripMenuItem.PerformClick()
                  ' Form4 inherits Form3's controls, so one loop drives both forms.
                  For Each sizes As Form3 In {OpenForm(Of Form3)(), OpenForm(Of Form4)()}
                      sizes.ComboBox1.SelectedIndex = 0
                      sizes.TextBox1.Text = "0.9"
                      sizes.TextBox2.Text = "2.1"
                      Using boxes As New MsgBoxes()
                          sizes.Button1.PerformClick()
                          ' The message names the stored row by the item's own text, d1 or v1.
                          Assert.Equal("accepted----> " & sizes.ComboBox1.Items(0).ToString(), boxes.Shown.Single())
                      End Using
                      sizes.ComboBox1.SelectedIndex = 1
                      ' Moving away and back reloads the boxes from the table, which shows the
                      ' sizes were stored and not just left in the boxes.
                      sizes.ComboBox1.SelectedIndex = 0
                      Assert.Equal(("0.9", "2.1"), (sizes.TextBox1.Text, sizes.TextBox2.Text))
                  Next
                  Assert.Equal((0.9, 2.1, 0.9, 2.1), (d(1, 1), d(1, 2), v(1, 1), v(1, 2)))
                  ' Cladding line, then what two doors take off cladding; paint loses the rest of them.
                  For Each door In {(f.ComboBox25, f.ComboBox7), (f.ComboBox31, f.ComboBox13)}
                      ' Two doors of 0.9 by 2.1 lose 2 × 0.9 × 1.5 = 2.7 of cladding at a line of
                      ' 1.5, and their whole 3.78 at 2.1.
                      For Each c In {("1.5", 2.7), ("2.1", 3.78)}
                          door.Item1.SelectedIndex = -1
                          Dim without = Calculate(f, c.Item1, 1)
                          door.Item1.SelectedIndex = 0
                          door.Item2.SelectedIndex = 1
                          Dim withDoors = Calculate(f, c.Item1, 1)
                          Assert.Equal(c.Item2, without(1) - withDoors(1), 6)
                          Assert.Equal(3.78 - c.Item2, without(2) - withDoors(2), 6)
                      Next
                      door.Item1.SelectedIndex = -1
                  Next
              End Sub)
    End Sub

    <Fact>
    Sub OpeningTallerThanTheRoomOpensItsFormAndStops()
        RunUI(Sub()
                  NewDatabase()
                  Dim f = StartMain()
                  Dim cases = {(Sub() w(3, 2) = 3.5, "Repair the third dimension of w3", GetType(Form2)),
                               (Sub() d(5, 2) = 3.5, "Repair the height  of d5", GetType(Form3)),
                               (Sub() v(7, 2) = 3.5, "Repair the height  of v7", GetType(Form4))}
                  For Each c In cases
                      ' Each case starts from cleared tables, so only its one height of 3.5 is
                      ' set, against a room of 3.
                      NewDatabase()
                      c.Item1()
                      Using boxes As New MsgBoxes()
                          Calculate(f, "0.1", 0)
                          ' Exactly one message is shown. For w it speaks of the third dimension,
                          ' and for d and v of the height.
                          Assert.Equal({c.Item2}, boxes.Shown)
                      End Using
                      Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(x) x.GetType() Is c.Item3)
                      ' An empty floor result shows the calculation stopped before writing its
                      ' outputs.
                      Assert.Equal("", f.TextBox6.Text)
                  Next
              End Sub)
    End Sub

    <Fact>
    Sub HungCeilingOpensItsNoticeOnce()
        RunUI(Sub()
                  NewDatabase()
                  Dim f = StartMain()
                  For Each c In {(0, False), (1, True), (5, True)}
                      Application.OpenForms.OfType(Of Form5)().ToList().ForEach(Sub(x) x.Close())
                      Fill(f, "20", "18", "3", "0.1", ceiling:=c.Item1)
                      f.Button1.PerformClick()
                      Assert.Equal(If(c.Item2, 1, 0), Application.OpenForms.OfType(Of Form5)().Count())
                      ' The flag ends False after each click, even when Form5 opened and set it on
                      ' load.
                      Assert.False(frm_hung_shown)
                  Next
              End Sub)
    End Sub
End Class
