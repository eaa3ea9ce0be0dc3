''' <summary>
''' Shows WINS registrations from a fixed six-row table as an MDI child centred in mdiMain. Load
''' builds the table into the shared vdgView. Each OK from frmRecord fills lvMain with the rows
''' matching pSeek and then clears the filter. Closing re-enables mdiMain.Timer1.
''' </summary>
Public Class frmMain

    '--> 자식 폼이 닫힐 때
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '자식 폼은 언제나 사이즈의 센터에 위치 시키기
        Dim xLocation As New Point
        ' Halves the size difference with banker's rounding, so a 425-pixel gap gives 212.5, which
        ' rounds to 212.
        xLocation.X = Math.Round((mdiMain.Width - Me.Width) / 2)
        xLocation.Y = Math.Round((mdiMain.Height - Me.Height) / 2)
        Me.MdiParent = mdiMain
        Me.Location = xLocation

        subOpenExamInfo()
        tvLeft.ExpandAll()
    End Sub

    ''' <summary>
    ''' Builds the wins table of active registrations behind vdgView.
    ''' </summary>
    Private Sub subOpenExamInfo()
        Dim vDataTable As New DataTable("wins")

        vDataTable.Columns.Add("name")
        vDataTable.Columns.Add("kind")
        vDataTable.Columns.Add("ip")
        ' Rows have no key, so a name may repeat with different kinds or addresses, as DEMOHOST
        ' and WORKGROUP do.
        vDataTable.Rows.Add("DEMOHOST", "[00h] 워크스테이션", "192.168.0.1")
        vDataTable.Rows.Add("DEMOHOST", "[20h] 파일 서버", "192.168.0.1")
        vDataTable.Rows.Add("PC01", "[00h] 워크스테이션", "192.168.0.11")
        vDataTable.Rows.Add("PC02", "[00h] 워크스테이션", "192.168.0.12")
        vDataTable.Rows.Add("WORKGROUP", "[1Eh] 보통 그룹 이름", "192.168.0.11")
        vDataTable.Rows.Add("WORKGROUP", "[1Eh] 보통 그룹 이름", "192.168.0.12")

        ' Each load replaces vdgView with a new view, dropping any earlier table or filter.
        vdgView = New DataView
        vdgView.Table = vDataTable
    End Sub

    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 레코드 표시: on 지금 찾기 the list shows the records that pSeek selects ("" = all).
    ''' </summary>
    Private Sub mnuActionRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionRecord.Click, amenuRecord.Click
        Dim i As Integer

        If frmRecord.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            lvMain.Items.Clear()
            ' An empty pSeek shows every row, while "name='PC01'" shows just one.
            vdgView.RowFilter = pSeek
            For i = 0 To vdgView.Count - 1
                lvMain.Items.Add(New ListViewItem(New String() {vdgView(i).Item("name").ToString, vdgView(i).Item("kind").ToString, vdgView(i).Item("ip").ToString}))
            Next
            ' Clearing the filter lets other readers of vdgView see all rows again.
            vdgView.RowFilter = ""
        End If
    End Sub
End Class
