''' <summary>
''' Holds the state that the forms share. The size tables w, d and v keep opening sizes; Form3 and
''' Form4 edit rows 1 to 20 of d and v, with column 1 the width and column 2 the height. ConStr
''' names the database, and frm_hung_shown is set by Form5 when it loads. The tests reset ConStr and
''' clear the tables before each run.
''' </summary>
Module Module1
    Public w(20, 3) As Double
    Public d(20, 2) As Double
    Public v(20, 2) As Double
    Public aw As Double
    Public bw As Double
    Public ConStr As String = "Provider=Microsoft.Jet.OleDB.4.0;Data Source =" & Application.StartupPath & "\roba.mdb;Persist Security Info=True"
    Public xw As Double
    Public x_t As Double
    Public x As Double
    Public item_area As Double
    Public item_height As Double
    Public item_circumferance As Double
    Public floor_kind As String
    Public floor_amount As Double
    Public Ceiling_kind As String
    Public Ceiling_amount As Double
    Public Skirting_Cadding_kind As String
    Public Skirting_Cadding_amount As Double
    Public Wall_Paint_amount As Double
    Public frm_hung_shown As Boolean
    Public required_1 As String
    Public required_2 As String
    Public req_sql As String
    Public req_value As String
    Public noneed As Boolean
End Module
