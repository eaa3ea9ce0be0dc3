''' <summary>
''' frmMain is an MDI child form that presents a shared-folder console: on load it centres itself in
''' mdiMain and builds the shared vdgView over a new in-memory table of four default Windows shares.
''' Selecting nodes in tvLeft decides which of lvLevel1, lvlevel2 or the panSubEtc message panel
''' fills the client area. Only the level-3 node titled "공유" fills lvlevel2 from vdgView rows. The
''' Properties actions put the chosen row's idx into the shared pidx before opening frmProp modally,
''' and stopping a share deletes both the view row and the list item. Closing the form, or a failed
''' load, enables mdiMain.Timer1.
''' </summary>
Public Class frmMain

    Dim vSaveOk As Boolean
    ''' <summary>
    ''' Holds the last MouseDown point in tvLeft's client coordinates; tvLeft_NodeMouseClick uses it
    ''' to place the context menu.
    ''' </summary>
    Dim vMouseX, vMouseY As Single


    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim vTop, vLeft As Integer
        Dim vFirst As Boolean

        ' Centres the form within mdiMain's outer size. Math.Round with zero digits rounds halves
        ' to even, e.g. (1025 - 800) / 2 = 112.5 gives 112.
        vLeft = CInt(Math.Round((mdiMain.Width - Me.Width) / 2, 0))
        vTop = CInt(Math.Round((mdiMain.Height - Me.Height) / 2, 0))

        Me.MdiParent = mdiMain
        Me.Location = New Point(vLeft, vTop)
        ' On failure the form stays open with an empty or partial view; the message says the data
        ' is invalid and processing cannot continue.
        vFirst = funOpenExamInfo()
        If vFirst = False Then
            MsgBox("데이터 정보가 잘못되었습니다. 더이상 진행할 수 없습니다.", MsgBoxStyle.Critical, "오류")
            mdiMain.Timer1.Enabled = True
            Exit Sub
        End If

    End Sub
    
    ''' <summary>
    ''' Returns True only if the whole table and tree setup succeed; any exception, such as tvLeft
    ''' lacking three nested first nodes, is swallowed and gives False. Each call replaces vdgView,
    ''' discarding earlier rows.
    ''' </summary>
    Private Function funOpenExamInfo() As Boolean
        Dim vRt As Boolean = False
        Dim i, vTt, vRr As Integer

        vdgView = New DataView
        Dim vTable As New DataTable("Share")
        ' Only idx and img are typed as Int32; every column added without a type holds strings.
        vTable.Columns.Add("idx", Type.GetType("System.Int32"))
        vTable.Columns.Add("Part")
        vTable.Columns.Add("Name")
        vTable.Columns.Add("img", Type.GetType("System.Int32"))
        vTable.Columns.Add("Dir")
        vTable.Columns.Add("Kind")
        vTable.Columns.Add("Cnn")
        vTable.Columns.Add("Help")
        vTable.Columns.Add("Value1")
        vTable.Columns.Add("Value2")
        vTable.Columns.Add("Value3")
        vdgView.Table = vTable
        Dim sname() As String
        Dim spath() As String
        Dim skind() As String
        Dim simage() As Integer

        Try
            ' The four arrays are parallel and indexed by the same i, with the loop bound taken
            ' from sname. A shorter sibling array would throw and make the function return False.
            sname = {"ADMIN$", "C$", "D$", "IPC$"}
            spath = {"C:\Windows", "C:\", "D:\", ""}
            skind = {"원격 관리", "기본 공유", "기본 공유", "원격 IPC"}
            simage = {2, 4, 4, 2}
            vRr = sname.Length
            For i = 0 To vRr - 1
                vdgView.Table.Rows.Add()
                ' idx is set to the row's position at insert time: ADMIN$ gets 0 and IPC$ gets 3.
                ' Deleting rows later does not renumber the remaining idx values.
                vTt = vdgView.Table.Rows.Count
                vdgView.Table.Rows(vTt - 1).Item("idx") = CInt(vTt - 1)
                ' Item lookups by column name are case-insensitive here, so "part" reaches the
                ' "Part" column.
                vdgView.Table.Rows(vTt - 1).Item("part") = "공유"
                vdgView.Table.Rows(vTt - 1).Item("name") = sname(i)
                vdgView.Table.Rows(vTt - 1).Item("img") = simage(i)
                vdgView.Table.Rows(vTt - 1).Item("dir") = spath(i)
                vdgView.Table.Rows(vTt - 1).Item("kind") = "Windows"
                vdgView.Table.Rows(vTt - 1).Item("Cnn") = "0"
                vdgView.Table.Rows(vTt - 1).Item("Help") = skind(i)
                vdgView.Table.Rows(vTt - 1).Item("value1") = "0|1|0"
                vdgView.Table.Rows(vTt - 1).Item("value2") = ""
                vdgView.Table.Rows(vTt - 1).Item("value3") = ""
            Next i
            ' Assigning SelectedNode raises tvLeft_AfterSelect, so the pane for that node is shown
            ' once the rows already exist.
            tvLeft.SelectedNode = tvLeft.Nodes(0).Nodes(0).Nodes(0)
            tvLeft.SelectedNode.Expand()
            vRt = True
        Catch ex As Exception
            vRt = False
        End Try
        Return vRt
    End Function
    Private Sub mnuFileOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOption.Click

    End Sub

    Private Sub mnuActionHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionHelp.Click
        MsgBox("출제 의도상 기능이 제한 됩니다.", MsgBoxStyle.Information, "기능 제한")
    End Sub
    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nodes below level 2 hide every pane. Otherwise all panes are hidden first, then exactly one
    ''' is shown: lvLevel1 for "공유 폴더", lvlevel2 for a level-3 "공유" node, or the restriction panel.
    ''' A level-2 node titled "공유" therefore lands in the last branch.
    ''' </summary>
    Private Sub tvLeft_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvLeft.AfterSelect
        Dim vnKind As String
        Dim vTag As String
        If tvLeft.SelectedNode.Level >= 2 Then
            vTag = tvLeft.SelectedNode.Text
            vnKind = CStr(tvLeft.SelectedNode.Tag)
            If vTag = "" Then Exit Sub
            Dim vCompo() As ListView = {lvLevel1, lvlevel2}
            Dim i As Integer
            For i = 0 To vCompo.Length - 1
                vCompo(i).Visible = False
                vCompo(i).Dock = DockStyle.None
            Next i
            panSubEtc.Visible = False
            panSubEtc.Dock = DockStyle.None

            If vTag = "공유 폴더" Then
                lvLevel1.Dock = DockStyle.Fill
                lvLevel1.Visible = True
            ElseIf tvLeft.SelectedNode.Level = 3 And vTag = "공유" Then
                Dim vj, vn As Integer
                Dim vwork As ListViewItem
                Dim vNode As TreeNode
                Dim vName As String
                Dim vImg As Integer
                lvlevel2.Items.Clear()
                ' Sized to lvlevel2's column count, but indexes 0 to 4 are written, so the list
                ' needs at least five columns. The array is reused because each ListViewItem takes
                ' its subitem texts when it is constructed.
                Dim vList(lvlevel2.Columns.Count - 1) As String
                vNode = tvLeft.SelectedNode
                ' The filter keeps rows whose Part equals the node text, which starts as all four
                ' rows. It is cleared afterwards so other handlers see the full view.
                vdgView.RowFilter = "Part='" & vTag & "'"
                vn = vdgView.Count
                If vn > 0 Then
                    For vj = 0 To vn - 1
                        vName = vdgView.Item(vj).Item("name").ToString
                        vImg = CInt(vdgView.Item(vj).Item("img"))
                        vList(0) = vName
                        vList(1) = vdgView.Item(vj).Item("Dir").ToString
                        vList(2) = vdgView.Item(vj).Item("Kind").ToString
                        vList(3) = vdgView.Item(vj).Item("Cnn").ToString
                        vList(4) = vdgView.Item(vj).Item("help").ToString
                        vwork = New ListViewItem(vList, vImg)
                        ' The idx is kept as text in Tag and converted back with CInt when pidx is
                        ' set.
                        vwork.Tag = vdgView.Item(vj).Item("idx").ToString
                        lvlevel2.Items.Add(vwork)
                    Next vj
                End If
                vdgView.RowFilter = ""
                lvlevel2.Dock = DockStyle.Fill
                lvlevel2.Visible = True
            Else
                subEtctextSet(vTag)
                panSubEtc.Dock = DockStyle.Fill
                panSubEtc.Visible = True
            End If
        Else
            Dim vRr() As ListView = {lvLevel1, lvlevel2}
            Dim el As ListView
            For Each el In vRr
                el.Visible = False
                el.Dock = DockStyle.None
            Next
            panSubEtc.Visible = False
            panSubEtc.Dock = DockStyle.None
        End If
    End Sub
    ''' <summary>
    ''' The argument is only stored in vTitle; both labels always receive the fixed "feature
    ''' restricted" title and explanation.
    ''' </summary>
    Private Sub subEtctextSet(ByVal vkind As String)
        Dim vTitle, vSub As String
        vSub = ""
        vTitle = vkind
        vkind = "기능 제한"
        vSub = "본 기능은 출제 범위 및 출제 의도상 기능을 제한 합니다."
        lblEtcTitle.Text = vkind
        lblEtcSub.Text = vSub
    End Sub

    Private Sub tvLeft_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvLeft.MouseDown
        vMouseX = e.X
        vMouseY = e.Y
    End Sub

    ''' <summary>
    ''' A right click first selects the node, which raises AfterSelect. The empty-area menu dmenu
    ''' appears only on the level-3 "공유" node, at the MouseDown position.
    ''' </summary>
    Private Sub tvLeft_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvLeft.NodeMouseClick
        If e.Button = Windows.Forms.MouseButtons.Right AndAlso tvLeft.Nodes.Count > 0 Then
            tvLeft.SelectedNode = e.Node
            If IsNothing(tvLeft.SelectedNode) = False AndAlso tvLeft.SelectedNode.Level = 3 AndAlso tvLeft.SelectedNode.Text = "공유" Then
                dmenu.Show(tvLeft, New Point(CInt(vMouseX), CInt(vMouseY)))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Names ending in "$" only get an informational notice that the share is administrative;
    ''' frmProp still opens afterwards for that row.
    ''' </summary>
    Private Sub lvlevel2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvlevel2.MouseDoubleClick
        If lvlevel2.Items.Count > 0 AndAlso lvlevel2.SelectedItems.Count > 0 Then
            Dim vName As String = lvlevel2.SelectedItems(0).Text
            If Microsoft.VisualBasic.Right(vName, 1) = "$" Then
                MsgBox("이 항목은 관리 목적으로 공유 되었습니다. 공유 사용 권한 및 파일 보안을 설정할 수 없습니다.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "공유 폴더")
            End If
            pidx = CInt(lvlevel2.SelectedItems(0).Tag)
            Dim vRtVlue As DialogResult = frmProp.ShowDialog(Me)
        End If
    End Sub

    ''' <summary>
    ''' With a selected item the item menu emenu is shown; with no selection or an empty list the
    ''' new-share menu dmenu is shown.
    ''' </summary>
    Private Sub lvLevel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvlevel2.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If lvlevel2.Items.Count > 0 Then
                If lvlevel2.SelectedItems.Count > 0 Then
                    emenu.Show(DirectCast(sender, Control), e.Location)
                Else
                    dmenu.Show(DirectCast(sender, Control), e.Location)
                End If
            Else
                dmenu.Show(DirectCast(sender, Control), e.Location)
            End If
        End If
    End Sub

    Private Sub emenuProp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emenuProp.Click
        If lvlevel2.Items.Count > 0 AndAlso lvlevel2.SelectedItems.Count > 0 Then
            Dim vName As String = lvlevel2.SelectedItems(0).Text
            If Microsoft.VisualBasic.Right(vName, 1) = "$" Then
                MsgBox("이 항목은 관리 목적으로 공유 되었습니다. 공유 사용 권한 및 파일 보안을 설정할 수 없습니다.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "공유 폴더")
            End If
            pidx = CInt(lvlevel2.SelectedItems(0).Tag)
            Dim vRtVlue As DialogResult = frmProp.ShowDialog(Me)
        End If
    End Sub

    Private Sub lvLevel1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvLevel1.MouseDoubleClick
        If lvLevel1.Items.Count > 0 AndAlso lvLevel1.SelectedItems.Count > 0 Then
            Dim vName As String = lvLevel1.SelectedItems(0).Text
            ' Choosing "공유" navigates the tree four levels down through first children, and the
            ' resulting AfterSelect fills lvlevel2.
            If vName = "공유" Then
                tvLeft.SelectedNode = tvLeft.Nodes(0).Nodes(0).Nodes(0).Nodes(0)
            Else
                subEtctextSet("기능 제한")
                panSubEtc.Dock = DockStyle.Fill
                panSubEtc.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles four menu entries, in the main menu and in dmenu, all opening frmNew modally.
    ''' </summary>
    Private Sub mnuActionShareNew_Click(sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionShareNew.Click, mnuActionMakeNew.Click, dmenuShareNew.Click, dmenuMakeNew.Click
        Dim vRtVlue As DialogResult = frmNew.ShowDialog(Me)
    End Sub

    Private Sub emenuShareStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emenuShareStop.Click, emenuWorkStop.Click
        If lvlevel2.Items.Count > 0 AndAlso lvlevel2.SelectedItems.Count > 0 Then
            Dim vName As String = lvlevel2.SelectedItems(0).Text
            ' Single quotes in the name are doubled for the filter expression, so O'X becomes
            ' 'O''X'. If several rows share the name, only the first match is deleted.
            vdgView.RowFilter = "part='공유' and name='" & vName.Replace("'", "''") & "'"
            If vdgView.Count > 0 Then
                vdgView.Item(0).Delete()
                lvlevel2.SelectedItems(0).Remove()
            End If
            vdgView.RowFilter = ""
        End If
    End Sub

    ''' <summary>
    ''' A default Color is Color.Empty, so this clears the grey set in LostFocus and the normal
    ''' selection highlight shows again.
    ''' </summary>
    Private Sub tvLeft_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvLeft.GotFocus
        If Not IsNothing(tvLeft.SelectedNode) Then
            Dim vBlank As Color
            tvLeft.SelectedNode.BackColor = vBlank
        End If
    End Sub

    ''' <summary>
    ''' Greys the selected node so the current selection stays visible while the tree has no focus.
    ''' </summary>
    Private Sub tvLeft_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvLeft.LostFocus
        If Not IsNothing(tvLeft.SelectedNode) Then
            tvLeft.SelectedNode.BackColor = Color.LightGray
        End If
    End Sub
End Class
