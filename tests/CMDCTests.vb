Imports Cmd = CMDC

Public Class CMDCTests

    ''' <summary>
    ''' Shows the main window and pumps messages so its startup runs. The tests then drive the
    ''' default frmMain instance.
    ''' </summary>
    Private Function Start() As Cmd.frmMain
        Cmd.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return Cmd.My.MyProject.Forms.frmMain
    End Function

    ' The key goes up in the input box, as when the user releases it.
    Private Sub Key(ByVal vMain As Cmd.frmMain, ByVal vKey As Keys)
        ' Only KeyUp is raised, with no KeyDown or KeyPress before it, and the text box's contents
        ' are left untouched.
        Raise(vMain.txtInput, "KeyUp", New KeyEventArgs(vKey))
    End Sub

    ' Types a line and presses Enter; returns what the console shows.
    Private Function Run(ByVal vMain As Cmd.frmMain, ByVal vLine As String) As String
        ' The whole console text is returned, so callers check its latest part with Contains or
        ' EndsWith.
        vMain.txtInput.Text = vLine
        Key(vMain, Keys.Enter)
        Return vMain.txtCMD.Text
    End Function

    <Fact>
    Public Sub KnownCommandPrintsItsResultOtherwiseFailOrUnknown()
        Try
            Dim vMain = Start()
            Assert.Contains("C:\>ipconfig /all" & vbCrLf & "Windows IP 구성" & vbCrLf, Run(vMain, "ipconfig /all"))
            Assert.Contains("C:\>ipconfig /xyz" & vbCrLf & "오류: 인식할 수 없거나 불완전한 명령줄입니다.", Run(vMain, "ipconfig /xyz"))
            Assert.Contains("C:\>dirx" & vbCrLf & "'dirx'은(는) 내부 또는 외부 명령", Run(vMain, "dirx"))
            ' An empty line still echoes the prompt and moves on to a fresh prompt at the end.
            Assert.EndsWith("C:\>" & vbCrLf & vbCrLf & vbCrLf & "C:\>", Run(vMain, ""))
        Finally
            ' Disposing in Finally lets the next test start from a new main window even when an
            ' assertion fails.
            Cmd.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ClsClearsTheScreenAndExitEndsTheProgram()
        Try
            Dim vMain = Start()
            Run(vMain, "ipconfig")
            ' After cls, only a line break and the prompt remain, even though ipconfig printed
            ' output just before.
            Assert.Equal(vbCrLf & "C:\>", Run(vMain, "cls"))
            ' The parent is taken before exit, because it is disposed afterwards.
            Dim vMdi = vMain.MdiParent
            Run(vMain, "exit")
            ' Waits 1500 ms so the exit can finish before the check.
            Pump(1500)
            Assert.True(vMdi.IsDisposed)
        Finally
            Cmd.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub UpDownRecallCommandsAndArrowsMoveTheCursor()
        Try
            Dim vMain = Start()
            Run(vMain, "ipconfig")
            Key(vMain, Keys.Up)
            Assert.Equal("ipconfig", vMain.txtInput.Text)
            Run(vMain, "dirx")
            Run(vMain, "net use z: \\pc01\data")
            ' Up walks from the newest command to the oldest.
            Key(vMain, Keys.Up)
            Assert.Equal("net use z: \\pc01\data", vMain.txtInput.Text)
            Key(vMain, Keys.Up)
            Assert.Equal("dirx", vMain.txtInput.Text)
            Key(vMain, Keys.Up)
            Assert.Equal("ipconfig", vMain.txtInput.Text)
            ' From the oldest entry, Down moves one step newer.
            Key(vMain, Keys.Down)
            Assert.Equal("dirx", vMain.txtInput.Text)
            ' The recalled text is also shown after the prompt in the console.
            Assert.EndsWith("C:\>dirx", vMain.txtCMD.Text)

            Key(vMain, Keys.End)
            Dim vEnd = vMain.picCusor.Location
            ' The raised Left event places picCusor from SelectionStart as it stands. Caret 2 in
            ' "dirx" lies between the Home and End positions.
            vMain.txtInput.SelectionStart = 2
            Key(vMain, Keys.Left)
            Dim vMid = vMain.picCusor.Location
            Key(vMain, Keys.Home)
            Dim vHome = vMain.picCusor.Location
            ' All three positions share one row, and X grows with the caret.
            Assert.True(vHome.X < vMid.X AndAlso vMid.X < vEnd.X)
            Assert.Equal(vHome.Y, vEnd.Y)
            ' Caret 4 is the end of the four-letter "dirx", so Right must land where End did.
            vMain.txtInput.SelectionStart = 4
            Key(vMain, Keys.Right)
            Assert.Equal(vEnd, vMain.picCusor.Location)
        Finally
            Cmd.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    ' A row whose options and source match but whose destination differs gives its fails text, as
    ' one whose source differs does; @@, @# and #time are filled in, the file's escapes decoded.
    <Fact>
    Public Sub FailsTextAndFilledInResults()
        Try
            Dim vMain = Start()
            ' The options match but pc02 is not the expected source, so the failure text appears.
            ' The next line, with pc01, succeeds.
            Assert.Contains("C:\>net use z: \\pc02\data" & vbCrLf & "시스템 오류 53", Run(vMain, "net use z: \\pc02\data"))
            Assert.Contains("C:\>net use z: \\pc01\data" & vbCrLf & "명령을 잘 실행했습니다.", Run(vMain, "net use z: \\pc01\data"))
            ' Sharing from d: instead of c: gives the usage text.
            Dim vText = Run(vMain, "net share data=d:\data")
            Assert.Contains("[/GRANT:user,[READ", vText)
            Assert.Contains("[/REMARK:""text""]", vText)
            Assert.Contains(vbCrLf & "data이(가) 공유되었습니다.", Run(vMain, "net share data=c:\data"))
            ' The uppercase command still matches, and the current date is filled in using the
            ' long-date format.
            Assert.Contains("\\pc01의 현재 시간은 " & Now.ToString("D"), Run(vMain, "NET TIME \\PC01"))
        Finally
            Cmd.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

End Class
