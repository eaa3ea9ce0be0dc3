''' <summary>
''' Shows a two-monitor display settings dialog inside the MDI parent. It loads one record of
''' monitor fields into a single-row DataTable, mirrors them in per-monitor fields and combo boxes,
''' and draws each monitor as a picture box whose image, size and position follow that state. Each
''' change handler updates the shared fields (vSelMon, vPrimary, vLeft, vMulti, vUSize, vUHV) and
''' then redraws in a fixed order: subMonitorImage, then subMonitorSize, then subMonitorLocation,
''' because the layout step reads the sizes set just before it. vLoadOk stays False until loading
''' finishes, so events raised while the controls are being filled do nothing. OK copies the fields
''' back into row 0 of the table.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Set to True just before the form closes through OK or Cancel.
    ''' </summary>
    Dim vClose As Boolean
    ''' <summary>
    ''' True between a mouse press and release on picMon1; picMon1_MouseMove moves the picture only
    ''' while this holds.
    ''' </summary>
    Dim vMoveMon1 As Boolean
    ''' <summary>
    ''' Pointer position inside picMon1 at the press, so the drag keeps that same spot under the
    ''' pointer.
    ''' </summary>
    Dim vMoveMon1Point As Point
    ''' <summary>
    ''' Drag flag and grab point for picMon2, used the same way as the picMon1 pair.
    ''' </summary>
    Dim vMoveMon2 As Boolean
    Dim vMoveMon2Point As Point
    ''' <summary>
    ''' Number of the primary monitor, 1 or 2; it picks the image set in subMonitorImage and decides
    ''' whether chkPrimary or lblPrimary is shown.
    ''' </summary>
    Dim vPrimary As Integer
    ''' <summary>
    ''' Number of the monitor being edited, taken from comName1's index plus one; it decides which
    ''' settings panel is shown and which images get the selected variant.
    ''' </summary>
    Dim vSelMon As Integer
    ''' <summary>
    ''' Side-by-side order: 1 puts picMon1 left of picMon2, any other value puts picMon2 first (see
    ''' subMonitorLocation).
    ''' </summary>
    Dim vLeft As Integer
    ''' <summary>
    ''' Orientation text per monitor, index 0 for monitor 1 and index 1 for monitor 2; text
    ''' containing "가로" selects the h images, and text containing "세로" swaps width and height when
    ''' sizing.
    ''' </summary>
    Dim vUHV(1) As String
    ''' <summary>
    ''' Cleaned monitor names; an empty entry means that monitor is not drawn.
    ''' </summary>
    Dim vUname(1) As String
    ''' <summary>
    ''' Selected resolution item per monitor, kept in step with comSize1 and comSize2.
    ''' </summary>
    Dim vUSize(1) As String
    ''' <summary>
    ''' Show flags per monitor; only a value of 1 lets the redraw code draw that monitor.
    ''' </summary>
    Dim vUShow(1) As Integer
    ''' <summary>
    ''' Index selected in comMulti. Values 0 to 3 choose a layout mode in subMonitorImage and
    ''' subMonitorSize, and -1 means no mode.
    ''' </summary>
    Dim vMulti As Integer
    ''' <summary>
    ''' Base picture size in pixels, 163 wide by 102 high, used for a landscape monitor at the first
    ''' resolution entry; portrait swaps the two values.
    ''' </summary>
    Dim vSizeOf As New Point(163, 102)
    ''' <summary>
    ''' Guard for the SelectedIndexChanged and CheckedChanged handlers, which return at once while
    ''' this is False.
    ''' </summary>
    Dim vLoadOk As Boolean
    ''' <summary>
    ''' Holds the single-row Monitor table that load fills and that OK and the monitor search write
    ''' back to.
    ''' </summary>
    Dim vdgView As DataView

    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired here rather than with Handles; the MouseMove and MouseUp handlers
        ' rely on the flags these handlers set.
        AddHandler picMon1.MouseDown, AddressOf picMon1_MouseDown
        AddHandler picMon2.MouseDown, AddressOf picMon2_MouseDown
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Runs on every close of this form, so mdiMain's timer is turned back on whichever button
        ' or route closed it.
        mdiMain.Timer1.Enabled = True
    End Sub
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vStart As Point
        Dim vOK As Boolean

        ' Centres the form within mdiMain's size. The / operator gives a Double that is rounded
        ' when stored in the Integer Point fields; for example, 1024 and 600 give 212.
        vStart.X = (mdiMain.Width - Me.Width) / 2
        vStart.Y = (mdiMain.Height - Me.Height) / 2

        Me.MdiParent = mdiMain
        Me.Location = vStart
        vClose = False

        ' Loading fills the controls and sets vLoadOk; a False result shows an error and
        ' re-enables mdiMain's timer, but the form stays open.
        vOK = funOpenExamInfo()

        If vOK = False Then
            MsgBox("데이터 정보가 잘못되었습니다. 더이상 진행할 수 없습니다.", vbCritical, "오류")
            mdiMain.Timer1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Builds the table, loads the record into it and into the form's fields and controls, then
    ''' draws the monitors; it returns True at the end and sets vLoadOk last, so the change handlers
    ''' stay idle while the controls are filled.
    ''' </summary>
    Private Function funOpenExamInfo() As Boolean
        Dim vResult As Boolean = False
        Dim vCheck() As String
        Dim vSubString() As String
        Dim vSubString1() As String
        Dim vRecord As String = ""
        Dim vLoop As Integer
        ' Each call creates a fresh view and table with 14 untyped columns, in the same order as
        ' the fields of a record.
        vdgView = New DataView
        Dim dt As New DataTable("Monitor")
        dt.Columns.Add("idx")
        dt.Columns.Add("UPrimary")
        dt.Columns.Add("ULeft")
        dt.Columns.Add("UOption")
        dt.Columns.Add("Uname1")
        dt.Columns.Add("USize1")
        dt.Columns.Add("UHV1")
        dt.Columns.Add("Uname2")
        dt.Columns.Add("USize2")
        dt.Columns.Add("UHV2")
        dt.Columns.Add("Show1")
        dt.Columns.Add("Show2")
        dt.Columns.Add("Adapt")
        dt.Columns.Add("Adaptprop")
        vdgView.Table = dt

        comName1.Items.Clear()
        vSelMon = 0

        ' One record of 14 fields joined by ChrW(17), in column order: idx, UPrimary, ULeft,
        ' UOption, name/size/orientation for monitor 1, the same three for monitor 2, the two show
        ' flags, the adapter name and the adapter property string. UOption is empty here, shown by
        ' two separators in a row.
        vRecord = "1" & ChrW(17) & "1" & ChrW(17) & "0" & ChrW(17) & ChrW(17) & "NVIDIA GeForce 9500 GT의 플러그 앤 플레이 모니터" & ChrW(17) & "1900x1200" & ChrW(17) & "가로" & ChrW(17) & "NVIDIA GeForce 9500 GT의 플러그 앤 플레이 모니터" & ChrW(17) & "1900x1200" & ChrW(17) & "가로" & ChrW(17) & "1" & ChrW(17) & "0" & ChrW(17) & "NVIDIA GeForce 9500 GT" & ChrW(17) & "1900x1200,트루 컬러(32비트),59Hz"
        ' Records are split on new lines; the check value has one non-empty entry, so the block
        ' below runs and fills row 0 only.
        vCheck = Split("0", vbNewLine)
        vSubString = Split(vRecord, vbNewLine)
        If vCheck(0) <> "" Then
            vLoop = 0

            ' vSubString1 must hold at least 14 entries for the indexing below.
            vSubString1 = Split(vSubString(vLoop), ChrW(17))

            ' Rows.Add() with no values appends an empty row that the next lines fill by column
            ' name; column lookup ignores case, so "uname1" reaches Uname1.
            vdgView.Table.Rows.Add()

            vdgView.Table.Rows(vLoop).Item("idx") = vSubString1(0)
            vdgView.Table.Rows(vLoop).Item("UPrimary") = vSubString1(1)
            vdgView.Table.Rows(vLoop).Item("ULeft") = vSubString1(2)
            vdgView.Table.Rows(vLoop).Item("UOption") = vSubString1(3)
            vdgView.Table.Rows(vLoop).Item("uname1") = vSubString1(4)
            vdgView.Table.Rows(vLoop).Item("USize1") = vSubString1(5)
            vdgView.Table.Rows(vLoop).Item("UHV1") = vSubString1(6)
            vdgView.Table.Rows(vLoop).Item("uname2") = vSubString1(7)
            vdgView.Table.Rows(vLoop).Item("USize2") = vSubString1(8)
            vdgView.Table.Rows(vLoop).Item("UHV2") = vSubString1(9)
            vdgView.Table.Rows(vLoop).Item("Show1") = vSubString1(10)
            vdgView.Table.Rows(vLoop).Item("Show2") = vSubString1(11)
            vdgView.Table.Rows(vLoop).Item("Adapt") = vSubString1(12)
            vdgView.Table.Rows(vLoop).Item("Adaptprop") = vSubString1(13)

            ' Copies the names, adapter and adapter properties into shared values declared outside
            ' this form.
            pMonName(0) = vSubString1(4)
            pMonName(1) = vSubString1(7)
            pAdapt = vSubString1(12)
            pAdaptProp = vSubString1(13)

            '1번 모니터----------------------------
            vRecord = DeTagCheck(vSubString1(4))
            vUname(0) = vRecord

            ' A monitor is listed only when its cleaned name is non-empty and its Show field
            ' converts to 1. Adding the item and setting SelectedItem raises comName1's event,
            ' which returns early because vLoadOk is still False.
            If vRecord <> "" And vdgView.Table.Rows(vLoop).Item("Show1").ToString = 1 Then

                comName1.Items.Add("1. " & vRecord)
                comName1.SelectedItem = "1. " & vRecord

                picMon1.Visible = True
            End If
            '2번 모니터----------------------------
            vRecord = DeTagCheck(vSubString1(7))
            vUname(1) = vRecord

            ' With the record above, Show2 is "0", so monitor 2 takes the Else branch and its
            ' picture is hidden.
            If vRecord <> "" And vdgView.Table.Rows(vLoop).Item("Show2").ToString = 1 Then

                comName1.Items.Add("2. " & vRecord)
                comName1.SelectedItem = "2. " & vRecord

                picMon2.Visible = True
            Else

                picMon2.Visible = False

                picMon2.Width = 1

            End If

            ' Val turns the text fields into numbers; with the record above vPrimary is 1 and
            ' vLeft is 0, so monitor 2 would be placed first if it were shown.
            vPrimary = Val(vSubString1(1))
            vLeft = Val(vSubString1(2))

            ' An empty cleaned option hides the mode combo and its label and sets vMulti to -1;
            ' otherwise the mode is the index of the item matching that text.
            vRecord = DeTagCheck(vSubString1(3))
            If vRecord <> "" Then
                comMulti.SelectedItem = vRecord
                lblValue4.Visible = True
                vMulti = comMulti.SelectedIndex
            Else
                comMulti.Visible = False
                lblValue4.Visible = False
                vMulti = -1
            End If

            ' Editing starts on monitor 1; chkPrimary is offered only when that monitor is not
            ' already primary.
            vSelMon = 1

            If vSelMon = vPrimary Then
                chkPrimary.Visible = False
                lblPrimary.Visible = True
            Else
                chkPrimary.Visible = True
                lblPrimary.Visible = False
                chkPrimary.Checked = False
            End If

            ' The mode combo is shown only when both monitors are listed, which overrides the
            ' visibility set just above.
            If comName1.Items.Count > 1 Then
                comMulti.Visible = True
            Else
                comMulti.Visible = False
            End If
            ' Starts with chkPrimary cleared; its CheckedChanged handler returns early during
            ' load.
            chkPrimary.Checked = False

            vUSize(0) = DeTagCheck(vSubString1(5))
            vUSize(1) = DeTagCheck(vSubString1(8))

            vUHV(0) = DeTagCheck(vSubString1(6))
            vUHV(1) = DeTagCheck(vSubString1(9))

            vUShow(0) = Val(vSubString1(10))
            vUShow(1) = Val(vSubString1(11))

            ' These assignments raise the combo events, which return early because vLoadOk is
            ' still False.
            comSize1.SelectedItem = vUSize(0)
            comHV1.SelectedItem = vUHV(0)
            comSize2.SelectedItem = vUSize(1)
            comHV2.SelectedItem = vUHV(1)

            panDis1.Visible = True
            panDis2.Visible = False

            ' Both settings panels share one spot, so only the visible one, chosen by vSelMon, is
            ' seen.
            panDis2.Location = panDis1.Location

            ' Each monitor is drawn only when it is named and flagged to show; its size must be
            ' set before subMonitorLocation runs, because that step centres using the current
            ' widths and heights.
            If vUname(0) <> "" And vUShow(0) = 1 Then
                subMonitorImage(1, picMon1)
                subMonitorSize(1, picMon1)
                picMon1.Visible = True
                If vSelMon = 1 Then
                    panDis1.Visible = True
                Else
                    panDis1.Visible = False
                End If
            Else
                picMon1.Visible = False
                panDis1.Visible = False
            End If

            If vUname(1) <> "" And vUShow(1) = 1 Then

                subMonitorImage(2, picMon2)
                subMonitorSize(2, picMon2)
                ' Monitor 2's picture is made visible only in modes above 0; for mode 0 and any
                ' other value, subMonitorImage has already hidden it.
                If vMulti > 0 Then
                    picMon2.Visible = True
                End If
                If vSelMon = 2 Then
                    panDis2.Visible = True
                Else
                    panDis2.Visible = False
                End If


            Else
                picMon2.Visible = False
                panDis2.Visible = False
            End If
            ' Positions whichever pictures ended up visible.
            subMonitorLocation()
        End If
        vResult = True

        vLoadOk = True

        funOpenExamInfo = vResult
    End Function
    ''' <summary>
    ''' Picks the picture for monitor vX (1 or 2) from vMulti, vPrimary, vSelMon and the
    ''' orientation, and sets whether that monitor's panel is enabled. In modes 1 and above,
    ''' resource names follow a pattern: after the monitor number comes a for the primary monitor
    ''' and b for the other, then s if this monitor is selected and n if not, then h for landscape
    ''' text and v otherwise.
    ''' </summary>
    Private Sub subMonitorImage(ByVal vX As Integer, ByVal vMonitor As PictureBox)
        If vX = 1 Then
            ' Mode 0 gives monitor 1 a single fixed image, shows panel 1 disabled and hides panel
            ' 2, then returns.
            If vMulti = 0 Then
                vMonitor.Image = My.Resources.resDisplay._3csh
                vMonitor.Visible = True
                panDis1.Enabled = False

                panDis1.Visible = True
                panDis2.Visible = False
                Exit Sub
            ElseIf vMulti = 1 Then
                ' Example: vPrimary 2, vSelMon 1 and orientation text containing "가로" give _1bsh.
                If vPrimary = 1 Then
                    If vSelMon = 1 Then
                        If InStr(vUHV(vX - 1), "가로") > 0 Then
                            vMonitor.Image = My.Resources.resDisplay._1ash
                        Else
                            vMonitor.Image = My.Resources.resDisplay._1asv
                        End If
                    Else
                        If InStr(vUHV(vX - 1), "가로") > 0 Then
                            vMonitor.Image = My.Resources.resDisplay._1anh
                        Else
                            vMonitor.Image = My.Resources.resDisplay._1anv
                        End If
                    End If
                Else
                    If vSelMon = 1 Then
                        If InStr(vUHV(vX - 1), "가로") > 0 Then
                            vMonitor.Image = My.Resources.resDisplay._1bsh
                        Else
                            vMonitor.Image = My.Resources.resDisplay._1bsv
                        End If
                    Else
                        If InStr(vUHV(vX - 1), "가로") > 0 Then
                            vMonitor.Image = My.Resources.resDisplay._1bnh
                        Else
                            vMonitor.Image = My.Resources.resDisplay._1bnv
                        End If
                    End If

                End If
                panDis1.Enabled = True

            ElseIf vMulti = 2 Then
                If vSelMon = 1 Then
                    vMonitor.Image = My.Resources.resDisplay._1csh
                Else
                    vMonitor.Image = My.Resources.resDisplay._1cnh
                End If
                panDis1.Enabled = False
            ElseIf vMulti = 3 Then
                If vSelMon = 1 Then
                    vMonitor.Image = My.Resources.resDisplay._1dsh
                Else
                    vMonitor.Image = My.Resources.resDisplay._1dnh
                End If
                panDis1.Enabled = False
            Else
                If vPrimary = 1 Then
                    If vSelMon = 1 Then
                        If InStr(vUHV(vX - 1), "가로") > 0 Then
                            vMonitor.Image = My.Resources.resDisplay._1ash
                        Else
                            vMonitor.Image = My.Resources.resDisplay._1asv
                        End If
                    Else
                        If InStr(vUHV(vX - 1), "가로") > 0 Then
                            vMonitor.Image = My.Resources.resDisplay._1anh
                        Else
                            vMonitor.Image = My.Resources.resDisplay._1anv
                        End If
                    End If
                Else
                    If vSelMon = 1 Then
                        If InStr(vUHV(vX - 1), "가로") > 0 Then
                            vMonitor.Image = My.Resources.resDisplay._1bsh
                        Else
                            vMonitor.Image = My.Resources.resDisplay._1bsv
                        End If
                    Else
                        If InStr(vUHV(vX - 1), "가로") > 0 Then
                            vMonitor.Image = My.Resources.resDisplay._1bnh
                        Else
                            vMonitor.Image = My.Resources.resDisplay._1bnv
                        End If
                    End If
                End If
                panDis1.Enabled = True
            End If
        Else
            ' Mode 0 hides monitor 2 entirely and returns without changing its image.
            If vMulti = 0 Then
                vMonitor.Visible = False
                panDis2.Enabled = False
                Exit Sub
            ElseIf vMulti = 1 Then
                ' The a and b sets swap relative to monitor 1: with vPrimary 1, monitor 2 gets b
                ' images, and otherwise it gets a images.
                If vPrimary = 1 Then
                    If vSelMon = 2 Then
                        If InStr(vUHV(vX - 1), "가로") > 0 Then
                            vMonitor.Image = My.Resources.resDisplay._2bsh
                        Else
                            vMonitor.Image = My.Resources.resDisplay._2bsv
                        End If
                    Else
                        If InStr(vUHV(vX - 1), "가로") > 0 Then
                            vMonitor.Image = My.Resources.resDisplay._2bnh
                        Else
                            vMonitor.Image = My.Resources.resDisplay._2bnv
                        End If
                    End If
                Else
                    If vSelMon = 2 Then
                        If InStr(vUHV(vX - 1), "가로") > 0 Then
                            vMonitor.Image = My.Resources.resDisplay._2ash
                        Else
                            vMonitor.Image = My.Resources.resDisplay._2asv
                        End If
                    Else
                        If InStr(vUHV(vX - 1), "가로") > 0 Then
                            vMonitor.Image = My.Resources.resDisplay._2anh
                        Else
                            vMonitor.Image = My.Resources.resDisplay._2anv
                        End If
                    End If
                End If
                panDis2.Enabled = True


            ElseIf vMulti = 2 Then
                If vSelMon = 2 Then
                    vMonitor.Image = My.Resources.resDisplay._2dsh
                Else
                    vMonitor.Image = My.Resources.resDisplay._2dnh
                End If
                panDis2.Enabled = False
            ElseIf vMulti = 3 Then
                If vSelMon = 2 Then
                    vMonitor.Image = My.Resources.resDisplay._2csh
                Else
                    vMonitor.Image = My.Resources.resDisplay._2cnh
                End If
                panDis2.Enabled = False
            Else
                vMonitor.Visible = False
                panDis2.Enabled = False
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sets monitor vX's picture size from its resolution index and orientation. Each step down the
    ''' size list shrinks the picture by 5 percent of the base, so index 2 gives 10 percent:
    ''' landscape 163x102 becomes 146.7x91.8, stored as 147x92 in the Integer Point, and "세로" text
    ''' first swaps the base to 102x163, giving 92x147.
    ''' </summary>
    Private Sub subMonitorSize(ByVal vX As Integer, ByVal vPic As PictureBox)
        Dim vCom As New ComboBox
        Dim vValue As Single = 0
        If vX = 1 Then
            vCom = comSize1
        Else
            vCom = comSize2
        End If
        ' A SelectedIndex of -1 gives -5, which enlarges the picture by 5 percent, for example 163
        ' to 171.
        vValue = vCom.SelectedIndex * 5
        ' Modes 0, 2 and 3 use the unscaled landscape base size; mode 1 and any other value scale
        ' by resolution and orientation.
        If vMulti = 0 Or vMulti = 2 Or vMulti = 3 Then
            vPic.Size = vSizeOf
        Else
            Dim vZ As Point
            Dim vResult As Point
            If InStr(vUHV(vX - 1), "가로") > 0 Then
                vZ = vSizeOf
            ElseIf InStr(vUHV(vX - 1), "세로") > 0 Then
                vZ = New Point(vSizeOf.Y, vSizeOf.X)
            Else
                vZ = vSizeOf
            End If

            vResult = New Point
            vResult.X = vZ.X - (vZ.X * vValue / 100)
            vResult.Y = vZ.Y - (vZ.Y * vValue / 100)

            vPic.Size = vResult
        End If


    End Sub
    ''' <summary>
    ''' Centres the visible pictures in panDisplay with a 20-pixel gap between them. Example:
    ''' panDisplay 500 wide and both pictures 163 wide give a pair width of 346, so the left picture
    ''' starts at 77 and the right one at 77 + 163 + 20 = 260, with vLeft choosing which picture
    ''' goes left. When picMon2 is hidden, only picMon1 is centred.
    ''' </summary>
    Private Sub subMonitorLocation()
        If picMon2.Visible = True Then
            If vLeft = 1 Then
                picMon1.Left = (panDisplay.Width - (picMon1.Width + picMon2.Width + 20)) / 2
                picMon2.Left = (panDisplay.Width - (picMon1.Width + picMon2.Width + 20)) / 2 + picMon1.Width + 20
            Else
                picMon2.Left = (panDisplay.Width - (picMon1.Width + picMon2.Width + 20)) / 2
                picMon1.Left = (panDisplay.Width - (picMon1.Width + picMon2.Width + 20)) / 2 + picMon2.Width + 20

            End If

            picMon1.Top = (panDisplay.Height - picMon1.Height) / 2
            picMon2.Top = (panDisplay.Height - picMon2.Height) / 2
        Else
            picMon1.Left = (panDisplay.Width - picMon1.Width) / 2
            picMon1.Top = (panDisplay.Height - picMon1.Height) / 2
        End If
    End Sub
    ''' <summary>
    ''' Copies the working fields back into row 0. The mode text is stored only while monitor 2 is
    ''' visible, and an empty string is stored otherwise.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vResult As Integer

        vdgView.Table.Rows(0).Item("uprimary") = vPrimary
        vdgView.Table.Rows(0).Item("uleft") = vLeft
        If picMon2.Visible = True Then
            vdgView.Table.Rows(0).Item("uoption") = comMulti.SelectedItem
        Else
            vdgView.Table.Rows(0).Item("uoption") = ""
        End If

        vdgView.Table.Rows(0).Item("uname1") = vUname(0)
        vdgView.Table.Rows(0).Item("usize1") = vUSize(0)
        vdgView.Table.Rows(0).Item("uhv1") = vUHV(0)

        vdgView.Table.Rows(0).Item("uname2") = vUname(1)
        vdgView.Table.Rows(0).Item("usize2") = vUSize(1)
        vdgView.Table.Rows(0).Item("uhv2") = vUHV(1)

        vdgView.Table.Rows(0).Item("Show1") = vUShow(0)
        vdgView.Table.Rows(0).Item("Show2") = vUShow(1)

        ' The values are written before this prompt, so answering No keeps them in the table and
        ' leaves the form open.
        vResult = MsgBox("현재 설정값이 저장 되었습니다. 현재 문제를 종료 하시겠습니까?", MsgBoxStyle.Information + vbYesNo, "확인")
        If vResult = vbYes Then
            vClose = True
            ' subMainShow closes the form, and FormClosing then re-enables mdiMain's timer.
            subMainShow()
            Close()
        End If
    End Sub
    Private Sub subMainShow()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel writes nothing back to the table; answering Yes closes the form the same way OK does.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Dim vResult As Integer
        vResult = MsgBox("현재 문제를 취소 하시겠습니까?", MsgBoxStyle.Information + vbYesNo, "취소")
        If vResult = vbYes Then
            vClose = True
            subMainShow()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the monitor list from row 0 of the table. Each named monitor is listed again with
    ''' its show flag forced to 1 and its picture reset to the base size, the mode combo is set to
    ''' the "디스플레이 확장" entry, editing returns to monitor 1, and the result is written back to row 0.
    ''' vLoadOk is False throughout, so the control changes here do not run their handlers.
    ''' </summary>
    Private Sub btnMonSeek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMonSeek.Click
        Dim vResult As String

        vLoadOk = False

        comName1.Items.Clear()

        vResult = DeTagCheck(vdgView.Table.Rows(0).Item("uname1").ToString)

        ' A monitor whose cleaned name is empty keeps its earlier vUname, vUSize, vUHV and vUShow
        ' values, because only the non-empty branch overwrites them.
        If vResult <> "" Then
            vUname(0) = vResult

            comName1.Items.Add("1. " & vResult)
            picMon1.Size = vSizeOf
            picMon1.Visible = True
            vUSize(0) = vdgView.Table.Rows(0).Item("usize1").ToString
            vUHV(0) = vdgView.Table.Rows(0).Item("uhv1").ToString
            vUShow(0) = 1
        End If

        vResult = DeTagCheck(vdgView.Table.Rows(0).Item("uname2").ToString)

        If vResult <> "" Then
            vUname(1) = vResult

            comName1.Items.Add("2. " & vResult)
            picMon2.Size = vSizeOf

            picMon2.Visible = True
            vUSize(1) = vdgView.Table.Rows(0).Item("usize2").ToString
            vUHV(1) = vdgView.Table.Rows(0).Item("uhv2").ToString
            vUShow(1) = 1
        End If

        vResult = "디스플레이 확장"
        If vResult <> "" Then
            comMulti.SelectedItem = vResult
            lblValue4.Visible = True
            vMulti = comMulti.SelectedIndex
        Else
            comMulti.Visible = False
            lblValue4.Visible = False
            vMulti = -1
        End If

        vSelMon = 1

        If vSelMon = vPrimary Then
            chkPrimary.Visible = False
            lblPrimary.Visible = True
        Else
            chkPrimary.Visible = True
            lblPrimary.Visible = False
            chkPrimary.Checked = False
        End If

        If comName1.Items.Count > 1 Then
            comMulti.Visible = True
        Else
            comMulti.Visible = False
        End If

        comSize1.SelectedItem = vUSize(0)
        comHV1.SelectedItem = vUHV(0)
        comSize2.SelectedItem = vUSize(1)
        comHV2.SelectedItem = vUHV(1)

        panDis1.Visible = True
        panDis2.Visible = False

        ' Unlike the change handlers, these checks ignore vUShow, since it was just forced to 1
        ' for each listed monitor.
        If vUname(0) <> "" Then
            subMonitorImage(1, picMon1)
            subMonitorSize(1, picMon1)
            picMon1.Visible = True
            If vSelMon = 1 Then
                panDis1.Visible = True
            Else
                panDis1.Visible = False
            End If
        Else
            picMon1.Visible = False
            panDis1.Visible = False
        End If

        If vUname(1) <> "" Then
            subMonitorImage(2, picMon2)
            subMonitorSize(2, picMon2)

            If vMulti > 0 Then
                picMon2.Visible = True
            End If

            If vSelMon = 2 Then
                panDis2.Visible = True
            Else
                panDis2.Visible = False
            End If
        Else
            picMon2.Visible = False
            panDis2.Visible = False
        End If
        subMonitorLocation()

        ' Writes the refreshed values back, so OK and later searches start from them.
        vdgView.Table.Rows(0).Item("uname1") = vUname(0)
        vdgView.Table.Rows(0).Item("usize1") = vUSize(0)
        vdgView.Table.Rows(0).Item("uhv1") = vUHV(0)

        vdgView.Table.Rows(0).Item("uname2") = vUname(1)
        vdgView.Table.Rows(0).Item("usize2") = vUSize(1)
        vdgView.Table.Rows(0).Item("uhv2") = vUHV(1)

        vdgView.Table.Rows(0).Item("Show1") = vUShow(0)
        vdgView.Table.Rows(0).Item("Show2") = vUShow(1)

        ' Selecting the first entry raises comName1's event before vLoadOk turns True, so that
        ' handler returns without redrawing.
        comName1.SelectedIndex = 0

        ' Refreshes the shared adapter property string from the row, which ilblProp_LinkClicked
        ' may have changed.
        pAdaptProp = vdgView.Table.Rows(0).Item("AdaptProp").ToString

        vLoadOk = True

    End Sub


    Private Sub btnMonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMonOk.Click

    End Sub

    ''' <summary>
    ''' Switches the monitor being edited. vSelMon is the list index plus one, so it matches the
    ''' monitor number when both monitors are listed in order, while the panel is chosen by
    ''' comparing the item text with monitor 1's label.
    ''' </summary>
    Private Sub comName1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comName1.SelectedIndexChanged
        If vLoadOk = False Then
            Exit Sub
        End If
        vSelMon = comName1.SelectedIndex + 1

        If comName1.SelectedItem = "1. " & vUname(0) Then
            panDis1.Visible = True
            panDis1.Enabled = True
            panDis2.Visible = False
            panDis2.Enabled = False
        Else
            panDis1.Visible = False
            panDis1.Enabled = False
            panDis2.Visible = True
            panDis2.Enabled = True
        End If

        ' Clearing a checked chkPrimary raises its handler, which hands primary to the monitor
        ' other than the new vSelMon; that is the monitor that was checked, so vPrimary keeps its
        ' value.
        If vSelMon = vPrimary Then
            chkPrimary.Checked = False
            chkPrimary.Visible = False
            lblPrimary.Visible = True
        Else
            chkPrimary.Checked = False
            chkPrimary.Visible = True
            lblPrimary.Visible = False
        End If

        ' The same redraw block used by every change handler: image, then size, then layout.
        If vUname(0) <> "" And vUShow(0) = 1 Then
            subMonitorImage(1, picMon1)
            subMonitorSize(1, picMon1)
            picMon1.Visible = True
        Else
            picMon1.Visible = False
        End If

        If vUname(1) <> "" And vUShow(1) = 1 Then
            subMonitorImage(2, picMon2)
            subMonitorSize(2, picMon2)
            If vMulti > 0 Then
                picMon2.Visible = True
            End If
        Else
            picMon2.Visible = False
        End If
        subMonitorLocation()

    End Sub

    ''' <summary>
    ''' Stores the new resolution item for monitor 1 and redraws both monitors, because the layout
    ''' depends on both sizes.
    ''' </summary>
    Private Sub comSize1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comSize1.SelectedIndexChanged
        If vLoadOk = False Then
            Exit Sub
        End If
        vUSize(0) = comSize1.Items(comSize1.SelectedIndex)

        If vUname(0) <> "" And vUShow(0) = 1 Then
            subMonitorImage(1, picMon1)
            subMonitorSize(1, picMon1)
            picMon1.Visible = True
        Else
            picMon1.Visible = False
        End If

        If vUname(1) <> "" And vUShow(1) = 1 Then
            subMonitorImage(2, picMon2)
            subMonitorSize(2, picMon2)
            If vMulti > 0 Then
                picMon2.Visible = True
            End If
        Else
            picMon2.Visible = False
        End If
        subMonitorLocation()
    End Sub

    ''' <summary>
    ''' Same as comSize1's handler, but for monitor 2.
    ''' </summary>
    Private Sub comSize2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comSize2.SelectedIndexChanged
        If vLoadOk = False Then
            Exit Sub
        End If
        vUSize(1) = comSize2.Items(comSize2.SelectedIndex)
        subMonitorSize(2, picMon2)
        If vUname(0) <> "" And vUShow(0) = 1 Then
            subMonitorImage(1, picMon1)
            subMonitorSize(1, picMon1)
            picMon1.Visible = True
        Else
            picMon1.Visible = False
        End If

        If vUname(1) <> "" And vUShow(1) = 1 Then
            subMonitorImage(2, picMon2)
            subMonitorSize(2, picMon2)
            If vMulti > 0 Then
                picMon2.Visible = True
            End If
        Else
            picMon2.Visible = False
        End If
        subMonitorLocation()
    End Sub

    ''' <summary>
    ''' Orientation change for monitor 1; the redraw picks the h or v image and may swap the
    ''' picture's width and height.
    ''' </summary>
    Private Sub comHV1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comHV1.SelectedIndexChanged
        If vLoadOk = False Then
            Exit Sub
        End If
        vUHV(0) = comHV1.Items(comHV1.SelectedIndex)

        If vUname(0) <> "" And vUShow(0) = 1 Then
            subMonitorImage(1, picMon1)
            subMonitorSize(1, picMon1)
            picMon1.Visible = True
        Else
            picMon1.Visible = False
        End If

        If vUname(1) <> "" And vUShow(1) = 1 Then
            subMonitorImage(2, picMon2)
            subMonitorSize(2, picMon2)
            If vMulti > 0 Then
                picMon2.Visible = True
            End If
        Else
            picMon2.Visible = False
        End If
        subMonitorLocation()
    End Sub

    ''' <summary>
    ''' Orientation change for monitor 2, handled like comHV1.
    ''' </summary>
    Private Sub comHV2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comHV2.SelectedIndexChanged
        If vLoadOk = False Then
            Exit Sub
        End If
        vUHV(1) = comHV2.Items(comHV2.SelectedIndex)

        If vUname(0) <> "" And vUShow(0) = 1 Then
            subMonitorImage(1, picMon1)
            subMonitorSize(1, picMon1)
            picMon1.Visible = True
        Else
            picMon1.Visible = False
        End If

        If vUname(1) <> "" And vUShow(1) = 1 Then
            subMonitorImage(2, picMon2)
            subMonitorSize(2, picMon2)
            If vMulti > 0 Then
                picMon2.Visible = True
            End If
        Else
            picMon2.Visible = False
        End If
        subMonitorLocation()
    End Sub

    ''' <summary>
    ''' Sets the layout mode and enables the selected monitor's panel and chkPrimary only in mode 1;
    ''' an index outside 0 to 3 leaves the enabled states unchanged.
    ''' </summary>
    Private Sub comMulti_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comMulti.SelectedIndexChanged
        If vLoadOk = False Then
            Exit Sub
        End If
        vMulti = comMulti.SelectedIndex

        If vSelMon = 1 Then
            Select Case vMulti
                Case 0

                    panDis1.Enabled = False

                    chkPrimary.Enabled = False
                Case 1
                    panDis1.Enabled = True
                    chkPrimary.Enabled = True
                Case 2
                    panDis1.Enabled = False
                    chkPrimary.Enabled = False
                Case 3
                    panDis1.Enabled = False
                    chkPrimary.Enabled = False
            End Select

        Else
            Select Case vMulti
                Case 0
                    panDis2.Enabled = False
                    chkPrimary.Enabled = False
                Case 1
                    panDis2.Enabled = True
                    chkPrimary.Enabled = True
                Case 2
                    panDis2.Enabled = False
                    chkPrimary.Enabled = False
                Case 3
                    panDis2.Enabled = False
                    chkPrimary.Enabled = False
            End Select
        End If

        If vUname(0) <> "" And vUShow(0) = 1 Then
            subMonitorImage(1, picMon1)
            subMonitorSize(1, picMon1)
            picMon1.Visible = True
        Else
            picMon1.Visible = False
        End If

        If vUname(1) <> "" And vUShow(1) = 1 Then
            subMonitorImage(2, picMon2)
            subMonitorSize(2, picMon2)
            If vMulti > 0 Then
                picMon2.Visible = True
            End If
        Else
            picMon2.Visible = False
        End If
        subMonitorLocation()

    End Sub

    ''' <summary>
    ''' Checking makes the selected monitor primary. Unchecking hands primary to the other monitor:
    ''' with monitor 1 selected it becomes 2 when two monitors are listed and stays 1 when only one
    ''' is, and with monitor 2 selected it becomes 1.
    ''' </summary>
    Private Sub chkPrimary_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPrimary.CheckedChanged
        If vLoadOk = False Then
            Exit Sub
        End If
        If chkPrimary.Checked = True Then
            vPrimary = vSelMon
        Else
            If vSelMon = 1 Then
                If comName1.Items.Count = 1 Then
                    vPrimary = 1
                Else
                    vPrimary = 2
                End If
            Else
                vPrimary = 1
            End If
        End If


        If vUname(0) <> "" And vUShow(0) = 1 Then
            subMonitorImage(1, picMon1)
            subMonitorSize(1, picMon1)
            picMon1.Visible = True
        Else
            picMon1.Visible = False
        End If

        If vUname(1) <> "" And vUShow(1) = 1 Then
            subMonitorImage(2, picMon2)
            subMonitorSize(2, picMon2)
            If vMulti > 0 Then
                picMon2.Visible = True
            End If
        Else
            picMon2.Visible = False
        End If
        subMonitorLocation()

    End Sub

    ''' <summary>
    ''' Clicking picMon1 selects the first list entry, which raises comName1_SelectedIndexChanged to
    ''' switch panels.
    ''' </summary>
    Private Sub picMon1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMon1.Click
        If comName1.Items.Count > 0 Then
            comName1.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Selects the second entry only when two monitors are listed.
    ''' </summary>
    Private Sub picMon2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMon2.Click
        If comName1.Items.Count > 1 Then
            comName1.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag: remembers where inside the picture the press happened and shows the move
    ''' cursor.
    ''' </summary>
    Private Sub picMon1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        vMoveMon1 = True
        vMoveMon1Point = e.Location

        Me.Cursor = Cursors.SizeAll

    End Sub

    Private Sub picMon1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picMon1.MouseMove

        If vMoveMon1 Then

            ' e is relative to the picture's current position, so adding e minus the grab point
            ' moves the picture by the pointer's travel. Example: grabbed at (10,10) with the
            ' pointer now at (15,12), the picture shifts 5 right and 2 down.
            picMon1.Location = New Point(picMon1.Location.X + e.X - vMoveMon1Point.X,
            picMon1.Location.Y + e.Y - vMoveMon1Point.Y)

        End If

    End Sub

    ''' <summary>
    ''' Ends the drag, records in vLeft which picture now lies further left, and lets
    ''' subMonitorLocation snap the pictures back to the centred layout in that order; the dropped
    ''' position itself is not kept.
    ''' </summary>
    Private Sub picMon1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picMon1.MouseUp

        vMoveMon1 = False

        Me.Cursor = Cursors.Default

        ' Example: dropping picMon1 to the right of picMon2 sets vLeft to 2, so picMon2 is laid
        ' out first.
        If picMon1.Left > picMon2.Left Then
            vLeft = 2
        Else
            vLeft = 1
        End If
        subMonitorLocation()

    End Sub

    Private Sub picMon2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        vMoveMon2 = True
        vMoveMon2Point = e.Location

        Me.Cursor = Cursors.SizeAll

    End Sub

    Private Sub picMon2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picMon2.MouseMove

        If vMoveMon2 Then

            picMon2.Location = New Point(picMon2.Location.X + e.X - vMoveMon2Point.X,
            picMon2.Location.Y + e.Y - vMoveMon2Point.Y)

        End If

    End Sub

    ''' <summary>
    ''' Same drop handling from picMon2's side: if picMon2 ends further right, monitor 1 stays on
    ''' the left.
    ''' </summary>
    Private Sub picMon2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picMon2.MouseUp

        vMoveMon2 = False

        Me.Cursor = Cursors.Default
        If picMon2.Left > picMon1.Left Then
            vLeft = 1
        Else
            vLeft = 2
        End If
        subMonitorLocation()
    End Sub

    ''' <summary>
    ''' Passes the selected monitor to frmDisplayProp through pMonSel and opens it modally. On OK or
    ''' Yes, the returned pAdaptProp is stored in row 0, and its text before the first comma selects
    ''' the resolution for the monitor named by pMonSel.
    ''' </summary>
    Private Sub ilblProp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ilblProp.LinkClicked
        Dim vResult As DialogResult
        Dim vString() As String

        pMonSel = vSelMon
        vResult = frmDisplayProp.ShowDialog(Me)
        If vResult = Windows.Forms.DialogResult.OK Or vResult = Windows.Forms.DialogResult.Yes Then
            vdgView.Table.Rows(0).Item("Adaptprop") = pAdaptProp
            ' Example: "1900x1200,트루 컬러(32비트),59Hz" splits into three parts and "1900x1200" is
            ' selected; that selection raises the size combo's handler, which updates vUSize and
            ' redraws while vLoadOk is True.
            vString = Split(pAdaptProp, ",")
            If pMonSel = 1 Then
                comSize1.SelectedItem = vString(0)
            Else

                comSize2.SelectedItem = vString(0)
            End If

        End If

    End Sub
End Class
