''' <summary>
''' Drives a cascading selection form. The first two combo boxes pick a pair of indexes, fill_spaces
''' rebuilds the third combo box's item list for that pair, and choosing an item there writes a
''' fixed pair of strings into TextBox1 and TextBox8. The ComboBox3 handler looks values up by
''' position in the list fill_spaces built, so the pair tests and item order in both methods must
''' stay in step.
''' </summary>
Public Class Form7
    Public Sub fill_spaces() ' Sub to filll spaces
        ' Clearing first means each call starts from an empty list, so switching pairs never
        ' appends onto the previous pair's items.
        ComboBox3.Items.Clear()
        ' SelectedIndex is -1 when nothing is chosen, so the plus-one test gives 0, and no branch
        ' matches until both boxes have a selection.
        If Val(ComboBox1.SelectedIndex) + 1 = 1 And Val(ComboBox2.SelectedIndex) + 1 = 1 Then ' الدور الاول جراوند  مبنى المكتبة 
            With ComboBox3.Items
                .Add("صالة المدخل الرئيسى")
                .Add("صالة متعددة الأغراض")
                .Add("صالة اطلاع اطفال")
                .Add("صالة هوايات و أنشطة")
                .Add("معرض الفنون التشكيلية")
                .Add("كونترول و توزيع")
                .Add("مخزن أدوات و مهمات")
                .Add("مخزن كتب")
                .Add("أنشطة المرأة و فصول محو الأمية")
                .Add("دورة مياه رجال ")
                .Add("دورة مياه سيدات")
                .Add("دورة مياه معاقين")
            End With
        End If
        ' Each pair is tested on its own and at most one can match; a pair such as 2 and 2 matches
        ' none, leaving the list empty.
        If Val(ComboBox1.SelectedIndex) + 1 = 1 And Val(ComboBox2.SelectedIndex) + 1 = 2 Then ' الدور الاول جراوند  مبنى االأوفيس

            With ComboBox3.Items
                .Add("أوفيس")
                .Add("كهرباء")

            End With
        End If
        If Val(ComboBox1.SelectedIndex) + 1 = 1 And Val(ComboBox2.SelectedIndex) + 1 = 3 Then ' الدور الاول جراوند ,مبنى اسقاط

            With ComboBox3.Items

                .Add("دورة مياه سيدات")
                .Add("دورة مياه معاقين")

            End With
        End If
        If Val(ComboBox1.SelectedIndex) + 1 = 2 And Val(ComboBox2.SelectedIndex) + 1 = 1 Then ' الدور الاول,المبنى المكتبة
            With ComboBox3.Items

                .Add("صالة اطلاع كبار")
                .Add("صالة اطلاع حر")
                .Add("غرفة الادارة")
                .Add("قاعة مجلس أمناء")
                .Add("كافتيريا")
                .Add("حمامات")

            End With
        End If
        If Val(ComboBox1.SelectedIndex) + 1 = 2 And Val(ComboBox2.SelectedIndex) + 1 = 3 Then ' الدور الاول, مبنى اسقاط
            With ComboBox3.Items

                .Add("غرفة اسقاط")
                .Add("مخزن الشرطة")

            End With
        End If
        ' Resetting the outputs and the typed text after refilling keeps values from an item of
        ' the old list from staying on screen beside the new list.
        TextBox1.Text = ""
        TextBox8.Text = ""
        ComboBox3.Text = ""
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Both upstream boxes call the same rebuild, so changing either one discards the third
        ' box's current list and choice.
        fill_spaces()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        fill_spaces()
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Blanking first means a selection that matches no branch below, including index -1 giving
        ' x of 0, leaves both boxes empty.
        TextBox1.Text = ""
        TextBox8.Text = ""
        'Floor 1, Library
        If Val(ComboBox1.SelectedIndex) + 1 = 1 And Val(ComboBox2.SelectedIndex) + 1 = 1 Then 'الدور الاول جراوند مبنى المكتبة
            Dim x As Double
            x = Val(ComboBox3.SelectedIndex) + 1
            ' x is the 1-based position in the twelve-item list that fill_spaces builds for this
            ' pair, so reordering those Add calls changes which strings each item shows.
            If x = 1 Then '  صالة المدخل الرئيسى
                TextBox1.Text = "+0.45"
                TextBox8.Text = "7.60"
            ElseIf x = 2 Then
                TextBox1.Text = "+0.45"
                TextBox8.Text = "3.45"

            ElseIf x = 3 Then
                TextBox1.Text = "+0.45"
                TextBox8.Text = "3.45"
            ElseIf x = 4 Then
                TextBox1.Text = "+0.90"
                TextBox8.Text = "3.00"

            ElseIf x = 5 Then
                TextBox1.Text = "+0.90"
                TextBox8.Text = "3.00"

            ElseIf x = 6 Then
                TextBox1.Text = "+0.90"
                TextBox8.Text = "3.00"
            ElseIf x = 7 Then
                TextBox1.Text = "+0.90"
                TextBox8.Text = "3.00"
            ElseIf x = 8 Then
                TextBox1.Text = "+0.90"
                TextBox8.Text = "3.00"
            ElseIf x = 9 Then
                TextBox1.Text = "+0.90"
                TextBox8.Text = "3.00"
            ElseIf x = 10 Then
                TextBox1.Text = "+0.90"
                TextBox8.Text = "3.00"
            ElseIf x = 11 Then
                TextBox1.Text = "+0.90"
                TextBox8.Text = "3.00"
            ElseIf x = 12 Then
                TextBox1.Text = "+0.90"
                TextBox8.Text = "3.00"

            End If
        End If
        If Val(ComboBox1.SelectedIndex) + 1 = 1 And Val(ComboBox2.SelectedIndex) + 1 = 2 Then
            Dim x As Double
            x = Val(ComboBox3.SelectedIndex) + 1
            ' Both items of this pair share one result; for example, picking the second entry
            ' gives index 1 and x of 2, and sets +0.15 and 3.00.
            If x >= 1 And x <= 2 Then '   أوفيس \ كهرباء
                TextBox1.Text = "+0.15"
                TextBox8.Text = "3.00"


            End If
        End If
        If Val(ComboBox1.SelectedIndex) + 1 = 1 And Val(ComboBox2.SelectedIndex) + 1 = 3 Then 'الدور الاول جراوند الدور  اسقاط
            Dim x As Double
            x = Val(ComboBox3.SelectedIndex) + 1
            If x >= 1 And x <= 2 Then 'دورة مياه سيدات ,دورة مياه معاقين
                TextBox1.Text = "+0.15"
                TextBox8.Text = "2.76"


            End If
        End If
        'Floor 2, library
        If Val(ComboBox1.SelectedIndex) + 1 = 2 And Val(ComboBox2.SelectedIndex) + 1 = 1 Then 'الدور الاول,المبنى المكتبة
            Dim x As Double
            x = Val(ComboBox3.SelectedIndex) + 1
            ' The range covers every item fill_spaces adds for this pair, so each of them gets the
            ' same two strings.
            If x >= 1 And x <= 7 Then
                TextBox1.Text = "+5.15"
                TextBox8.Text = "2.90"


            End If

        End If
        If Val(ComboBox1.SelectedIndex) + 1 = 2 And Val(ComboBox2.SelectedIndex) + 1 = 3 Then 'الدور الاول, مبنى اسقاط
            Dim x As Double
            x = Val(ComboBox3.SelectedIndex) + 1
            If x >= 1 And x <= 2 Then
                TextBox1.Text = "+3.15"
                TextBox8.Text = "2.78"
            End If
        End If

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each c As Control In Me.Controls
            ' Only direct children of the form are visited, so labels nested inside containers
            ' keep their own back color.
            If TypeOf c Is Label Then c.BackColor = Color.Transparent
        Next
    End Sub
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


End Class
