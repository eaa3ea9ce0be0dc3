''' <summary>
''' Edits a site record from pData in a property grid through a clsFTPSiteHigh object. Load copies
''' fields into A1 to A8 of that object. OK re-splits pData and replaces only fields 5, 8, 15, 12
''' and 13 from the object, so ID, binding and name pass through unchanged.
''' </summary>
Public Class frmFTPSiteHigh
    Dim vclsFTP As clsFTPSiteHigh

    Private Sub frmFTPSiteHigh_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    'A1 ID, A2 바인딩, A3 실제 경로, A4 이름, A5 자동 시작(8), A6 제어 채널 시간 제한(15), A7 데이터 채널 시간 제한(12), A8 최대 연결 수(13)
    Private Sub frmFTPSiteHigh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim liDef = Split(pData, "|")
        vclsFTP = New clsFTPSiteHigh
        vclsFTP.A1 = Val(liDef(0))
        ' Fields are joined out of order. For "a|b|c|d|e" this gives "b:e:d:c".
        vclsFTP.A2 = liDef(1) & ":" & liDef(4) & ":" & liDef(3) & ":" & liDef(2)
        vclsFTP.A3 = liDef(5)
        vclsFTP.A4 = liDef(7)
        ' Only the exact text "True" gives True; "true" or "1" give False.
        vclsFTP.A5 = (liDef(8) = "True")
        ' Val turns non-numeric text into 0.
        vclsFTP.A6 = Val(liDef(15))
        vclsFTP.A7 = Val(liDef(12))
        vclsFTP.A8 = Val(liDef(13))
        Me.proGrid.SelectedObject = vclsFTP
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim liDef = Split(pData, "|")
        liDef(5) = vclsFTP.A3
        liDef(8) = vclsFTP.A5
        liDef(15) = vclsFTP.A6
        liDef(12) = vclsFTP.A7
        liDef(13) = vclsFTP.A8
        pData = Join(liDef, "|")
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
