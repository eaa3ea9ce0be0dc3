' Connection-settings dialog shown as a child window of mdiMain, with tabs for color, keyboard,
' program, speed presets and authentication. On load it centers itself over mdiMain and sets the
' initial combo selections through funOpenExamInfo. Setting comP5List's index fires
' comP5List_SelectedIndexChanged, which stacks the speed preset panels in one spot and shows only
' the chosen one. Closing the form, including through btnCnnOk, turns mdiMain.Timer1 back on.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each preset panel with a letter holds the six checkboxes of the same letter.
    ''' comP5List_SelectedIndexChanged moves these panels onto panP5A's rectangle, so their designer
    ''' positions do not matter at run time.
    ''' </summary>
    Friend WithEvents panP5B As System.Windows.Forms.Panel
    Friend WithEvents chkP5B6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5B5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5B4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5B3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5B2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5B1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents panP5A As System.Windows.Forms.Panel
    Friend WithEvents chkP5A6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5A5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5A4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5A3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5A2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5A1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents panP5F As System.Windows.Forms.Panel
    Friend WithEvents chkP5F6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5F5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5F4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5F3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5F2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5F1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents panP5E As System.Windows.Forms.Panel
    Friend WithEvents chkP5E6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5E5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5E4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5E3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5E2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5E1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents panP5D As System.Windows.Forms.Panel
    Friend WithEvents chkP5D6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5D5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5D4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5D3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5D2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5D1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' panP5G holds a label instead of checkboxes. It is the panel for list index 6, the speed
    ''' funOpenExamInfo selects at load.
    ''' </summary>
    Friend WithEvents panP5G As System.Windows.Forms.Panel
    Friend WithEvents lblP5G As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents btnP6Set As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents comP6 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Runs on every close, whether from btnCnnOk or the window's close box, so mdiMain's timer
    ''' resumes however the dialog ends.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' Centers by outer sizes. For example, mdiMain width 1024 and form width 600 give 424 / 2
        ' = 212. Math.Round uses banker's rounding, so a difference of 425 gives 212.5 and rounds
        ' to 212.
        Dim pos As System.Drawing.Point = New Point(CInt(Math.Round((mdiMain.Width - Me.Width) / 2, 0)), CInt(Math.Round((mdiMain.Height - Me.Height) / 2, 0)))
        Dim bolRes As Boolean

        ' The parent is assigned before Location so the position is applied inside mdiMain's
        ' client area.
        Me.MdiParent = mdiMain
        Me.Location = pos
        Me.Cursor = Cursors.WaitCursor
        '이부분에서 데이터를 가지고 들 어온다.
        bolRes = funOpenExamInfo()
        Me.Cursor = Cursors.Default
        If bolRes Then
            '문제 없으면 작동
        Else
            '데이터에 문제가 있을 경우
            MsgBox("데이터 정보가 잘못되었습니다. 더이상 진행할 수 없습니다.", MsgBoxStyle.Critical, "오류")
            ' The load-failure path resumes the timer the same way closing does, but it leaves the
            ' form open.
            mdiMain.Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Sets the dialog's starting state: color, keyboard, server authentication, and the connection
    ''' speed whose preset panel the 작업 환경 tab shows.
    ''' </summary>
    Private Function funOpenExamInfo() As Boolean
        ' Each index must be below that combo's item count, or setting it throws
        ' ArgumentOutOfRangeException.
        comP2Color.SelectedIndex = 2
        comP3Keyboard.SelectedIndex = 2
        ' Setting index 6 raises comP5List_SelectedIndexChanged when the index actually changes,
        ' so panP5G is laid out and shown when the dialog opens.
        comP5List.SelectedIndex = 6
        comP6.SelectedIndex = 1
        Return True
    End Function

    Private Sub btnCnnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCnnOk.Click
        ' Close raises FormClosing, which re-enables mdiMain.Timer1.
        Me.Close()
    End Sub

    Private Sub chkP4Program_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkP4Program.CheckedChanged
        ' Enabling or disabling the panel also applies to every control inside it.
        panP4.Enabled = chkP4Program.Checked
    End Sub

    ''' <summary>
    ''' Shows the preset panel of the chosen speed (panP5A-G in list order) in panP5A's place.
    ''' </summary>
    Private Sub comP5List_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comP5List.SelectedIndexChanged
        ' Array position must match the item order in comP5List. Reordering the list items without
        ' reordering this array would show the wrong panel.
        Dim vPanel() As Panel = {panP5A, panP5B, panP5C, panP5D, panP5E, panP5F, panP5G}
        For a As Integer = 0 To vPanel.Length - 1
            vPanel(a).Location = panP5A.Location
            vPanel(a).Size = panP5A.Size
            ' Exactly one panel is visible for index 0–6. For example, index 3 shows panP5D and
            ' hides the rest. With no selection (index -1), every panel is hidden.
            vPanel(a).Visible = (a = comP5List.SelectedIndex)
        Next
    End Sub
End Class
