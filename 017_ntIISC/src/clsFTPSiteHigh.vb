''' <summary>
''' Holds eight auto-properties with no logic of their own: integers, texts, one flag and one Long
''' value.
''' </summary>
Public Class clsFTPSiteHigh
    Public Property A1 As Integer
    Public Property A2 As String
    Public Property A3 As String
    Public Property A4 As String
    Public Property A5 As Boolean
    Public Property A6 As Integer
    Public Property A7 As Integer
    Public Property A8 As Long
End Class
