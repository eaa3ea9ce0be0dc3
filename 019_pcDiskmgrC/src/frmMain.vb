Public Class frmMain

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '창이 닫히기전에 timer1를 작동시킨다.
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        subOpenExamInfo()
    End Sub

    ''' <summary>
    ''' The volumes and disks the exercise starts with; 디스크 1 is new and not initialised. The
    ''' dialogs read and return their values through the globals of modName.
    ''' </summary>
    Private Sub subOpenExamInfo()
        pDrive = ""
        pDiskSize = 0
        pDiskUnit = ""
        pConsoleMem = 227.12!

        dgVolum.Rows.Clear()
        dgVolum.Rows.Add("시스템 예약", "", "NTFS", "100 MB")
        dgVolum.Rows.Add("로컬 디스크", "(C:)", "NTFS", "300.00 GB")
        dgVolum.Rows.Add("새 볼륨", "(D:)", "NTFS", "165.66 GB")

        dgDisk.Rows.Clear()
        dgDisk.Rows.Add("디스크 0", "기본", "465.76 GB", "온라인")
        dgDisk.Rows.Add("디스크 1", "알 수 없음", "20.00 GB", "초기화 안 됨")
    End Sub

    ''' <summary>A made or attached VHD shows as a new disk that still has to be initialised.</summary>
    Private Sub subDiskAdd()
        dgDisk.Rows.Add("디스크 " & dgDisk.Rows.Count, "알 수 없음", pDiskSize & " " & pDiskUnit, "초기화 안 됨")
    End Sub

    Private Sub mnuFileOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOption.Click
        frmDiskmgrFileOption.ShowDialog(Me)
    End Sub

    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        Me.Close()
    End Sub

    Private Sub mnuActionDiskCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionDiskCheck.Click
        frmDiskmgrDiskCheck.ShowDialog(Me)
    End Sub

    Private Sub mnuActionVHDmake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionVHDmake.Click
        If frmDiskmgrVHDmake.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then subDiskAdd()
    End Sub

    Private Sub mnuActionVHDcnn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionVHDcnn.Click
        If frmDiskmgrVHDcnn.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then subDiskAdd()
    End Sub

    Private Sub mnuActionDiskFirstSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionDiskFirstSet.Click
        ' The dialog lists the disk at pDiskSel, or returns Cancel when it is -1.
        If dgDisk.SelectedRows.Count > 0 Then
            pDiskSel = dgDisk.SelectedRows(0).Index
        Else
            pDiskSel = -1
        End If
        If frmDiskmgrDiskFirstSet.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            dgDisk.Rows(pDiskSel).Cells("colDType").Value = "기본"
            dgDisk.Rows(pDiskSel).Cells("colDState").Value = "온라인"
        End If
    End Sub

    Private Sub mnuActionDrive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionDrive.Click
        If dgVolum.SelectedRows.Count < 1 Then Exit Sub
        Dim vRow As DataGridViewRow = dgVolum.SelectedRows(0)
        ' pDrive holds the volume's "(X:)", or "" for none; the dialogs return the new one there.
        pDrive = vRow.Cells("colDriveID").Value
        If frmDiskmgrDrive.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            vRow.Cells("colDriveID").Value = pDrive
        End If
    End Sub

    Private Sub mnuActionFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionFormat.Click
        If dgVolum.SelectedRows.Count < 1 Then Exit Sub
        Dim vRow As DataGridViewRow = dgVolum.SelectedRows(0)
        pDrive = vRow.Cells("colDriveID").Value
        If frmDiskmgrFormat.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            vRow.Cells("colVolum").Value = pVolum
            vRow.Cells("colFat").Value = pFat
        End If
    End Sub
End Class
