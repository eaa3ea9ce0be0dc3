''' <summary>
''' Shows the fields of one vdgView row, picked by the idx number held in the Tag of an item in
''' frmMain.lvlevel2, and lets the user step to neighbouring list items. vNow tracks the list
''' position and vCount the item count read at load. subItemView fills the labels, clamps vNow and
''' sets which of Prev and Next is enabled. Each lookup filters vdgView and then clears the filter
''' again.
''' </summary>
Public Class frmEvent
    ''' <summary>
    ''' vKind keeps the Kind of the row on display so that btnCopy can match rows of the same kind.
    ''' </summary>
    Private vCount As Integer, vNow As Integer, vKind As String

    Private Sub frmEvent_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmEvent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        vCount = frmMain.lvlevel2.Items.Count

        With frmMain.lvlevel2.SelectedItems(0)
            ' A row is shown only when the selected item has a non-empty Tag; otherwise vNow stays
            ' 0.
            If .Tag.ToString <> "" Then
                vNow = .Index
                subItemView(Val(.Tag.ToString))
            End If

        End With

        If vCount <= 1 Then
            btnPrev.Enabled = False
            btnNext.Enabled = False
        End If

    End Sub

    Private Sub subItemView(ByVal vidx As Integer)
        Dim EID As String, LOG As String

        ' Val turns the Tag text into a number, so a Tag of "12" gives the filter "idx=12".
        vdgView.RowFilter = "idx=" & vidx

        If vdgView.Count > 0 Then
            vKind = vdgView.Item(0).Item("Kind").ToString
            EID = vdgView.Item(0).Item("EventID").ToString
            LOG = vdgView.Item(0).Item("Org").ToString
            Me.Text = "이벤트 속성 - 이벤트 " & EID & ", " & LOG
            txtValue.Text = vdgView.Item(0).Item("value").ToString
            lblKind.Text = vKind
            lblOrg.Text = LOG
            lblDate.Text = vdgView.Item(0).Item("date").ToString
            lblEventID.Text = EID
            lblArea.Text = vdgView.Item(0).Item("Area").ToString
            lblName.Text = vdgView.Item(0).Item("name").ToString
        End If


        vdgView.RowFilter = ""

        ' With one item or fewer, both buttons stay as Load disabled them.
        If vCount <= 1 Then Exit Sub

        ' With vCount 5, a vNow of 4 reaches this branch's ElseIf, which disables Next and enables
        ' Prev.
        If vNow <= 0 Then
            vNow = 0
            btnPrev.Enabled = False
            btnNext.Enabled = True

        ElseIf vNow >= (vCount - 1) Then
            vNow = vCount - 1
            btnNext.Enabled = False
            btnPrev.Enabled = True

        Else
            btnPrev.Enabled = True
            btnNext.Enabled = True

        End If

    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        vNow -= 1
        If vNow < 0 Then vNow = 0

        ' Selecting the item keeps the list's highlight in step with the record on display.
        With frmMain.lvlevel2.Items(vNow)
            .Selected = True

            subItemView(Val(.Tag.ToString))
        End With

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        vNow += 1
        If vNow >= vCount Then vNow = vCount - 1
        With frmMain.lvlevel2.Items(vNow)
            .Selected = True

            subItemView(Val(.Tag.ToString))
        End With

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Dim i As Integer, rowCount As Integer, vidx As String

        With frmMain.lvlevel2.Items(vNow)
            vidx = .Tag.ToString

            ' Copy is first reset on Log rows of the current Kind, then set to 1 on the current
            ' row.
            vdgView.RowFilter = "Copy=1 and part='Log' and Kind='" & vKind & "'"
            rowCount = vdgView.Count
            If rowCount > 0 Then
                For i = 0 To rowCount - 1
                    vdgView.Item(i).Item("Copy") = 0
                Next

            End If

            vdgView.RowFilter = ""
            vdgView.RowFilter = "idx=" & vidx
            If vdgView.Count > 0 Then vdgView.Item(0).Item("Copy") = 1
            vdgView.RowFilter = ""
        End With

    End Sub


End Class
