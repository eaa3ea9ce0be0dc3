' Shows frmMain as a child window of this MDI form on load, and closes this form on the first tick
' of Timer1.
Imports System
Imports System.Windows
Imports System.Windows.Forms

Public Class mdiMain

    Private Sub mdiMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmMain.MdiParent = Me
        frmMain.Show()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is switched off first so no further tick fires.
        Timer1.Enabled = False
        Me.Close()
    End Sub
End Class
