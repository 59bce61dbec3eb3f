''' <summary>
''' Late-bound calls into AutoCAD.
''' </summary>
Public Class ReflectionCommands

    ' Opens the drawing in AutoCAD and shows it.
    Public Shared Sub TestACAD(ByVal drawing As String)
        Dim acad As Object = CreateObject("AutoCAD.Application")
        acad.Visible = True
        acad.Documents.Open(drawing)
    End Sub
End Class
