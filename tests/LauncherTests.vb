Imports Launcher = qualaNia

''' <summary>
''' Each test builds its own frmMain rather than a default instance and disposes it, so the tests
''' share no launcher state.
''' </summary>
Public Class LauncherTests

    Private Function OpenLauncher() As Launcher.frmMain
        Dim vForm As New Launcher.frmMain
        vForm.Show()
        Pump()
        Return vForm
    End Function

    <Fact>
    Public Sub ListsTheTwentyProgramsAndFiltersByTrack()
        Dim vForm = OpenLauncher()
        Try
            ' Each item's Tag holds a program's executable base name, used both for the filter
            ' checks and for finding the .exe.
            Assert.Equal(20, vForm.lvMain.Items.Count)
            Dim vAll As New List(Of String)(vForm.lvMain.Items.Cast(Of ListViewItem)().Select(Function(i) CStr(i.Tag)))
            Assert.Contains("pcNetworkC", vAll)
            ' Every program the list names stands beside the launcher, so 에뮬레이터 실행 finds it.
            Dim vFolder As String = IO.Path.GetDirectoryName(GetType(Launcher.frmMain).Assembly.Location)
            Assert.Empty(vAll.Where(Function(n) Not IO.File.Exists(IO.Path.Combine(vFolder, n & ".exe"))))

            ' Index 1 of comKind shows the PC track and index 2 the NT track, judging by which
            ' programs each one lists.
            vForm.comKind.SelectedIndex = 1
            Dim vPC = vForm.lvMain.Items.Cast(Of ListViewItem)().Select(Function(i) CStr(i.Tag)).ToList()
            vForm.comKind.SelectedIndex = 2
            Dim vNT = vForm.lvMain.Items.Cast(Of ListViewItem)().Select(Function(i) CStr(i.Tag)).ToList()

            Assert.Contains("pcRemoteC", vPC)
            Assert.DoesNotContain("dorreVik", vPC)
            Assert.Contains("dorreVik", vNT)
            Assert.Contains("tortaTo", vNT)
            Assert.DoesNotContain("pcRemoteC", vNT)
            Assert.Contains("CMDC", vPC)
            Assert.Contains("CMDC", vNT)
            ' CMDC appears in both tracks, so the two counts add up to 20 only after one is
            ' subtracted for it.
            Assert.Equal(20, vPC.Count + vNT.Count - 1)
        Finally
            vForm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub RunWithNothingSelectedShowsItsMessage()
        Dim vForm = OpenLauncher()
        Try
            ' With no item selected, 실행 shows a message box instead of starting anything.
            ' MsgAnswer returns its text.
            Dim vText = MsgAnswer(Sub() vForm.btnNext.PerformClick())
            Assert.Equal("실행할 에뮬레이터 항목을 먼저 선택하십시오.", vText)
        Finally
            vForm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub RunStartsTheSelectedProgram()
        Dim vForm = OpenLauncher()
        Try
            Dim vItem = vForm.lvMain.Items.Cast(Of ListViewItem)().First(Function(i) CStr(i.Tag) = "pcNetworkC")
            vItem.Selected = True
            vForm.btnNext.PerformClick()

            Dim vStarted As Process() = {}
            ' Polls up to 50 times, pumping 100 ms each time (about 5 s), for the started process
            ' to appear.
            For vTry As Integer = 1 To 50
                vStarted = ProgramProcesses("pcNetworkC.exe")
                If vStarted.Length > 0 Then Exit For
                Pump(100)
            Next
            Assert.NotEmpty(vStarted)
            ' After a further 2 s each match must still be running, so a program that exits at
            ' startup fails the test. Then it is killed.
            Pump(2000)
            For Each vProcess In vStarted
                Assert.False(vProcess.HasExited)
                vProcess.Kill()
            Next
        Finally
            vForm.Dispose()
        End Try
    End Sub

    ' Started with a backslash in its path, Mono names the process after the runtime: find it by its
    ' command line instead.
    Private Function ProgramProcesses(ByVal exeName As String) As Process()
        Return Process.GetProcesses().Where(
            Function(p)
                ' /proc/<id>/cmdline exists only on Linux. A process that has exited or cannot be
                ' read keeps an empty string and never matches.
                Dim vCmd As String = ""
                Try
                    vCmd = IO.File.ReadAllText("/proc/" & p.Id & "/cmdline")
                Catch ex As Exception
                End Try
                ' The test process itself is excluded so it is never returned and killed.
                Return vCmd.Contains(exeName) AndAlso p.Id <> Process.GetCurrentProcess().Id
            End Function).ToArray()
    End Function

    <Fact>
    Public Sub ExitAsksThenCloses()
        Dim vForm = OpenLauncher()
        ' 종료 asks first: No leaves the form alive, and Yes disposes it.
        MsgAnswer(Sub() vForm.btnCancel.PerformClick(), DialogResult.No)
        Assert.False(vForm.IsDisposed)
        MsgAnswer(Sub() vForm.btnCancel.PerformClick(), DialogResult.Yes)
        Assert.True(vForm.IsDisposed)
    End Sub

End Class
