Module modName
    ''' <summary>
    ''' The device tree's rows (idx, Kind, Name, Tag, New, Edit, Value1-3), filled by frmMain's funOpenExamInfo.
    ''' </summary>
    Public pdgView As Data.DataView
End Module
