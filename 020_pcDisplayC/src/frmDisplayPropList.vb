' Lets the user pick a display mode from a list of "size,color,rate" strings. Load fills the list
' and preselects pAdaptProp. OK splits the chosen entry, copies its color and rate into
' frmDisplayProp's combo boxes and stores the whole string in pAdaptProp2.
Imports System.Windows
Public Class frmDisplayPropList

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' With an empty list or no selection, the dialog stays open and no result is set.
        If lstList.Items.Count < 1 Then Exit Sub
        If lstList.SelectedIndex < 0 Then Exit Sub
        Dim vMode As String = lstList.SelectedItem
        Dim vFields() As String
        ' Field 0 is the size, 1 the color and 2 the rate, so "800x600,<color>,60Hz" puts "60Hz"
        ' into comMonitor.
        vFields = Split(vMode, ",")
        frmDisplayProp.comMonitor.SelectedItem = vFields(2)
        frmDisplayProp.comMonColor.SelectedItem = vFields(1)
        pAdaptProp2 = vMode

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub


    Private Sub frmDisplayPropList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim X, C, V As Integer

        Call lstList.Items.Clear()

        Dim vSizes() As String = {"1900x1200", "1680x1050", "1600x1200", "1600x900", "1440x900", "1280x1024", "1152x864", "1024x768", "800x600"}

        Dim vRates() As String = {"59Hz", "60Hz"}

        Dim vColors() As String = {"트루 컬러(32비트)", "하이 컬러(16비트)", "256색"}

        ' Nested loops give 9 sizes × 3 colors × 2 rates = 54 entries, with the rate varying
        ' fastest.
        For X = 0 To vSizes.Length - 1
            For C = 0 To vColors.Length - 1
                For V = 0 To vRates.Length - 1
                    Call lstList.Items.Add(vSizes(X) & "," & vColors(C) & "," & vRates(V))
                Next V
            Next C
        Next X

        ' Only an exact string match with a built entry selects it.
        lstList.SelectedItem = pAdaptProp
    End Sub

End Class
