''' <summary>
''' Edits the CPU and OS of the HINFO record selected in frmMain.lvlevel2. On load, the item's third
''' column is split on a comma into the two text boxes. OK writes the values back to that list item
''' and to the host field of the vdgView row whose idx equals pidx. That field holds records joined
''' by Chr(18), each shaped "host|type|CPU, OS", and the item's Tag picks which record is replaced.
''' </summary>
Public Class frmEditHinfo

    Private Sub frmEditHinfo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()

    End Sub

    Private Sub frmEditHinfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lvItem As ListViewItem = frmMain.lvlevel2.SelectedItems(0)
        Dim rd As String 'HINFO 값  "CPU", "OS"
        Dim sd() As String 'HINFO 값 임시저장 배열

        Me.Text = lvItem.SubItems(0).Text
        txtHost.Text = lvItem.SubItems(0).Text
        txtName.Text = lvItem.SubItems(0).Text & "." & pName
        rd = lvItem.SubItems(2).Text

        If rd = "" Then
            txtCPU.Text = ""
            txtOS.Text = ""
        Else
            sd = Split(rd, ",")
            ' The boxes are filled only when there are at least two comma parts; a value with no
            ' comma leaves them unchanged.
            If UBound(sd) > 0 Then
                txtCPU.Text = Trim$(sd(0))
                txtOS.Text = Trim$(sd(1))
            End If
        End If
   
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim sCPU, sHost, sOS As String
        Dim View() As String 'VirSView 임시저장 배열
        Dim sVirSWhere, rr As String 'rr - Host
        Dim sData As String = "" '변환된 HINFO부 데이터

        sHost = Trim$(txtHost.Text)
        sCPU = Trim$(txtCPU.Text)
        sOS = Trim$(txtOS.Text)

        Dim RtDataType As String = "HINFO(호스트 정보)"
        ' An empty host is stored as a fixed label rather than a blank.
        If sHost = "" Then sHost = "(상위 폴더와 같음)"
        sData = sHost & "|" & RtDataType & "|" & sCPU & ", " & sOS

        sVirSWhere = "idx=" & pidx
        vdgView.RowFilter = sVirSWhere

        If vdgView.Count > 0 Then
            rr = vdgView(0).Item("host").ToString
            If rr = "" Then
            Else
                View = Split(rr, Chr(18))

                'HINFO 부 데이터 매개 변수에 전달
                Dim lvItem As ListViewItem = frmMain.lvlevel2.SelectedItems(0)
                If lvItem.Tag.ToString = "" Then
                Else
                    lvItem.SubItems(2).Text = sCPU & ", " & sOS
                    View = Split(rr, Chr(18))
                    ' Tag is a 1-based record position: Tag "3" gives Val 3, so index 2, the third
                    ' Chr(18) record.
                    View(CInt(Val(lvItem.Tag) - 1)) = sData
                    vdgView(0).Item("host") = Join(View, Chr(18)) 'VirSView 재조합

                End If
            End If
        End If


        ' Clearing the filter restores every row of the shared view for other code.
        vdgView.RowFilter = ""


        Me.Close()

    End Sub
End Class
