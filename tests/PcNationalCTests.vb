Imports Nat = pcNationalC

Public Class PcNationalCTests

    ''' <summary>
    ''' This is the comP1 entry for the US layout, written in the form language - layout.
    ''' </summary>
    Private Const US As String = "영어 (미국) - US"

    ' Starts as the program does: mdiMain shows frmMain.
    Private Function Start() As Nat.frmMain
        Nat.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return Nat.My.MyProject.Forms.frmMain
    End Function

    ' Opens 키보드 변경 (frmTab3P1); answer must close it.
    Private Sub Keyboard(ByVal vMain As Nat.frmMain, ByVal answer As Action(Of Nat.frmTab3P1))
        ' Tab index 2 holds the keyboard button.
        vMain.tabMain.SelectedIndex = 2
        Modal(Sub() vMain.btnP3Keyboard.PerformClick(), Sub(f) answer(DirectCast(f, Nat.frmTab3P1)))
    End Sub

    Private Function Leaf(ByVal k As Nat.frmTab3P1, ByVal lang As String, ByVal layout As String) As TreeNode
        ' The path goes from the language node to its first child, then to the layout by key. A
        ' missing language throws on the next member access, while a missing layout returns
        ' Nothing.
        Return k.tvP1.Nodes(lang).Nodes(0).Nodes(layout)
    End Function

    ' Selects a row of 고급 키 설정 and opens its key sequence dialog; answer must close it.
    Private Sub HotKey(ByVal k As Nat.frmTab3P1, ByVal row As Integer, ByVal answer As Action(Of Form))
        ' Tab 2 of the keyboard dialog is 고급 키 설정.
        k.tabMain.SelectedIndex = 2
        ' Clearing first leaves only the chosen row selected, so btnP3Change acts on that row.
        k.dgP3.ClearSelection()
        k.dgP3.Rows(row).Selected = True
        Modal(Sub() k.btnP3Change.PerformClick(), answer)
    End Sub

    Private Function Row(ByVal k As Nat.frmTab3P1, ByVal key As String) As Integer
        ' First throws when no row has that key.
        Return k.dgP3.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("colKey").Value) = key).Index
    End Function

    <Fact>
    Public Sub ChoosingAFormatRefillsDateAndTimeFormatsWithSamples()
        Try
            Dim vMain = Start()
            Dim vCulture As New CultureInfo("de-DE")
            ' Picking a format by its display name refills the date and weekday lists from that
            ' culture.
            vMain.comP1Country.SelectedItem = vCulture.DisplayName
            ' The short date list holds the culture's "d" patterns in order, and the weekday list
            ' holds its DayNames starting at Sunday.
            Assert.Equal(vCulture.DateTimeFormat.GetAllDateTimePatterns("d"c), vMain.comP1Date1.Items.Cast(Of String)())
            Assert.Equal(vCulture.DateTimeFormat.DayNames, vMain.comP1Week.Items.Cast(Of String)())
            ' The sample label shows the current time formatted with the selected comP1Date2
            ' pattern in that culture.
            Assert.Equal(Now.ToString(CStr(vMain.comP1Date2.SelectedItem), vCulture), vMain.lblP1Date2.Text)
        Finally
            Nat.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SystemLocaleChangeShowsTheChosenLocale()
        Try
            Dim vMain = Start()
            Dim vName As String = New CultureInfo("ja-JP").DisplayName
            vMain.tabMain.SelectedIndex = 3
            ' frmTab4Change chooses a locale by display name, and 확인 copies it into lblP4Location.
            Modal(Sub() vMain.btnP4Change.PerformClick(),
                  Sub(f)
                      Dim d = DirectCast(f, Nat.frmTab4Change)
                      d.comCountry.SelectedItem = vName
                      d.btnOk.PerformClick()
                  End Sub)
            Assert.Equal(vName, vMain.lblP4Location.Text)
            Modal(Sub() vMain.btnP4Change.PerformClick(),
                  Sub(f)
                      Dim d = DirectCast(f, Nat.frmTab4Change)
                      Assert.Equal(vName, d.comCountry.SelectedItem)
                      ' The dialog reopens on the saved choice. Moving to index 0 and then
                      ' cancelling leaves the label unchanged.
                      d.comCountry.SelectedIndex = 0
                      d.btnCancel.PerformClick()
                  End Sub)
            Assert.Equal(vName, vMain.lblP4Location.Text)
        Finally
            Nat.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DefaultInputLanguageIsSavedAndShownOnReopen()
        Try
            Dim vMain = Start()
            Keyboard(vMain, Sub(k)
                                ' Picking the US layout as the default and confirming writes it
                                ' into pQValue.
                                k.comP1.SelectedItem = US
                                k.btnOk.PerformClick()
                            End Sub)
            ' pQValue is a string array, so this looks for one entry equal to the whole string.
            ' The fields are separated by Chr(17) and name the language and layout. The entry ends
            ' in Chr(17) with nothing after it, which is where the properties test finds a
            ' layout's tag.
            Assert.Contains("키보드및언어" & Chr(17) & "일반" & Chr(17) & "1" & Chr(17) & "영어 (미국)" & Chr(17) & "키보드" & Chr(17) & "US" & Chr(17) & "(없음)" & Chr(17), Nat.modName.pQValue)
            Dim vShown As Object = Nothing
            Keyboard(vMain, Sub(k)
                                ' Reopening reads the default back from what was saved.
                                vShown = k.comP1.SelectedItem
                                k.btnCancel.PerformClick()
                            End Sub)
            Assert.Equal(US, vShown)
        Finally
            Nat.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AddLanguageAddsItsLayoutEverywhereAndOkKeepsIt()
        Try
            Dim vMain = Start()
            Dim vLang As String = New CultureInfo("ja-JP").DisplayName
            Dim vItems As New List(Of String)
            Keyboard(vMain, Sub(k)
                                ' frmTab3P1P1 adds a language, chosen by display name, together
                                ' with one layout.
                                Modal(Sub() k.btnP1Add.PerformClick(),
                                      Sub(f)
                                          Dim d = DirectCast(f, Nat.frmTab3P1P1)
                                          d.comLang.SelectedItem = vLang
                                          d.comKey.SelectedItem = "US"
                                          d.btnOk.PerformClick()
                                      End Sub)
                                ' The new layout shows up in three places: a US leaf in the tree,
                                ' the last comP1 entry, and a 고급 키 설정 row whose value is (없음).
                                vItems.Add(Leaf(k, vLang, "US").Text)
                                vItems.Add(CStr(k.comP1.Items(k.comP1.Items.Count - 1)))
                                vItems.Add(CStr(k.dgP3.Rows(Row(k, vLang & " - US(으)로")).Cells("colValue").Value))
                                k.btnOk.PerformClick()
                            End Sub)
            Assert.Equal({"US", vLang & " - US", "(없음)"}, vItems)
            Dim vKept As Boolean
            Keyboard(vMain, Sub(k)
                                ' After 확인, a freshly opened dialog still lists the added language
                                ' both in comP1 and as a tree root.
                                vKept = k.comP1.Items.Contains(vLang & " - US") AndAlso k.tvP1.Nodes.ContainsKey(vLang)
                                k.btnCancel.PerformClick()
                            End Sub)
            Assert.True(vKept)
        Finally
            Nat.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub RemoveDropsTheLayoutAndOnlyTheDefaultIsKept()
        Try
            Dim vMain = Start()
            Dim vDefaultLocked, vRootLocked As Boolean
            Dim vGone As Boolean
            Keyboard(vMain, Sub(k)
                                ' The default layout and a language node both have delete
                                ' disabled.
                                k.tvP1.SelectedNode = Leaf(k, "한국어 (대한민국)", "Microsoft Office IME 2007")
                                vDefaultLocked = Not k.btnP1Del.Enabled
                                k.tvP1.SelectedNode = k.tvP1.Nodes("한국어 (대한민국)")
                                vRootLocked = Not k.btnP1Del.Enabled
                                k.tvP1.SelectedNode = Leaf(k, "영어 (미국)", "US")
                                ' Deleting the US layout removes the 영어 (미국) node, its comP1 entry
                                ' and its hot key row, which leaves three rows.
                                MsgAnswer(Sub() k.btnP1Del.PerformClick())
                                vGone = Not k.tvP1.Nodes.ContainsKey("영어 (미국)") AndAlso Not k.comP1.Items.Contains(US) AndAlso
                                        k.dgP3.Rows.Count = 3
                                k.btnOk.PerformClick()
                            End Sub)
            Assert.True(vDefaultLocked)
            Assert.True(vRootLocked)
            Assert.True(vGone)
            ' After 확인, no saved entry mentions that language.
            Assert.DoesNotContain(Nat.modName.pQValue, Function(v) v.Contains("영어 (미국)"))
        Finally
            Nat.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub PropertiesOpenTheKoreanOrTheOtherDialogAndKeepTheTag()
        Try
            Dim vMain = Start()
            Dim vTags As New List(Of String)
            Dim vReopened As Boolean
            Keyboard(vMain, Sub(k)
                                ' The Korean layout opens frmTab3P1P2B, while the US layout opens
                                ' frmTab3P1P2.
                                k.tvP1.SelectedNode = Leaf(k, "한국어 (대한민국)", "Microsoft 입력기")
                                Modal(Sub() k.btnP1Prop.PerformClick(),
                                      Sub(f)
                                          Dim d = DirectCast(f, Nat.frmTab3P1P2B)
                                          d.rdoKey2.Checked = True
                                          d.btnOk.PerformClick()
                                      End Sub)
                                ' The dialog's choice is written into the node's Tag as a
                                ' |-separated list. It has five fields for the Korean dialog and
                                ' three for the US one, where rdoKey3 gives 0|0|1.
                                vTags.Add(CStr(k.tvP1.SelectedNode.Tag))
                                k.tvP1.SelectedNode = Leaf(k, "영어 (미국)", "US")
                                Modal(Sub() k.btnP1Prop.PerformClick(),
                                      Sub(f)
                                          Dim d = DirectCast(f, Nat.frmTab3P1P2)
                                          d.rdoKey3.Checked = True
                                          d.btnOk.PerformClick()
                                      End Sub)
                                vTags.Add(CStr(k.tvP1.SelectedNode.Tag))
                                Modal(Sub() k.btnP1Prop.PerformClick(),
                                      Sub(f)
                                          Dim d = DirectCast(f, Nat.frmTab3P1P2)
                                          d.rdoKey2.Checked = True
                                          ' 취소 leaves the Tag as it was, even though rdoKey2 was
                                          ' checked.
                                          d.btnCancel.PerformClick()
                                      End Sub)
                                vTags.Add(CStr(k.tvP1.SelectedNode.Tag))
                                Modal(Sub() k.btnP1Prop.PerformClick(),
                                      Sub(f)
                                          Dim d = DirectCast(f, Nat.frmTab3P1P2)
                                          ' Reopening restores rdoKey3 from the Tag and titles the
                                          ' dialog with the comP1 form of the layout.
                                          vReopened = d.rdoKey3.Checked AndAlso d.lblTitle.Text = US
                                          d.btnCancel.PerformClick()
                                      End Sub)
                                k.btnOk.PerformClick()
                            End Sub)
            Assert.Equal({"0|1|0|1|0", "0|0|1", "0|0|1"}, vTags)
            Assert.True(vReopened)
            ' On 확인, the Tag is saved as the last Chr(17)-separated field of the layout's entry.
            Assert.Contains(Nat.modName.pQValue, Function(v) v.EndsWith(Chr(17) & "US" & Chr(17) & "(없음)" & Chr(17) & "0|0|1"))
        Finally
            Nat.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub LanguageBarCapsLockAndHotKeysAreSavedAndShownOnReopen()
        Try
            Dim vMain = Start()
            Keyboard(vMain, Sub(k)
                                ' rdoP23, chkP26 and rdoP32 are set here; chkP25 is asserted
                                ' checked on reopen without this test touching it.
                                k.rdoP23.Checked = True
                                k.chkP26.Checked = True
                                k.rdoP32.Checked = True
                                ' Row 0 opens frmTab3P1P3B, while a layout's row opens
                                ' frmTab3P1P3. Choosing rdoL2 there reads back as Ctrl+Shift.
                                HotKey(k, 0, Sub(f)
                                                 Dim d = DirectCast(f, Nat.frmTab3P1P3B)
                                                 d.rdoL2.Checked = True
                                                 d.btnOk.PerformClick()
                                             End Sub)
                                HotKey(k, Row(k, US & "(으)로"), Sub(f)
                                                                     Dim d = DirectCast(f, Nat.frmTab3P1P3)
                                                                     d.chkUse.Checked = True
                                                                     ' comKey index 1 with the value 5 is written to the
                                                                     ' row as Ctrl+Shift+5.
                                                                     d.comKey.SelectedIndex = 1
                                                                     d.comValue.SelectedItem = "5"
                                                                     d.btnOk.PerformClick()
                                                                 End Sub)
                                k.btnOk.PerformClick()
                            End Sub)
            Dim vShown As New List(Of Object)
            Keyboard(vMain, Sub(k)
                                vShown.AddRange({k.rdoP23.Checked, k.chkP26.Checked, k.chkP25.Checked, k.rdoP32.Checked,
                                                 k.dgP3.Rows(0).Cells("colValue").Value,
                                                 k.dgP3.Rows(Row(k, US & "(으)로")).Cells("colValue").Value})
                                k.btnCancel.PerformClick()
                            End Sub)
            ' All six values survive 확인 and a reopen of the keyboard dialog.
            Assert.Equal(New Object() {True, True, True, True, "Ctrl+Shift", "Ctrl+Shift+5"}, vShown)
        Finally
            Nat.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OkAndCancelEndTheProgram()
        For Each vOk As Boolean In {True, False}
            Dim vMain = Start()
            ' The parent is read after Start, which has just shown that same instance.
            Dim vMdi = Nat.My.MyProject.Forms.mdiMain
            ' Here too, 확인 and 취소 end the program without a question.
            If vOk Then vMain.btnOk.PerformClick() Else vMain.btnCancel.PerformClick()
            Pump(1500)
            Assert.True(vMdi.IsDisposed)
        Next
    End Sub

    ' The slip mended in frmTab3P1P3: a left Alt+Shift sequence comes back (after another row's), "(없음)" turns it off.
    <Fact>
    Public Sub HotKeyDialogReadsBackWhatItWrote()
        Try
            Dim vMain = Start()
            Dim vRead As New List(Of Object)
            Keyboard(vMain, Sub(k)
                                Dim r As Integer = Row(k, US & "(으)로")
                                HotKey(k, r, Sub(f)
                                                 Dim d = DirectCast(f, Nat.frmTab3P1P3)
                                                 d.chkUse.Checked = True
                                                 ' comKey index 2 reads back as 왼쪽 Alt+Shift, and the
                                                 ' row shows it followed by the chosen digit.
                                                 d.comKey.SelectedIndex = 2
                                                 d.comValue.SelectedItem = "7"
                                                 d.btnOk.PerformClick()
                                             End Sub)
                                vRead.Add(k.dgP3.Rows(r).Cells("colValue").Value)
                                ' Writing row 1 in between makes the next dialog for row r read
                                ' r's own value, not the last one written.
                                HotKey(k, 1, Sub(f)
                                                 Dim d = DirectCast(f, Nat.frmTab3P1P3)
                                                 d.chkUse.Checked = True
                                                 d.comKey.SelectedIndex = 0
                                                 d.comValue.SelectedItem = "1"
                                                 d.btnOk.PerformClick()
                                             End Sub)
                                HotKey(k, r, Sub(f)
                                                 Dim d = DirectCast(f, Nat.frmTab3P1P3)
                                                 vRead.AddRange({d.comKey.SelectedIndex, d.comValue.SelectedItem})
                                                 ' Unchecking chkUse and confirming clears the
                                                 ' sequence. When reopened, the box stays clear,
                                                 ' groupSQ is disabled, and the row shows (없음).
                                                 d.chkUse.Checked = False
                                                 d.btnOk.PerformClick()
                                             End Sub)
                                HotKey(k, r, Sub(f)
                                                 Dim d = DirectCast(f, Nat.frmTab3P1P3)
                                                 vRead.AddRange({d.chkUse.Checked, d.groupSQ.Enabled})
                                                 d.btnCancel.PerformClick()
                                             End Sub)
                                vRead.Add(k.dgP3.Rows(r).Cells("colValue").Value)
                                k.btnCancel.PerformClick()
                            End Sub)
            Assert.Equal(New Object() {"왼쪽 Alt+Shift+7", 2, "7", False, False, "(없음)"}, vRead)
        Finally
            Nat.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CancelLeavesTheSavedSettingsAsTheyWere()
        Try
            Dim vMain = Start()
            ' The array reference is kept so that Assert.Same below can require 취소 to leave
            ' pQValue as the very same array, not a rebuilt copy.
            Dim vBefore As String() = Nat.modName.pQValue
            Keyboard(vMain, Sub(k)
                                k.comP1.SelectedItem = US
                                k.rdoP21.Checked = True
                                k.btnCancel.PerformClick()
                            End Sub)
            Assert.Same(vBefore, Nat.modName.pQValue)
            Dim vShown As Object = Nothing
            Keyboard(vMain, Sub(k)
                                vShown = k.comP1.SelectedItem
                                k.btnCancel.PerformClick()
                            End Sub)
            ' Reopening shows the Korean IME 2007 layout as the default, not the US layout picked
            ' before 취소.
            Assert.Equal("한국어 (대한민국) - Microsoft Office IME 2007", vShown)
        Finally
            Nat.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

End Class
