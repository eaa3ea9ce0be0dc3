Imports Dsp = pcDisplayC

Public Class PcDisplayCTests

    Private Const Mon As String = "NVIDIA GeForce 9500 GT의 플러그 앤 플레이 모니터"

    ''' <summary>
    ''' Showing mdiMain is enough to bring up frmMain as its MDI child, and the default instance is
    ''' returned through My.MyProject.Forms.
    ''' </summary>
    Private Function Start() As Dsp.frmMain
        Dsp.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return Dsp.My.MyProject.Forms.frmMain
    End Function

    ' Starts and presses 감지, which lists both monitors.
    Private Function Detected() As Dsp.frmMain
        Dim vMain = Start()
        vMain.btnMonSeek.PerformClick()
        Pump()
        Return vMain
    End Function

    ''' <summary>
    ''' Every test calls this in Finally, so a failed assertion still disposes mdiMain. A disposed
    ''' default instance is replaced on the next My.MyProject.Forms access, so the next Start gets
    ''' new forms rather than disposed ones.
    ''' </summary>
    Private Sub Finish()
        Dsp.My.MyProject.Forms.mdiMain.Dispose()
    End Sub

    ' Raises a protected On<Event> of a control, as the user's mouse does.
    Private Sub Raise(ByVal vControl As Control, ByVal vEvent As String, ByVal vArgs As EventArgs)
        ' Each raised event, and so each Mouse call, is followed by Pump(50) before the test reads
        ' the result.
        Ui.Raise(vControl, vEvent, vArgs)
        Pump(50)
    End Sub

    Private Sub Mouse(ByVal vPic As PictureBox, ByVal vEvent As String, ByVal vX As Integer)
        ' The event uses the left button, one click, the given x and a fixed y of 20, all in the
        ' picture's own coordinates.
        Raise(vPic, vEvent, New MouseEventArgs(MouseButtons.Left, 1, vX, 20, 0))
    End Sub

    ' Opens 고급 설정 and hands frmDisplayProp to answer, which must close it.
    Private Sub Advanced(ByVal vMain As Dsp.frmMain, ByVal answer As Action(Of Dsp.frmDisplayProp))
        ' The dialog is opened by raising LinkClicked for the label's first link, as a click on
        ' the link text does. The CType throws if Modal hands over any form other than
        ' frmDisplayProp.
        Modal(Sub() Raise(vMain.ilblProp, "LinkClicked", New LinkLabelLinkClickedEventArgs(vMain.ilblProp.Links(0))),
              Sub(f) answer(CType(f, Dsp.frmDisplayProp)))
    End Sub

    <Fact>
    Public Sub DetectFindsBothMonitorsInExtendMode()
        Try
            ' Before 감지 only one monitor is known: comName1 has one entry, and picMon2 and the
            ' multi-display combo are hidden.
            Dim vMain = Start()
            Assert.Same(Dsp.My.MyProject.Forms.mdiMain, vMain.MdiParent)
            Assert.Equal("화면 해상도", vMain.Text)
            Assert.Equal({"1. " & Mon}, vMain.comName1.Items.Cast(Of String)().ToArray())
            ' 163x102 is the picture size for the starting 1900x1200 resolution.
            Assert.Equal(New Size(163, 102), vMain.picMon1.Size)
            Assert.True(vMain.picMon1.Visible)
            Assert.False(vMain.picMon2.Visible)
            Assert.False(vMain.comMulti.Visible)
            Assert.True(vMain.lblPrimary.Visible)

            ' Detection adds the second monitor, sizes its picture the same way and selects 디스플레이
            ' 확장.
            vMain.btnMonSeek.PerformClick()
            Pump()
            Assert.Equal({"1. " & Mon, "2. " & Mon}, vMain.comName1.Items.Cast(Of String)().ToArray())
            Assert.True(vMain.picMon2.Visible)
            Assert.Equal(New Size(163, 102), vMain.picMon2.Size)
            Assert.True(vMain.comMulti.Visible)
            Assert.True(vMain.lblValue4.Visible)
            Assert.Equal("디스플레이 확장", vMain.comMulti.SelectedItem)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub ChooseADisplayItsResolutionAndOrientation()
        Try
            Dim vMain = Detected()
            ' Clicking a picture selects that monitor in comName1 and swaps its settings panel
            ' into panDis1's place.
            Raise(vMain.picMon2, "Click", EventArgs.Empty)
            Assert.Equal("2. " & Mon, vMain.comName1.SelectedItem)
            Assert.True(vMain.panDis2.Visible)
            Assert.False(vMain.panDis1.Visible)
            Assert.Equal(vMain.panDis1.Location, vMain.panDis2.Location)
            ' Setting SelectedItem raises the change handler at once, so the picture is resized
            ' before the next assertion. The sizes keep about the same 163:102 shape whatever the
            ' resolution, so 1280x1024 gives 122x76 rather than a 5:4 box.
            vMain.comSize2.SelectedItem = "1280x1024"
            Assert.Equal(New Size(122, 76), vMain.picMon2.Size)

            vMain.comName1.SelectedIndex = 0
            Pump()
            Assert.True(vMain.panDis1.Visible)
            Assert.False(vMain.panDis2.Visible)
            vMain.comSize1.SelectedItem = "1024x768"
            Assert.Equal(New Size(106, 66), vMain.picMon1.Size)
            ' 세로 swaps width and height, so 106x66 becomes 66x106, and monitor 2's picture stays
            ' as it was.
            vMain.comHV1.SelectedItem = "세로"
            Assert.Equal(New Size(66, 106), vMain.picMon1.Size)
            Assert.Equal(New Size(122, 76), vMain.picMon2.Size)
        Finally
            Finish()
        End Try
    End Sub

    ' Only 디스플레이 확장 lets the settings and the primary checkbox be edited; 복제 shows one picture.
    ' The checkbox makes the selected display primary; clearing it gives primary back to the other.
    <Fact>
    Public Sub MultiDisplayModesAndMakePrimary()
        Try
            Dim vMain = Detected()
            ' Index 0 shows one picture centred in panDisplay using integer division; a panel 400
            ' wide would put it at (400-163)\2 = 118.
            vMain.comMulti.SelectedIndex = 0
            Assert.False(vMain.picMon2.Visible)
            Assert.False(vMain.panDis1.Enabled)
            Assert.Equal((vMain.panDisplay.Width - 163) \ 2, vMain.picMon1.Left)
            ' Index 2 brings both pictures back but still locks panDis1. Index 1 is the only one
            ' of the three that unlocks it, and it is the one 감지 selects.
            vMain.comMulti.SelectedIndex = 2
            Assert.True(vMain.picMon2.Visible)
            Assert.False(vMain.panDis1.Enabled)
            vMain.comMulti.SelectedIndex = 1
            Assert.True(vMain.panDis1.Enabled)

            ' Monitor 2 is not primary, so it shows the checkbox instead of lblPrimary. Checking
            ' the box moves primary to 2; monitor 1 then shows an unchecked box, while 2 shows the
            ' label.
            vMain.comName1.SelectedIndex = 1
            Assert.True(vMain.chkPrimary.Visible)
            Assert.False(vMain.lblPrimary.Visible)
            vMain.chkPrimary.Checked = True
            vMain.comName1.SelectedIndex = 0
            Assert.True(vMain.chkPrimary.Visible)
            Assert.False(vMain.chkPrimary.Checked)
            vMain.comName1.SelectedIndex = 1
            Assert.True(vMain.lblPrimary.Visible)
            Assert.False(vMain.chkPrimary.Visible)

            ' Checking and then clearing the box on monitor 1 hands primary back to monitor 2,
            ' which shows the label again.
            vMain.comName1.SelectedIndex = 0
            vMain.chkPrimary.Checked = True
            vMain.chkPrimary.Checked = False
            vMain.comName1.SelectedIndex = 1
            Assert.True(vMain.lblPrimary.Visible)
        Finally
            Finish()
        End Try
    End Sub

    ' The selected monitor's picture follows the mouse; on release the pictures keep the new
    ' left/right order and snap back into line.
    <Fact>
    Public Sub DraggingAMonitorReordersThem()
        Try
            Dim vMain = Detected()
            ' After detection, monitor 2's picture sits to the left of monitor 1's.
            Dim vLeft = vMain.picMon2.Left
            Assert.True(vMain.picMon1.Left > vLeft)
            Dim vWas = vMain.picMon1.Left
            ' The picture moves by the mouse's x change from the MouseDown point. Down at 20 and
            ' moved to -230 means Left drops by 250.
            Mouse(vMain.picMon1, "MouseDown", 20)
            Mouse(vMain.picMon1, "MouseMove", 20 - 250)
            Assert.Equal(vWas - 250, vMain.picMon1.Left)
            ' On release, monitor 1 takes the left slot monitor 2 had, monitor 2 moves to its
            ' right, and both share one Top.
            Mouse(vMain.picMon1, "MouseUp", 20)
            Assert.Equal(vLeft, vMain.picMon1.Left)
            Assert.True(vMain.picMon2.Left > vMain.picMon1.Left)
            Assert.Equal(vMain.picMon1.Top, vMain.picMon2.Top)
            ' With the button released, moving the mouse no longer drags the picture.
            Mouse(vMain.picMon1, "MouseMove", 300)
            Assert.Equal(vLeft, vMain.picMon1.Left)

            ' Monitor 2 must be selected first or its picture would not follow. Dragged left past
            ' monitor 1, it takes back the left slot.
            vMain.comName1.SelectedIndex = 1
            Mouse(vMain.picMon2, "MouseDown", 20)
            Mouse(vMain.picMon2, "MouseMove", 20 - 250)
            Mouse(vMain.picMon2, "MouseUp", 20)
            Assert.Equal(vLeft, vMain.picMon2.Left)
        Finally
            Finish()
        End Try
    End Sub

    ' 모든 모드 표시 sets rate and colour in the dialog; 확인 applies its resolution to the page, and
    ' the dialog opens again with what was applied.
    <Fact>
    Public Sub AdvancedSettingsApplyRateColourAndModeToThePage()
        Try
            Dim vMain = Detected()
            ' vSeen records what each dialog shows in order, so one assertion checks the whole
            ' sequence.
            Dim vSeen As New List(Of Object)
            Advanced(vMain, Sub(d)
                                ' This records the title, then the refresh rate and colour shown
                                ' before any mode is picked.
                                vSeen.AddRange({d.Text, d.comMonitor.SelectedItem, d.comMonColor.SelectedItem})
                                Modal(Sub() d.btnSizeMode.PerformClick(),
                                      Sub(f)
                                          Dim vList = CType(f, Dsp.frmDisplayPropList)
                                          ' The mode list has 54 entries and opens on the current
                                          ' mode. Each entry is written as resolution, colour and
                                          ' rate separated by commas.
                                          vSeen.AddRange({vList.lstList.Items.Count, vList.lstList.SelectedItem})
                                          ' Confirming this entry puts its 60Hz and 하이 컬러(16비트)
                                          ' into the dialog's two combos. Its 1680x1050 reaches
                                          ' comSize1 only after the dialog's own 확인.
                                          vList.lstList.SelectedItem = "1680x1050,하이 컬러(16비트),60Hz"
                                          vList.btnOk.PerformClick()
                                      End Sub)
                                vSeen.AddRange({d.comMonitor.SelectedItem, d.comMonColor.SelectedItem})
                                d.btnOk.PerformClick()
                            End Sub)
            Assert.Equal({Mon & " 및 NVIDIA GeForce 9500 GT 속성", "59Hz", "트루 컬러(32비트)",
                          54, "1900x1200,트루 컬러(32비트),59Hz", "60Hz", "하이 컬러(16비트)"}, vSeen.ToArray())
            Assert.Equal("1680x1050", vMain.comSize1.SelectedItem)
            ' 1680x1050 gives a 155x97 picture, about the same shape as 163x102.
            Assert.Equal(New Size(155, 97), vMain.picMon1.Size)

            vSeen.Clear()
            ' Reopening shows the rate and colour applied last time instead of the starting 59Hz
            ' and 32-bit colour.
            Advanced(vMain, Sub(d)
                                vSeen.AddRange({d.comMonitor.SelectedItem, d.comMonColor.SelectedItem})
                                d.btnCancel.PerformClick()
                            End Sub)
            Assert.Equal({"60Hz", "하이 컬러(16비트)"}, vSeen.ToArray())
        Finally
            Finish()
        End Try
    End Sub

    ' Without a confirmed mode the resolution stays; the second monitor's dialog sets its own size.
    <Fact>
    Public Sub AdvancedSettingsTakeAResolutionOnlyFromAConfirmedMode()
        Try
            Dim vMain = Detected()
            ' Index 1 aims the dialog at monitor 2.
            vMain.comName1.SelectedIndex = 1
            Dim vRate As Object = Nothing
            Advanced(vMain, Sub(d)
                                Modal(Sub() d.btnSizeMode.PerformClick(),
                                      Sub(f)
                                          Dim vList = CType(f, Dsp.frmDisplayPropList)
                                          vList.lstList.SelectedItem = "800x600,256색,60Hz"
                                          ' Cancelling the list leaves the rate at 59Hz, and a
                                          ' colour set directly in the dialog changes no
                                          ' resolution, even after 확인.
                                          vList.btnCancel.PerformClick()
                                      End Sub)
                                vRate = d.comMonitor.SelectedItem
                                d.comMonColor.SelectedItem = "256색"
                                d.btnOk.PerformClick()
                            End Sub)
            Assert.Equal("59Hz", vRate)
            Assert.Equal("1900x1200", vMain.comSize2.SelectedItem)

            Advanced(vMain, Sub(d)
                                ' The dialog reopens with the 256색 chosen before the previous 확인.
                                vRate = d.comMonColor.SelectedItem
                                Modal(Sub() d.btnSizeMode.PerformClick(),
                                      Sub(f)
                                          Dim vList = CType(f, Dsp.frmDisplayPropList)
                                          vList.lstList.SelectedItem = "800x600,256색,60Hz"
                                          vList.btnOk.PerformClick()
                                      End Sub)
                                ' A confirmed mode followed by the dialog's 취소 is dropped, so
                                ' comSize2 keeps 1900x1200.
                                d.btnCancel.PerformClick()
                            End Sub)
            Assert.Equal("256색", vRate)
            Assert.Equal("1900x1200", vMain.comSize2.SelectedItem)

            Advanced(vMain, Sub(d)
                                Modal(Sub() d.btnSizeMode.PerformClick(),
                                      Sub(f)
                                          Dim vList = CType(f, Dsp.frmDisplayPropList)
                                          vList.lstList.SelectedItem = "800x600,256색,60Hz"
                                          vList.btnOk.PerformClick()
                                      End Sub)
                                d.btnOk.PerformClick()
                            End Sub)
            ' Only a confirmed mode followed by 확인 changes the resolution, and only for the
            ' monitor selected in comName1.
            Assert.Equal("800x600", vMain.comSize2.SelectedItem)
            Assert.Equal("1900x1200", vMain.comSize1.SelectedItem)
        Finally
            Finish()
        End Try
    End Sub

    ' 확인 answered 아니요 keeps the page with the settings saved: 감지 brings back the saved ones, not
    ' those changed after. 취소 answered 아니요 keeps the page too.
    <Fact>
    Public Sub OkSavesWhatDetectionBringsBack()
        Try
            Dim vMain = Detected()
            ' These two changes are the ones the 확인 below saves.
            vMain.comSize1.SelectedItem = "1280x1024"
            vMain.comHV2.SelectedItem = "세로"
            ' MsgAnswer answers the prompt with 아니요 and returns its text; the text itself says the
            ' settings were saved.
            Assert.Equal("현재 설정값이 저장 되었습니다. 현재 문제를 종료 하시겠습니까?",
                         MsgAnswer(Sub() vMain.btnOk.PerformClick(), DialogResult.No))
            ' These values are changed after saving and then abandoned. 취소 answered 아니요 must leave
            ' the form open, which is checked after Pump.
            vMain.comSize1.SelectedItem = "800x600"
            vMain.comHV2.SelectedItem = "가로"
            Assert.Equal("현재 문제를 취소 하시겠습니까?", MsgAnswer(Sub() vMain.btnCancel.PerformClick(), DialogResult.No))
            Pump()
            Assert.False(vMain.IsDisposed)
            ' 감지 reloads the saved settings: 1280x1024 for monitor 1 and 세로 for monitor 2. Monitor
            ' 2's untouched 1900x1200 picture turns from 163x102 into 102x163.
            vMain.btnMonSeek.PerformClick()
            Assert.Equal("1280x1024", vMain.comSize1.SelectedItem)
            Assert.Equal("세로", vMain.comHV2.SelectedItem)
            Assert.Equal(New Size(102, 163), vMain.picMon2.Size)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub OkCancelAndClosingEndTheProgram()
        ' There are three ways out: 확인 answered 예, 취소 answered 예, and closing the form directly.
        Dim vEnd() As Action(Of Dsp.frmMain) = {
            Sub(f) MsgAnswer(Sub() f.btnOk.PerformClick(), DialogResult.Yes),
            Sub(f) MsgAnswer(Sub() f.btnCancel.PerformClick(), DialogResult.Yes),
            Sub(f) f.Close()}
        Try
            For Each vWay In vEnd
                ' Each pass starts on new forms, because the previous pass disposed mdiMain.
                Dim vMain = Start()
                ' The parent is captured before closing, because reading
                ' My.MyProject.Forms.mdiMain afterwards would return a new instance instead of the
                ' disposed one.
                Dim vMdi = vMain.MdiParent
                vWay(vMain)
                Pump(1500)
                ' Both frmMain and its MDI parent must be disposed, so each way ends the whole
                ' program, not just the page.
                Assert.True(vMain.IsDisposed)
                Assert.True(vMdi.IsDisposed)
            Next
        Finally
            Finish()
        End Try
    End Sub

End Class
