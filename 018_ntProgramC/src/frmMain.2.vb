Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including after a failed load that already re-enabled the timer.
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vTmpPos As Point
        ' Centres on the main window's outer size. Example: widths 1024 and 600 give X = 212. CInt
        ' rounds halves to even, so 212.5 also gives 212. A form larger than the main window gets
        ' a negative X or Y.
        vTmpPos.X = CInt((mdiMain.Width - Me.Width) / 2)
        vTmpPos.Y = CInt((mdiMain.Height - Me.Height) / 2)
        ' The position is assigned after MdiParent, so it counts from the MDI client area, not the
        ' screen.
        Me.MdiParent = mdiMain
        Me.Location = vTmpPos

        ' Cleared before loading, so an early exit leaves it False.
        vLoadOk = False

        Dim fResult As Boolean = funOpenExamInfo()

        ' On failure the step setup is skipped, and the main window's timer is still re-enabled
        ' here, not only on closing.
        If Not fResult Then
            MsgBox("데이터 정보가 잘못되었습니다. 더이상 진행할 수 없습니다.", MsgBoxStyle.Critical, "오류")
            mdiMain.Timer1.Enabled = True
            Exit Sub
        End If

        ' Both step values are set before subButtonCheck, which runs only on the success path.
        vStepN = 0
        vLastStep = 18
        subButtonCheck()

        ' Becomes True only after the exam data has loaded and the first step is set.
        vLoadOk = True
    End Sub

End Class
