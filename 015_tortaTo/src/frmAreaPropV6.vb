''' <summary>
''' Shows and edits the properties of the scope chosen in the main form's tree. The node's Name is
''' the idx used to filter vdgView to one row. Load copies that row into the controls, and OK writes
''' them back. Two fields are pipe-joined strings: subDataSet unpacks each part into a control, and
''' funDataGet packs a control back into "1"/"0", a number or text. vdgView's RowFilter is narrowed
''' before each read or write and cleared afterwards.
''' </summary>
Public Class frmAreaPropV6

    Private Sub frmAreaPropV6_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
    Private Sub frmAreaPropV6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim strCaption, strIdx, strNet As String
        Dim chk As Boolean
        Dim sarrValue() As String
        Dim strTemp As String

        ' The node's Text gives the window caption and its Name gives the row key, so a node must
        ' be selected before this form opens.
        strCaption = frmMain.tvLeft.SelectedNode.Text
        strIdx = frmMain.tvLeft.SelectedNode.Name

        ' chk turns True only when a matching row is found. Otherwise the form warns the user and
        ' closes itself at the end of Load.
        chk = False
        Me.Text = strCaption & " 속성"

        vdgView.RowFilter = "idx=" & strIdx
        If vdgView.Count > 0 Then
            txtName.Text = vdgView(0).Item("Name").ToString
            txtHelp.Text = vdgView(0).Item("Help").ToString
            strNet = vdgView(0).Item("ip1").ToString
            lblIP.Text = strNet
            nupdownIPLen.Value = Val(vdgView(0).Item("IPLen").ToString)

            ' Left drops the last character of ip1 before the suffix is added. For a prefix ending
            ' in "::", one colon is left, so the result reads "prefix:0:0:0:1".
            lblIPA.Text = Microsoft.VisualBasic.Left(strNet, Len(strNet) - 1) & "0:0:0:1"
            lblIPB.Text = Microsoft.VisualBasic.Left(strNet, Len(strNet) - 1) & "ffff:ffff:ffff:ffff" '배포순서 1
      
            '배포순서 3
            strTemp = vdgView(0).Item("Datelent").ToString
            ' The six up-downs are filled only when Datelent splits into exactly six parts. An
            ' empty or differently sized value leaves their designer defaults.
            If strTemp <> "" Then
                sarrValue = Split(strTemp, "|")
                If sarrValue.Length = 6 Then
                    nupdownP3A.Value = CDec(sarrValue(0))
                    nupdownP3B.Value = CDec(sarrValue(1))
                    nupdownP3C.Value = CDec(sarrValue(2))
                    nupdownP3D.Value = CDec(sarrValue(3))
                    nupdownP3E.Value = CDec(sarrValue(4))
                    nupdownP3F.Value = CDec(sarrValue(5))
                End If
            End If

            '배포순서 6
            strTemp = vdgView(0).Item("Value2").ToString
            If strTemp <> "" Then
                sarrValue = Split(strTemp, "|")
                ' Only the first four parts are used, so extra trailing parts are ignored.
                If sarrValue.Length >= 4 Then
                    Call subDataSet(chkP2A, "check", sarrValue(0))
                    Call subDataSet(chkP2B, "check", sarrValue(1))
                    Call subDataSet(rdoP2A1, "radio", sarrValue(2))
                    Call subDataSet(rdoP2A2, "radio", sarrValue(3))

                End If
            End If
            
            chk = True
        End If
        ' The filter is cleared once the row has been read, so vdgView shows all rows again for
        ' any other code that uses it.
        vdgView.RowFilter = ""


        tabMain.SelectTab(0)
        If chk = False Then
            MsgBox("범위 정보가 정확하지 않습니다.", MsgBoxStyle.Exclamation, "DHCP")
            Me.Close()
        End If

    End Sub
    '속성 데이타 넣기 (Part2)
    Private Sub subDataSet(ByVal vcontrol As Control, ByVal vType As String, ByVal vValue As String)

        ' Val gives 1 only for a numeric "1", so an empty or unparsable part unchecks the control.
        ' The implicit casts throw if vType does not match the control's real type.
        If vType = "check" Then
            Dim txt As CheckBox
            txt = vcontrol

            If Val(vValue) = 1 Then
                txt.Checked = True
            Else
                txt.Checked = False
            End If
        ElseIf vType = "radio" Then
            Dim txt As RadioButton
            txt = vcontrol

            If Val(vValue) = 1 Then
                txt.Checked = True
            Else
                txt.Checked = False
            End If
        ElseIf vType = "num" Then
            Dim txt As NumericUpDown
            txt = vcontrol

            txt.Value = Val(vValue)
        Else
            Dim txt As TextBox
            txt = vcontrol
            txt.Text = vValue
        End If

    End Sub

#Region "확인,취소,적용버튼"
    
    '배포순서 6
    Private Sub chkP2A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkP2A.CheckedChanged
        ' This also runs when Load sets chkP2A through subDataSet, so panP2 follows the stored
        ' value from the start.
        If chkP2A.Checked = True Then
            panP2.Enabled = True
        Else
            panP2.Enabled = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim strIdx, strValue As String

        strIdx = frmMain.tvLeft.SelectedNode.Name
        strValue = ""

        vdgView.RowFilter = "idx=" & strIdx
        ' Only Name, Help, Datelent and Value2 are written back. Datelent is rebuilt with six
        ' parts and Value2 with four, matching the counts that Load checks.
        If vdgView.Count > 0 Then
            vdgView(0).Item("Name") = Trim(txtName.Text)
            vdgView(0).Item("Help") = Trim(txtHelp.Text)

            vdgView(0).Item("Datelent") = CStr(nupdownP3A.Value) & "|" & CStr(nupdownP3B.Value) & "|" & CStr(nupdownP3C.Value) & "|" & CStr(nupdownP3D.Value) & "|" & CStr(nupdownP3E.Value) & "|" & CStr(nupdownP3F.Value)
             
            '배포순서 6
            strValue = funDataGet(chkP2A, "check") & "|"
            strValue = strValue & funDataGet(chkP2B, "check") & "|"
            strValue = strValue & funDataGet(rdoP2A1, "radio") & "|"
            strValue = strValue & funDataGet(rdoP2A2, "radio")
            vdgView(0).Item("Value2") = strValue

        End If
        vdgView.RowFilter = ""
        Me.Close()
    End Sub

    '문자열만들기(이건파트로) (Part4)
    Private Function funDataGet(ByVal vcontrol As Control, ByVal vType As String) As String
        Dim txt As CheckBox
        Dim txt2 As NumericUpDown
        Dim txt3 As RadioButton
        Dim txt4 As TextBox

        Dim strValue As String
        strValue = ""

        ' This mirrors subDataSet: a checked box or radio gives "1" and an unchecked one "0", and
        ' these are the values Load turns back into Checked.
        If vType = "check" Then
            txt = vcontrol
            If txt.Checked = True Then
                strValue = "1"
            Else
                strValue = "0"
            End If
        ElseIf vType = "radio" Then
            txt3 = vcontrol
            If txt3.Checked = True Then
                strValue = "1"
            Else
                strValue = "0"
            End If
        ElseIf vType = "num" Then
            txt2 = vcontrol
            strValue = CStr(txt2.Value)
        Else
            txt4 = vcontrol
            strValue = txt4.Text
        End If
        Return strValue

    End Function
#End Region

End Class
