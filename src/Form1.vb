' Computes material quantities for a room when Button1 is clicked, from typed dimensions and list
' choices, and writes floor_amount, Skirting_Cadding_amount, Wall_Paint_amount and Ceiling_amount
' into TextBox6, TextBox2, TextBox8 and TextBox7. The handler first validates the text boxes and
' the rows of the arrays w, d and v. At the first bad row it opens Form2, Form3 or Form4 and
' stops. A Select Case on ComboBox41 then sets base amounts and may lower previous_height, against
' which up to six w entries and twelve d or v entries are deducted. The results are scaled by
' ComboBox38's value, and the fields declared outside the method are reset so each complete click
' starts from zero.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'solving requery
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' j is first the counter over rows 1 to 20 of w, d and v, and is later reused as the count
        ' of each w entry; because j is an Integer, a fractional count typed in ComboBox1 to
        ' ComboBox6 is rounded when assigned.
        Dim j As Integer
        ' The six accumulators come in pairs: each plain one is later subtracted from
        ' Skirting_Cadding_amount and each _painting one from Wall_Paint_amount, and they start at
        ' zero because the blocks below only ever add to them.
        Dim area_three_dim As Double = 0
        Dim area_floor_back As Double = 0
        Dim window_width, window_sill, window_height As Double
        Dim area_floor_front As Double = 0
        Dim area_floor_front_painting As Double = 0
        Dim area_three_dim_painting As Double = 0
        Dim area_floor_back_painting As Double = 0
        ' previous_height is the height up to which openings are cut from the skirting total; it
        ' starts from TextBox9 and may be lowered by 0.02 inside the Select Case before any
        ' opening is measured against it.
        Dim previous_height As Double = 0
        ' Val returns 0 for empty or non-numeric text, so blank boxes fail the <= 0 tests, and
        ' SelectedIndex is -1 when nothing is picked, which fails the < 0 tests; ComboBox38 must
        ' also hold a positive number because every result is multiplied by it.
        If Val(TextBox3.Text) <= 0 Or Val(TextBox4.Text) <= 0 Or _
        Val(TextBox5.Text) <= 0 Or Val(ComboBox38.Text) <= 0 Or _
        Val(ComboBox37.SelectedIndex) < 0 Or Val(ComboBox40.SelectedIndex) < 0 Or _
         Val(ComboBox41.SelectedIndex) < 0 Then
            MsgBox("You have not filled all required texts !!!", MsgBoxStyle.Exclamation, "Be Careful of filling all data!!")
            ' Returning here leaves every field, the output boxes and Button2 exactly as they were
            ' before the click.
            Exit Sub
        End If
        ' After the first check ComboBox41 always has a selection, so SelectedIndex + 1 is at
        ' least 1 and this test in effect demands a positive TextBox9 for every choice.
        If Val(ComboBox41.SelectedIndex) + 1 > 0 And Val(TextBox9.Text) <= 0 Then
            MsgBox("You have not filled Skirting or Cadding height , but You entered Skirting or Cadding kind !!!", MsgBoxStyle.Exclamation, "Be Careful of filling all data!!")
            Exit Sub
        End If
        ' Equal heights pass this check; the cases below treat TextBox9 equal to TextBox5 as the
        ' full-height case.
        If Val(TextBox9.Text) > Val(TextBox5.Text) Then
            MsgBox("You have  filled Skirting or Cadding height bigger than roof height !!!", MsgBoxStyle.Exclamation, "Be Careful of filling all data!!")
            Exit Sub
        End If
        'these are the data showed in weha3 text solution(no of column width thickness height)
        item_area = Val(TextBox3.Text)
        item_circumferance = Val(TextBox4.Text)
        ' item_height must be set before the loop because every row of w, d and v is compared with
        ' it.
        item_height = Val(TextBox5.Text)

        ' Rows 1 to 20 are checked in turn, with w before d and d before v for each row, and the
        ' first failure opens the matching form and ends the click with nothing computed; a row
        ' left at zero always passes since item_height is positive, and all three arrays must
        ' accept first indexes up to 20.
        For j = 1 To 20
            ' The w test uses column 3 plus column 2: with item_height 3.0, a row of 0.9 and 1.2
            ' gives 2.1 and passes, while 1.9 and 1.2 gives 3.1 and opens Form2.
            If w(j, 3) + w(j, 2) > item_height Then
                MsgBox("Repair the third dimension of w" + j.ToString, MsgBoxStyle.Exclamation, "Be Careful of filling right data!!")
                Dim frm_w As New Form2
                frm_w.Show()
                Exit Sub
            End If
            ' For d and v only column 2 is compared, so an entry of 2.1 fails in a room of 2.0 but
            ' passes in one of exactly 2.1.
            If d(j, 2) > item_height Then
                MsgBox("Repair the height  of d" + j.ToString, MsgBoxStyle.Exclamation, "Be Careful of filling right data!!")
                Dim frm_d As New Form3
                frm_d.Show()
                Exit Sub
            End If
            If v(j, 2) > item_height Then
                MsgBox("Repair the height  of v" + j.ToString, MsgBoxStyle.Exclamation, "Be Careful of filling right data!!")
                Dim frm_v As New Form4
                frm_v.Show()
                Exit Sub
            End If
        Next

        'show frm  hung in this solution first time
        If Val(ComboBox40.SelectedIndex) + 1 = 2 And Val(ComboBox41.SelectedIndex) + 1 > 0 And Val(TextBox9.Text) > 0 And frm_hung_shown = False Then
            Dim frm_hung As New Form5
            frm_hung.Show()
        End If
        If Val(ComboBox40.SelectedIndex) + 1 = 6 And Val(ComboBox41.SelectedIndex) + 1 > 0 And Val(TextBox9.Text) > 0 And frm_hung_shown = False Then
            Dim frm_hung As New Form5
            frm_hung.Show()
        End If

        ' floor_kind takes the visible text of ComboBox37, not its index, and is cleared again to
        ' an empty string at the end of this method.
        floor_kind = ComboBox37.Text
        ' Taking TextBox9 here, after the checks, guarantees 0 < previous_height <= item_height
        ' when the Select Case starts.
        previous_height = Val(TextBox9.Text)
        '1  planar
        '2 Planar 450
        '3  planar 100
        '4   planar 65
        '5   planar 90
        '6   planar 22
        '7   planar 15
        '8  ceiling
        '9   sloping ceiling
        '10  curved ceiling
        '11 cadding
        '12 plasterboard 
        '13  metal suspended ceiling
        '14 concrete beams 15
        '15 skirting 20
        '16 Rigid grid
        '17 Skirting cadding
        '18 stone or marble or japanese tiles

        Select Case Val(ComboBox41.SelectedIndex) + 1
            ' Choice 1 removes 0.02 per unit of circumference from the floor and measures wall
            ' strips on circumference - 0.08. With area 20, circumference 18, height 3 and
            ' TextBox9 1.2: floor_amount = 20 - 0.36 = 19.64, previous_height = 1.18,
            ' Skirting_Cadding_amount = 1.18 * 17.92 = 21.1456, Wall_Paint_amount = 2.98 * 17.92 =
            ' 53.4016 and Ceiling_amount = 20 - 0.3584 = 19.6416.
            Case 1
                floor_amount = Val(TextBox3.Text) - 0.02 * Val(TextBox4.Text)
                ' Choice 1 lowers previous_height by 0.02 unconditionally, so every opening below
                ' is measured against TextBox9 - 0.02, not TextBox9 itself.
                previous_height = previous_height + (-0.02)
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.08)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.08)
                Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02

            ' Choice 17 repeats the Case 1 formulas exactly, and the two are grouped again when
            ' Wall_Paint_amount is finally set, so a change to one usually belongs in both.
            Case 17
                floor_amount = Val(TextBox3.Text) - 0.02 * Val(TextBox4.Text)
                previous_height = previous_height + (-0.02)
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.08)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.08)
                Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02

            ' In choices 2, 3, 4, 5, 10, 12 and 13 previous_height stays at TextBox9. The ceiling
            ' uses the 0.02 and 0.08 pair when TextBox9 is below TextBox5 and the choice's own
            ' pair when they are equal, since greater was rejected above. Example for choice 2
            ' with area 20 and circumference 18: floor_amount = 20 - 0.99 = 19.01, and at full
            ' height Ceiling_amount = 20 - 17.78 * 0.055 = 19.0221.
            Case 2
                floor_amount = Val(TextBox3.Text) - 0.055 * Val(TextBox4.Text)
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.22)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.22)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.22) * 0.055
                End If

            ' Choice 3 uses the 0.045 and 0.18 pair; choices 12 and 13 below repeat its formulas
            ' unchanged, so with circumference 18 all three take 0.81 off the floor and measure
            ' strips on 17.82.
            Case 3
                floor_amount = Val(TextBox3.Text) - 0.045 * Val(TextBox4.Text)
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.18)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.18)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.18) * 0.045
                End If

            Case 12
                floor_amount = Val(TextBox3.Text) - 0.045 * Val(TextBox4.Text)
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.18)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.18)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.18) * 0.045
                End If

            Case 13
                floor_amount = Val(TextBox3.Text) - 0.045 * Val(TextBox4.Text)
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.18)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.18)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.18) * 0.045
                End If

            ' Choice 4 uses the 0.1 and 0.4 pair, as choices 8, 11 and 16 do, but without
            ' adjusting previous_height; with circumference 18 the floor loses 1.8 and the strips
            ' are measured on 17.6.
            Case 4
                floor_amount = Val(TextBox3.Text) - 0.1 * Val(TextBox4.Text)
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.4)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.4)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.4) * 0.1
                End If

            ' Choices 5 and 10 repeat the choice 2 formulas with the 0.055 and 0.22 pair.
            Case 5
                floor_amount = Val(TextBox3.Text) - 0.055 * Val(TextBox4.Text)
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.22)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.22)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.22) * 0.055
                End If

            Case 10
                floor_amount = Val(TextBox3.Text) - 0.055 * Val(TextBox4.Text)
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.22)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.22)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.22) * 0.055
                End If

            ' From here on each case adjusts previous_height before the skirting is computed. When
            ' TextBox9 equals the room height it is lowered by 0.02. Otherwise it is set back to
            ' TextBox9, the value it already holds. Example: height 3 and TextBox9 3 give
            ' previous_height 2.98, while TextBox9 1.2 keeps 1.2, and the openings below use that
            ' result.
            Case 6
                floor_amount = Val(TextBox3.Text) - 0.045 * Val(TextBox4.Text)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.22)
                ' The equality test is exact on Doubles, but both sides come from Val of typed
                ' text, so the same number typed in TextBox9 and TextBox5 compares equal.
                If previous_height = item_height Then
                    previous_height = previous_height - 0.02
                Else
                    previous_height = Val(TextBox9.Text)
                End If
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.18)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.18) * 0.045
                End If
            ' These are the same formulas as choice 6; stone, marble or tiles (18) are taken as
            ' thick as skirting 20. Choices 7 and 14 are also paired, as are 8, 11 and 16.
            Case 15, 18
                floor_amount = Val(TextBox3.Text) - 0.045 * Val(TextBox4.Text)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.22)
                If previous_height = item_height Then
                    previous_height = previous_height - 0.02
                Else
                    previous_height = Val(TextBox9.Text)
                End If
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.18)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.18) * 0.045
                End If

            ' Choices 7 and 14 use the 0.035 and 0.14 pair for floor, wall, skirting and
            ' full-height ceiling: with circumference 18 the floor loses 0.63 and the strips are
            ' measured on 17.86.
            Case 7
                floor_amount = Val(TextBox3.Text) - 0.035 * Val(TextBox4.Text)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.14)
                If previous_height = item_height Then
                    previous_height = previous_height - 0.02
                Else
                    previous_height = Val(TextBox9.Text)
                End If
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.14)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.14) * 0.035
                End If

            Case 14
                floor_amount = Val(TextBox3.Text) - 0.035 * Val(TextBox4.Text)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.14)
                If previous_height = item_height Then
                    previous_height = previous_height - 0.02
                Else
                    previous_height = Val(TextBox9.Text)
                End If
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.14)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.14) * 0.035
                End If

            ' Choices 8, 11 and 16 combine the 0.1 and 0.4 pair with the previous_height
            ' adjustment, and their three blocks are identical.
            Case 8
                floor_amount = Val(TextBox3.Text) - 0.1 * Val(TextBox4.Text)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.4)
                If previous_height = item_height Then
                    previous_height = previous_height - 0.02
                Else
                    previous_height = Val(TextBox9.Text)
                End If
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.4)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.4) * 0.1
                End If

            Case 11
                floor_amount = Val(TextBox3.Text) - 0.1 * Val(TextBox4.Text)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.4)
                If previous_height = item_height Then
                    previous_height = previous_height - 0.02
                Else
                    previous_height = Val(TextBox9.Text)
                End If
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.4)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.4) * 0.1
                End If

            Case 16
                floor_amount = Val(TextBox3.Text) - 0.1 * Val(TextBox4.Text)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.4)
                If previous_height = item_height Then
                    previous_height = previous_height - 0.02
                Else
                    previous_height = Val(TextBox9.Text)
                End If
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.4)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.4) * 0.1
                End If

            ' Choice 9 has the largest pair, 0.12 and 0.48: with area 20 and circumference 18,
            ' floor_amount = 20 - 2.16 = 17.84, and at full height Ceiling_amount = 20 - 17.52 *
            ' 0.12 = 17.8976.
            Case 9
                floor_amount = Val(TextBox3.Text) - 0.12 * Val(TextBox4.Text)
                Wall_Paint_amount = (item_height - 0.02) * (Val(TextBox4.Text) - 0.48)
                If previous_height = item_height Then
                    previous_height = previous_height - 0.02
                Else
                    previous_height = Val(TextBox9.Text)
                End If
                Skirting_Cadding_amount = previous_height * (Val(TextBox4.Text) - 0.48)
                If Val(TextBox9.Text) < Val(TextBox5.Text) Then
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.08) * 0.02
                Else
                    Ceiling_amount = Val(TextBox3.Text) - (Val(TextBox4.Text) - 0.48) * 0.12
                End If
        End Select
        ' Every choice of the list has a Case above. window_width, window_sill, window_height and j
        ' are cleared here before the window blocks reuse them.
        window_width = 0
        window_sill = 0
        window_height = 0
        j = 0
        'calculating windows

        If Val(ComboBox19.SelectedIndex) + 1 > 0 And Val(ComboBox1.SelectedIndex) + 1 > 0 Then
            ' Each of the six w blocks pairs a row picker, ComboBox19 to ComboBox24, with a count
            ' box, ComboBox1 to ComboBox6, and is skipped unless both have a selection; the row is
            ' SelectedIndex + 1, so the first list item maps to row 1.
            j = Val(ComboBox1.Text)
            ' Column 1 of the chosen w row is the width used in every deduction of this block.
            window_width = w(Val(ComboBox19.SelectedIndex) + 1, 1)
            window_height = w(Val(ComboBox19.SelectedIndex) + 1, 2)
            window_sill = w(Val(ComboBox19.SelectedIndex) + 1, 3)
            ' Column 3 of w is the lower edge of the opening (window_sill) and column 2 is its height
            ' (window_height), so window_sill + window_height is the top edge. The validation loop
            ' compares that same sum with the room height.
            If previous_height >= window_sill + window_height Then
                ' The three tests below split previous_height into exclusive ranges. At or above
                ' the top edge, the whole opening is deducted from both totals: a count of 2,
                ' width 1.5 and height 1.2 adds 3.6 to each.
                area_three_dim = area_three_dim + j * window_width * window_height
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
            ' Straddling previous_height: with sill 0.9, height 1.2, width 1.5, count 2 and
            ' previous_height 1.5, area_three_dim grows by 2 * 0.6 * 1.5 = 1.8, while
            ' area_three_dim_painting still grows by the full 3.6.
            If previous_height < window_sill + window_height And previous_height > window_sill Then
                area_three_dim = area_three_dim + j * (previous_height - window_sill) * window_width
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
            ' At or below the sill, nothing is cut from the skirting total but the whole opening
            ' is still cut from the paint total; together the three tests catch every value of
            ' previous_height exactly once.
            If previous_height <= window_sill Then
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
        End If

        ' The next five blocks repeat the first for the other picker and count pairs, so a change
        ' to the deduction rule has to be made in all six.
        If Val(ComboBox20.SelectedIndex) + 1 > 0 And Val(ComboBox2.SelectedIndex) + 1 > 0 Then
            j = Val(ComboBox2.Text)
            window_width = w(Val(ComboBox20.SelectedIndex) + 1, 1)
            window_height = w(Val(ComboBox20.SelectedIndex) + 1, 2)
            window_sill = w(Val(ComboBox20.SelectedIndex) + 1, 3)
            If previous_height >= window_sill + window_height Then
                area_three_dim = area_three_dim + j * window_width * window_height
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
            If previous_height < window_sill + window_height And previous_height > window_sill Then
                area_three_dim = area_three_dim + j * (previous_height - window_sill) * window_width
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
            If previous_height <= window_sill Then
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If

        End If
        If Val(ComboBox21.SelectedIndex) + 1 > 0 And Val(ComboBox3.SelectedIndex) + 1 > 0 Then
            j = Val(ComboBox3.Text)
            window_width = w(Val(ComboBox21.SelectedIndex) + 1, 1)
            window_height = w(Val(ComboBox21.SelectedIndex) + 1, 2)
            window_sill = w(Val(ComboBox21.SelectedIndex) + 1, 3)
            If previous_height >= window_sill + window_height Then
                area_three_dim = area_three_dim + j * window_width * window_height
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
            If previous_height < window_sill + window_height And previous_height > window_sill Then
                area_three_dim = area_three_dim + j * (previous_height - window_sill) * window_width
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
            If previous_height <= window_sill Then
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
        End If
        If Val(ComboBox22.SelectedIndex) + 1 > 0 And Val(ComboBox4.SelectedIndex) + 1 > 0 Then
            j = Val(ComboBox4.Text)
            window_width = w(Val(ComboBox22.SelectedIndex) + 1, 1)
            window_height = w(Val(ComboBox22.SelectedIndex) + 1, 2)
            window_sill = w(Val(ComboBox22.SelectedIndex) + 1, 3)
            If previous_height >= window_sill + window_height Then
                area_three_dim = area_three_dim + j * window_width * window_height
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
            If previous_height < window_sill + window_height And previous_height > window_sill Then
                area_three_dim = area_three_dim + j * (previous_height - window_sill) * window_width
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
            If previous_height <= window_sill Then
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
        End If
        If Val(ComboBox23.SelectedIndex) + 1 > 0 And Val(ComboBox5.SelectedIndex) + 1 > 0 Then
            j = Val(ComboBox5.Text)
            window_width = w(Val(ComboBox23.SelectedIndex) + 1, 1)
            window_height = w(Val(ComboBox23.SelectedIndex) + 1, 2)
            window_sill = w(Val(ComboBox23.SelectedIndex) + 1, 3)
            If previous_height >= window_sill + window_height Then
                area_three_dim = area_three_dim + j * window_width * window_height
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
            If previous_height < window_sill + window_height And previous_height > window_sill Then
                area_three_dim = area_three_dim + j * (previous_height - window_sill) * window_width
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
            If previous_height <= window_sill Then
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
        End If
        If Val(ComboBox24.SelectedIndex) + 1 > 0 And Val(ComboBox6.SelectedIndex) + 1 > 0 Then
            j = Val(ComboBox6.Text)
            window_width = w(Val(ComboBox24.SelectedIndex) + 1, 1)
            window_height = w(Val(ComboBox24.SelectedIndex) + 1, 2)
            window_sill = w(Val(ComboBox24.SelectedIndex) + 1, 3)
            If previous_height >= window_sill + window_height Then
                area_three_dim = area_three_dim + j * window_width * window_height
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
            If previous_height < window_sill + window_height And previous_height > window_sill Then
                area_three_dim = area_three_dim + j * (previous_height - window_sill) * window_width
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
            If previous_height <= window_sill Then
                area_three_dim_painting = area_three_dim_painting + j * window_width * window_height
            End If
        End If
        'end of windows calculation
        'starting of door calculation
        'first of all  calculating area of the back door(masa7a )of the floor
        If Val(ComboBox25.SelectedIndex) + 1 > 0 And d(Val(ComboBox25.SelectedIndex) + 1, 2) > previous_height And Val(ComboBox7.SelectedIndex) + 1 > 0 Then
            ' A d entry taller than previous_height removes only the strip below previous_height
            ' from the skirting total: count 1, width 0.9, height 2.1 and previous_height 1.2 add
            ' 1.2 * 0.9 = 1.08 to area_floor_back and 0.9 * 2.1 = 1.89 to
            ' area_floor_back_painting.
            area_floor_back = area_floor_back + Val(ComboBox7.Text) * previous_height * d(Val(ComboBox25.SelectedIndex) + 1, 1)

            area_floor_back_painting = area_floor_back_painting + Val(ComboBox7.Text) * (d(Val(ComboBox25.SelectedIndex) + 1, 1) * d(Val(ComboBox25.SelectedIndex) + 1, 2))
        End If
        ' A door exactly as tall as previous_height is taken off whole here.
        If Val(ComboBox25.SelectedIndex) + 1 > 0 And d(Val(ComboBox25.SelectedIndex) + 1, 2) <= previous_height And Val(ComboBox7.SelectedIndex) + 1 > 0 Then

            area_floor_back = area_floor_back + Val(ComboBox7.Text) * d(Val(ComboBox25.SelectedIndex) + 1, 1) * d(Val(ComboBox25.SelectedIndex) + 1, 2)
            area_floor_back_painting = area_floor_back_painting + Val(ComboBox7.Text) * (d(Val(ComboBox25.SelectedIndex) + 1, 1) * d(Val(ComboBox25.SelectedIndex) + 1, 2))
        End If

        ' The remaining d blocks repeat this pair of tests for the other pickers and count boxes.
        If Val(ComboBox26.SelectedIndex) + 1 > 0 And d(Val(ComboBox26.SelectedIndex) + 1, 2) > previous_height And Val(ComboBox8.SelectedIndex) + 1 > 0 Then

            area_floor_back = area_floor_back + Val(ComboBox8.Text) * previous_height * d(Val(ComboBox26.SelectedIndex) + 1, 1)
            area_floor_back_painting = area_floor_back_painting + Val(ComboBox8.Text) * (d(Val(ComboBox26.SelectedIndex) + 1, 1) * d(Val(ComboBox26.SelectedIndex) + 1, 2))
        End If
        If Val(ComboBox26.SelectedIndex) + 1 > 0 And d(Val(ComboBox26.SelectedIndex) + 1, 2) <= previous_height And Val(ComboBox8.SelectedIndex) + 1 > 0 Then

            area_floor_back = area_floor_back + Val(ComboBox8.Text) * d(Val(ComboBox26.SelectedIndex) + 1, 1) * d(Val(ComboBox26.SelectedIndex) + 1, 2)
            area_floor_back_painting = area_floor_back_painting + Val(ComboBox8.Text) * (d(Val(ComboBox26.SelectedIndex) + 1, 1) * d(Val(ComboBox26.SelectedIndex) + 1, 2))
        End If

        If Val(ComboBox27.SelectedIndex) + 1 > 0 And d(Val(ComboBox27.SelectedIndex) + 1, 2) > previous_height And Val(ComboBox9.SelectedIndex) + 1 > 0 Then

            area_floor_back = area_floor_back + Val(ComboBox9.Text) * previous_height * d(Val(ComboBox27.SelectedIndex) + 1, 1)
            area_floor_back_painting = area_floor_back_painting + Val(ComboBox9.Text) * (d(Val(ComboBox27.SelectedIndex) + 1, 1) * d(Val(ComboBox27.SelectedIndex) + 1, 2))

        End If
        If Val(ComboBox27.SelectedIndex) + 1 > 0 And d(Val(ComboBox27.SelectedIndex) + 1, 2) <= previous_height And Val(ComboBox9.SelectedIndex) + 1 > 0 Then

            area_floor_back = area_floor_back + Val(ComboBox9.Text) * d(Val(ComboBox27.SelectedIndex) + 1, 1) * d(Val(ComboBox27.SelectedIndex) + 1, 2)
            area_floor_back_painting = area_floor_back_painting + Val(ComboBox9.Text) * (d(Val(ComboBox27.SelectedIndex) + 1, 1) * d(Val(ComboBox27.SelectedIndex) + 1, 2))

        End If
        If Val(ComboBox28.SelectedIndex) + 1 > 0 And d(Val(ComboBox28.SelectedIndex) + 1, 2) > previous_height And Val(ComboBox10.SelectedIndex) + 1 > 0 Then

            area_floor_back = area_floor_back + Val(ComboBox10.Text) * previous_height * d(Val(ComboBox28.SelectedIndex) + 1, 1)
            area_floor_back_painting = area_floor_back_painting + Val(ComboBox10.Text) * (d(Val(ComboBox28.SelectedIndex) + 1, 1) * d(Val(ComboBox28.SelectedIndex) + 1, 2))

        End If
        If Val(ComboBox28.SelectedIndex) + 1 > 0 And d(Val(ComboBox28.SelectedIndex) + 1, 2) <= previous_height And Val(ComboBox10.SelectedIndex) + 1 > 0 Then

            area_floor_back = area_floor_back + Val(ComboBox10.Text) * d(Val(ComboBox28.SelectedIndex) + 1, 1) * d(Val(ComboBox28.SelectedIndex) + 1, 2)
            area_floor_back_painting = area_floor_back_painting + Val(ComboBox10.Text) * (d(Val(ComboBox28.SelectedIndex) + 1, 1) * d(Val(ComboBox28.SelectedIndex) + 1, 2))

        End If
        If Val(ComboBox29.SelectedIndex) + 1 > 0 And d(Val(ComboBox29.SelectedIndex) + 1, 2) > previous_height And Val(ComboBox11.SelectedIndex) + 1 > 0 Then

            area_floor_back = area_floor_back + Val(ComboBox11.Text) * previous_height * d(Val(ComboBox29.SelectedIndex) + 1, 1)
            area_floor_back_painting = area_floor_back_painting + Val(ComboBox11.Text) * (d(Val(ComboBox29.SelectedIndex) + 1, 1) * d(Val(ComboBox29.SelectedIndex) + 1, 2))

        End If
        If Val(ComboBox29.SelectedIndex) + 1 > 0 And d(Val(ComboBox29.SelectedIndex) + 1, 2) <= previous_height And Val(ComboBox11.SelectedIndex) + 1 > 0 Then

            area_floor_back = area_floor_back + Val(ComboBox11.Text) * d(Val(ComboBox29.SelectedIndex) + 1, 1) * d(Val(ComboBox29.SelectedIndex) + 1, 2)
            area_floor_back_painting = area_floor_back_painting + Val(ComboBox11.Text) * (d(Val(ComboBox29.SelectedIndex) + 1, 1) * d(Val(ComboBox29.SelectedIndex) + 1, 2))

        End If
        If Val(ComboBox30.SelectedIndex) + 1 > 0 And d(Val(ComboBox30.SelectedIndex) + 1, 2) > previous_height And Val(ComboBox12.SelectedIndex) + 1 > 0 Then

            area_floor_back = area_floor_back + Val(ComboBox12.Text) * previous_height * d(Val(ComboBox30.SelectedIndex) + 1, 1)
            area_floor_back_painting = area_floor_back_painting + Val(ComboBox12.Text) * (d(Val(ComboBox30.SelectedIndex) + 1, 1) * d(Val(ComboBox30.SelectedIndex) + 1, 2))

        End If
        If Val(ComboBox30.SelectedIndex) + 1 > 0 And d(Val(ComboBox30.SelectedIndex) + 1, 2) <= previous_height And Val(ComboBox12.SelectedIndex) + 1 > 0 Then

            area_floor_back = area_floor_back + Val(ComboBox12.Text) * d(Val(ComboBox30.SelectedIndex) + 1, 1) * d(Val(ComboBox30.SelectedIndex) + 1, 2)
            area_floor_back_painting = area_floor_back_painting + Val(ComboBox12.Text) * (d(Val(ComboBox30.SelectedIndex) + 1, 1) * d(Val(ComboBox30.SelectedIndex) + 1, 2))

        End If
        '------------------------------------
        'calculate  the front door(masa7a tanya) of the floor
        If Val(ComboBox31.SelectedIndex) + 1 > 0 And v(Val(ComboBox31.SelectedIndex) + 1, 2) > previous_height And Val(ComboBox13.SelectedIndex) + 1 > 0 Then

            ' Doors from v follow the same rule as those from d, but their paint deduction
            ' collects in area_floor_front_painting instead of area_floor_back_painting.
            area_floor_front = area_floor_front + Val(ComboBox13.Text) * previous_height * v(Val(ComboBox31.SelectedIndex) + 1, 1)
            area_floor_front_painting = area_floor_front_painting + Val(ComboBox13.Text) * (v(Val(ComboBox31.SelectedIndex) + 1, 1) * v(Val(ComboBox31.SelectedIndex) + 1, 2))

        End If
        If Val(ComboBox31.SelectedIndex) + 1 > 0 And v(Val(ComboBox31.SelectedIndex) + 1, 2) <= previous_height And Val(ComboBox13.SelectedIndex) + 1 > 0 Then

            area_floor_front = area_floor_front + Val(ComboBox13.Text) * v(Val(ComboBox31.SelectedIndex) + 1, 1) * v(Val(ComboBox31.SelectedIndex) + 1, 2)
            area_floor_front_painting = area_floor_front_painting + Val(ComboBox13.Text) * (v(Val(ComboBox31.SelectedIndex) + 1, 1) * v(Val(ComboBox31.SelectedIndex) + 1, 2))

        End If

        ' The remaining v blocks repeat this rule for pickers ComboBox32 to ComboBox36 with count
        ' boxes ComboBox14 to ComboBox18.
        If Val(ComboBox32.SelectedIndex) + 1 > 0 And v(Val(ComboBox32.SelectedIndex) + 1, 2) > previous_height And Val(ComboBox14.SelectedIndex) + 1 > 0 Then

            area_floor_front = area_floor_front + Val(ComboBox14.Text) * previous_height * v(Val(ComboBox32.SelectedIndex) + 1, 1)
            area_floor_front_painting = area_floor_front_painting + Val(ComboBox14.Text) * (v(Val(ComboBox32.SelectedIndex) + 1, 1) * v(Val(ComboBox32.SelectedIndex) + 1, 2))

        End If
        If Val(ComboBox32.SelectedIndex) + 1 > 0 And v(Val(ComboBox32.SelectedIndex) + 1, 2) <= previous_height And Val(ComboBox14.SelectedIndex) + 1 > 0 Then

            area_floor_front = area_floor_front + Val(ComboBox14.Text) * v(Val(ComboBox32.SelectedIndex) + 1, 1) * v(Val(ComboBox32.SelectedIndex) + 1, 2)
            area_floor_front_painting = area_floor_front_painting + Val(ComboBox14.Text) * (v(Val(ComboBox32.SelectedIndex) + 1, 1) * v(Val(ComboBox32.SelectedIndex) + 1, 2))

        End If
        If Val(ComboBox33.SelectedIndex) + 1 > 0 And v(Val(ComboBox33.SelectedIndex) + 1, 2) > previous_height And Val(ComboBox15.SelectedIndex) + 1 > 0 Then

            area_floor_front = area_floor_front + Val(ComboBox15.Text) * previous_height * v(Val(ComboBox33.SelectedIndex) + 1, 1)
            area_floor_front_painting = area_floor_front_painting + Val(ComboBox15.Text) * (v(Val(ComboBox33.SelectedIndex) + 1, 1) * v(Val(ComboBox33.SelectedIndex) + 1, 2))

        End If
        If Val(ComboBox33.SelectedIndex) + 1 > 0 And v(Val(ComboBox33.SelectedIndex) + 1, 2) <= previous_height And Val(ComboBox15.SelectedIndex) + 1 > 0 Then

            area_floor_front = area_floor_front + Val(ComboBox15.Text) * v(Val(ComboBox33.SelectedIndex) + 1, 1) * v(Val(ComboBox33.SelectedIndex) + 1, 2)
            area_floor_front_painting = area_floor_front_painting + Val(ComboBox15.Text) * (v(Val(ComboBox33.SelectedIndex) + 1, 1) * v(Val(ComboBox33.SelectedIndex) + 1, 2))

        End If
        If Val(ComboBox34.SelectedIndex) + 1 > 0 And v(Val(ComboBox34.SelectedIndex) + 1, 2) > previous_height And Val(ComboBox16.SelectedIndex) + 1 > 0 Then

            area_floor_front = area_floor_front + Val(ComboBox16.Text) * previous_height * v(Val(ComboBox34.SelectedIndex) + 1, 1)
            area_floor_front_painting = area_floor_front_painting + Val(ComboBox16.Text) * (v(Val(ComboBox34.SelectedIndex) + 1, 1) * v(Val(ComboBox34.SelectedIndex) + 1, 2))

        End If
        If Val(ComboBox34.SelectedIndex) + 1 > 0 And v(Val(ComboBox34.SelectedIndex) + 1, 2) <= previous_height And Val(ComboBox16.SelectedIndex) + 1 > 0 Then

            area_floor_front = area_floor_front + Val(ComboBox16.Text) * v(Val(ComboBox34.SelectedIndex) + 1, 1) * v(Val(ComboBox34.SelectedIndex) + 1, 2)
            area_floor_front_painting = area_floor_front_painting + Val(ComboBox16.Text) * (v(Val(ComboBox34.SelectedIndex) + 1, 1) * v(Val(ComboBox34.SelectedIndex) + 1, 2))

        End If
        If Val(ComboBox35.SelectedIndex) + 1 > 0 And v(Val(ComboBox35.SelectedIndex) + 1, 2) > previous_height And Val(ComboBox17.SelectedIndex) + 1 > 0 Then

            area_floor_front = area_floor_front + Val(ComboBox17.Text) * previous_height * v(Val(ComboBox35.SelectedIndex) + 1, 1)
            area_floor_front_painting = area_floor_front_painting + Val(ComboBox17.Text) * (v(Val(ComboBox35.SelectedIndex) + 1, 1) * v(Val(ComboBox35.SelectedIndex) + 1, 2))


        End If
        If Val(ComboBox35.SelectedIndex) + 1 > 0 And v(Val(ComboBox35.SelectedIndex) + 1, 2) <= previous_height And Val(ComboBox17.SelectedIndex) + 1 > 0 Then

            area_floor_front = area_floor_front + Val(ComboBox17.Text) * v(Val(ComboBox35.SelectedIndex) + 1, 1) * v(Val(ComboBox35.SelectedIndex) + 1, 2)
            area_floor_front_painting = area_floor_front_painting + Val(ComboBox17.Text) * (v(Val(ComboBox35.SelectedIndex) + 1, 1) * v(Val(ComboBox35.SelectedIndex) + 1, 2))


        End If
        If Val(ComboBox36.SelectedIndex) + 1 > 0 And v(Val(ComboBox36.SelectedIndex) + 1, 2) > previous_height And Val(ComboBox18.SelectedIndex) + 1 > 0 Then

            area_floor_front = area_floor_front + Val(ComboBox18.Text) * previous_height * v(Val(ComboBox36.SelectedIndex) + 1, 1)
            area_floor_front_painting = area_floor_front_painting + Val(ComboBox18.Text) * (v(Val(ComboBox36.SelectedIndex) + 1, 1) * v(Val(ComboBox36.SelectedIndex) + 1, 2))


        End If

        If Val(ComboBox36.SelectedIndex) + 1 > 0 And v(Val(ComboBox36.SelectedIndex) + 1, 2) <= previous_height And Val(ComboBox18.SelectedIndex) + 1 > 0 Then

            area_floor_front = area_floor_front + Val(ComboBox18.Text) * v(Val(ComboBox36.SelectedIndex) + 1, 1) * v(Val(ComboBox36.SelectedIndex) + 1, 2)
            area_floor_front_painting = area_floor_front_painting + Val(ComboBox18.Text) * (v(Val(ComboBox36.SelectedIndex) + 1, 1) * v(Val(ComboBox36.SelectedIndex) + 1, 2))


        End If
        ' Openings are deducted only once, after the Select Case, so every case shares these
        ' deductions; a strip of 21.1456 with deductions of 3.6 and 1.08 leaves 16.4656, and the
        ' result is not clamped, so deductions larger than the strip give a negative amount.
        Skirting_Cadding_amount = Skirting_Cadding_amount - area_three_dim - area_floor_back - area_floor_front

        ' For choices 1 and 17 the Wall_Paint_amount from the Select Case is discarded and
        ' replaced by the net skirting amount. Every other choice subtracts the net skirting
        ' amount and all three _painting totals from the wall area, so a wall of 50, a net
        ' skirting of 16 and painting deductions of 5.49 leave 28.51.
        If Val(ComboBox41.SelectedIndex) + 1 = 1 Or Val(ComboBox41.SelectedIndex) + 1 = 17 Then

            Wall_Paint_amount = Skirting_Cadding_amount

        Else
            Wall_Paint_amount = Wall_Paint_amount - Skirting_Cadding_amount - area_three_dim_painting - area_floor_back_painting - area_floor_front_painting
        End If
        'print in the text boxes the consequent results:
        TextBox6.Text = floor_amount * Val(ComboBox38.Text)
        TextBox2.Text = Skirting_Cadding_amount * Val(ComboBox38.Text)
        TextBox8.Text = Wall_Paint_amount * Val(ComboBox38.Text)
        TextBox7.Text = Ceiling_amount * Val(ComboBox38.Text)

        '----------------------------------
        'clearing all variables
        area_three_dim = 0
        area_floor_back = 0
        area_floor_front = 0
        area_floor_front_painting = 0
        area_floor_back_painting = 0
        area_three_dim_painting = 0
        item_area = 0
        item_circumferance = 0
        item_height = 0
        floor_kind = ""
        floor_amount = 0
        Ceiling_kind = ""
        Ceiling_amount = 0
        Skirting_Cadding_kind = ""
        Skirting_Cadding_amount = 0
        Wall_Paint_amount = 0
        ' frm_hung_shown goes back to False on every completed click, so the Form5 condition can
        ' pass again on the next one.
        frm_hung_shown = False
        previous_height = 0
        ' Button2 is enabled only when a calculation has run to the end and the results have been
        ' written.
        Button2.Enabled = True
    End Sub


End Class
