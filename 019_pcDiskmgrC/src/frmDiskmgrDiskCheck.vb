''' <summary>
''' Closes itself on Timer1's first tick, which loading starts; the tick disables Timer1 before
''' closing.
''' </summary>
Public Class frmDiskmgrDiskCheck

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()
    End Sub

    Private Sub frmDiskmgrDiskCheck_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub
End Class
