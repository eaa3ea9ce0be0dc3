Module modName
    ''' <summary>
    ''' The accounts (idx, name, Group, Pass, Pic 0-7, Show, setup 1-4, Edit), built by frmMain.
    ''' </summary>
    Public pdgUser As Data.DataView
    ''' <summary>
    ''' True while a step form is opened from frmStep7: it then edits frmStep7.lblMainidx's account.
    ''' </summary>
    Public pStepB As Boolean

    ''' <summary>The account a step form edits: frmStep7's when pStepB, else frmMain's.</summary>
    Public Function funStepIdx() As Integer
        If pStepB = False Then
            Return CInt(Val(frmMain.lblMainidx.Text))
        End If
        Return CInt(Val(frmStep7.lblMainidx.Text))
    End Function

    ''' <summary>Goes back from a step form: to frmMain, or to frmStep7 showing account vIdx.</summary>
    Public Sub subStepBack(ByVal vIdx As Integer)
        If pStepB = False Then
            frmMain.Show()
        Else
            frmStep7.subUserSet(vIdx)
            frmStep7.Show()
        End If
    End Sub

    ''' <summary>Sets one field of account vIdx and marks the account edited.</summary>
    Public Sub subStepSet(ByVal vIdx As Integer, ByVal vField As String, ByVal vValue As Object)
        pdgUser.RowFilter = "idx=" & vIdx
        If pdgUser.Count > 0 Then
            pdgUser(0).Item(vField) = vValue
            pdgUser(0).Item("Edit") = 1
        End If
        pdgUser.RowFilter = ""
    End Sub
End Module
