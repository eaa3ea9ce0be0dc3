''' <summary>
''' Edits the event filter of the log chosen in the main form's tree through five check boxes. On
''' load it fills the query text box with an XML query for that log and ticks the boxes from the
''' 'Prop' row's pipe-separated Filter value in vdgView. OK writes the boxes back to that row and
''' the node's Tag, then reselects the node.
''' </summary>
Public Class frmFilter
    Private Sub frmFilter_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmFilter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        comP1A.SelectedIndex = 0

        Dim vLA() As String
        Dim vKind As String = frmMain.tvLeft.SelectedNode.Text
        comP1C1.SelectedItem = vKind
        sebSetScript(vKind)
        ' Quotes in the log name are doubled so the row filter expression stays valid.
        vdgView.RowFilter = "part='Prop' and kind='" & Replace(vKind, "'", "''") & "'"
        If vdgView.Count > 0 Then
            Dim vFil As String = vdgView(0)("Filter").ToString
            If vFil <> "" Then
                vLA = Split(vFil, "|")

                Dim vList() As CheckBox = {chkP1B1, chkP1B2, chkP1B3, chkP1B4, chkP1B5}
                Dim i As Integer
                For i = 0 To vList.Length - 1
                    ' A stored value with fewer than five fields leaves the remaining boxes
                    ' unticked.
                    If i > vLA.Length - 1 Then
                        vList(i).Checked = False
                    Else
                        If vLA(i) = "" Then
                            vList(i).Checked = False
                        Else
                            vList(i).Checked = True
                        End If
                    End If
                Next
            End If

        End If
        ' The view's filter is cleared after use so it shows all rows again.
        vdgView.RowFilter = ""
    End Sub

    Private Sub sebSetScript(ByVal vKind As String)
        Dim vAN As String
        Dim vStr As String

        ' The three localized log names become their English channel names, and any other name is
        ' used as given.
        Select Case vKind
            Case "응용 프로그램"
                vKind = "Application"
            Case "보안"
                vKind = "Security"
            Case "시스템"
                vKind = "System"
        End Select

        vAN = ""

        vStr = "<QueryList>" & vbCrLf & vbCrLf

        vAN &= vStr
        vStr = "  <Query Id=""0"" Path=""" & vKind & """>" & vbCrLf & vbCrLf

        vAN &= vStr
        vStr = "    <Select Path=""" & vKind & """>*</Select>" & vbCrLf & vbCrLf

        vAN &= vStr
        vStr = "  </Query>" & vbCrLf & vbCrLf

        vAN &= vStr
        vStr = "</QueryList>" & vbCrLf

        vAN &= vStr
        txtP2.Text = vAN

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim i As Integer
        Dim vList() As CheckBox = {chkP1B1, chkP1B2, chkP1B3, chkP1B4, chkP1B5}
        Dim vF As String = ""
        Dim vCheck As Boolean = False

        For i = 0 To vList.Length - 1
            If vList(i).Checked Then
                vF &= Microsoft.VisualBasic.Left(vList(i).Text, 2) & "|"
                vCheck = True
            Else
                vF &= "|"
            End If
        Next
        If vF <> "" Then vF = Microsoft.VisualBasic.Left(vF, Len(vF) - 1)

        Dim xNode As TreeNode = frmMain.tvLeft.SelectedNode
        Dim vKind As String = xNode.Text
        vdgView.RowFilter = "part='Prop' and kind='" & Replace(vKind, "'", "''") & "'"
        If vdgView.Count > 0 Then
            ' With nothing ticked the value would be "||||", so it is stored as empty.
            If vCheck = False Then vF = ""
            vdgView(0)("Filter") = vF
            xNode.Tag = vF
        End If
        vdgView.RowFilter = ""

        ' Selecting the parent and then the node again raises the tree's selection change for this
        ' node.
        frmMain.tvLeft.SelectedNode = xNode.Parent
        frmMain.tvLeft.SelectedNode = xNode

        Me.Close()
    End Sub

End Class
