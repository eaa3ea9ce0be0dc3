' Edits one address range held as a row in the shared view vdgView, picked by the Name of the node
' selected in frmMain's left tree. Load filters the view to that idx and copies the row's columns
' into the controls. It decodes the pipe-separated "Datelent" and "Value2" columns, with
' subDataSet filling each control. OK filters to the same idx again, writes the controls back and
' rebuilds "Value2" through funDataGet in the same field order. Both handlers clear the filter
' when done, and the CheckedChanged handlers enable or disable the panels and groups that depend
' on each choice.
Imports iptb

Public Class frmAreaPropV4

    Private Sub frmAreaPropV4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Disposes the form whenever it closes, whether through OK, Cancel or a failed load.
        Me.Dispose()
    End Sub

    Private Sub frmAreaPropV4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim svName As String ' 그룹명
        Dim ssIdx As String
        Dim blDataFound As Boolean
        Dim slCh As String
        Dim szCh() As String

        ' A node must be selected in the main tree; its Name is the idx value used in the row
        ' filter, and its Text only titles the window.
        svName = frmMain.tvLeft.SelectedNode.Text
        ssIdx = frmMain.tvLeft.SelectedNode.Name
        blDataFound = False

        Me.Text = svName & " 속성"
        ' The filter is built by concatenation, so a node Name of "5" gives "idx=5"; only the
        ' first matching row is read.
        vdgView.RowFilter = "idx=" & ssIdx
        If vdgView.Count > 0 Then
            txtName.Text = vdgView(0).Item("Name").ToString
            txtHelp.Text = vdgView(0).Item("Help").ToString

            ipStart.Text = vdgView(0).Item("ip1").ToString
            ipEnd.Text = vdgView(0).Item("ip2").ToString
            ipSubnet.Text = vdgView(0).Item("subnet").ToString
            lblSubNetLen.Text = vdgView(0).Item("IPLen").ToString

            slCh = vdgView(0).Item("Datelent").ToString

            ' An empty value, or one with fewer than three pipe fields, selects rdoLimitB and
            ' disables panLimit. Otherwise the first three fields go to nupdownA, B and C through
            ' Val, so "1|8|0" gives 1, 8 and 0 and selects rdoLimitA.
            If slCh = "" Then
                rdoLimitB.Checked = True
                panLimit.Enabled = False
            Else
                szCh = Split(slCh, "|")
                If szCh.Length < 3 Then
                    rdoLimitB.Checked = True
                    panLimit.Enabled = False
                Else
                    nupdownA.Value = Val(szCh(0)) ' A
                    nupdownB.Value = Val(szCh(1)) ' B
                    nupdownC.Value = Val(szCh(2)) ' C

                    rdoLimitA.Checked = True
                    panLimit.Enabled = True
                End If
            End If

            ' Value2 needs at least 19 fields, indexed 0 to 18 in the order btnOk writes them.
            ' With fewer, every control here keeps its designer default, and any extra fields are
            ' ignored.
            slCh = vdgView(0).Item("Value2").ToString
            If slCh <> "" Then
                szCh = Split(slCh, "|")
                If szCh.Length >= 19 Then
                    Call subDataSet(chkP2A, "check", szCh(0)) ' 아래 설정에 따라 DNS 동적 업데이트 사용
                    Call subDataSet(chkP2B, "check", szCh(1)) ' 임대가 삭제되면 A 및 PTR 레코드 삭제
                    Call subDataSet(chkP2C, "check", szCh(2))
                    Call subDataSet(rdoP2A1, "radio", szCh(3))
                    Call subDataSet(rdoP2A2, "radio", szCh(4))
                    Call subDataSet(rdoP3B1, "radio", szCh(5))
                    Call subDataSet(rdoP3B2, "radio", szCh(6))
                    Call subDataSet(rdoP3C1, "radio", szCh(7))
                    Call subDataSet(rdoP3C2, "radio", szCh(8))
                    Call subDataSet(txtP3D, "text", szCh(9))
                    Call subDataSet(rdoP4A1, "radio", szCh(10))
                    Call subDataSet(rdoP4A2, "radio", szCh(11))
                    Call subDataSet(rdoP4A3, "radio", szCh(12))
                    Call subDataSet(rdoP4B1, "radio", szCh(13))
                    Call subDataSet(rdoP4B2, "radio", szCh(14))
                    Call subDataSet(nupdownP4B1, "num", szCh(15))
                    Call subDataSet(nupdownP4B2, "num", szCh(16))
                    Call subDataSet(nupdownP4B3, "num", szCh(17))
                    Call subDataSet(nupdownP4C, "num", szCh(18))
                End If
            End If

            ' Set whenever a row matched, even if Datelent or Value2 could not be used.
            blDataFound = True
        End If
        ' Clears the filter so the shared view shows all rows again for other code.
        vdgView.RowFilter = ""

        tabMain.SelectTab(0)

        ' With no matching row, the form warns and closes, and FormClosing disposes it.
        If blDataFound = False Then
            MsgBox("범위 정보가 정확하지 않습니다.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "DHCP")
            Call Me.Close()
        End If
    End Sub

    Private Sub rdoLimitA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoLimitA.CheckedChanged
        If rdoLimitA.Checked = True Then
            panLimit.Enabled = True
        Else
            panLimit.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' For "check" and "radio", Checked becomes true only when Val of the value is exactly 1, so
    ''' "1" checks while "0", "" or "2" uncheck. "num" assigns Val to Value. Any other type string
    ''' treats the control as a TextBox. The implicit casts need the control to match the type
    ''' string.
    ''' </summary>
    Private Sub subDataSet(ByVal vcontrol As Control, ByVal vType As String, ByVal vValue As String)
        Dim chk As CheckBox
        Dim rdo As RadioButton
        Dim num As NumericUpDown
        Dim txt As TextBox

        If vType = "check" Then
            chk = vcontrol
            If Val(vValue) = 1 Then
                chk.Checked = True
            Else
                chk.Checked = False
            End If

        ElseIf vType = "radio" Then
            ' Unchecking one radio does not check its partner, which is why Load sets both buttons
            ' of each pair from separate fields.
            rdo = vcontrol
            If Val(vValue) = 1 Then
                rdo.Checked = True
            Else
                rdo.Checked = False
            End If

        ElseIf vType = "num" Then
            num = vcontrol
            num.Value = Val(vValue)

        Else
            txt = vcontrol
            txt.Text = vValue

        End If
    End Sub

    '------[ D N S ]--------------------------------w

    Private Sub chkP2A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkP2A.CheckedChanged
        ' Also fires when Load changes Checked through subDataSet, so panP2 follows the loaded
        ' data as well as user clicks.
        If chkP2A.Checked = True Then
            panP2.Enabled = True
        Else
            panP2.Enabled = False
        End If
    End Sub

    '------[ 네트워크 액세스 보호 ]--------------------------------w


    Private Sub rdoP3B1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoP3B1.CheckedChanged
        ' Only the first choice of this pair makes groupP3C usable.
        If rdoP3B1.Checked = True Then
            groupP3C.Enabled = True
        Else
            groupP3C.Enabled = False
        End If
    End Sub

    Private Sub rdoP3C1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoP3C1.CheckedChanged
        ' Unlike the handlers around it, checking rdoP3C1 disables groupP3D rather than enabling
        ' it.
        If rdoP3C1.Checked = True Then
            groupP3D.Enabled = False
        Else
            groupP3D.Enabled = True
        End If
    End Sub

    '------[ 고급 ]--------------------------------w

    Private Sub rdoP4A1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoP4A1.CheckedChanged
        ' Checking rdoP4A1 disables groupP4B; either of the other two choices enables it.
        If rdoP4A1.Checked = True Then
            groupP4B.Enabled = False
        Else
            groupP4B.Enabled = True
        End If
    End Sub

    Private Sub rdoP4B1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoP4B1.CheckedChanged
        ' panP4B is usable only while rdoP4B1 is checked.
        If rdoP4B1.Checked = True Then
            panP4B.Enabled = True
        Else
            panP4B.Enabled = False
        End If
    End Sub

    '------------------------------



    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without writing anything to the view.
        Me.Close()
    End Sub


    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim ssIdx As String
        Dim slCh As String

        ' Dots are removed first, so an address control showing only its separators counts as
        ' empty. Only the start and end addresses are checked; the subnet is not written back.
        If Trim(Replace(ipStart.Text, ".", "")) = "" Or Trim(Replace(ipEnd.Text, ".", "")) = "" Then
            MsgBox("주소 범위를 입력하십시오.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "DHCP")
            Exit Sub
        End If

        ' Reads the selection again, so the tree selection must be the same node that Load used.
        ssIdx = frmMain.tvLeft.SelectedNode.Name

        slCh = ""

        vdgView.RowFilter = "idx=" & ssIdx
        If vdgView.Count > 0 Then
            vdgView(0).Item("Name") = Trim(txtName.Text)
            vdgView(0).Item("Help") = Trim(txtHelp.Text)
            vdgView(0).Item("ip1") = ipStart.Text
            vdgView(0).Item("ip2") = ipEnd.Text
            ' Writes "A|B|C", for example "1|8|0", or an empty string when rdoLimitA is off, which
            ' is the form Load parses.
            If rdoLimitA.Checked = False Then
                vdgView(0).Item("Datelent") = ""
            Else
                vdgView(0).Item("Datelent") = nupdownA.Value & "|" & nupdownB.Value & "|" & nupdownC.Value
            End If

            ' Builds 19 fields joined by 18 pipes in the same order Load reads them, so adding a
            ' field means changing both lists at the same index.
            slCh = funDataGet(chkP2A, "check") & "|"
            slCh = slCh & funDataGet(chkP2B, "check") & "|"
            slCh = slCh & funDataGet(chkP2C, "check") & "|"
            slCh = slCh & funDataGet(rdoP2A1, "radio") & "|"
            slCh = slCh & funDataGet(rdoP2A2, "radio") & "|"
            slCh = slCh & funDataGet(rdoP3B1, "radio") & "|"
            slCh = slCh & funDataGet(rdoP3B2, "radio") & "|"
            slCh = slCh & funDataGet(rdoP3C1, "radio") & "|"
            slCh = slCh & funDataGet(rdoP3C2, "radio") & "|"
            slCh = slCh & funDataGet(txtP3D, "text") & "|"
            slCh = slCh & funDataGet(rdoP4A1, "radio") & "|"
            slCh = slCh & funDataGet(rdoP4A2, "radio") & "|"
            slCh = slCh & funDataGet(rdoP4A3, "radio") & "|"
            slCh = slCh & funDataGet(rdoP4B1, "radio") & "|"
            slCh = slCh & funDataGet(rdoP4B2, "radio") & "|"
            slCh = slCh & funDataGet(nupdownP4B1, "num") & "|"
            slCh = slCh & funDataGet(nupdownP4B2, "num") & "|"
            slCh = slCh & funDataGet(nupdownP4B3, "num") & "|"
            slCh = slCh & funDataGet(nupdownP4C, "num")

            vdgView(0).Item("Value2") = slCh
        End If
        ' Clears the filter again before closing, as Load does.
        vdgView.RowFilter = ""

        Me.Close()
    End Sub

    ''' <summary>
    ''' Reverses subDataSet: check and radio controls give "1" or "0", a NumericUpDown gives its
    ''' Value as text, and any other type string reads the control as a TextBox.
    ''' </summary>
    Private Function funDataGet(ByVal vcontrol As Control, ByVal vType As String) As String
        Dim chk As CheckBox
        Dim num As NumericUpDown
        Dim rdo As RadioButton
        Dim txt As TextBox

        funDataGet = ""

        If vType = "check" Then
            chk = vcontrol
            If chk.Checked Then
                funDataGet = "1"
            Else
                funDataGet = "0"
            End If

        ElseIf vType = "radio" Then
            rdo = vcontrol
            If rdo.Checked Then
                funDataGet = "1"
            Else
                funDataGet = "0"
            End If
        ElseIf vType = "num" Then
            num = vcontrol
            ' Value is a Decimal that is converted implicitly to a string, so 8 becomes "8" and
            ' Load's Val reads it back as 8.
            funDataGet = num.Value
        Else
            txt = vcontrol
            funDataGet = txt.Text
        End If

    End Function

End Class
