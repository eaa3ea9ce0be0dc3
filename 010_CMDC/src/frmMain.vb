' Simulates a command prompt inside an MDI child form: typed commands are looked up in a table
' read from pcwincmd.xml, and the matching row's stored text is printed as output. txtInput takes
' the keystrokes, while txtCMD only shows the transcript kept in vCMDTemp, then the prompt vCMDDir
' and the text being typed; picCusor is moved to imitate a caret. On Enter the input is split into
' command, option, source and destination, matched against the table rows and appended to vCMDTemp
' with its output. Up and Down recall earlier inputs from vInputList. frmMain_Load must run before
' any key handling, since it fills vdgView, creates vInputList and seeds vCMDTemp.
Imports System.Xml
Public Class frmMain
    Dim vSaveOk As Boolean
    ''' <summary>
    ''' View over the command table; txtInput_KeyUp narrows it with RowFilter for each command and
    ''' clears the filter afterwards.
    ''' </summary>
    Dim vdgView As DataView
    ''' <summary>
    ''' Prompt text written before every echoed command and after every output block.
    ''' </summary>
    Dim vCMDDir As String = "C:\>"
    ''' <summary>
    ''' Transcript shown above the current prompt line; txtCMD is always rebuilt as vCMDTemp, a line
    ''' break, vCMDDir and the current input.
    ''' </summary>
    Dim vCMDTemp As String
    ''' <summary>
    ''' Lower-cased input of the last command whose matched row has checked set to true.
    ''' </summary>
    Dim vAns As String
    ''' <summary>
    ''' History of every non-empty input in order; SelectedIndex is the recall position for Up and
    ''' Down.
    ''' </summary>
    Dim vInputList As ListBox
    ''' <summary>
    ''' Set once closing starts, so Activated and LostFocus stop pulling focus back to txtInput.
    ''' </summary>
    Dim vLogOut As Boolean
    Dim vAnsidx, vAdminAns As String
    ''' <summary>
    ''' Pixel offset added to the position of the character before the caret, so picCusor sits just
    ''' right of that character.
    ''' </summary>
    Dim vCmdPoint As Point
    ''' <summary>
    ''' Last Y of the character before the caret that fell inside txtCMD's height; it is reused when
    ''' a later Y falls outside.
    ''' </summary>
    Dim vRPoint As Integer
    ' True from Enter until the next Up or Down: the command just run is not yet recalled.
    Dim vNewCmd As Boolean

    Public Sub New()
        InitializeComponent()
        ' frmMain_Load has no Handles clause, so it is attached to the Load event here.
        AddHandler Load, AddressOf frmMain_Load
    End Sub

    Private Sub frmMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If vLogOut = False Then
            txtInput.Enabled = True
            txtInput.Focus()
        End If
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Set before enabling mdiMain's Timer1, so the focus handlers no longer refocus txtInput
        ' while the form closes.
        vLogOut = True
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim xLocation As New Point
        '자식 폼은 언제나 사이즈의 센터에 위치 시키기
        xLocation.X = Math.Round((mdiMain.Width - Me.Width) / 2)
        xLocation.Y = Math.Round((mdiMain.Height - Me.Height) / 2)
        ' The position is computed from mdiMain's size before the form is made its MDI child.
        Me.MdiParent = mdiMain
        Me.Location = xLocation

        vInputList = New ListBox
        ' If the XML file or its first table is missing, an exception is thrown here rather than a
        ' False result.
        Dim vOK As Boolean = funOpenExamInfo()
        If Not vOK = True Then
            MsgBox("데이터 정보가 잘못되었습니다. 더이상 진행할 수 없습니다.", MsgBoxStyle.Critical, "오류")
            mdiMain.Timer1.Enabled = True
            Exit Sub
        End If

        '커서 그림은 마지막 글자 다음 칸에 위치
        vCmdPoint = New Point(7, 0)
        '첫 두 줄(버전, 저작권)만 남기고 프롬프트 줄은 vCMDDir 로 바뀜
        vCMDTemp = Mid(txtCMD.Text, 1, InStrRev(txtCMD.Text, vbCrLf) - 1)
    End Sub

    Private Function funOpenExamInfo() As Boolean
        Dim fChk As Boolean = False
        Dim vItem As String = "pcwincmd.xml"
        Dim vPath As String = My.Application.Info.DirectoryPath & "\"
        Dim Ds As DataSet = New DataSet()
        Dim xmlRd As XmlTextReader = New XmlTextReader(vPath & vItem)
        xmlRd.WhitespaceHandling = WhitespaceHandling.None
        ' With no resolver, external entities or DTDs named in the file are not fetched while
        ' reading.
        xmlRd.XmlResolver = Nothing

        ' ReadXml infers the tables and columns from the file; the rest of the form expects the
        ' columns commands, options, soce, dest, results, fails, memorys, checked and idx in the
        ' first table.
        Ds.ReadXml(xmlRd)
        xmlRd.Close()
        xmlRd = Nothing

        vdgView = New DataView
        vdgView = Ds.Tables(0).DefaultView
        ' Reached only when reading succeeded, so the function returns True or throws.
        fChk = True
        Return fChk
    End Function

    Private Sub txtInput_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInput.KeyUp
        Dim eResult As String = ""
        Dim vCaret As Integer
        Dim vPt As Point = Nothing
        If e.KeyCode = Keys.Enter Then
            Dim ii, vrowCount, itmCnt As Integer
            Dim IsChk As Boolean = False
            Dim vAnsIndx As String = ""
            Dim vCmd, vTmp, vOpt, vS, vStr As String
            Dim vCmds() As String
            Dim vFind As Boolean
            vCmd = "" : vOpt = "" : vS = "" : vStr = ""
            vFind = False
            ' Lower-casing makes matching case-insensitive, and the echoed command line shows the
            ' lower-cased form.
            vTmp = LCase(Trim(txtInput.Text))

            If vTmp <> "" Then
                vInputList.Items.Add(vTmp)
                ' Selecting the new last entry together with vNewCmd makes the next Up show this
                ' command first.
                vInputList.SelectedIndex = vInputList.Items.Count - 1
                vNewCmd = True
                ' Runs of two to four spaces become one, but a run of five leaves two, and Split
                ' then yields an empty token.
                vTmp = Replace(vTmp, "   ", " ").Replace("  ", " ")
                vCmds = Split(vTmp, " ")
                vCmds(0) = Trim(vCmds(0))

                itmCnt = vCmds.Length

                ' Commands starting with net take their second word into the command name, so
                ' every later token shifts one place right.
                If (LCase(Trim(vCmds(0))) = "net") And itmCnt > 1 Then
                    vCmd = LCase(Trim(vCmds(0))) & " " & LCase(Trim(vCmds(1)))
                    If itmCnt > 2 Then
                        vOpt = LCase(Trim(vCmds(2)))
                        If vOpt <> "" Then
                            ' A token counts as an option if it has a slash or dash, has a
                            ' positive numeric value, or contains server, workstation, on or off.
                            ' For example, in net user jones the token jones contains on, so it
                            ' becomes vOpt and the next token becomes vS.
                            If (InStr(vOpt, "/") > 0) Or (InStr(vOpt, "-") > 0) Or (Val(vOpt) > 0) Or (InStr(vOpt, "server") > 0) Or (InStr(vOpt, "workstation") > 0) Or (InStr(vOpt, "on") > 0) Or (InStr(vOpt, "off") > 0) Then
                                If itmCnt > 3 Then
                                    vS = LCase(Trim(vCmds(3)))
                                    If itmCnt > 4 Then
                                        vStr = LCase(Trim(vCmds(4)))
                                    Else
                                        vStr = ""
                                    End If
                                Else
                                    vS = ""
                                End If
                            Else
                                ' A token that is not an option becomes the source, and the token
                                ' after it becomes the destination.
                                vS = vOpt : vOpt = ""
                                If itmCnt > 3 Then
                                    vStr = LCase(Trim(vCmds(3)))
                                Else
                                    vStr = ""
                                End If
                            End If
                        End If
                    Else
                        vOpt = ""
                    End If
                Else
                    ' For example, ipconfig /all gives vCmd ipconfig, vOpt /all, and empty vS and
                    ' vStr.
                    vCmd = LCase(vCmds(0))
                    If itmCnt > 1 Then
                        vOpt = LCase(Trim(vCmds(1)))
                        If vOpt <> "" Then
                            If (InStr(vOpt, "/") > 0) Or (InStr(vOpt, "-") > 0) Or (Val(vOpt) > 0) Or (InStr(vOpt, "server") > 0) Or (InStr(vOpt, "workstation") > 0) Or (InStr(vOpt, "on") > 0) Or (InStr(vOpt, "off") > 0) Then
                                If itmCnt > 2 Then
                                    vS = LCase(Trim(vCmds(2)))
                                    If itmCnt > 3 Then
                                        vStr = LCase(Trim(vCmds(3)))
                                    Else
                                        vStr = ""
                                    End If
                                Else
                                    vS = ""
                                End If
                            Else
                                vS = vOpt : vOpt = ""
                                If itmCnt > 2 Then
                                    vStr = LCase(Trim(vCmds(2)))
                                Else
                                    vStr = ""
                                End If
                            End If
                        End If
                    Else
                        vOpt = ""
                    End If
                End If

                ' Single quotes are doubled so a quote in the input cannot end the filter string
                ' early.
                vdgView.RowFilter = "commands='" & Replace(vCmd, "'", "''") & "'"
                vrowCount = vdgView.Count
                If vrowCount < 1 Then
                    ' Output when no row has this command name at all.
                    eResult = "'" & vCmd & "'은(는) 내부 또는 외부 명령, 실행할 수 있는 프로그램, 또는 배치 파일이 아닙니다.." & vbCrLf
                Else
                    vFind = False

                    For ii = 0 To vrowCount - 1
                        ' Rows are tested in view order; the first row whose options, soce and
                        ' dest all match wins.
                        If (DeTagCheck(LCase(vdgView.Item(ii).Item("options").ToString)) = vOpt) _
                       And (DeTagCheck(LCase(vdgView.Item(ii).Item("soce").ToString)) = vS) _
                       And (DeTagCheck(LCase(vdgView.Item(ii).Item("dest").ToString)) = vStr) Then
                            eResult = DeTagCheck(vdgView.Item(ii).Item("results").ToString) & vbCrLf
                            If (vCmd = "net time") Then
                                ' Only net time output gets the current date, in long date format,
                                ' in place of #time.
                                eResult = Replace(eResult, "#time", DateTime.Now.ToString("D"))
                            End If
                            ' @@, ## and @# in the output are replaced by the matched row's soce,
                            ' dest and memorys values.
                            eResult = Replace(eResult, "@@", DeTagCheck(LCase(vdgView.Item(ii).Item("soce").ToString)))
                            eResult = Replace(eResult, "##", DeTagCheck(LCase(vdgView.Item(ii).Item("dest").ToString)))
                            eResult = Replace(eResult, "@#", DeTagCheck(LCase(vdgView.Item(ii).Item("memorys").ToString)))

                            ' Only rows flagged checked record the input in vAns and set IsChk;
                            ' vAnsidx and vAdminAns are set for every matched row.
                            If (LCase(vdgView.Item(ii).Item("checked").ToString) = "true") Then
                                vAns = vTmp
                                IsChk = True
                            End If
                            vFind = True
                            vAnsIndx = vdgView.Item(ii).Item("idx").ToString
                            vAnsidx = vAnsIndx
                            vAdminAns = vTmp
                            Exit For
                        End If
                    Next ii

                    If vFind = False Then
                        ' A bare command with no matching row gets the generic error line instead
                        ' of a fails text.
                        If itmCnt = 1 Then
                            eResult = "명령 구분이 올바르지 않습니다." & vbCrLf
                        Else
                            ' Default failure text comes from the first filtered row, without a
                            ' trailing line break; the loop below replaces it with the fails text
                            ' of the first row whose option equals vOpt.
                            eResult = DeTagCheck(vdgView.Item(0).Item("fails").ToString)
                            eResult = Replace(eResult, "@@", DeTagCheck(LCase(vdgView.Item(0).Item("soce").ToString)))
                            eResult = Replace(eResult, "##", DeTagCheck(LCase(vdgView.Item(0).Item("dest").ToString)))
                            eResult = Replace(eResult, "@#", DeTagCheck(LCase(vdgView.Item(0).Item("memorys").ToString)))
                            For ii = 0 To vrowCount - 1
                                If (DeTagCheck(LCase(vdgView.Item(ii).Item("options").ToString)) = vOpt) _
                               And (DeTagCheck(LCase(vdgView.Item(ii).Item("soce").ToString)) = vS) _
                               And (DeTagCheck(LCase(vdgView.Item(ii).Item("dest").ToString)) <> vStr) Then
                                    eResult = DeTagCheck(vdgView.Item(ii).Item("fails").ToString) & vbCrLf
                                    eResult = Replace(eResult, "@@", DeTagCheck(LCase(vdgView.Item(ii).Item("soce").ToString)))
                                    eResult = Replace(eResult, "##", DeTagCheck(LCase(vdgView.Item(ii).Item("dest").ToString)))
                                    eResult = Replace(eResult, "@#", DeTagCheck(LCase(vdgView.Item(ii).Item("memorys").ToString)))
                                    Exit For
                                ElseIf (DeTagCheck(LCase(vdgView.Item(ii).Item("options").ToString)) = vOpt) _
                               And ((DeTagCheck(LCase(vdgView.Item(ii).Item("soce").ToString)) <> vS) Or _
                                    (DeTagCheck(LCase(vdgView.Item(ii).Item("dest").ToString)) <> vStr)) Then
                                    eResult = DeTagCheck(vdgView.Item(ii).Item("fails").ToString) & vbCrLf
                                    eResult = Replace(eResult, "@@", DeTagCheck(LCase(vdgView.Item(ii).Item("soce").ToString)))
                                    eResult = Replace(eResult, "##", DeTagCheck(LCase(vdgView.Item(ii).Item("dest").ToString)))
                                    eResult = Replace(eResult, "@#", DeTagCheck(LCase(vdgView.Item(ii).Item("memorys").ToString)))
                                    Exit For
                                ElseIf (DeTagCheck(LCase(vdgView.Item(ii).Item("options").ToString)) <> "") And (DeTagCheck(LCase(vdgView.Item(ii).Item("options").ToString)) = vOpt) Then
                                    eResult = DeTagCheck(vdgView.Item(ii).Item("fails").ToString) & vbCrLf
                                    eResult = Replace(eResult, "@@", DeTagCheck(LCase(vdgView.Item(ii).Item("soce").ToString)))
                                    eResult = Replace(eResult, "##", DeTagCheck(LCase(vdgView.Item(ii).Item("dest").ToString)))
                                    eResult = Replace(eResult, "@#", DeTagCheck(LCase(vdgView.Item(ii).Item("memorys").ToString)))
                                    Exit For
                                End If
                            Next ii
                        End If

                        ' Covers a fails text that is empty in the table.
                        If eResult = "" Then eResult = "명령 구분이 올바르지 않습니다." & vbCrLf
                    End If
                End If
                ' Clearing the filter leaves the view showing all rows for the next lookup.
                vdgView.RowFilter = ""
            End If

            ' exit echoes its command line but prints no output.
            If vCmd = "exit" Then eResult = ""
            ' vS is reused to hold the echoed prompt line.
            vS = vCMDDir & vTmp
            vCMDTemp = vCMDTemp & vbCrLf & vS & vbCrLf & eResult & vbCrLf
            ' cls empties the whole transcript, including the header kept at load time.
            If (vCmd = "cls") Then vCMDTemp = ""
            txtCMD.Text = vCMDTemp & vbCrLf & vCMDDir

            txtCMD.SelectionStart = Len(txtCMD.Text)
            txtCMD.ScrollToCaret()
            ' Takes the position of the last character, the prompt's final character, so picCusor
            ' lands just after the prompt.
            vPt = txtCMD.GetPositionFromCharIndex(Len(txtCMD.Text) - 1)
            vCaret = txtCMD.Height
            ' A Y at or past txtCMD's height is replaced by the last Y that fit inside, keeping
            ' picCusor within the box.
            If vPt.Y < vCaret Then
                vRPoint = vPt.Y
            Else
                vPt.Y = vRPoint
            End If

            picCusor.Location = vPt + vCmdPoint
            ' Clearing the input raises TextChanged, which rebuilds txtCMD to the same text and
            ' places picCusor again.
            txtInput.Text = ""
            ' A matched checked row returns here, so the form stays open even if its input was
            ' exit.
            If IsChk = True Then
                Exit Sub
            Else
                If vCmd = "exit" Then
                    Me.Close()
                End If
            End If
        ElseIf e.KeyCode = Keys.Up Then
            If vInputList.Items.Count > 0 Then
                ' With no selection (index -1) Up does nothing. After Enter it shows the command
                ' just run; at index 0 it shows the first entry again.
                If vInputList.SelectedIndex <> 0 And Not vNewCmd Then
                    If vInputList.SelectedIndex > 0 Then
                        vInputList.SelectedIndex = vInputList.SelectedIndex - 1
                    Else
                        Exit Sub
                    End If
                End If
                ' Setting txtInput.Text raises TextChanged, which redraws txtCMD; the lines after
                ' it redraw with the caret at the end of the recalled text.
                vNewCmd = False
                txtInput.Text = vInputList.Items.Item(vInputList.SelectedIndex).ToString
                txtInput.SelectionStart = Len(txtInput.Text)
                eResult = vCMDDir & txtInput.Text
                txtCMD.Text = vCMDTemp & vbCrLf & eResult
                txtCMD.SelectionStart = Len(txtCMD.Text)
                vPt = txtCMD.GetPositionFromCharIndex(txtCMD.SelectionStart - 1)
                vCaret = txtCMD.Height
                If vPt.Y < vCaret Then
                    vRPoint = vPt.Y
                Else
                    vPt.Y = vRPoint
                End If
                picCusor.Location = vPt + vCmdPoint
                txtCMD.ScrollToCaret()
            End If
            ' Up and Down return here so the caret handler below never runs for them.
            Exit Sub
        ElseIf e.KeyCode = Keys.Down Then
            If vInputList.Items.Count > 0 Then
                ' At the last entry Down shows it again; after Enter the selection is the last
                ' entry, so Down keeps the command just run.
                If vInputList.SelectedIndex <> vInputList.Items.Count - 1 Then
                    If vInputList.SelectedIndex < vInputList.Items.Count - 1 Then
                        vInputList.SelectedIndex = vInputList.SelectedIndex + 1
                    Else
                        Exit Sub
                    End If
                End If
                vNewCmd = False
                txtInput.Text = vInputList.Items.Item(vInputList.SelectedIndex).ToString
                txtInput.SelectionStart = Len(txtInput.Text)
                eResult = vCMDDir & txtInput.Text
                txtCMD.Text = vCMDTemp & vbCrLf & eResult
                txtCMD.SelectionStart = Len(txtCMD.Text)
                vPt = txtCMD.GetPositionFromCharIndex(txtCMD.SelectionStart - 1)
                vCaret = txtCMD.Height
                If vPt.Y < vCaret Then
                    vRPoint = vPt.Y
                Else
                    vPt.Y = vRPoint
                End If
                picCusor.Location = vPt + vCmdPoint
                txtCMD.ScrollToCaret()
            End If
            Exit Sub
        ElseIf e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.End Or e.KeyCode = Keys.Home Then
            ' KeyUp fires after the text box has moved its caret, so subECusorSer reads the new
            ' SelectionStart.
            subECusorSer(e.KeyCode)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors txtInput's caret onto txtCMD's last line and moves picCusor there; does nothing
    ''' while the trimmed input is empty.
    ''' </summary>
    Private Sub subECusorSer(ByVal vKeys As Keys)
        Dim eResult As String = ""
        Dim vCaret As Integer
        Dim vPt As Point = Nothing
        Dim vTmp As String = LCase(Trim(txtInput.Text))
        If vTmp <> "" Then
            Dim vL As Integer = Len(vTmp)
            eResult = vCMDDir & txtInput.Text
            If vKeys = Keys.Left Or vKeys = Keys.Right Then
                If txtInput.SelectionStart >= 0 And txtInput.SelectionStart <= vL Then
                    ' The input ends txtCMD's text, so the caret index is the text length minus
                    ' the characters right of the caret. For input dir with the caret at 1, the
                    ' index is length − 2 and picCusor is drawn right of the d.
                    txtCMD.SelectionStart = Len(txtCMD.Text) - (vL - txtInput.SelectionStart)
                Else
                    txtCMD.SelectionStart = Len(txtCMD.Text)
                End If
            ElseIf vKeys = Keys.End Then
                txtCMD.SelectionStart = Len(txtCMD.Text)
            ElseIf vKeys = Keys.Home Then
                ' Home puts the caret just before the first input character, right after the
                ' prompt.
                txtCMD.SelectionStart = Len(txtCMD.Text) - vL
            Else
                Exit Sub
            End If

            ' Index − 1 is the character left of the caret; the offset in vCmdPoint then moves
            ' picCusor past it.
            vPt = txtCMD.GetPositionFromCharIndex(txtCMD.SelectionStart - 1)
            vCaret = txtCMD.Height
            If vPt.Y < vCaret Then
                vRPoint = vPt.Y
            Else
                vPt.Y = vRPoint
            End If
            picCusor.Location = vPt + vCmdPoint
            Exit Sub
        End If
    End Sub

    Private Sub txtInput_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInput.LostFocus
        ' Focus is returned to txtInput so every keystroke keeps reaching the handlers above,
        ' unless the form is closing or the box is disabled.
        If txtInput.Enabled = True And vLogOut = False Then
            txtInput.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Redraws the prompt line on every edit and places picCusor by the same caret mapping as
    ''' subECusorSer.
    ''' </summary>
    Private Sub txtInput_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInput.TextChanged
        Dim eResult As String = ""
        Dim vCaret As Integer
        Dim vPt As Point = Nothing
        Dim vTmp As String = LCase(Trim(txtInput.Text))
        ' vL is the trimmed length while txtCMD holds the untrimmed text, so with leading or
        ' trailing spaces the mapped index can shift.
        Dim vL As Integer = Len(vTmp)
        eResult = vCMDDir & txtInput.Text
        txtCMD.Text = vCMDTemp & vbCrLf & eResult
        ' With empty input vL is 0, so the caret goes to the end of txtCMD and picCusor follows
        ' the prompt's last character.
        If txtInput.SelectionStart >= 0 And txtInput.SelectionStart <= vL Then
            txtCMD.SelectionStart = Len(txtCMD.Text) - (vL - txtInput.SelectionStart)
        Else
            txtCMD.SelectionStart = Len(txtCMD.Text)
        End If

        vPt = txtCMD.GetPositionFromCharIndex(txtCMD.SelectionStart - 1)

        vCaret = txtCMD.Height
        If vPt.Y < vCaret Then
            vRPoint = vPt.Y
        Else
            vPt.Y = vRPoint
        End If

        picCusor.Location = vPt + vCmdPoint
        txtCMD.ScrollToCaret()
    End Sub
End Class
