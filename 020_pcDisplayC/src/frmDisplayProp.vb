''' <summary>
''' Edits a shared display setting string of the form size,color,rate. On load, pAdaptProp is split
''' and its color and rate fields fill the two combo boxes. The size button opens frmDisplayPropList
''' and records a change if it returns OK or Yes. OK rebuilds the string into pAdaptProp, taking the
''' size from pAdaptProp2 only after such a change.
''' </summary>
Public Class frmDisplayProp
    ''' <summary>
    ''' Set only by the size dialog; decides which string supplies the size field on OK.
    ''' </summary>
    Dim vChangeOk As Boolean

    Private Sub frmDisplayProp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = pMonName(pMonSel - 1) & " 및 " & pAdapt & " 속성" ' 제목
        Me.lblAdaptinfo1.Text = pAdapt : Me.lblAdaptinfo2.Text = pAdapt
        Me.lblMonitor.Text = pMonName(pMonSel - 1)
        Me.lblAdapt.Text = pAdapt
        ' An empty setting gets a default so the split below yields three fields, e.g. vStr(2) =
        ' "59Hz".
        If pAdaptProp = "" Then pAdaptProp = "1900x1200,트루 컬러(32비트),59Hz"
        Dim vStr() As String = Split(pAdaptProp, ",")
        Me.comMonitor.SelectedItem = vStr(2)
        Me.comMonColor.SelectedItem = vStr(1)
        vChangeOk = False
    End Sub

    Private Sub btnSizeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSizeMode.Click
        Dim vR As DialogResult = frmDisplayPropList.ShowDialog(Me)
        If vR = Windows.Forms.DialogResult.OK Or vR = Windows.Forms.DialogResult.Yes Then vChangeOk = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Without both selections, OK does nothing and the form stays open.
        If Me.comMonitor.SelectedIndex < 0 Or Me.comMonColor.SelectedIndex < 0 Then Exit Sub
        Dim vStr As String, vStr2() As String
        ' A change with an empty pAdaptProp2 still keeps the old size.
        If vChangeOk And Not pAdaptProp2 = "" Then
            vStr2 = Split(pAdaptProp2, ",")
            vStr = vStr2(0) & "," & Me.comMonColor.SelectedItem & "," & Me.comMonitor.SelectedItem
        Else
            vStr2 = Split(pAdaptProp, ",")
            vStr = vStr2(0) & "," & Me.comMonColor.SelectedItem & "," & Me.comMonitor.SelectedItem
        End If
        pAdaptProp = vStr
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
