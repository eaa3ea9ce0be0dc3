Module modName
    ''' <summary>
    ''' The accounts (idx, name, Group, Pass, Pic 0-7, Show, setup 1-4, Edit), built by frmMain.
    ''' </summary>
    Public pdgUser As Data.DataView
    ''' <summary>
    ''' True while a step form is opened from frmStep7: it then edits frmStep7.lblMainidx's account.
    ''' </summary>
    Public pStepB As Boolean
End Module
