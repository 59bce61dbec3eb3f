' Window presets, levels, AutoCAD drawing, how to begin, about and masonry estimating, from the
' main window's menus.
Public Class FormsTests

    <Fact>
    Sub WindowPresetsSetAndClearTheRows()
        RunUI(Sub()
                  NewDatabase()
                  ' A value in row 20 checks that a preset clears the rows it does not fill.
                  w(20, 1) = 5
                  StartMain().WindowsToolStripMenuItem.PerformClick()
                  Dim sizes = OpenForm(Of Form2)()
                  Using boxes As New MsgBoxes()
                      sizes.MaktabaToolStripMenuItem.PerformClick()
                      ' w(1, 3) is rounded because the stored value need not be exactly 0.35.
                      Assert.Equal((0.6, 2.3, 0.35, 0.6, 1.3, 0.0), (w(1, 1), w(1, 2), Math.Round(w(1, 3), 6), w(12, 1), w(12, 2), w(20, 1)))
                      sizes.ComboBox1.SelectedIndex = 2
                      ' Choosing position 2 loads row 3 of w into the boxes.
                      Assert.Equal(("1.6", "2.5"), (sizes.TextBox1.Text, sizes.TextBox2.Text))
                      sizes.EskanToolStripMenuItem.PerformClick()
                      ' The Eskan preset overwrites the whole table, so row 3, filled by the first
                      ' preset, is now 0.
                      Assert.Equal((1.0, 1.1, 1.0, 0.6, 0.0), (w(1, 1), w(1, 2), w(1, 3), w(2, 1), w(3, 1)))
                      sizes.EraseDefaultToolStripMenuItem.PerformClick()
                      Assert.True(w.Cast(Of Double).All(Function(x) x = 0))
                      ' The three presets report in click order, each through one message box.
                      Assert.Equal({"accepted all mahkama windows", "accepted all Eskan windows", "Erased all default windows"}, boxes.Shown)
                  End Using
              End Sub)
    End Sub

    <Fact>
    Sub LevelsShowTheRoomsOfEachFloorAndBuilding()
        RunUI(Sub()
                  NewDatabase()
                  StartMain().LevelsToolStripMenuItem.PerformClick()
                  Dim levels = OpenForm(Of Form7)()
                  ' Each case is building, floor and the room count that ComboBox3 must then list,
                  ' for example 12 rooms for the first of each.
                  For Each c In {(0, 0, 12), (0, 1, 2), (0, 2, 2), (1, 0, 6), (1, 1, 0), (1, 2, 2)}
                      levels.ComboBox1.SelectedIndex = c.Item1
                      levels.ComboBox2.SelectedIndex = c.Item2
                      Assert.Equal(c.Item3, levels.ComboBox3.Items.Count)
                  Next
                  levels.ComboBox1.SelectedIndex = 0
                  levels.ComboBox2.SelectedIndex = 0
                  levels.ComboBox3.SelectedIndex = 0
                  Assert.Equal(("+0.45", "7.60"), (levels.TextBox1.Text, levels.TextBox8.Text))
              End Sub)
    End Sub

    <Fact>
    Sub AutoCadDrawingOpensThroughTestACAD()
        ' NewDatabase serves here only to make a fresh folder.
        Dim drawing = IO.Path.Combine(NewDatabase(), "plan.dwg")
        ' A 100-byte drawing lets the size in the console line show that the file itself was read.
        IO.File.WriteAllBytes(drawing, New Byte(99) {})
        Dim console = New IO.StringWriter()
        Dim before = System.Console.Out
        ' The console is redirected to catch the line that AcadDocuments.Open writes, and it is
        ' restored in Finally even if the call throws.
        System.Console.SetOut(console)
        Try
            ReflectionCommands.TestACAD(drawing)
        Finally
            System.Console.SetOut(before)
        End Try
        Assert.Contains(drawing & " (100 bytes)", console.ToString())
        ' A missing drawing fails inside the late-bound Open call, and the exception reaches the
        ' caller.
        Assert.ThrowsAny(Of Exception)(Sub() ReflectionCommands.TestACAD(drawing & ".missing"))
    End Sub

    <Fact>
    Sub HowToBeginOpensTheHelpPageInTheBrowser()
        ' A browser of the test's own on PATH notes the page that it is given.
        Dim folder = NewDatabase()
        Dim browser = IO.Path.Combine(folder, "iexplore.exe")
        ' The script writes its first argument, the page, to a file named page in the folder.
        IO.File.WriteAllText(browser, "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > """ & folder & "/page""" & vbLf)
        Process.Start("chmod", "+x " & browser).WaitForExit()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        ' Putting the folder first on PATH makes the launch of iexplore find this script.
        Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & path)
        Try
            RunUI(Sub() StartMain().HowToBeginToolStripMenuItem.PerformClick())
            Dim page = IO.Path.Combine(folder, "page")
            ' The browser runs apart from the test, so the file is polled up to 100 times at 50
            ' ms, about 5 seconds in all.
            For i = 1 To 100
                If IO.File.Exists(page) AndAlso IO.File.ReadAllText(page) <> "" Then Exit For
                Threading.Thread.Sleep(50)
            Next
            ' The page arrives as the program builds it, with a backslash before how.mht.
            Assert.Equal(Application.StartupPath & "\how.mht", IO.File.ReadAllText(page))
            Assert.Contains("How to begin", IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "how.mht")))
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub

    <Fact>
    Sub AboutShowsTheNameAndVersion()
        RunUI(Sub()
                  NewDatabase()
                  StartMain().AboutEstimationToolStripMenuItem.PerformClick()
                  Dim about = OpenForm(Of Form21)()
                  ' Both labels are filled on load from the assembly's product name and version.
                  Assert.Equal(("Estimation", "Version 1.0.0.0"), (about.Label1.Text, about.Label2.Text))
              End Sub)
    End Sub

    <Fact>
    Sub MasonryEstimatingTakesThePlaceOfTheMainWindow()
        RunUI(Sub()
                  NewDatabase()
                  Dim f = StartMain()
                  f.MasonryEstimatingToolStripMenuItem.PerformClick()
                  Assert.False(f.Visible)
                  OpenForm(Of Form9)().Close()
                  ' Closing Form9 shows the main window again.
                  Assert.True(f.Visible)
              End Sub)
    End Sub
End Class
