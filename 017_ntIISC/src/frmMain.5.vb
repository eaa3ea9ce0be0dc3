' Opens a right-click menu over the lvWeb32 list. The delete entry appears only when the list has
' a selected row, so the menu never offers to delete when nothing is chosen.
Imports Microsoft.Win32
Imports System.Data.SqlClient

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuWeb32 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuWeb32Del As System.Windows.Forms.ToolStripMenuItem

    Private Sub lvWeb32_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvWeb32.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' The delete entry is hidden first on every right-click, so it does not stay visible
            ' from an earlier click that had a selection.
            Me.mnuWeb32Del.Visible = False
            If Me.lvWeb32.Items.Count > 0 AndAlso Me.lvWeb32.SelectedItems.Count > 0 Then
                Me.mnuWeb32Del.Visible = True
            End If
            ' e.Location is relative to the list, so the menu opens at the cursor.
            Me.mnuWeb32.Show(CType(sender, Control), e.Location)
        End If
    End Sub

End Class
