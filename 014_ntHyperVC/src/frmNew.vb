''' <summary>
''' Runs a seven-step wizard that collects settings for a new virtual machine and records it in a
''' shared table and in the main window's list. The seven panels sit stacked at one spot, and vStepN
''' picks the visible one. Next, Back and clicks on the step list all run funDataCheck on the
''' current step before moving. That check also fills defaults, derives the disk file fields at step
''' 3 and builds the summary at step 5. OK then calls HyperComplite, which adds the record unless a
''' matching disk entry already exists.
''' </summary>
Public Class frmNew
    ''' <summary>
    ''' Zero-based index of the shown step, 0 to 6; it indexes both the panel arrays and the rows of
    ''' dgLeft, so the two orders must match.
    ''' </summary>
    Private vStepN As Integer                                 '현제스탭
    Private vSize As Point = New Point(616, 346)              '프레임크기

    Private Sub frmNew_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing on close means each run of the wizard needs a new instance of the form.
        Me.Dispose()
    End Sub

    Private Sub subLeftSet()
        Dim vi As Integer
        ' One title per step, in panel order; row i of dgLeft names panel i and later becomes
        ' lblTitle's text in subButtonCheck.
        Dim vLeftData() As String = {"  시작하기 전", "  이름 및 위치 지정", "  메모리 할당", "  네트워킹 구성", "  가상 하드 디스크 연결", "    설치 옵션", "  요약"}

        Dim vMax As Integer = vLeftData.Length      '추가될횟수

        dgLeft.Rows.Clear()
        For vi = 0 To vMax - 1
            dgLeft.Rows.Add()
            dgLeft.Rows(vi).Cells(0).Value = vLeftData(vi)
        Next vi
        ' Both combo boxes start on their first item because subAnaly and HyperComplite call
        ' SelectedItem.ToString(), which needs a selection.
        comStep4.SelectedIndex = 0                                         'default
        comStep6BDrive.SelectedIndex = 0                                         'default

    End Sub

    Private Sub frmNew_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        subLeftSet()
        Me.Size = New Point(790, 480)
        vStepN = 0                                  'default
        ' Every panel gets the same size and point and is hidden, so changing step is only a
        ' matter of toggling Visible.
        Dim vAryPanel() As Panel = {panStep1, panStep2, panStep3, panStep4, panStep5, panStep6, panStep7}
        Dim vPoint As Point = New Point(170, 60)                '패널 시작 점

        For vi = 0 To vAryPanel.Count - 1
            vAryPanel(vi).Size = vSize
            vAryPanel(vi).Location = vPoint
            vAryPanel(vi).Visible = False
        Next
        panStep1.Visible = True                    '첫페지
        btnBack.Enabled = False

    End Sub

    Private Sub chkStep2Dir_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkStep2Dir.CheckedChanged
        ' Ticking enables the folder field and fills the default Hyper-V folder if it is blank;
        ' unticking only disables it, and later code then uses the default folder instead of its
        ' text.
        If chkStep2Dir.Checked = True Then
            txtStep2Dir.Enabled = True
            If Trim(txtStep2Dir.Text) = "" Then txtStep2Dir.Text = "C:\ProgramData\Microsoft\Windows\Hyper-V\"
        Else
            txtStep2Dir.Enabled = False
        End If
    End Sub

    Private Sub btnNext_Click(sender As Object, e As System.EventArgs) Handles btnNext.Click
        ' The current step must pass its check before moving; at step 5 that check also rebuilds
        ' the summary shown on the last panel.
        If funDataCheck() = False Then Exit Sub
        Dim vAryPanel() As Panel = {panStep1, panStep2, panStep3, panStep4, panStep5, panStep6, panStep7}
        vAryPanel(vStepN).Visible = False
        vStepN += 1
        vAryPanel(vStepN).Visible = True
        ' Next is disabled on the last panel, so vStepN does not pass 6 here.
        subButtonCheck(vAryPanel.Length)
    End Sub

    Private Sub btnBack_Click(sender As Object, e As System.EventArgs) Handles btnBack.Click
        ' Going back also needs the current step to pass, so an invalid entry blocks both
        ' directions.
        If funDataCheck() = False Then Exit Sub
        Dim vAryPanel() As Panel = {panStep1, panStep2, panStep3, panStep4, panStep5, panStep6, panStep7}   'awwary
        vAryPanel(vStepN).Visible = False
        vStepN -= 1
        vAryPanel(vStepN).Visible = True
        subButtonCheck(vAryPanel.Length)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(sender As Object, e As System.EventArgs) Handles btnOk.Click
        Dim vRes As Boolean
        ' True means a matching disk entry already exists and nothing was added; only False closes
        ' the dialog with OK, while True keeps it open and shows an error.
        vRes = HyperComplite()
        If vRes = False Then Me.DialogResult = Windows.Forms.DialogResult.OK

        If vRes = True Then
            MsgBox("새 가상 컴퓨터에서 하드 디스크를 구성하는 동안 서버에서 오류가 발생했습니다.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "새 가상 컴퓨터 마법사")
        End If
    End Sub

    Private Sub dgLeft_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgLeft.CellContentClick
        If funDataCheck() = False Then Exit Sub
        Dim vAryPanel() As Panel = {panStep1, panStep2, panStep3, panStep4, panStep5, panStep6, panStep7}
        vAryPanel(vStepN).Visible = False
        Dim vTo As Integer = e.RowIndex
        ' Moving forward, each step between the current one and the target is checked in turn, and
        ' the walk stops at the first that fails. Example: from step 1 to row 4, steps 1, 2 and 3
        ' are checked; if step 2's memory is out of range, vTo becomes 2 and step 2 is shown.
        ' Moving backward skips the loop.
        Do While vStepN + 1 < vTo
            vStepN += 1
            If funDataCheck() = False Then vTo = vStepN
        Loop
        vStepN = vTo
        vAryPanel(vStepN).Visible = True
        subButtonCheck(vAryPanel.Length)

    End Sub

    ''' <summary>
    ''' vn is the panel count; Back is off at step 0 and Next at step vn-1, then the matching step
    ''' row is highlighted and its text becomes the title.
    ''' </summary>
    Private Sub subButtonCheck(ByVal vn As Integer)
        If vStepN <= 0 Then
            btnBack.Enabled = False
        Else
            btnBack.Enabled = True
        End If

        If vStepN >= vn - 1 Then
            btnNext.Enabled = False
        Else
            btnNext.Enabled = True
        End If
        dgLeft.Rows(vStepN).Selected = True
        lblTitle.Text = dgLeft.Rows(vStepN).Cells(0).Value
    End Sub

    ''' <summary>
    ''' Returns False to hold navigation on the current step; some branches also write default or
    ''' derived values into later steps' fields, so it has to run whenever a step is left.
    ''' </summary>
    Private Function funDataCheck() As Boolean
        Dim vCheck As Boolean = True

        If vStepN = 0 Then
            ' Step 0 has no inputs of its own; leaving it gives the name field a default if that
            ' field is blank.
            If Trim(txtStep2Name.Text) = "" Then
                txtStep2Name.Text = "새 가상 컴퓨터"
            End If
        ElseIf vStepN = 1 Then
            If Trim(txtStep2Name.Text) = "" Then
                vCheck = False
            Else
                ' With a custom folder, a blank folder fails; without one, a blank field just gets
                ' the default path.
                If chkStep2Dir.Checked = True Then
                    If Trim(txtStep2Dir.Text) = "" Then vCheck = False
                Else
                    If Trim(txtStep2Dir.Text) = "" Then
                        txtStep2Dir.Text = "C:\ProgramData\Microsoft\Windows\Hyper-V\"
                    End If
                End If
            End If
        ElseIf vStepN = 2 Then
            ' Val reads only the leading number, so 512MB gives 512 and text with no number gives
            ' 0; memory must be 8 to 65535, so 4 fails.
            Dim vInt As Double = Val(txtStep3.Text)
            If vInt < 8 Or vInt > 65535 Then vCheck = False
        ElseIf vStepN = 3 Then
            ' Leaving step 3 prefills step 4's disk fields, overwriting earlier edits each time:
            ' name Test and folder D:\VMs give file Test.vhd in folder D:\VMs\Test\.
            Dim vName As String = Trim(txtStep2Name.Text)        '파일명
            Dim vDir As String = Trim(txtStep2Dir.Text)          '디렉토리
            If chkStep2Dir.Checked = False Then vDir = "C:\ProgramData\Microsoft\Windows\Hyper-V\"
            txtStep5AName.Text = vName & ".vhd"
            ' vDir is given a trailing backslash for this join.
            If Not vDir.EndsWith("\") Then vDir &= "\"
            txtStep5ADir.Text = vDir & vName & "\"
            txtStep5BDir.Text = "C:\Users\Public\Documents\Hyper-V\Virtual Hard Disks\"
        ElseIf vStepN = 4 Then              '하드디스크 
            ' A new disk needs a name, a folder and a size of 1 to 2040; an existing disk needs
            ' only a path; with neither option checked the step passes.
            If rdoStep5A.Checked = True Then
                If Trim(txtStep5AName.Text) = "" Then vCheck = False
                If Trim(txtStep5ADir.Text) = "" Then vCheck = False
                Dim vInt As Double = Val(txtStep5ASize.Text)
                If vInt < 1 Or vInt > 2040 Then vCheck = False

            ElseIf rdoStep5B.Checked = True Then
                If Trim(txtStep5BDir.Text) = "" Then vCheck = False
            End If
        ElseIf vStepN = 5 Then              '요약창 (Analy 및 생성)
            ' Leaving step 5 builds the summary, and this step never fails.
            subAnaly()

        End If
        Return vCheck
    End Function

    Private Sub rdoStep5A_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoStep5A.CheckedChanged
        If rdoStep5A.Checked = True Then
            groupStep5A.Enabled = True

        Else
            groupStep5A.Enabled = False
        End If
    End Sub

    Private Sub rdoStep5B_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoStep5B.CheckedChanged
        If rdoStep5B.Checked = True Then
            groupStep5B.Enabled = True
        Else
            groupStep5B.Enabled = False
        End If
    End Sub

    Private Sub rdoStep6B_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoStep6B.CheckedChanged
        If rdoStep6B.Checked = True Then
            groupStep6B.Enabled = True

        Else
            groupStep6B.Enabled = False
        End If
    End Sub

    Private Sub rdoStep6C_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoStep6C.CheckedChanged
        If rdoStep6C.Checked = True Then
            groupStep6C.Enabled = True
        Else
            groupStep6C.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the summary as five label and value rows, picking options in the same order as
    ''' HyperComplite so that it matches what OK stores.
    ''' </summary>
    Private Sub subAnaly()
        Dim lvItem As ListViewItem
        Dim vRoot As String
        lvStep7.Items.Clear()           'clear
        Dim vrow(1) As String
        vrow(0) = "이름:"
        vrow(1) = Trim(txtStep2Name.Text)
        lvItem = New ListViewItem(vrow)             'add
        lvStep7.Items.Add(lvItem)

        vrow(0) = "메모리:"
        vrow(1) = Val(txtStep3.Text) & " MB"
        lvItem = New ListViewItem(vrow)
        lvStep7.Items.Add(lvItem)

        vrow(0) = "네트워크:"
        vrow(1) = comStep4.SelectedItem.ToString()
        lvItem = New ListViewItem(vrow)
        lvStep7.Items.Add(lvItem)

        ' The disk path is the folder plus the file name for a new disk, the path field for an
        ' existing one, and otherwise a fixed message.
        If rdoStep5A.Checked = True Then
            vRoot = Trim(txtStep5ADir.Text) & Trim(txtStep5AName.Text)
        ElseIf rdoStep5B.Checked = True Then
            vRoot = Trim(txtStep5BDir.Text)
        Else
            vRoot = "나중에 가상 하드 디스크 연결"
        End If
        vrow(0) = "하드 디스크:"
        vrow(1) = vRoot
        lvItem = New ListViewItem(vrow)
        lvStep7.Items.Add(lvItem)
        '-------------OS
        If rdoStep6A.Checked = True Then
            vRoot = "나중에 운영 체제 설치"
        ElseIf rdoStep6B.Checked = True Then
            If rdoStep6B1.Checked = True Then
                vRoot = comStep6BDrive.SelectedItem.ToString() & "에서 설치"
            Else
                vRoot = Trim(txtStep6BDir.Text) & " 이미지 파일에서 설치"
            End If
        ElseIf rdoStep6C.Checked = True Then
            vRoot = "부팅 플로피 디스크에서 운영 체제 설치"
        Else
            vRoot = "네트워크 기반 설치 서버에서 운영 체제 설치"
        End If
        vrow(0) = "운영 체제:"
        vrow(1) = vRoot
        lvItem = New ListViewItem(vrow)
        lvStep7.Items.Add(lvItem)
    End Sub
    ''' <summary>
    ''' Builds the new machine's values from the wizard, then adds a table row and a
    ''' frmMain.lvLevel1 item unless an entry with the same part, disk path and file name exists;
    ''' returns True for that duplicate case, with nothing added.
    ''' </summary>
    Private Function HyperComplite() As Boolean
        Dim vName, vFileDir, vOSDir As String
        Dim vDir As String = Trim(txtStep2Dir.Text)          '디렉토리
        Dim vFileSize As Integer

        vName = Trim(txtStep2Name.Text)        '파일명
        If chkStep2Dir.Checked = False Then vDir = "C:\ProgramData\Microsoft\Windows\Hyper-V\"
        '-------
        vFileSize = 127
        If rdoStep5A.Checked = True Then
            vFileDir = Trim(txtStep5ADir.Text) & Trim(txtStep5AName.Text)
            vFileSize = Val(txtStep5ASize.Text)
        ElseIf rdoStep5B.Checked = True Then
            vFileDir = Trim(txtStep5BDir.Text)
        Else
            vFileDir = "나중에 가상 하드 디스크 연결"
            vFileSize = 0
        End If
        '-------------OS
        If rdoStep6A.Checked = True Then
            vOSDir = "나중에 운영 체제 설치"
        ElseIf rdoStep6B.Checked = True Then
            If rdoStep6B1.Checked = True Then
                vOSDir = comStep6BDrive.SelectedItem.ToString()
            Else
                vOSDir = Trim(txtStep6BDir.Text)
            End If
        ElseIf rdoStep6C.Checked = True Then
            vOSDir = "부팅 플로피 디스크에서 운영 체제 설치"
        Else
            vOSDir = "네트워크 기반 설치 서버에서 운영 체제 설치"
        End If
        '----------------
        Dim vReturn As Boolean = False

        Dim vR As Integer = vdgView.Table.Rows.Count
        If vR > 0 Then
            ' Single quotes are doubled so that names containing them stay valid inside the
            ' filter's quoted literals; the file part always comes from the new-disk name field,
            ' whichever option was chosen. Clearing the filter afterwards restores the full view.
            vdgView.RowFilter = "part='가상 컴퓨터' and filedir='" & Replace(vFileDir, "'", "''") & "' and file='" & Replace(Trim(txtStep5AName.Text), "'", "''") & "'"
            If vdgView.Count > 0 Then vReturn = True
            vdgView.RowFilter = ""
        End If
        If vReturn = False Then
            ' idx is one above the largest idx in use, so it stays unique after a delete.
            Dim vIdx As Integer = Val(vdgView.Table.Compute("Max(idx)", "").ToString) + 1
            ' With idx values 3 and 7 present, the new id is 8; the row is appended empty and then
            ' filled through index vR-1, the last row.
            vdgView.Table.Rows.Add()
            vR = vdgView.Table.Rows.Count
            vdgView.Table.Rows(vR - 1)("idx") = vIdx
            vdgView.Table.Rows(vR - 1)("part") = "가상 컴퓨터"

            vdgView.Table.Rows(vR - 1)("name") = vName        '이름
            vdgView.Table.Rows(vR - 1)("Dir") = vDir       '경로
            vdgView.Table.Rows(vR - 1)("Memory") = Val(txtStep3.Text)             '램
            vdgView.Table.Rows(vR - 1)("File") = Trim(txtStep5AName.Text)         '파일명
            vdgView.Table.Rows(vR - 1)("FileDir") = vFileDir         '가상하드파일

            vdgView.Table.Rows(vR - 1)("FileSize") = vFileSize      '사이즈
            vdgView.Table.Rows(vR - 1)("OSDir") = vOSDir      'OSRoot
            vdgView.Table.Rows(vR - 1)("Prop") = ""                  '프로퍼티
            vdgView.Table.Rows(vR - 1)("State") = "꺼짐"          '초기 상태
            vdgView.Table.Rows(vR - 1)("value1") = ""            '추가용
            vdgView.Table.Rows(vR - 1)("value2") = ""            '추가용
            vdgView.Table.Rows(vR - 1)("value3") = ""            '추가용

            ' The item array is sized to the main list's column count, with name and state in the
            ' first two columns and the rest empty; image index 2 sets the icon.
            Dim vbbb As String() = New String(frmMain.lvLevel1.Columns.Count - 1) {}
            vbbb(0) = vName
            vbbb(1) = "꺼짐"
            Dim vBBB2 As New ListViewItem(vbbb, 2)
            ' Tag holds the same idx, which links this list item back to its table row.
            vBBB2.Tag = vIdx
            frmMain.lvLevel1.Items.Add(vBBB2)
        End If

        Return vReturn

    End Function

End Class
