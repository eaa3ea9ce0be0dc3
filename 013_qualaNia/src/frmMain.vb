''' <summary>
''' Lists launchable programs read from an embedded text resource and starts the chosen one from the
''' application's folder. Changing comKind rebuilds the list through subListSet. btnNext takes the
''' selected item's Tag as an executable name, ends any running copies and launches it. btnCancel
''' closes the form after a Yes answer.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Application folder with a trailing backslash, so executable names can be appended directly.
    ''' </summary>
    Dim vExample As String

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        vExample = My.Application.Info.DirectoryPath & "\"

        ' When this changes the index, SelectedIndexChanged fires and fills the list for the first
        ' time with the unfiltered view.
        comKind.SelectedIndex = 0
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Dim msgAnsew As Integer

        msgAnsew = MsgBox("프로그램을 종료 합니다. 종료 하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Information)

        If msgAnsew = vbYes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        Dim vExampleName As String
        Dim vBasicNumber As Integer
        Dim vProcess() As Process
        Dim vProcNum As Integer

        If lvMain.Items.Count < 1 Then
            MsgBox("에뮬레이터 리스트가 없습니다.", MsgBoxStyle.Critical, "VALRIFEN")
            Exit Sub
        End If

        If lvMain.SelectedItems.Count < 1 Then
            MsgBox("실행할 에뮬레이터 항목을 먼저 선택하십시오.", MsgBoxStyle.Exclamation, "VALRIFEN")
            Exit Sub
        End If

        ' The Tag holds the third field of the resource line, used as the executable name without
        ' its extension.
        vExampleName = lvMain.SelectedItems(0).Tag

        If vExampleName = "" Then
            MsgBox("선택한 에뮬레이터는 실행 할 수 없습니다. 다른 항목을 선택하십시오.", MsgBoxStyle.Exclamation, "VALRIFEN")
            Exit Sub
        End If

        vExampleName &= ".exe"

        ' When the file is not in the application folder, nothing happens and no message is shown.
        If IO.File.Exists(vExample & vExampleName) = True Then
            ' Every running process with the same name is killed before the new start; for
            ' example, a Tag of calc gives calc.exe and matches processes named calc.
            vProcess = System.Diagnostics.Process.GetProcessesByName(IO.Path.GetFileNameWithoutExtension(vExampleName))
            vProcNum = vProcess.Length

            If vProcNum > 0 Then
                For vBasicNumber = 0 To vProcNum - 1
                    vProcess(vBasicNumber).Kill()
                Next
            End If
            System.Diagnostics.Process.Start(vExample & vExampleName)
        End If

    End Sub

    Private Sub comKind_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comKind.SelectedIndexChanged

        Call subListSet()

    End Sub

    Private Sub subListSet()
        lvMain.Items.Clear()

        Dim vMax As Integer
        Dim basic As Integer
        Dim vExam As String
        Dim vList As ListViewItem
        Dim vNum As String

        ' Index 1 keeps lines whose fourth field contains PC, and index 2 keeps those containing
        ' NT. Any other index lists every line.
        If comKind.SelectedIndex = 1 Then
            vNum = "PC"
        ElseIf comKind.SelectedIndex = 2 Then
            vNum = "NT"
        Else
            vNum = ""
        End If

        vExam = My.Resources.resControl.control
        Dim sLines() As String
        Dim sLsitSplit() As String
        ' Each line is pipe-separated into group key, label, tag and filter. Reading stops at the
        ' first empty line, so a trailing CRLF ends the loop.
        sLines = Split(vExam, vbCrLf)
        vMax = sLines.Length

        If vNum = "" Then
            For basic = 0 To vMax - 1
                If sLines(basic) = "" Then Exit For
                sLsitSplit = Split(sLines(basic), "|")

                ' The first field picks the group: the two known values go to groups 0 and 1, and
                ' anything else goes to group 2.
                Select Case sLsitSplit(0)
                    Case "컴퓨터"
                        vList = New ListViewItem(sLsitSplit(1), 0, lvMain.Groups(0))
                    Case "제어판"
                        vList = New ListViewItem(sLsitSplit(1), 0, lvMain.Groups(1))
                    Case Else
                        vList = New ListViewItem(sLsitSplit(1), 0, lvMain.Groups(2))
                End Select
                vList.Tag = sLsitSplit(2)
                lvMain.Items.Add(vList)
            Next
        Else
            For basic = 0 To vMax - 1
                If sLines(basic) = "" Then Exit For
                sLsitSplit = Split(sLines(basic), "|")

                ' Only this branch reads the fourth field, so the unfiltered view also accepts
                ' lines with three fields.
                If InStr(sLsitSplit(3), vNum) > 0 Then
                    Select Case sLsitSplit(0)
                        Case "컴퓨터"
                            vList = New ListViewItem(sLsitSplit(1), 0, lvMain.Groups(0))
                        Case "제어판"
                            vList = New ListViewItem(sLsitSplit(1), 0, lvMain.Groups(1))
                        Case Else
                            vList = New ListViewItem(sLsitSplit(1), 0, lvMain.Groups(2))
                    End Select
                    vList.Tag = sLsitSplit(2)
                    lvMain.Items.Add(vList)
                End If

            Next
        End If
    End Sub
End Class
