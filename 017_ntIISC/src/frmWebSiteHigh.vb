' Shows site settings from the pipe-delimited pData string in a property grid bound to a
' clsWebSiteHigh object, and writes the edited values back on OK. Load maps fields 0 to 14 onto
' properties A1 to A12. OK re-splits pData and overwrites fields 5 to 8 and 10 to 14. Fields 0 to
' 4 and 9 keep their text.
Imports System
Imports System.Windows
Imports System.Windows.Forms


Public Class frmWebSiteHigh
    Dim vclsWeb As clsWebSiteHigh

    Private Sub frmWebSiteHigh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        vclsWeb = New clsWebSiteHigh
        Me.proGrid.SelectedObject = vclsWeb
        Dim liDef = Split(pData, "|")
        vclsWeb.A1 = Val(liDef(0))
        ' A2 joins fields 1, 4, 3 and 2 in that order, so fields a, b, c, d at 1 to 4 show as
        ' "a:d:c:b". A2 is never written back.
        vclsWeb.A2 = liDef(1) & ":" & liDef(4) & ":" & liDef(3) & ":" & liDef(2)
        vclsWeb.A3 = liDef(5)
        vclsWeb.A4 = liDef(6)
        vclsWeb.A5 = liDef(7)
        vclsWeb.A6 = liDef(8)
        vclsWeb.A7 = liDef(9)
        ' Only the exact text "True" gives True; "true" or any other text gives False.
        If liDef(10) = "True" Then
            vclsWeb.A8 = True
        Else
            vclsWeb.A8 = False
        End If
        vclsWeb.A9 = liDef(11)
        vclsWeb.A10 = Val(liDef(12))
        vclsWeb.A11 = Val(liDef(13))
        vclsWeb.A12 = Val(liDef(14))
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim liDef = Split(pData, "|")
        liDef(5) = vclsWeb.A3
        liDef(6) = vclsWeb.A4
        liDef(7) = vclsWeb.A5
        liDef(8) = vclsWeb.A6.ToString
        liDef(10) = vclsWeb.A8
        liDef(11) = vclsWeb.A9
        liDef(12) = vclsWeb.A10
        liDef(13) = vclsWeb.A11
        liDef(14) = vclsWeb.A12
        '임시로
        If Val(liDef(12)) < 1 Then liDef(12) = "0"
        ' Field 12 under 1 was set to "0" above. Fields 13 and 14 outside 1 to 4294967295 become
        ' 4294967295, so 0 and 5000000000 both turn into 4294967295, while 100 stays.
        If Val(liDef(13)) > 4294967295 Or Val(liDef(13)) < 1 Then
            liDef(13) = "4294967295"
        End If
        If Val(liDef(14)) > 4294967295 Or Val(liDef(14)) < 1 Then
            liDef(14) = "4294967295"
        End If
        ' pData changes only on OK, so Cancel keeps the original record.
        pData = Join(liDef, "|")
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
