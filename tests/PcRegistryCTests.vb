Imports Reg = pcRegistryC

''' <summary>
''' Each test starts the program through mdiMain, drives frmMain's tree, list and 편집 menu as a user
''' would, and disposes mdiMain in Finally so a failing assertion does not leave the program open.
''' </summary>
Public Class PcRegistryCTests

    ' Starts as the program does: mdiMain shows frmMain, which loads the key list.
    Private Function Start() As Reg.frmMain
        Reg.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return Reg.My.MyProject.Forms.frmMain
    End Function

    Private Sub Finish()
        Reg.My.MyProject.Forms.mdiMain.Dispose()
    End Sub

    ' Selects the key at a path under 컴퓨터, as a click does.
    Private Function SelectKey(ByVal f As Reg.frmMain, ByVal path As String) As TreeNode
        ' Node 0 is the 컴퓨터 root. Each path part is looked up by node Name in its parent's
        ' children, so a part that is not there gives Nothing and the next lookup throws.
        Dim vNode As TreeNode = f.tvLeft.Nodes(0)
        For Each vName In path.Split("\"c)
            vNode = vNode.Nodes(vName)
        Next
        ' Setting SelectedNode raises the tree's selection events, and that is what refills lvEx
        ' with the chosen key's values.
        f.tvLeft.SelectedNode = vNode
        Return vNode
    End Function

    ' Clicks a value in the list (its MouseUp shows and enables 편집's value items).
    Private Sub ClickValue(ByVal f As Reg.frmMain, ByVal name As String)
        ' First throws when no row has that name, so a missing value fails the test at the call.
        f.lvEx.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = name).Selected = True
        Raise(f.lvEx, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    Private Function Data(ByVal f As Reg.frmMain, ByVal name As String) As String
        ' Column 0 holds the name, column 1 the type (REG_SZ and so on) and column 2 the shown
        ' data, as SelectingAKeyListsItsValues checks.
        Return f.lvEx.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = name).SubItems(2).Text
    End Function

    Private Function Ctl(ByVal d As Form, ByVal name As String) As Control
        ' The search includes nested controls, so a control inside a group box is found too; index
        ' 0 throws when the name is absent.
        Return d.Controls.Find(name, True)(0)
    End Function

    ' Opens a value's editor and answers it with new data and 확인.
    Private Function Edit(ByVal open As Action, ByVal newData As String) As Form
        ' Modal's result is the dialog that the open action showed, so callers can check which
        ' editor form opened.
        Return Modal(open, Sub(d)
                               Ctl(d, "txtData").Text = newData
                               DirectCast(Ctl(d, "btnOk"), Button).PerformClick()
                           End Sub)
    End Function

    ' 편집 > 찾기 from the root, with the named check boxes ticked.
    Private Sub Find(ByVal f As Reg.frmMain, ByVal text As String, ByVal ParamArray checks() As String)
        ' Selecting the root first makes every search start at the top of the tree, so the result
        ' does not depend on the key selected before.
        f.tvLeft.SelectedNode = f.tvLeft.Nodes(0)
        Modal(Sub() f.mnuEditFind.PerformClick(),
              Sub(d)
                  Ctl(d, "txtFind").Text = text
                  ' Every box is set, ticked or not, so no box keeps its state from an earlier
                  ' search; chkAll is ticked only when a caller names it.
                  For Each vName In {"chkKey", "chkValue", "chkData", "chkAll"}
                      DirectCast(Ctl(d, vName), CheckBox).Checked = checks.Contains(vName)
                  Next
                  DirectCast(Ctl(d, "btnNext"), Button).PerformClick()
              End Sub)
    End Sub

    ' Renames a key in place as a user does (이름 바꾸기, type, Enter; Esc when label is Nothing).
    ' Returns the name the key shows then.
    Private Function RenameKey(ByVal f As Reg.frmMain, ByVal node As TreeNode, ByVal label As String) As String
        f.tvLeft.SelectedNode = node
        f.mnuEditRename.PerformClick()
        ' The short pump lets the in-place label editor appear inside the tree before text is
        ' typed into it.
        Pump(20)
        If label Is Nothing Then
            ' Esc: Windows raises AfterLabelEdit with no label (Mono raises none).
            Raise(f.tvLeft, "AfterLabelEdit", New NodeLabelEditEventArgs(node))
        Else
            ' The in-place editor is the tree's child TextBox, and its text is what EndEdit
            ' commits.
            f.tvLeft.Controls.OfType(Of TextBox)().First().Text = label
        End If
        ' EndEdit(True) cancels the edit, as Esc does; EndEdit(False) commits the typed label and
        ' raises AfterLabelEdit, where the form can refuse it.
        node.EndEdit(label Is Nothing)
        ' Reading the text after the edit lets a test see a refused rename, because the node keeps
        ' its old name.
        Return node.Text
    End Function

    ' The list's AfterLabelEdit as a user's rename in place raises it; the control then shows the
    ' label unless the edit was cancelled. Returns whether it was cancelled.
    Private Function RenameValue(ByVal f As Reg.frmMain, ByVal name As String, ByVal label As String) As Boolean
        Dim vItem = f.lvEx.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = name)
        ' A Nothing label is what an unchanged in-place edit reports; the form's handler sets
        ' CancelEdit to refuse a name.
        Dim e As New LabelEditEventArgs(vItem.Index, label)
        Raise(f.lvEx, "AfterLabelEdit", e)
        ' Raising the event by hand does not apply the label the way the control would, so the
        ' item text is set here only when the edit was not cancelled.
        If Not e.CancelEdit AndAlso label IsNot Nothing Then vItem.Text = label
        Return e.CancelEdit
    End Function

    Private Function Names(ByVal f As Reg.frmMain) As String()
        Return f.lvEx.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
    End Function

    <Fact>
    Public Sub SelectingAKeyListsItsValues()
        Dim f = Start()
        Try
            ' The five hives sit directly under the 컴퓨터 root, in this order.
            Assert.Equal({"HKEY_CLASSES_ROOT", "HKEY_CURRENT_USER", "HKEY_LOCAL_MACHINE", "HKEY_USERS", "HKEY_CURRENT_CONFIG"},
                         f.tvLeft.Nodes(0).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
            SelectKey(f, "HKEY_LOCAL_MACHINE\SOFTWARE")
            ' A key with no values of its own still lists the (기본값) row, typed REG_SZ with no data
            ' set.
            Assert.Equal({"(기본값)"}, Names(f))
            Assert.Equal({"REG_SZ", "(값 설정 안 됨)"}, {f.lvEx.Items(0).SubItems(1).Text, Data(f, "(기본값)")})
            ' The status bar shows the selected node's full path from the root.
            Assert.Equal("컴퓨터\HKEY_LOCAL_MACHINE\SOFTWARE", f.statText.Text)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub EditsTheDataOfEachKind()
        Dim f = Start()
        Try
            SelectKey(f, "HKEY_CURRENT_USER\Environment")
            ' Each click adds the next 새 값 #n, so menu k makes 새 값 #k of the kind listed in
            ' NewKeyAndANewValueOfEachKind: string, binary, DWORD, QWORD, multi-string, expandable
            ' string.
            For Each vMenu In {f.mnuEditNewType1, f.mnuEditNewType2, f.mnuEditNewType3, f.mnuEditNewType4, f.mnuEditNewType5, f.mnuEditNewType6}
                vMenu.PerformClick()
            Next
            ' Each input is shown in its kind's list format. Binary "0a1B 2c" drops the space and
            ' becomes lower-case byte pairs "0a 1b 2c". DWORD "ff" is padded to 0x000000ff with
            ' decimal 255. QWORD 0x123456789abc is shown as typed, with decimal 20015998343868.
            Dim vIn = {"hello", "0a1B 2c", "ff", "123456789abc", "a" & vbCrLf & "b", "%SystemRoot%"}
            Dim vOut = {"hello", "0a 1b 2c", "0x000000ff (255)", "0x123456789abc (20015998343868)", "a" & vbCrLf & "b", "%SystemRoot%"}
            For i = 0 To 5
                ClickValue(f, "새 값 #" & (i + 1))
                Dim vDialog As Form
                If i = 1 Then   ' a double-click opens the editor too
                    vDialog = Edit(Sub() Raise(f.lvEx, "MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)), vIn(i))
                Else
                    vDialog = Edit(Sub() f.mnuEditEdit.PerformClick(), vIn(i))
                End If
                ' Each value kind opens its own editor form, frmEdit1 to frmEdit6, in menu order.
                Assert.Equal("frmEdit" & (i + 1), vDialog.GetType().Name)
                Assert.Equal(vOut(i), Data(f, "새 값 #" & (i + 1)))
            Next
            ' 이진 데이터 수정 takes new bytes for a binary value; 확인 on a DWORD leaves its data as it was.
            ClickValue(f, "새 값 #2")
            ' 새 값 #2 is the binary value, so the hex "4142" becomes the two bytes 41 42.
            Edit(Sub() f.mnuEditEdit2.PerformClick(), "4142")
            ClickValue(f, "새 값 #3")
            Modal(Sub() f.mnuEditEdit2.PerformClick(), Sub(d) DirectCast(Ctl(d, "btnOk"), Button).PerformClick())
            ' Leaving the key and coming back reloads lvEx, so the check reads the stored data and
            ' not just the row the editor updated.
            SelectKey(f, "HKEY_CURRENT_USER\Console")
            SelectKey(f, "HKEY_CURRENT_USER\Environment")
            Assert.Equal({"41 42", "0x000000ff (255)"}, {Data(f, "새 값 #2"), Data(f, "새 값 #3")})
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub NewKeyAndANewValueOfEachKind()
        Dim f = Start()
        Try
            Dim vParent = SelectKey(f, "HKEY_CURRENT_USER\Software")
            ' The new key is made under the selected key, named 새 키 #1, and selected at once, so
            ' the values below go into it.
            f.mnuEditNewKey.PerformClick()
            Assert.Equal("새 키 #1", f.tvLeft.SelectedNode.Text)
            Assert.Same(vParent, f.tvLeft.SelectedNode.Parent)
            For Each vMenu In {f.mnuEditNewType1, f.mnuEditNewType2, f.mnuEditNewType3, f.mnuEditNewType4, f.mnuEditNewType5, f.mnuEditNewType6}
                vMenu.PerformClick()
            Next
            ' Selecting away and back makes the check below read the reloaded list.
            SelectKey(f, "HKEY_CURRENT_USER\Network")
            SelectKey(f, "HKEY_CURRENT_USER\Software\새 키 #1")
            ' Values keep their creation order after (기본값).
            Assert.Equal({"(기본값)", "새 값 #1", "새 값 #2", "새 값 #3", "새 값 #4", "새 값 #5", "새 값 #6"}, Names(f))
            Assert.Equal({"REG_SZ", "REG_SZ", "REG_BINARY", "REG_DWORD", "REG_QWORD", "REG_MULTI_SZ", "REG_EXPAND_SZ"},
                         f.lvEx.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).ToArray())
            ' New binary, DWORD and QWORD values start empty or zero. A zero-length binary shows
            ' (길이가 0인 이진값), and both number kinds show 0x00000000 (0).
            Assert.Equal({"(길이가 0인 이진값)", "0x00000000 (0)", "0x00000000 (0)"}, {Data(f, "새 값 #2"), Data(f, "새 값 #3"), Data(f, "새 값 #4")})
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub RenamesKeysAndValuesAndRefusesADuplicate()
        Dim f = Start()
        Try
            Dim vKey = SelectKey(f, "HKEY_CURRENT_USER\Control Panel")
            ' These make two string values, 새 값 #1 and 새 값 #2, to rename.
            f.mnuEditNewType1.PerformClick()
            f.mnuEditNewType1.PerformClick()
            ' The first rename to Wallpaper is accepted. The second would give the key two values
            ' with that name, so it is cancelled and the message is answered.
            Assert.False(RenameValue(f, "새 값 #1", "Wallpaper"))
            Dim vText = MsgAnswer(Sub() Assert.True(RenameValue(f, "새 값 #2", "Wallpaper")))
            Assert.Contains("지정한 값의 이름이 이미 있습니다", vText)

            ' Console already exists beside Control Panel, so that rename is refused and the node
            ' keeps the name Control Panel.
            vText = MsgAnswer(Sub() Assert.Equal("Control Panel", RenameKey(f, vKey, "Console")))
            Assert.Contains("지정한 키 이름이 이미 있습니다", vText)
            ' A rename takes the key's subkeys and values along with it, as the Desktop and value
            ' checks under Panel show.
            Assert.Equal("Panel", RenameKey(f, vKey, "Panel"))
            SelectKey(f, "HKEY_CURRENT_USER\Panel\Desktop")
            Assert.Equal({"(기본값)"}, Names(f))
            SelectKey(f, "HKEY_CURRENT_USER\Panel")
            Assert.Equal({"(기본값)", "Wallpaper", "새 값 #2"}, Names(f))
            ' A name with an apostrophe is a plain key name.
            Assert.Equal("Joe's", RenameKey(f, vKey, "Joe's"))
            ' Selecting elsewhere and coming back reloads the values from the store under the
            ' key's new name.
            SelectKey(f, "HKEY_CURRENT_USER\Console")
            SelectKey(f, "HKEY_CURRENT_USER\Joe's")
            Assert.Equal({"(기본값)", "Wallpaper", "새 값 #2"}, Names(f))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub DeletesAValueAndAKeyWithItsSubkeysAfterAsking()
        Dim f = Start()
        Try
            SelectKey(f, "HKEY_CURRENT_USER\Environment")
            f.mnuEditNewType1.PerformClick()
            ClickValue(f, "새 값 #1")
            ' With No the value stays, so the list still has (기본값) and 새 값 #1.
            Assert.Contains("이 값을 영구적으로 삭제", MsgAnswer(Sub() f.mnuEditDel.PerformClick(), DialogResult.No))
            Assert.Equal(2, f.lvEx.Items.Count)
            ' Yes deletes the value, and the reselect below checks that it is gone from the store
            ' and not only from the list.
            MsgAnswer(Sub() f.mnuEditDel.PerformClick(), DialogResult.Yes)
            SelectKey(f, "HKEY_CURRENT_USER\Console")
            SelectKey(f, "HKEY_CURRENT_USER\Environment")
            Assert.Equal({"(기본값)"}, Names(f))
            ' Renaming the key afterwards does not bring the deleted value back.
            RenameKey(f, f.tvLeft.SelectedNode, "Env")
            SelectKey(f, "HKEY_CURRENT_USER\Console")
            SelectKey(f, "HKEY_CURRENT_USER\Env")
            Assert.Equal({"(기본값)"}, Names(f))

            ' vSoftware is Software's live child collection, so its count follows the deletion of
            ' Microsoft, its one child.
            Dim vSoftware = SelectKey(f, "HKEY_CURRENT_USER\Software").Nodes
            SelectKey(f, "HKEY_CURRENT_USER\Software\Microsoft")
            Assert.Equal("현재 키 및 모든 하위 키를 영구적으로 지우시겠습니까?", MsgAnswer(Sub() f.mnuEditDel.PerformClick(), DialogResult.No))
            Assert.Equal(1, vSoftware.Count)
            ' Deleting the key removes its node along with all its subkeys.
            MsgAnswer(Sub() f.mnuEditDel.PerformClick(), DialogResult.Yes)
            Assert.Equal(0, vSoftware.Count)
            ' Its subkeys' rows are gone too: the first "Run" now is HKEY_LOCAL_MACHINE's.
            Find(f, "Run", "chkKey")
            Assert.StartsWith("컴퓨터\HKEY_LOCAL_MACHINE\", f.tvLeft.SelectedNode.FullPath)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub FindsKeysValueNamesAndDataAndFindsNextToTheEnd()
        Dim f = Start()
        Try
            SelectKey(f, "HKEY_USERS\.DEFAULT\Software")
            ' These make two string values whose data, needle and needles, both contain needle.
            f.mnuEditNewType1.PerformClick()
            f.mnuEditNewType1.PerformClick()
            ClickValue(f, "새 값 #1")
            Edit(Sub() f.mnuEditEdit.PerformClick(), "needle")
            ClickValue(f, "새 값 #2")
            Edit(Sub() f.mnuEditEdit.PerformClick(), "needles")

            ' Searches follow tree order from the root, so HKEY_CURRENT_USER's Run comes before
            ' HKEY_LOCAL_MACHINE's. After the last match, Find Next shows the end message.
            Find(f, "Run", "chkKey")
            Assert.Equal("컴퓨터\HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run", f.tvLeft.SelectedNode.FullPath)
            f.mnuEditFindNext.PerformClick()
            Assert.Equal("컴퓨터\HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", f.tvLeft.SelectedNode.FullPath)
            Assert.Equal("레지스트리에서 검색을 마쳤습니다.", MsgAnswer(Sub() f.mnuEditFindNext.PerformClick()))

            ' A value-name search selects both the key and the matching row in lvEx; the text "값
            ' #2" matches 새 값 #2 as part of the name.
            Find(f, "값 #2", "chkValue")
            Assert.Equal("컴퓨터\HKEY_USERS\.DEFAULT\Software", f.tvLeft.SelectedNode.FullPath)
            Assert.Equal("새 값 #2", f.lvEx.SelectedItems(0).Text)
            ' Without chkAll, part of the data is enough, so needle matches 새 값 #1 and then, with
            ' Find Next, 새 값 #2.
            Find(f, "needle", "chkData")
            Assert.Equal("새 값 #1", f.lvEx.SelectedItems(0).Text)
            f.mnuEditFindNext.PerformClick()
            Assert.Equal("새 값 #2", f.lvEx.SelectedItems(0).Text)
            ' With chkAll, needles no longer matches, so only 새 값 #1 is found and the next search
            ' ends.
            Find(f, "needle", "chkData", "chkAll")
            Assert.Equal("새 값 #1", f.lvEx.SelectedItems(0).Text)
            Assert.Equal("레지스트리에서 검색을 마쳤습니다.", MsgAnswer(Sub() f.mnuEditFindNext.PerformClick()))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim f = Start()
        Dim vMdi = Reg.My.MyProject.Forms.mdiMain
        Try
            ' mnuFileClose ends the whole program and not only frmMain; the pump gives the close
            ' time to reach mdiMain.
            f.mnuFileClose.PerformClick()
            Pump(1500)
            Assert.True(vMdi.IsDisposed)
        Finally
            ' Accessing the default instance after it was disposed makes a new one, which this
            ' disposes at once.
            vMdi.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub FindRefusesWhileNoTargetIsTicked()
        Dim f = Start()
        Try
            Modal(Sub() f.mnuEditFind.PerformClick(),
                  Sub(d)
                      Dim vNext = Ctl(d, "btnNext")
                      ' chkAll is left as it is; with the three target boxes unticked, btnNext is
                      ' disabled until any one of them is ticked again.
                      For Each vName In {"chkKey", "chkValue", "chkData"}
                          DirectCast(Ctl(d, vName), CheckBox).Checked = False
                      Next
                      Assert.False(vNext.Enabled)
                      DirectCast(Ctl(d, "chkData"), CheckBox).Checked = True
                      Assert.True(vNext.Enabled)
                      ' Cancel closes the dialog without searching.
                      DirectCast(Ctl(d, "btnCancel"), Button).PerformClick()
                  End Sub)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub EscAnUnchangedOrAnEmptiedNameKeepsTheKeyAndTheValue()
        Dim f = Start()
        Try
            Dim vKey = SelectKey(f, "HKEY_CURRENT_USER\Console")
            f.mnuEditNewType1.PerformClick()
            ' A Nothing label is an unchanged edit, so it is not cancelled and the value keeps its
            ' name.
            Assert.False(RenameValue(f, "새 값 #1", Nothing))
            Assert.Equal("Console", RenameKey(f, vKey, Nothing))
            ' An emptied name is refused for a value and for a key alike, and both keep their
            ' names.
            Assert.True(RenameValue(f, "새 값 #1", ""))
            Assert.Equal("Console", RenameKey(f, vKey, ""))
            ' Selecting away and back shows the stored list after the refused renames.
            SelectKey(f, "HKEY_CURRENT_USER\Network")
            SelectKey(f, "HKEY_CURRENT_USER\Console")
            Assert.Equal({"(기본값)", "새 값 #1"}, Names(f))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub FindNextAfterTheEndMessageFindsNothingMore()
        Dim f = Start()
        Try
            Find(f, "Run", "chkKey")
            ' The second Run is found, then the end message. After it, Find Next from HKEY_USERS
            ' leaves the selection where it is instead of starting over.
            f.mnuEditFindNext.PerformClick()
            MsgAnswer(Sub() f.mnuEditFindNext.PerformClick())
            Dim vRoot = SelectKey(f, "HKEY_USERS")
            f.mnuEditFindNext.PerformClick()
            Assert.Same(vRoot, f.tvLeft.SelectedNode)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub EditorsKeepTheListFormatAndCancelChangesNothing()
        Dim f = Start()
        Try
            SelectKey(f, "HKEY_CURRENT_USER\Network")
            ' On this key the two clicks make 새 값 #1 binary and 새 값 #2 a DWORD.
            f.mnuEditNewType2.PerformClick()
            f.mnuEditNewType3.PerformClick()
            ClickValue(f, "새 값 #2")
            Modal(Sub() f.mnuEditEdit.PerformClick(),
                  Sub(d)
                      Ctl(d, "txtData").Text = "5"
                      ' Cancel after typing 5 leaves the DWORD at 0.
                      DirectCast(Ctl(d, "btnCancel"), Button).PerformClick()
                  End Sub)
            Assert.Equal("0x00000000 (0)", Data(f, "새 값 #2"))
            Modal(Sub() f.mnuEditEdit.PerformClick(),
                  Sub(d)
                      Ctl(d, "txtData").Text = "ff"
                      ' Switching to decimal converts the shown text, so hex ff becomes 255. The
                      ' next input, 4294967295, is then read as decimal, the largest DWORD, and
                      ' shown as 0xffffffff.
                      DirectCast(Ctl(d, "rdoDec"), RadioButton).Checked = True
                      Assert.Equal("255", Ctl(d, "txtData").Text)
                      Ctl(d, "txtData").Text = "4294967295"
                      DirectCast(Ctl(d, "btnOk"), Button).PerformClick()
                  End Sub)
            Assert.Equal("0xffffffff (4294967295)", Data(f, "새 값 #2"))

            ClickValue(f, "새 값 #1")
            ' An odd number of hex digits pads the last digit into its own byte, so abc becomes ab
            ' 0c.
            Edit(Sub() f.mnuEditEdit.PerformClick(), "abc")
            Assert.Equal("ab 0c", Data(f, "새 값 #1"))
            ' Empty input stores a zero-length binary value.
            Edit(Sub() f.mnuEditEdit.PerformClick(), "")
            Assert.Equal("(길이가 0인 이진값)", Data(f, "새 값 #1"))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub AHiveIsNeitherDeletedNorRenamedNorGivenNewKeys()
        Dim f = Start()
        Try
            Dim vHive = SelectKey(f, "HKEY_LOCAL_MACHINE")
            ' For a hive, delete and rename are disabled and New Key adds nothing, so
            ' HKEY_LOCAL_MACHINE keeps its five subkeys.
            Assert.False(f.mnuEditDel.Enabled)
            Assert.False(f.mnuEditRename.Enabled)
            f.mnuEditNewKey.PerformClick()
            Assert.Equal(5, vHive.Nodes.Count)
            SelectKey(f, "HKEY_LOCAL_MACHINE\SAM")
            ' One level below a hive, the key can be deleted again.
            Assert.True(f.mnuEditDel.Enabled)
        Finally
            Finish()
        End Try
    End Sub

End Class
