''' <summary>
''' Dialog for adding or editing one custom error page row in frmMain.lvWeb26, each row holding a
''' code, a target value, a target type and "로컬". Load picks add or edit mode from whether pName is
''' empty, and in edit mode fills the fields from pName, pData and pData2. The OK handler validates
''' the input and rejects duplicate codes. It then either appends a new item tagged "new" or
''' rewrites the selected item and tags it "edit". Edit mode needs lvWeb26 to have a selected item,
''' and the three radio buttons keep exactly one input panel enabled.
''' </summary>
Public Class frmWeb26Add

    ''' <summary>
    ''' Holds "편집" or "추가"; it chooses the OK branch and is appended to message box titles.
    ''' </summary>
    Dim vEditMode As String

    Private Sub frmWeb26Add_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The form is disposed on every close, so a closed instance is not shown again.
        Me.Dispose()
    End Sub

    Private Sub frmWeb26Add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If pName <> "" Then

            vEditMode = "편집"

            Me.Text = "사용자 지정 오류 페이지 편집"
            txtCode.Text = pName
            chkA.Checked = True

            ' pData goes to the text box of the matching type; any pData2 other than "파일" or "실행
            ' URL", including empty, falls to the third option.
            If pData2 = "파일" Then
                rdoA.Enabled = True
                rdoA.Checked = True
                panA.Enabled = True
                panB.Enabled = False
                panC.Enabled = False
                txtA.Text = pData
            ElseIf pData2 = "실행 URL" Then
                rdoB.Enabled = True
                rdoB.Checked = True
                panB.Enabled = True
                panA.Enabled = False
                panC.Enabled = False
                txtB.Text = pData
            Else
                rdoC.Enabled = True
                rdoC.Checked = True
                panC.Enabled = True
                panA.Enabled = False
                panB.Enabled = False
                txtC.Text = pData
            End If

        Else

            vEditMode = "추가"
            Me.Text = "사용자 지정 오류 페이지 추가"
            txtCode.Text = ""

        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        Dim vCode As String
        Dim vValue As String
        Dim vValue2 As String
        Dim vCnt As Integer
        Dim z As Integer

        ' Trim means a code of "  404 " is stored and compared as "404".
        vCode = Trim(txtCode.Text)

        vValue = ""
        vValue2 = ""

        ' These type strings must match the ones Load compares, or a saved row reopens under the
        ' third option.
        If rdoA.Checked = True Then
            vValue = Trim(txtA.Text)
            vValue2 = "파일"
        ElseIf rdoB.Checked = True Then
            vValue = Trim(txtB.Text)
            vValue2 = "실행 URL"
        Else
            vValue = Trim(txtC.Text)
            vValue2 = "리디렉션"
        End If

        ' Whitespace-only input trims to "" and is rejected here.
        If vCode = "" Or vValue = "" Then
            MsgBox("지정한 오류 페이지 형식이 잘못되었습니다..", MsgBoxStyle.Information, "사용자 지정 오류 페이지 형식 " + vEditMode)
            Exit Sub
        End If

        ' InStr returns 0 when "/" is absent, so "/errors/404.htm" passes for the second and third
        ' types but "404.htm" does not; file values skip this check.
        If InStr(vValue, "/") < 1 And rdoA.Checked = False Then
            MsgBox("지정한 오류 페이지 형식이 잘못되었습니다.", MsgBoxStyle.Information, "오류 페이지 형식 " + vEditMode)
            Exit Sub
        End If

        vCnt = frmMain.lvWeb26.Items.Count

        If vEditMode = "추가" Then

            If vCnt > 0 Then

                For z = 0 To vCnt - 1

                    ' Duplicates are found by an exact, case-sensitive match on the first column.
                    If frmMain.lvWeb26.Items(z).SubItems(0).Text = vCode Then
                        MsgBox("이 코드를 가진 사용자 지정 오류 페이지 형식이 이미 있습니다.", MsgBoxStyle.Critical, "사용자 지정 오류 페이지 " + vEditMode)
                        Exit Sub
                    End If

                Next

            End If

            Dim vaResult(3) As String
            Dim lvx As ListViewItem

            vaResult(0) = vCode
            vaResult(1) = vValue
            vaResult(2) = vValue2
            vaResult(3) = "로컬"

            lvx = New ListViewItem(vaResult)
            ' The Tag tells rows added here ("new") apart from rows edited here ("edit").
            lvx.Tag = "new"

            frmMain.lvWeb26.Items.Add(lvx)

            Me.DialogResult = Windows.Forms.DialogResult.OK

        Else

            If vCnt > 0 Then

                For z = 0 To vCnt - 1

                    ' A match whose code equals the selected item's current code is ignored, so
                    ' saving with an unchanged code passes; SelectedItems(0) fails if nothing is
                    ' selected.
                    If frmMain.lvWeb26.Items(z).SubItems(0).Text = vCode And frmMain.lvWeb26.Items(z).SubItems(0).Text <> frmMain.lvWeb26.SelectedItems.Item(0).SubItems(0).Text Then
                        MsgBox("이 이름을 가진 사용자 지정 오류 페이지 형식이 이미 있습니다.", MsgBoxStyle.Critical, "사용자 지정 오류 페이지 형식 " + vEditMode)
                        Exit Sub
                    End If

                Next

            End If

            Dim vaResult(3) As String
            Dim lvx As ListViewItem

            vaResult(0) = vCode
            vaResult(1) = vValue
            vaResult(2) = vValue2
            vaResult(3) = "로컬"

            ' The selected item is changed in place; its fourth column keeps its old text.
            lvx = frmMain.lvWeb26.SelectedItems(0)

            With lvx
                .SubItems(0).Text = vaResult(0)
                .SubItems(1).Text = vaResult(1)
                .SubItems(2).Text = vaResult(2)
                .Tag = "edit"
            End With

            Me.DialogResult = Windows.Forms.DialogResult.OK

        End If

    End Sub

    Private Sub rdoA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoA.CheckedChanged
        ' Acting only when checked ignores the event raised by the radio being cleared, which
        ' would otherwise disable the panel just enabled.
        If rdoA.Checked = True Then
            panA.Enabled = True
            panB.Enabled = False
            panC.Enabled = False
        End If
    End Sub

    Private Sub rdoB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoB.CheckedChanged
        If rdoB.Checked = True Then
            panA.Enabled = False
            panB.Enabled = True
            panC.Enabled = False
        End If
    End Sub

    Private Sub rdoC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoC.CheckedChanged
        If rdoC.Checked = True Then
            panA.Enabled = False
            panB.Enabled = False
            panC.Enabled = True
        End If
    End Sub
End Class
