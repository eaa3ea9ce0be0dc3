' Runs an eleven-panel wizard that collects a named address range with its mask, exclusion ranges
' and an ordered router list, then calls subDHCPAdd. All panels overlap at the form's origin at
' size vSize, and only the panel indexed by vStepN is visible. btnNext_Click validates the current
' step, advances vStepN and swaps panels by hiding the one recorded in vPrevStep. btnBack_Click
' reverses this, and vHarf records that Next jumped from index 5 to 10 so that Back can return
' there. The remaining handlers enable or disable buttons, maintain the panel lists, and support
' the address checks through fundgViewExist and funIPToLong.
Partial Public Class frmAreaNewV4
    Inherits System.Windows.Forms.Form

    Private Sub frmAreaNewV4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Resets the wizard to its first panel. vStepN 0 is panStep1's index in the array, and every
    ''' panel is moved to the origin at size vSize so the panels overlap exactly before one is
    ''' shown.
    ''' </summary>
    Private Sub frmAreaNewV4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim intI As Integer
        Dim intMaxStep As Integer
        Dim vpStepNo As System.Drawing.Point
        Dim mPanel() As System.Windows.Forms.Panel = _
        {panStep1, panStep2, panStep3, panStep4, panStep5, panStep6, _
        panStep7, panStep8, panStep9, panStep10, panStep11}
        vStepN = 0
        vpStepNo.X = 0
        vpStepNo.Y = 0
        intMaxStep = mPanel.Count
        For intI = 0 To intMaxStep - 1
            mPanel(intI).Size = vSize
            mPanel(intI).Location = vpStepNo
            mPanel(intI).Visible = False
        Next

        panStep1.Visible = True
        ' vHarf starts false, so Back moves one panel at a time until Next takes the shortcut.
        vHarf = False
        btnBack.Enabled = False
    End Sub
    ''' <summary>
    ''' Moves back one panel, never below index 0, and disables Back on reaching index 0 because
    ''' nothing precedes panStep1.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        vPrevStep = vStepN
        If vStepN > 0 Then
            vStepN = vStepN - 1
            If vStepN < 1 Then
                btnBack.Enabled = False
            End If
        End If

        ' Undoes the shortcut taken in btnNext_Click. From index 10 with vHarf set, vStepN first
        ' drops to 9 and is then redirected to 5, so Back from panStep11 returns to panStep6.
        ' vPrevStep still holds 10, so panStep11 is the panel that gets hidden.
        If vHarf = True And vStepN = 9 Then
            vHarf = False
            vStepN = 5
        End If
        ' Leaving the last panel restores the Next caption that btnNext_Click replaced on reaching
        ' index 10.
        btnNext.Enabled = True
        btnNext.Text = "다음(&N) >"

        Dim vpStepNo As System.Drawing.Point
        Dim mPanel() As System.Windows.Forms.Panel = _
        {panStep1, panStep2, panStep3, panStep4, panStep5, panStep6, _
        panStep7, panStep8, panStep9, panStep10, panStep11}

        mPanel(vStepN).Size = vSize
        vpStepNo.X = 0
        vpStepNo.Y = 0
        mPanel(vStepN).Location = vpStepNo
        mPanel(vPrevStep).Visible = False
        mPanel(vStepN).Visible = True
    End Sub

    ''' <summary>
    ''' Validates the panel at the current index, then either advances one panel or finishes on
    ''' index 10. A failed check shows a warning and exits before vStepN changes, so the current
    ''' panel stays visible.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim vpStepNo As System.Drawing.Point
        Dim mPanel() As System.Windows.Forms.Panel = _
            {panStep1, panStep2, panStep3, panStep4, panStep5, panStep6, _
            panStep7, panStep8, panStep9, panStep10, panStep11}
        vPrevStep = vStepN
        ' Index 1 is panStep2, which holds the name box; a blank or whitespace-only name is
        ' refused.
        If vStepN = 1 Then
            If Trim(txtStep2Name.Text) = "" Then
                MsgBox("범위 이름을 입력하세요.", MsgBoxStyle.Exclamation, "DHCP")
                Exit Sub
            End If

        ElseIf vStepN = 2 Then
            ' Dots are removed before trimming, so an address box that holds only separators
            ' counts as empty. All three of start, end and mask are required.
            If Trim(Replace(ipStart.Text, ".", "")) = "" Or _
            Trim(Replace(ipEnd.Text, ".", "")) = "" Or _
            Trim(Replace(ipSubNet.Text, ".", "")) = "" Then
                MsgBox("주소 범위와 마스크를 입력하십시오.", MsgBoxStyle.Exclamation, "DHCP")
                Exit Sub
            End If
            Dim vDhcpStart As String
            Dim vDHCPEnd As String
            vDhcpStart = ipStart.Text
            vDHCPEnd = ipEnd.Text
            Dim vIPexist As Boolean
            vIPexist = False
            ' A conflict is reported only on an exact match: the start address against the IP1
            ' column, or the end address against the IP2 column of vdgView.
            If fundgViewExist("", "IP1", vDhcpStart) = True Then
                vIPexist = True
            ElseIf fundgViewExist("", "IP2", vDHCPEnd) = True Then
                vIPexist = True
            Else
                vIPexist = False
            End If
            If vIPexist = True Then
                MsgBox("주소 범위와 마스크가 기존 범위와 충돌합니다.", MsgBoxStyle.Exclamation, "DHCP")
                Exit Sub
            End If

            Dim vTmpArrStart() As String
            Dim vTmpArrEnd() As String

            vTmpArrStart = Split(vDhcpStart, ".")
            vTmpArrEnd = Split(vDHCPEnd, ".")
            ' Both addresses must split into exactly four dotted parts before they are compared
            ' below.
            If vTmpArrStart.Length <> 4 Or vTmpArrStart.Length <> vTmpArrEnd.Length Then
                MsgBox("올바른 주소 범위와 마스크를 입력하십시오.", MsgBoxStyle.Exclamation, "DHCP")
                Exit Sub
            End If

            ' The start address may not exceed the end address, compared as a whole. Val
            ' treats non-numeric text as 0.
            If funIPToLong(vDhcpStart) > funIPToLong(vDHCPEnd) Then
                MsgBox("올바른 주소 범위와 마스크를 입력하십시오.", MsgBoxStyle.Exclamation, "DHCP")
                Exit Sub
            End If

        ElseIf vStepN = 5 Then
            ' Choosing rdoStep6B sets vStepN to 9, so the increment below lands on 10 (panStep11)
            ' and skips panStep7 to panStep10. vHarf lets btnBack_Click reverse that jump.
            If rdoStep6B.Checked = True Then
                vStepN = 9
                vHarf = True
            End If
        End If

        ' Indices run from 0 to 10 for the 11 panels, and reaching 10 changes the Next caption.
        ' Clicking Next on index 10 commits through subDHCPAdd and closes the form without
        ' switching panels.
        If vStepN < 10 Then
            vStepN = vStepN + 1
            If vStepN = 10 Then
                btnNext.Text = "마침"
            End If
        ElseIf vStepN >= 10 Then
            Call subDHCPAdd()
            Me.Close()
            Exit Sub
        End If

        btnBack.Enabled = True
        mPanel(vStepN).Size = vSize
        vpStepNo.X = 0
        vpStepNo.Y = 0
        mPanel(vStepN).Location = vpStepNo
        mPanel(vPrevStep).Visible = False
        mPanel(vStepN).Visible = True
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Keeps Next disabled while the name is blank, matching the check btnNext_Click makes at index
    ''' 1.
    ''' </summary>
    Private Sub txtStep2Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStep2Name.TextChanged
        If Trim(txtStep2Name.Text) <> "" Then
            btnNext.Enabled = True
        Else
            btnNext.Enabled = False
        End If
    End Sub
    Private Sub ipStart_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ipStart.Leave
        subIPCheckStep3()
    End Sub
    Private Sub subIPCheckStep3()
        If Trim(Replace(ipStart.Text, ".", "")) <> "" And Trim(Replace(ipEnd.Text, ".", "")) <> "" Then
            btnNext.Enabled = True

            If Trim(Replace(ipSubNet.Text, ".", "")) = "" Then
                nupdownStep3.Value = 24
                ipSubNet.Text = "255.255.255.0"
            End If
        End If
    End Sub

    Private Sub ipSubNet_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ipSubNet.Leave
        subIPCheckStep3()
    End Sub

    Private Sub ipEnd_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ipEnd.Leave
        subIPCheckStep3()
    End Sub

    Private Sub btnStep4Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep4Add.Click
        If Trim(Replace(ipStep4Start.Text, ".", "")) <> "" And Trim(Replace(ipStep4End.Text, ".", "")) <> "" Then
            Dim vStartIP As String = ipStep4Start.Text
            Dim vEndIP As String = ipStep4End.Text
            Dim vExStart As Long = funIPToLong(vStartIP)
            Dim vExEnd As Long = funIPToLong(vEndIP)
            Dim vScopeStart As Long = funIPToLong(ipStart.Text)
            Dim vScopeEnd As Long = funIPToLong(ipEnd.Text)

            If vExStart < vScopeStart Or vExStart > vScopeEnd Then
                MsgBox("IP 주소 범위가 전체 범위에 포함되지 않습니다.", MsgBoxStyle.Exclamation, "DHCP")
                Exit Sub
            End If

            If vExEnd < vScopeStart Or vExEnd > vScopeEnd Then
                MsgBox("IP 주소 범위가 전체 범위에 포함되지 않습니다.", MsgBoxStyle.Exclamation, "DHCP")
                Exit Sub
            End If

            If vExStart > vExEnd Then
                MsgBox("주어진 IP 주소 범위가 잘못되었습니다.", MsgBoxStyle.Exclamation, "DHCP")
                Exit Sub
            End If

            Dim vStrListItem As String = ""
            ' A single address and a range are listed in different text forms, and both boxes are
            ' cleared afterwards for the next entry.
            If vStartIP = vEndIP Then
                vStrListItem = "주소 " & vStartIP
            Else
                vStrListItem = vStartIP & "에서 " & vEndIP & "까지"
            End If
            lstStep4IP.Items.Add(vStrListItem)

            btnStep4Del.Enabled = True
            ipStep4Start.Text = ""
            ipStep4End.Text = ""
        End If
    End Sub

    Private Sub ipStep4Start_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ipStep4Start.Leave
        If Trim(Replace(ipStep4Start.Text, ".", "")) <> "" Then
            btnStep4Add.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected exclusion, if one is selected, and disables Delete once the list is
    ''' empty.
    ''' </summary>
    Private Sub btnStep4Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep4Del.Click
        If lstStep4IP.Items.Count > 0 Then
            If lstStep4IP.SelectedIndex >= 0 Then
                lstStep4IP.Items.RemoveAt(lstStep4IP.SelectedIndex)
                If lstStep4IP.Items.Count < 1 Then
                    btnStep4Del.Enabled = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Appends a router address and selects it, which also raises lstStep7_SelectedIndexChanged.
    ''' With a single entry there is nothing to reorder, so Up and Down are disabled; otherwise the
    ''' new last item can move up.
    ''' </summary>
    Private Sub btnStep7Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep7Add.Click
        If Trim(Replace(ipStep7.Text, ".", "")) <> "" Then
            Dim vStrAddRouter As String
            vStrAddRouter = Trim(ipStep7.Text)

            lstStep7.Items.Add(vStrAddRouter)
            lstStep7.SelectedIndex = lstStep7.Items.Count - 1
            ipStep7.Text = ""

            btnStep7Del.Enabled = True
            If lstStep7.Items.Count = 1 Then
                btnStep7Down.Enabled = False
                btnStep7Up.Enabled = False
            Else
                btnStep7Up.Enabled = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Enables Up when the selection is not the first item and Down when it is not the last. With
    ''' fewer than two items both buttons are disabled.
    ''' </summary>
    Private Sub lstStep7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstStep7.SelectedIndexChanged
        If lstStep7.Items.Count > 1 Then
            If lstStep7.SelectedIndex > 0 Then
                btnStep7Up.Enabled = True
            End If
            If lstStep7.SelectedIndex < lstStep7.Items.Count - 1 Then
                btnStep7Down.Enabled = True
            End If
        Else
            btnStep7Up.Enabled = False
            btnStep7Down.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' After a deletion the last remaining router is selected, so the selection handler refreshes
    ''' Up and Down. An empty list disables all three buttons.
    ''' </summary>
    Private Sub btnStep7Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep7Del.Click
        If lstStep7.Items.Count > 0 Then
            If lstStep7.SelectedIndex >= 0 Then
                lstStep7.Items.RemoveAt(lstStep7.SelectedIndex)
                If lstStep7.Items.Count > 0 Then
                    lstStep7.SelectedIndex = lstStep7.Items.Count - 1
                Else
                    btnStep7Del.Enabled = False
                    btnStep7Down.Enabled = False
                    btnStep7Up.Enabled = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected router one place earlier by removing it, reinserting it at the index
    ''' minus one and reselecting it; for example, index 2 moves to 1. Reaching index 0 disables Up.
    ''' </summary>
    Private Sub btnStep7Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep7Up.Click
        If lstStep7.Items.Count > 0 Then
            If lstStep7.SelectedIndex > 0 Then
                Dim vIndexA As Integer
                Dim vBackItem As String
                vIndexA = lstStep7.SelectedIndex
                vBackItem = lstStep7.Items(vIndexA)
                lstStep7.Items.RemoveAt(vIndexA)
                lstStep7.Items.Insert(vIndexA - 1, vBackItem)
                lstStep7.SelectedIndex = vIndexA - 1
                If vIndexA - 1 = 0 Then
                    btnStep7Up.Enabled = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors btnStep7Up_Click in the other direction. For example, with 3 items, index 1 moves to
    ''' 2, which equals vCount-1, so Down is disabled.
    ''' </summary>
    Private Sub btnStep7Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep7Down.Click
        If lstStep7.Items.Count > 0 Then
            Dim vIndexUp As Integer
            Dim vBackItem As String
            Dim vCount As Integer

            vCount = lstStep7.Items.Count
            If lstStep7.SelectedIndex < vCount - 1 Then
                vIndexUp = lstStep7.SelectedIndex
                vBackItem = lstStep7.Items(vIndexUp)
                lstStep7.Items.RemoveAt(vIndexUp)
                lstStep7.Items.Insert(vIndexUp + 1, vBackItem)
                lstStep7.SelectedIndex = vIndexUp + 1
                If vIndexUp + 1 = vCount - 1 Then
                    btnStep7Down.Enabled = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The OK button for this server box is enabled only while the text is not blank.
    ''' </summary>
    Private Sub txtStep9Server_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStep9Server.TextChanged
        If Trim(txtStep9Server.Text) <> "" Then
            btnStep9Ok.Enabled = True
        Else
            btnStep9Ok.Enabled = False

        End If
    End Sub

    Private Sub txtStep8Server_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStep8Server.TextChanged
        If Trim(txtStep8Server.Text) <> "" Then
            btnStep8Ok.Enabled = True
        Else
            btnStep8Ok.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Reports whether any row of vdgView has vField equal to vValue. Single quotes are doubled so
    ''' the value stays one string literal in the RowFilter expression. The filter is cleared before
    ''' returning, so later users of vdgView see every row again.
    ''' </summary>
    Private Function fundgViewExist(ByVal vPart As String, ByVal vField As String, ByVal vValue As String) As Boolean
        fundgViewExist = False
        vdgView.RowFilter = vField & "='" & Replace(vValue, "'", "''") & "'"
        If vdgView.Count > 0 Then
            fundgViewExist = True
        End If
        vdgView.RowFilter = ""
    End Function

    Private Function funIPToLong(ByVal vIP As String) As Long
        funIPToLong = 0
        For Each vPart As String In Split(vIP, ".")
            funIPToLong = funIPToLong * 256 + CLng(Val(vPart))
        Next
    End Function

End Class
