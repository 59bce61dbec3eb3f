<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs the program's forms as the program does, on a thread of their own, and answers the
' message boxes that they show.
Friend Module Helpers

    ' Runs a test on a new UI thread, so that Form1 is a fresh default instance (My.Forms keeps
    ' one per thread), and passes on what it throws.
    Sub RunUI(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Threading.Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                End Try
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    f.Dispose()
                Next
            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' A database of its own in a new folder, set before Form1 is made, and no window or door sizes.
    Function NewDatabase() As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        ConStr = "Provider=Microsoft.Jet.OleDB.4.0;Data Source =" & folder & "\roba.mdb;Persist Security Info=True"
        Array.Clear(w, 0, w.Length)
        Array.Clear(d, 0, d.Length)
        Array.Clear(v, 0, v.Length)
        Return folder
    End Function

    ' The main window as the program starts it: the default instance of Form1, shown.
    Function StartMain() As Form1
        Dim main As Form1 = Global.Estimation.My.MyProject.Forms.Form1
        main.Show()
        Return main
    End Function

    Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.GetType() Is GetType(T))
    End Function

    ' Fills the inputs of an item; the kinds are list positions.
    Sub Fill(ByVal f As Form1, ByVal area As String, ByVal perimeter As String, ByVal height As String,
             ByVal skirtingHeight As String, Optional ByVal skirting As Integer = 0,
             Optional ByVal floor As Integer = 0, Optional ByVal ceiling As Integer = 0)
        f.TextBox3.Text = area
        f.TextBox4.Text = perimeter
        f.TextBox5.Text = height
        f.TextBox9.Text = skirtingHeight
        f.ComboBox41.SelectedIndex = skirting
        f.ComboBox37.SelectedIndex = floor
        f.ComboBox40.SelectedIndex = ceiling
    End Sub

    ' Floor, skirting or cladding, wall paint and ceiling as Button1 shows them.
    Function Results(ByVal f As Form1) As Double()
        Return {Val(f.TextBox6.Text), Val(f.TextBox2.Text), Val(f.TextBox8.Text), Val(f.TextBox7.Text)}
    End Function

    ' Calculates and saves an item under a title, then starts a new one, as a user does.
    Sub SaveItem(ByVal f As Form1, ByVal title As String, ByVal area As String, Optional ByVal floor As Integer = 0,
                 Optional ByVal skirting As Integer = 0, Optional ByVal ceiling As Integer = 0)
        Fill(f, area, "18", "3", "0.1", skirting, floor, ceiling)
        f.Button1.PerformClick()
        f.TextBox1.Text = title
        Using New MsgBoxes()
            f.Button2.PerformClick()
        End Using
        f.Button3.PerformClick()
    End Sub
End Module

' Answers each message box (under Mono a form of Application.OpenForms) with the button named
' Answer, and keeps its text in Shown.
Friend Class MsgBoxes
    Implements IDisposable
    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly Answer As String
    Private ReadOnly seen As New HashSet(Of Form)
    Private WithEvents Timer As New Timer With {.Interval = 30, .Enabled = True}

    Sub New(Optional ByVal reply As String = "OK")
        Answer = reply
    End Sub

    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If box.GetType().Name = "MessageBoxForm" AndAlso seen.Add(box) Then
                Shown.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box).ToString())
                Dim buttons = box.Controls.OfType(Of Button)()
                Dim b As Button = If(buttons.FirstOrDefault(Function(x) x.Text = Answer), buttons.First())
                b.PerformClick()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer.Dispose()
    End Sub
End Class
