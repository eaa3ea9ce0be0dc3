''' <summary>
''' Lets the user choose one of four setup levels for the current record with the trackbar tbar,
''' showing one matching panel at a time. Load takes the record's idx from frmMain or frmStep7, as
''' pStepB selects, and reads its "setup" value from pdgUser, defaulting to 3. OK writes the
''' trackbar value into "setup" on every table row and sets "Edit" to 1 on the record's row.
''' </summary>
Public Class frmUserSet
    Private vLocation As New Point(180, 136)
    Private vSize As New System.Drawing.Point(378, 233)

    Private Sub frmUserSet_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
    End Sub

    Private Sub frmUserSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer, ii As Integer, vIdx As Integer

        ' All four panels get the same size and location, so they overlap and only the visible one
        ' shows.
        Dim p() As Panel = New Panel() {panA, panB, panC, panD}
        For i = 0 To p.Length - 1
            p(i).Size = vSize
            p(i).Location = vLocation
            p(i).Visible = False
        Next

        If pStepB = False Then
            vIdx = CInt(Val(frmMain.lblMainidx.Text))
        Else
            vIdx = CInt(Val(frmStep7.lblMainidx.Text))
        End If

        ii = 3
        ' Narrows the shared view to the current record; the filter is cleared afterwards so other
        ' code sees all rows again.
        pdgUser.RowFilter = "idx=" & vIdx
        If pdgUser.Count > 0 Then
            ' A missing or zero "setup" keeps the default of 3.
            If Val(pdgUser(0).Item("setup").ToString) > 0 Then
                ii = CInt(Val(pdgUser(0).Item("setup").ToString))
            End If
        End If
        pdgUser.RowFilter = ""

        tbar.Value = ii
        ' Trackbar values map to panels by one-based position, so a value of 3 shows panC.
        p(ii - 1).Visible = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vIdx As Integer, ii As Integer, r As Integer, i As Integer

        If pStepB = False Then
            vIdx = CInt(Val(frmMain.lblMainidx.Text))
        Else
            vIdx = CInt(Val(frmStep7.lblMainidx.Text))
        End If

        ii = tbar.Value

        r = pdgUser.Table.Rows.Count
        If r > 0 Then
            For i = 0 To r - 1
                ' Writes through the table rather than the view, so rows that a filter would hide
                ' are updated as well.
                pdgUser.Table.Rows(i).Item("setup") = ii
            Next
        End If

        pdgUser.RowFilter = "idx=" & vIdx
        If pdgUser.Count > 0 Then
            pdgUser(0).Item("Edit") = 1
        End If
        pdgUser.RowFilter = ""

        Me.Close()
    End Sub

    Private Sub tbar_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbar.Scroll
        Dim i As Integer
        Dim p() As Panel = New Panel() {panA, panB, panC, panD}
        For i = 0 To p.Length - 1
            p(i).Visible = False
        Next
        ' Uses the same one-based mapping as Load.
        p(tbar.Value - 1).Visible = True
    End Sub
End Class
