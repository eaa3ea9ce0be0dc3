Public Class frmMain

    '--> 자식 폼이 닫힐 때
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        subOpenExamInfo()
    End Sub

    ''' <summary>
    ''' Makes the empty table behind vdgView, with the columns frmNew's subDataAdd fills: the server
    ''' starts unconfigured.
    ''' </summary>
    Private Sub subOpenExamInfo()
        vdgView = New DataView
        Dim vDataTable As New DataTable("router")
        vDataTable.Columns.Add("idx", Type.GetType("System.Int32"))
        vDataTable.Columns.Add("Part")
        vDataTable.Columns.Add("Cate")
        vDataTable.Columns.Add("Name")
        vDataTable.Columns.Add("Level")
        vDataTable.Columns.Add("img")
        vDataTable.Columns.Add("State")
        vDataTable.Columns.Add("Value1")
        vDataTable.Columns.Add("Value2")
        vDataTable.Columns.Add("Value3")
        vDataTable.Columns.Add("Value4")
        vdgView.Table = vDataTable
        tvLeft.SelectedNode = tvLeft.Nodes(0).Nodes(0)
        tvLeft.ExpandAll()
    End Sub

    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 동작 and the server's context menu: the setup wizard, offered while the server is not yet
    ''' configured. On 마침 its rows become the server's nodes.
    ''' </summary>
    Private Sub mnuActionSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionSet.Click, cmenuSet.Click
        Dim vRtVlue As DialogResult = frmNew.ShowDialog(Me)
        If vRtVlue = Windows.Forms.DialogResult.OK Then
            subNodeAdd()
            mnuActionSet.Enabled = False
            cmenuSet.Enabled = False
        End If
    End Sub

    '--> Node 행: Level 2 는 서버 밑, Level 3 는 Cate 첫 단어의 노드 밑
    Private Sub subNodeAdd()
        Dim vServer As TreeNode = tvLeft.Nodes(0).Nodes(0)
        For Each vRow As DataRow In vdgView.Table.Rows
            If vRow("Part") = "Node" Then
                Dim vNode As New TreeNode(vRow("Name"), CInt(vRow("img")), CInt(vRow("img")))
                vNode.Name = vRow("Cate")
                If vRow("Level") = "2" Then
                    vServer.Nodes.Add(vNode)
                Else
                    vServer.Nodes(Split(vNode.Name, "\")(0)).Nodes.Add(vNode)
                End If
            End If
        Next
        vServer.ExpandAll()
    End Sub

    '--> 선택한 노드(Cate)의 List 행: 인터페이스, Value1 과 Value2 를 "|" 로 나눈 값
    Private Sub tvLeft_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvLeft.AfterSelect
        lvLevel1.Items.Clear()
        For Each vRow As DataRow In vdgView.Table.Rows
            If vRow("Part") = "List" And vRow("Cate") = e.Node.Name Then
                Dim v1() As String = Split(vRow("Value1") & "|", "|")
                Dim v2() As String = Split(vRow("Value2") & "|", "|")
                lvLevel1.Items.Add(New ListViewItem(New String() {vRow("Name"), v1(0), v1(1), v2(0), v2(1)}, CInt(vRow("img"))))
            End If
        Next
    End Sub

    Private Sub tvLeft_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvLeft.NodeMouseClick
        If e.Button = Windows.Forms.MouseButtons.Right And e.Node.Level = 1 Then
            tvLeft.SelectedNode = e.Node
            cmenu.Show(tvLeft, e.Location)
        End If
    End Sub
End Class
