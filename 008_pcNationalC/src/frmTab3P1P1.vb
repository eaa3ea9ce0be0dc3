''' <summary>
''' Adds a language and keyboard pair to frmTab3P1. Load fills comLang with the sorted display names
''' of the specific cultures. OK finds or creates the language's top-level node in tvP1 with a "키보드"
''' child, adds the keyboard under it, and adds matching entries to comP1 and dgP3.
''' </summary>
Public Class frmTab3P1P1

    Private Sub frmTab3P1P1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim a As Integer
        Dim cultures() As System.Globalization.CultureInfo
        Dim Regions() As String

        ''언어 배열 선언 (frmMain.subCountrySet과 같은 목록)
        comLang.Items.Clear()
        cultures = System.Globalization.CultureInfo.GetCultures(System.Globalization.CultureTypes.SpecificCultures)
        ' ReDim takes the upper bound, so Length - 1 gives one slot per culture.
        ReDim Regions(cultures.Length - 1)
        For a = 0 To cultures.Length - 1
            Regions(a) = cultures(a).DisplayName
        Next
        Array.Sort(Regions)
        comLang.Items.AddRange(Regions)

        ' Both combos must already hold items, or setting SelectedIndex to 0 throws.
        comLang.SelectedIndex = 0
        comKey.SelectedIndex = 0
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vLang As String = CStr(comLang.SelectedItem)
        Dim vKey As String = CStr(comKey.SelectedItem)
        Dim cTN, cRN As TreeNode

        ''언어 > 키보드 > 레이아웃 (frmTab3P1 Load와 같은 구성)
        With frmTab3P1
            ' Find matches the node Name and, with False, looks only at top-level nodes, so each
            ' language node is created once.
            If .tvP1.Nodes.Find(vLang, False).Count < 1 Then
                cTN = New TreeNode(vLang)
                cTN.Name = vLang
                .tvP1.Nodes.Add(cTN)

                cRN = New TreeNode("키보드")
                cRN.Name = "키보드"
                cTN.Nodes.Add(cRN)
            Else
                cTN = .tvP1.Nodes.Find(vLang, False)(0)
                ' For an existing language, the keyboard node is taken to be its first child.
                cRN = cTN.Nodes(0)
            End If

            Dim sTR As New TreeNode(vKey)
            sTR.Name = vKey
            sTR.Tag = ""
            cRN.Nodes.Add(sTR)
            .tvP1.ExpandAll()
            .comP1.Items.Add(vLang & " - " & vKey)

            '고급 키
            .dgP3.Rows.Add()
            .dgP3.Rows(.dgP3.Rows.Count - 1).Cells("colKey").Value = vLang & " - " & vKey & "(으)로"
            ' Tag keeps the bare key name apart from the displayed text.
            .dgP3.Rows(.dgP3.Rows.Count - 1).Cells("colKey").Tag = vKey
            .dgP3.Rows(.dgP3.Rows.Count - 1).Cells("colValue").Value = "(없음)"
        End With

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
