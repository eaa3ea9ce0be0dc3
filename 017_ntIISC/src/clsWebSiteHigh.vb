''' <summary>
''' Twelve auto-properties, A1 to A12, that only hold values: seven texts, three Long values, one
''' Integer and one flag. The class adds no checks or defaults of its own.
''' </summary>
Public Class clsWebSiteHigh
    Public Property A1 As Integer
    Public Property A2 As String
    Public Property A3 As String
    Public Property A4 As String
    Public Property A5 As String
    Public Property A6 As String
    Public Property A7 As String
    Public Property A8 As Boolean
    Public Property A9 As String
    Public Property A10 As Long
    Public Property A11 As Long
    Public Property A12 As Long
End Class
