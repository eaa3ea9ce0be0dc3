Partial Class frmMain
    Inherits System.Windows.Forms.Form

    '############################################################
    '## Form 이벤트 처리 (OK)
    '############################################################

    Private Sub frmMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs)
        ' Closing always turns the main window's Timer1 back on, whether or not the data load
        ' succeeded.
        mdiMain.Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Centres the form in the main window, attaches it as an MDI child and loads its data. On a
    ''' failed load it warns the user and restarts the main timer.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As System.EventArgs)

        ' The centre offset is half the size difference, e.g. a 1024-wide main window and a
        ' 600-wide form give (1024 - 600) / 2 = 212. Math.Round rounds halves to even, so 105.5
        ' becomes 106 and 106.5 also becomes 106. A form larger than the main window gets a
        ' negative offset.
        Dim bRtn As Boolean : Dim pos As System.Drawing.Point

        '창 화면 중앙앙에 위치

        pos = New System.Drawing.Point(CInt(Math.Round((mdiMain.Width - Me.Width) / 2, 0)), CInt(Math.Round((mdiMain.Height - Me.Height) / 2, 0)))

        '부모를 연결
        Me.MdiParent = mdiMain

        ' This is applied after MdiParent is set, so pos is taken relative to the main window's
        ' MDI client area.
        Me.Location = pos

        '데이터 조회
        bRtn = funOpenExamInfo() : If bRtn = False Then
            ' The user only sees a fixed error message; the failure reason from funOpenExamInfo is
            ' not shown.
            MsgBox("데이터 정보가 잘못되었습니다. 더이상 진행할 수 없습니다.", MsgBoxStyle.Critical, "오류")
            ' The timer is restarted before leaving, because the form stays open after a failed
            ' load.
            mdiMain.Timer1.Enabled = True  '최초 이므로 타이머 이벤트를 작동시킨다
            Exit Sub
        End If
    End Sub
End Class
