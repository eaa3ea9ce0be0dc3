Imports System.Data.SqlClient
Imports pcNetworkC.iptb

''' <summary>
''' Switches on Timer1 of mdiMain each time this form starts closing.
''' </summary>
Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs before the close finishes, so the timer stays enabled even if closing is cancelled.
        mdiMain.Timer1.Enabled = True
    End Sub
End Class
