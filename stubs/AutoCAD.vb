' Stand-in for AutoCAD, which is not on this machine: CreateObject("AutoCAD.Application") finds this
' class by its ProgId. It holds only what ReflectionCommands.TestACAD calls; opening a drawing reads
' the file (a missing one is an error, as in AutoCAD) and tells on the console which drawing it opened.
Imports System.Runtime.InteropServices

<ProgId("AutoCAD.Application")>
Public Class AcadApplication
    Public Property Visible As Boolean
    Public ReadOnly Property Documents As New AcadDocuments
End Class

Public Class AcadDocuments
    Public Sub Open(ByVal name As String)
        Dim size As Long = IO.File.ReadAllBytes(name).Length
        Console.WriteLine("AutoCAD stand-in opened the drawing " & name & " (" & size & " bytes)")
    End Sub
End Class
