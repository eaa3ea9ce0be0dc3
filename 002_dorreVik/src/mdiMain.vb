' Shows frmMain as an MDI child on load, then closes this window on the first Timer1 tick.
Imports System
Public Class mdiMain

    Private Sub mdiMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmMain.MdiParent = Me

        frmMain.Show()
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()

    End Sub
End Class
