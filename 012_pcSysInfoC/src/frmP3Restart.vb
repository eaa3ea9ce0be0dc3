''' <summary>
''' Edits a set of startup and recovery settings that are kept as a single delimited string in the
''' Tag of frmMain.btnP3SetReStart. The string has three sections separated by Chr(17): a fixed
''' header, the OS list joined by "|", and one value per control joined by "|". On load the form
''' parses that string into its controls. On OK it rebuilds the string from the controls and writes
''' it back to the same Tag.
''' </summary>
Public Class frmP3Restart

    Private Sub frmP3Restart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer, j As Integer
        Dim d1 As ComboBox
        Dim d2 As CheckBox
        Dim d3 As TextBox
        ' An empty or missing Tag skips all parsing, so the controls keep their defaults.
        Dim DataString As String = CType(frmMain.btnP3SetReStart.Tag, String)
        Dim Part1() As String, Part2() As String

        ' The position of each control in this array is the position of its value in the third
        ' section, so it must match the array in btnOk_Click.
        Dim C(9) As Control

        C(0) = comOS
        C(1) = chkA1
        C(2) = txtA1
        C(3) = chkA2
        C(4) = txtA2
        C(5) = chkB1
        C(6) = chkB2
        C(7) = comDump
        C(8) = txtDumpFile
        C(9) = chkDump

        comOS.SelectedIndex = 0
        comDump.SelectedIndex = 2

        If Not DataString = "" Then

            ' Part1(0) is the header and is ignored here; Part1(1) is the OS list and Part1(2)
            ' holds the control values.
            Part1 = Split(DataString, Chr(17))

            If Part1.Length > 1 Then

                Part2 = Split(Part1(1), "|")

                If Part2.Length > 0 Then

                    comOS.Items.Clear()

                    For i = 0 To Part2.Length - 1
                        ' The OS list stops at the first empty entry.
                        If Part2(i) = "" Then Exit For
                        comOS.Items.Add(Part2(i))
                    Next

                End If

                Part2 = Split(Part1(2), "|")

                j = C.Length

                For i = 0 To j - 1

                    ' If there are fewer values than controls, the remaining controls keep their
                    ' defaults.
                    If i >= Part2.Length Then Exit For

                    If TypeOf (C(i)) Is ComboBox Then

                        d1 = CType(C(i), ComboBox)
                        ' Val returns 0 for text that is not numeric, so such a value selects the
                        ' first item.
                        d1.SelectedIndex = CInt(Val(Part2(i)))

                    ElseIf TypeOf (C(i)) Is CheckBox Then

                        d2 = CType(C(i), CheckBox)
                        ' A check box is checked only by the value "1"; any other value clears it,
                        ' and the change raises CheckedChanged, which updates the matching text
                        ' box.
                        If Val(Part2(i)) = 1 Then
                            d2.Checked = True
                        Else
                            d2.Checked = False
                        End If

                    ElseIf TypeOf (C(i)) Is TextBox Then

                        d3 = CType(C(i), TextBox)
                        d3.Text = Part2(i)

                    End If

                Next

            End If

        End If

    End Sub

    Private Sub chkA1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkA1.CheckedChanged
        ' Each text box is editable only while its check box is checked.
        If chkA1.Checked Then
            txtA1.Enabled = True
        Else
            txtA1.Enabled = False
        End If
    End Sub

    Private Sub chkA2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkA2.CheckedChanged
        If chkA2.Checked Then
            txtA2.Enabled = True
        Else
            txtA2.Enabled = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim i As Integer, j As Integer
        Dim d1 As ComboBox
        Dim d2 As CheckBox
        Dim d3 As TextBox
        Dim DataString As String = "시작 및 복구" & Chr(17)
        Dim Part2 As String = ""

        Dim C(9) As Control

        C(0) = comOS
        C(1) = chkA1
        C(2) = txtA1
        C(3) = chkA2
        C(4) = txtA2
        C(5) = chkB1
        C(6) = chkB2
        C(7) = comDump
        C(8) = txtDumpFile
        C(9) = chkDump

        ' An empty OS list leaves the second section empty.
        j = comOS.Items.Count
        If j > 0 Then
            For i = 0 To j - 1
                Part2 = Part2 & comOS.Items(i) & "|"
            Next
            Part2 = Microsoft.VisualBasic.Left(Part2, Len(Part2) - 1)
        End If

        DataString = DataString & Part2 & Chr(17)
        Part2 = ""

        j = C.Length

        For i = 0 To j - 1

            If TypeOf (C(i)) Is ComboBox Then

                d1 = CType(C(i), ComboBox)
                ' For example, OS index 0, chkA1 checked and txtA1 " 30 " produce "0|1|30|" so
                ' far.
                Part2 = Part2 & CStr(d1.SelectedIndex) & "|"

            ElseIf TypeOf (C(i)) Is CheckBox Then

                d2 = CType(C(i), CheckBox)
                If d2.Checked Then
                    Part2 = Part2 & "1" & "|"
                Else
                    Part2 = Part2 & "0" & "|"
                End If

            ElseIf TypeOf (C(i)) Is TextBox Then

                d3 = CType(C(i), TextBox)
                Part2 = Part2 & Trim(d3.Text) & "|"

            End If

        Next

        ' Drops the trailing "|" so that splitting on "|" gives exactly one entry per control.
        If Part2 <> "" Then
            Part2 = Microsoft.VisualBasic.Left(Part2, Len(Part2) - 1)
        End If

        DataString = DataString & Part2

        frmMain.btnP3SetReStart.Tag = DataString

        ' Closes the dialog with OK; Cancel leaves the Tag unchanged.
        DialogResult = Windows.Forms.DialogResult.OK

    End Sub

End Class
