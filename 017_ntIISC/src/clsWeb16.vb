''' <summary>
''' Twelve auto-properties, named A2 to A13, with no logic of their own. They only carry flags,
''' numbers and texts between the code that sets them and the code that reads them.
''' </summary>
Public Class clsWeb16
    Public Property A2 As Boolean
    Public Property A3 As Integer
    Public Property A4 As Boolean
    Public Property A5 As Boolean
    Public Property A6 As Integer
    Public Property A7 As String
    Public Property A8 As String
    Public Property A9 As Long
    Public Property A10 As Boolean
    Public Property A11 As Boolean
    Public Property A12 As String
    Public Property A13 As Long
End Class
