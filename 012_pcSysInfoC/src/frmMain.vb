''' <summary>
''' This MDI child centres itself in mdiMain on load and opens three settings dialogs modally; OK
''' and Cancel both just close it. On load it also fills btnP3SetProfile.Tag with a title and two
''' profile entries: Chr(17) separates the title and the entries, and "|" separates the fields
''' inside an entry. Closing the form turns mdiMain.Timer1 back on.
''' </summary>
Public Class frmMain

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Works out the centre from the two sizes. For example, a 1000x700 parent and a 600x400
        ' form give the point (200, 150).
        Dim vLocation As New Point(Math.Round((mdiMain.Width - Me.Width) / 2, 0), Math.Round((mdiMain.Height - Me.Height) / 2, 0))
        Me.MdiParent = mdiMain
        Me.Location = vLocation

        '사용자 프로필: 기본 프로필과 사용자 프로필 하나 (frmP3ProFile의 저장 형식)
        btnP3SetProfile.Tag = "사용자 프로필" & Chr(17) & "기본 프로필|1.50MB|로컬|로컬|2014-08-01" & Chr(17) & _
            "IIS APPPOOL\Classic .NET AppPool|1.05MB|로컬|로컬|2014-08-01"
    End Sub

    Private Sub btnP3SetPerForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP3SetPerForm.Click
        Dim result As DialogResult
        result = frmP3PerForm.ShowDialog(Me)
    End Sub

    Private Sub btnP3SetProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP3SetProfile.Click
        Dim result As DialogResult
        result = frmP3ProFile.ShowDialog(Me)
    End Sub

    Private Sub btnP3SetReStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP3SetReStart.Click
        Dim result As DialogResult
        result = frmP3Restart.ShowDialog(Me)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub
End Class
