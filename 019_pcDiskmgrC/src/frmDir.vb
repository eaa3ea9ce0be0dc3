' Shows a simulated file explorer over rows read from an XML file into a DataSet, so the user can
' pick a folder to save a .vhd file into or pick an existing .vhd file to open. On load, a tree is
' built with a "내 컴퓨터" root, C: and E: drive nodes, and one node per folder row, nested by path.
' Selecting a tree node refills the list with that node's child folders and the .vhd file rows for
' that directory. Clicks, delete and OK all look rows up by their idx through the one shared
' DataView vdgView. Each of them sets a RowFilter and resets it to "" afterwards, so the next
' caller starts from all rows. OK writes pDir, plus pDiskSize and pDiskUnit in open mode, and
' closes the form; pOpenMode chooses between save and open behaviour.
Option Explicit On 
Public Class frmDir


    ''' <summary>
    ''' Shared view over the first table of the loaded DataSet; every filter placed on it is cleared
    ''' again before the method that set it returns.
    ''' </summary>
    Dim vdgView As DataView
    Dim vMouseX, vMouseY, vMouse2X, vMouse2Y As Single
    ''' <summary>
    ''' True makes delete act on the selected tree node, False on the selected list item.
    ''' </summary>
    Dim vDelBool As Boolean
    ''' <summary>
    ''' Icons are looked up by key: s1 computer, s2 local disk, s3 CD drive, s4 folder and s5 file,
    ''' as used by the tree and list items below.
    ''' </summary>
    Dim vimgList As ImageList

    ''' <summary>
    ''' Defaults the title, captions the OK button from pOpenMode (False gives save, otherwise
    ''' open), then builds the tree and list.
    ''' </summary>
    Private Sub frmDir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If pDirTitle = "" Then
            pDirTitle = "탐색기"
        End If
        Me.Text = pDirTitle
        If pOpenMode = False Then
            btnOk.Text = "저장"
        Else
            btnOk.Text = "열기"
        End If
        comDir.SelectedIndex = 0
        txtDir.Text = ""
        funOpenExamInfo()
    End Sub


    ''' <summary>
    ''' Returns True only when at least one folder row exists. Any exception, including a file with
    ''' no table for Tables(0), is swallowed by the empty Catch, leaving whatever was built up to
    ''' that point.
    ''' </summary>
    Private Function funOpenExamInfo() As Boolean
        funOpenExamInfo = False

        Dim vFilePath, vName As String
        Dim vXmlDataSet As DataSet
        Dim vXmlTextReader As Xml.XmlTextReader
        vName = ""
        vFilePath = My.Application.Info.DirectoryPath & "\"
        vXmlDataSet = New DataSet()

        Try
            If IO.File.Exists(vFilePath & vName) = True Then

                vXmlTextReader = New Xml.XmlTextReader(vFilePath & vName)
                ' With no resolver, the reader does not fetch external DTDs or entities named in
                ' the file.
                vXmlTextReader.XmlResolver = Nothing
                ' Dropping whitespace nodes keeps indentation text from being read as data.
                vXmlTextReader.WhitespaceHandling = Xml.WhitespaceHandling.None
                vXmlDataSet.ReadXml(vXmlTextReader)
                vXmlTextReader.Close()
                vXmlTextReader = Nothing
                vdgView = New DataView
                vdgView = vXmlDataSet.Tables(0).DefaultView


                vimgList = New ImageList
                vimgList.Images.Add("s1", My.Resources.resDirimg.hard01) '내 컴퓨터
                vimgList.Images.Add("s2", My.Resources.resDirimg.hard02) '로컬 디스크
                vimgList.Images.Add("s3", My.Resources.resDirimg.hard03) 'CD드라이브.
                vimgList.Images.Add("s4", My.Resources.resDirimg.hard04)
                vimgList.Images.Add("s5", My.Resources.resDirimg.hard05)

                vimgList.ImageSize = New Size(20, 20)

                vimgList.ColorDepth = ColorDepth.Depth32Bit

                tvExplorer.Nodes.Clear()
                lvExplorer.Items.Clear()
                lvExplorer.SmallImageList = vimgList
                tvExplorer.ImageList = vimgList
                lvExplorer.SmallImageList.ColorDepth = vimgList.ColorDepth
                tvExplorer.ImageList.ColorDepth = vimgList.ColorDepth

                Dim vC, vL As Integer
                Dim vString As String
                vC = vimgList.Images.Count

                Dim vdt1, vdt2 As TreeNode
                Dim vnod1, vnod2 As TreeNode
                vnod1 = New TreeNode("내 컴퓨터")
                vnod1.ImageKey = "s1"
                vnod1.SelectedImageKey = "s1"
                vnod1.Name = "mypc"
                vdt1 = New TreeNode("로컬디스크 (C:)")

                ' The node Name is the key subNodeAdd searches for, so a first-level folder such
                ' as "C:\Work", whose parent path is "C:", attaches under this node.
                vdt1.Name = "C:"
                vdt1.ImageKey = "s2"
                vdt1.SelectedImageKey = "s2"
                vnod1.Nodes.Add(vdt1)

                vdt2 = New TreeNode("DVD/CD-RW 드라이브 (E:)")
                vdt2.Name = "E:"
                vdt2.ImageKey = "s3"
                vdt2.SelectedImageKey = "s3"
                vnod1.Nodes.Add(vdt2)

                vnod2 = New TreeNode("내 컴퓨터")
                vnod2.ImageKey = "s1"
                vnod2.SelectedImageKey = "s1"
                vnod2.Name = "mypc"
                ' This root becomes tvExplorer.Nodes(0), which the end of this function expands
                ' and lists.
                tvExplorer.Nodes.Add(vnod2)

                vdt1 = New TreeNode("로컬디스크 (C:)")
                vdt1.Name = "C:"
                vdt1.ImageKey = "s2"
                vdt1.SelectedImageKey = "s2"
                vnod2.Nodes.Add(vdt1)

                vdt2 = New TreeNode("DVD/CD-RW 드라이브 (E:)")
                vdt2.Name = "E:"
                vdt2.ImageKey = "s3"
                vdt2.SelectedImageKey = "s3"
                vnod2.Nodes.Add(vdt2)

                ' Only folder rows are turned into tree nodes here; file rows are listed later by
                ' subExplorerSet.
                vdgView.RowFilter = "folder=1 "
                vL = vdgView.Count
                If vL > 0 Then
                    With vdgView
                        ' Rows are added in view order, and a row whose parent node is not yet in
                        ' the tree is dropped, so parent folders must come before their children.
                        For vC = 0 To vL - 1
                            vString = modName.DeTagCheck(vdgView(vC)("dname").ToString)
                            If Strings.Right(vString, 1) = "\" Then
                                ' Trailing backslash removed so the path matches node Names, e.g.
                                ' "C:\Work\" becomes "C:\Work".
                                vString = Strings.Left(vString, Len(vString) - 1)
                            End If
                            If vString <> "" Then
                                ' A path with no backslash, such as a bare "C:", is not added as a
                                ' folder node.
                                If InStrRev(vString, "\") > 0 Then
                                    subNodeAdd(vString, vdgView(vC)("idx").ToString)
                                End If
                            End If
                        Next
                    End With
                    funOpenExamInfo = True
                Else
                    funOpenExamInfo = False
                End If
                vdgView.RowFilter = ""

                ' Expanding the root and passing it to subExplorerSet fills the list with the two
                ' drive entries, the Level 0 case.
                tvExplorer.Nodes(0).Expand()
                subExplorerSet(tvExplorer.Nodes(0), tvExplorer.Nodes(0).Nodes)
            End If

        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Adds one folder node under its parent. For "C:\Work\Sub" the split gives
    ''' {"C:","Work","Sub"}, so the text is "Sub", the parent key is "C:\Work", the Name is the full
    ''' path and the Tag is the row idx.
    ''' </summary>
    Private Sub subNodeAdd(ByVal vStr As String, ByVal vid As String)
        Dim vArry() As String
        Dim vLCnt, vImgIdx As Integer
        Dim vnods As TreeNode = Nothing
        vArry = Split(vStr, "\")
        vLCnt = vArry.Length
        vImgIdx = vimgList.Images.IndexOfKey("s4")
        Try
            If vLCnt > 1 Then
                Dim vKey As String
                Dim vKey2 As String
                Dim vNode() As TreeNode

                vKey = vArry(vLCnt - 2)
                vKey2 = Strings.Left(vStr, InStrRev(vStr, "\") - 1)

                vnods = New TreeNode(vArry(vLCnt - 1), vImgIdx, vImgIdx)
                vnods.Name = vStr
                vnods.Tag = vid
                ' Find with True searches every level by Name, and the first match becomes the
                ' parent; with no match the node is not added.
                vNode = tvExplorer.Nodes.Find(vKey2, True)
                If vNode.Length > 0 Then
                    vNode(0).Nodes.Add(vnods)
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the list for vPNode. The root gets two fixed drive items; any deeper node gets its
    ''' child folder nodes followed by the .vhd file rows whose dname equals that node's path.
    ''' </summary>
    Private Sub subExplorerSet(ByVal vPNode As TreeNode, ByVal vNode As TreeNodeCollection)
        Dim vArry(3) As String
        Dim i, vCC As Integer
        Dim vstr As String
        Dim vItem As ListViewItem
        vCC = vNode.Count
        lvExplorer.Items.Clear()
        ' Level below 1 means the root node is selected.
        If vPNode.Level < 1 Then
            vArry(0) = "로컬디스크 (C:)"
            vArry(1) = "500GB"
            vArry(2) = "로컬 디스크"
            vArry(3) = ""
            vItem = New ListViewItem(vArry, "s2")
            lvExplorer.Items.Add(vItem)
            lvExplorer.Items(lvExplorer.Items.Count - 1).Tag = "C:"

            vArry(0) = "DVD/CD-RW 드라이브 (E:)"
            vArry(1) = ""
            vArry(2) = "CD 드라이브"
            vArry(3) = ""
            vItem = New ListViewItem(vArry, "s3")
            lvExplorer.Items.Add(vItem)
            lvExplorer.Items(lvExplorer.Items.Count - 1).Tag = "D:"

        Else
            If vCC > 0 Then
                For i = 0 To vCC - 1
                    vArry(0) = vNode(i).Text
                    vArry(1) = ""
                    vArry(2) = "폴더"
                    vArry(3) = ""
                    vItem = New ListViewItem(vArry, "s4")
                    lvExplorer.Items.Add(vItem)
                    lvExplorer.Items(lvExplorer.Items.Count - 1).Tag = vNode(i).Tag
                Next
            End If

            ' FullPath joins texts with the tree's separator. For example, "내 컴퓨터\로컬디스크 (C:)\Work"
            ' becomes "내 컴퓨터C:\Work" after the first Replace and "C:\Work" after the last one.
            vstr = vPNode.FullPath
            vstr = Replace(vstr, "\로컬디스크 (C:)", "C:").Replace("\로컬디스크 (D:)", "D:").Replace("내 컴퓨터", "")
            ' Apostrophes are doubled to keep the path inside the filter literal; only non-folder
            ' rows whose fname ends in .vhd are listed.
            vdgView.RowFilter = "dname ='" & Replace(vstr, "'", "''") & "' and folder=0 and fname like '%.vhd' "
            vCC = vdgView.Count
            If vCC > 0 Then
                With vdgView
                    For i = 0 To vCC - 1
                        vArry(0) = modName.DeTagCheck(vdgView(i)("fname").ToString)
                        ' fsize is shown as stored, with a KB suffix.
                        vArry(1) = vdgView(i)("fsize").ToString & "KB"
                        If InStrRev(vArry(0), ".") > 0 Then
                            ' The type column comes from the text after the last dot, e.g.
                            ' "disk.vhd" gives "vhd파일"; a name with no dot gets "알수 없는 파일".
                            vArry(2) = Mid(vArry(0), InStrRev(vArry(0), ".") + 1) & "파일"
                        Else
                            vArry(2) = "알수 없는 파일"
                        End If
                        vArry(3) = modName.DeTagCheck(vdgView(i)("ftype").ToString)
                        vItem = New ListViewItem(vArry, "s5")
                        lvExplorer.Items.Add(vItem)
                        ' The idx Tag is what click, delete and OK use to find this item's row
                        ' again.
                        lvExplorer.Items(lvExplorer.Items.Count - 1).Tag = vdgView(i)("idx").ToString
                    Next
                End With
            End If
            vdgView.RowFilter = ""
        End If

    End Sub

    Private Sub tvExplorer_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvExplorer.AfterSelect
        If tvExplorer.SelectedNode.Index >= 0 Then
            ' Every new tree selection refreshes the list for that node.
            subExplorerSet(tvExplorer.SelectedNode, tvExplorer.SelectedNode.Nodes)
        Else
            lvExplorer.Items.Clear()
        End If
        Dim vstr As String
        If Not IsNothing(tvExplorer.SelectedNode) Then
            vstr = tvExplorer.SelectedNode.FullPath
            If tvExplorer.SelectedNode.Level > 1 Then
                vstr = Replace(vstr, "\로컬디스크 (C:)", "C:").Replace("\로컬디스크 (D:)", "D:").Replace("내 컴퓨터", "")
            Else
                If tvExplorer.SelectedNode.Level = 1 Then
                    vstr = Replace(vstr, "내 컴퓨터\", "")
                End If
            End If
        Else
            vstr = "탐색기"
        End If

    End Sub

    Private Sub tvExplorer_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvExplorer.MouseDown
        vMouseX = e.X
        vMouseY = e.Y
    End Sub

    ''' <summary>
    ''' A non-right click copies a file item's name into txtDir. Folder rows are skipped, and so are
    ''' Tags whose Val is 0, such as the drive Tags "C:".
    ''' </summary>
    Private Sub lvExplorer_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvExplorer.MouseClick
        If e.Button <> Windows.Forms.MouseButtons.Right Then
            If lvExplorer.SelectedItems.Count > 0 Then
                Dim vstr As String
                vstr = CStr(lvExplorer.SelectedItems(0).Tag)
                If Val(vstr) > 0 Then
                    vdgView.RowFilter = "idx=" & vstr

                    If vdgView.Count > 0 Then
                        If vdgView(0)("folder").ToString <> "1" Then
                            txtDir.Text = lvExplorer.SelectedItems(0).Text
                        End If
                    End If
                    vdgView.RowFilter = ""
                End If
            End If

        End If
    End Sub

    Private Sub lvExplorer_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvExplorer.MouseDown
        vMouse2X = e.X
        vMouse2Y = e.Y
    End Sub

    ''' <summary>
    ''' Double-clicking a folder item selects the child tree node with the same text. That fires
    ''' AfterSelect, which refills the list, so this relies on a tree node already being selected.
    ''' </summary>
    Private Sub lvExplorer_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvExplorer.MouseDoubleClick
        If lvExplorer.Items.Count < 1 Then Exit Sub
        If lvExplorer.SelectedItems.Count < 1 Then Exit Sub

        If lvExplorer.SelectedItems(0).SubItems(2).Text = "폴더" Then
            Dim vstr As String
            Dim i, vCC As Integer
            Dim vNodes As TreeNodeCollection
            vstr = lvExplorer.SelectedItems(0).Text
            vNodes = tvExplorer.SelectedNode.Nodes
            vCC = vNodes.Count
            If vCC > 0 Then
                For i = 0 To vCC - 1
                    If vNodes(i).Text = vstr Then
                        tvExplorer.SelectedNode = vNodes(i)
                        Exit For
                    End If
                Next

            End If

        End If
    End Sub

    ''' <summary>
    ''' Works out the name shown in the confirmation. In tree mode only nodes below the drives
    ''' (Level &gt; 1) qualify; an empty name shows the selection error instead.
    ''' </summary>
    Private Sub mnuDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDel.Click
        Dim vstr As String = ""
        If vDelBool = True Then
            If tvExplorer.Nodes.Count > 0 Then
                If Not IsNothing(tvExplorer.SelectedNode) Then
                    If tvExplorer.SelectedNode.Level > 1 Then
                        vstr = tvExplorer.SelectedNode.Text
                    End If
                End If
            End If
        Else '그냥.
            If lvExplorer.Items.Count > 0 Then
                If lvExplorer.SelectedItems.Count > 0 Then
                    vstr = lvExplorer.SelectedItems(0).Text
                End If
            End If
        End If

        Dim vstr2 As String
        If vstr <> "" Then
            vstr2 = "선택한 " & vstr & " 폴더 또는 파일을 삭제 하시겠습니까? " & vbCrLf & _
                                    " (복구 할려면 이번 문제를 다시 시작해야합니다.)"
            Dim vint As Integer
            vint = MsgBox(vstr2, MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "삭제")
            If vint = MsgBoxResult.Yes Then
                subNodeDel()
            End If
        Else
            vstr2 = "삭제할 폴더를 선택하십시오."
            MsgBox(vstr2, MsgBoxStyle.Critical, "오류")
        End If

    End Sub

    ''' <summary>
    ''' Takes the idx from the tree or list selection and reads the row's dname and folder flag. It
    ''' then deletes the matching rows through subDels, removes the matching tree node and refreshes
    ''' the list.
    ''' </summary>
    Private Sub subNodeDel()
        Dim vFolder As Boolean
        Dim vid, vdname As String
        vid = ""
        If vDelBool = True Then
            If tvExplorer.Nodes.Count > 0 Then
                If Not IsNothing(tvExplorer.SelectedNode) Then
                    If tvExplorer.SelectedNode.Level > 1 Then
                        vid = CStr(tvExplorer.SelectedNode.Tag)
                    End If
                End If
            End If
        Else '그냥.
            If lvExplorer.Items.Count > 0 Then
                If lvExplorer.SelectedItems.Count > 0 Then
                    vid = CStr(lvExplorer.SelectedItems(0).Tag)
                End If
            End If
        End If
        If vid <> "" Then
            ' If no row has this idx, vdname stays "" and subDels returns without deleting
            ' anything.
            vdgView.RowFilter = "idx=" & vid
            If vdgView.Count > 0 Then
                vdname = vdgView(0)("dname").ToString
                If vdgView(0)("folder").ToString = "1" Then
                    '폴더
                    vFolder = True
                Else '파일
                    vFolder = False
                End If
            Else
                vdname = ""
            End If
            vdgView.RowFilter = ""
            subDels(vFolder, vdname, vid)

            Dim vi, vCC As Integer
            Dim vc As TreeNode
            Dim vcc2 As TreeNodeCollection

            vc = tvExplorer.SelectedNode
            vcc2 = vc.Nodes
            vCC = vcc2.Count

            ' Tree mode removes the selected node itself. List mode removes a child node with the
            ' same text only for folders, because file rows have no tree nodes.
            If vDelBool = True Then
                vc.Remove()
            Else
                If vFolder = True Then
                    If vCC > 0 Then
                        For vi = 0 To vCC - 1
                            If vcc2(vi).Text = lvExplorer.SelectedItems(0).Text Then
                                vcc2(vi).Remove()
                                Exit For
                            End If
                        Next
                    End If
                End If

            End If
            subExplorerSet(tvExplorer.SelectedNode, tvExplorer.SelectedNode.Nodes)
        End If

    End Sub

    ''' <summary>
    ''' A folder deletes every row whose dname starts with its path, which covers the folder row,
    ''' its subfolders and their files. A file deletes only its own idx row, and an empty vDir
    ''' deletes nothing.
    ''' </summary>
    Private Sub subDels(ByVal vFolder As Boolean, ByVal vDir As String, ByVal vid As String)

        If vDir = "" Then Exit Sub
        Dim vi, vCC As Integer
        If vFolder = True Then
            vdgView.RowFilter = "dname like '" & Replace(vDir, "'", "''") & "%'"
        Else
            vdgView.RowFilter = "idx=" & vid & ""
        End If
        vCC = vdgView.Count
        If vCC > 0 Then
            For vi = 0 To vCC - 1
                vdgView(vi).Delete()
            Next
        End If
        vdgView.RowFilter = ""

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' In save mode, builds pDir from the selected folder and the typed name. In open mode, builds
    ''' pDir from the selected file row and records its size. The form closes only when a path was
    ''' produced.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vdir, vdir2, vid, vunit As String
        Dim vsize As Single
        vdir = ""
        vdir2 = Trim(txtDir.Text)
        vid = ""
        vsize = 0
        vunit = ""
        If vdir2 = "" Then Exit Sub
        If pOpenMode = False Then
            ' The .vhd check ignores case: "disk" becomes "disk.vhd", while "A.VHD" is kept as
            ' typed.
            If Not Strings.Right(LCase(vdir2), 4) = ".vhd" Then
                vdir2 = vdir2 & ".vhd"

            End If

            If tvExplorer.Nodes.Count > 0 Then
                If Not IsNothing(tvExplorer.SelectedNode) Then
                    ' The root (Level 0) is rejected; drive nodes carry no Tag, so CStr gives ""
                    ' and they take the "C:\" branch below.
                    If tvExplorer.SelectedNode.Level > 0 Then

                        vid = CStr(tvExplorer.SelectedNode.Tag)

                        If Not vid = "" Then
                            vdgView.RowFilter = "idx=" & vid
                            If vdgView.Count > 0 Then
                                vdir = vdgView(0)("dname").ToString
                            Else
                                vdir = ""
                            End If
                            vdgView.RowFilter = ""

                            If Not vdir = "" Then
                                If Strings.Right(vdir, 1) <> "\" Then
                                    vdir = vdir & "\"
                                End If
                                ' A backslash is added if dname lacks one, e.g. "C:\Work" plus
                                ' "disk.vhd" gives "C:\Work\disk.vhd".
                                pDir = vdir & vdir2
                                Me.Close()
                            End If
                        Else
                            pDir = "C:\" & vdir2
                            Me.Close()
                        End If
                    End If
                End If
            End If


        Else
            ' Open mode needs a selected list item whose row is a file and not a folder.
            If lvExplorer.SelectedItems.Count > 0 Then
                vid = CStr(lvExplorer.SelectedItems(0).Tag)
                If Not vid = "" Then
                    vdgView.RowFilter = "idx=" & vid
                    If vdgView.Count > 0 Then
                        If vdgView(0)("folder").ToString <> "1" Then
                            vdir = vdgView(0)("dname").ToString
                            vsize = Val(vdgView(0)("fsize").ToString)
                            ' The size is scaled in steps of 1024 and rounded to two places: 2048
                            ' becomes 2, and 3145728 becomes 3072 and then 3.
                            If vsize > 1024 Then
                                vsize = Math.Round(vsize / 1024, 2)
                                vunit = "MB"
                                If vsize > 1024 Then
                                    vsize = Math.Round(vsize / 1024, 2)
                                    vunit = "GB"
                                End If
                            Else
                                vunit = "KB"
                            End If

                            vunit = ""
                        End If
                    End If
                    vdgView.RowFilter = ""
                    If Not vdir = "" Then
                        If Strings.Right(vdir, 1) <> "\" Then
                            vdir = vdir & "\"
                        End If
                        ' vdir2 is the trimmed txtDir text that the item click filled with the
                        ' file's name.
                        pDir = vdir & vdir2
                        pDiskSize = vsize
                        pDiskUnit = vunit
                        Me.Close()
                    End If
                End If

            End If
        End If


    End Sub
End Class
