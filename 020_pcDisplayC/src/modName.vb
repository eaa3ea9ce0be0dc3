Partial Module modName
    ''' <summary>
    ''' Monitor names (index 0 monitor 1, index 1 monitor 2), set by frmMain and shown by frmDisplayProp.
    ''' </summary>
    Public pMonName(1) As String
    ''' <summary>
    ''' 1-based number of the monitor frmDisplayProp edits.
    ''' </summary>
    Public pMonSel As Integer
    Public pAdapt As String
    ''' <summary>
    ''' "resolution,colour,refresh rate" of the adapter; frmDisplayProp's OK writes it back.
    ''' </summary>
    Public pAdaptProp As String
    ''' <summary>
    ''' The entry confirmed in frmDisplayPropList.
    ''' </summary>
    Public pAdaptProp2 As String
End Module
