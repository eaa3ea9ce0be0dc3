''' <summary>
''' MDI container that shows frmMain as its child on load and closes itself when Timer1 first ticks.
''' </summary>
Public Class mdiMain

    Private Sub mdiMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmMain.MdiParent = Me
        frmMain.Show()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()
    End Sub
End Class
