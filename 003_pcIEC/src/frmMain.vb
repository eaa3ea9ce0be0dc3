''' <summary>
''' Serves as an MDI child options dialog laid out on seven tab pages, with the designer's control
''' fields declared next to its handlers. On load it centres itself within mdiMain, becomes its
''' child, and stacks panStep1B, panStep1C and panStep1D on panStep1A's place. Choosing an entry in
''' lvStep1 then only has to flip which panel is visible and copy that item's icon and text into
''' picStep1Icon and lblStep1Title. OK and Cancel both simply close the form, and closing it
''' re-enables mdiMain.Timer1.
''' </summary>
Public Class frmMain

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is disposed only when disposing is True, that is on an explicit Dispose
        ' rather than from the finalizer. The Finally lets the base Form dispose its handle and
        ' controls even if that call throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent creates and lays out the control fields below. None of them exist until
    ''' it has run, so anything added to this constructor must come after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses bind to each control's events and lets other code in
    ''' the project reach the control directly.
    ''' </summary>
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tP1 As System.Windows.Forms.TabPage
    Friend WithEvents T1Value54 As System.Windows.Forms.Button
    Friend WithEvents btnT1Value53 As System.Windows.Forms.Button
    Friend WithEvents btnT1Value52 As System.Windows.Forms.Button
    Friend WithEvents btnT1Value51 As System.Windows.Forms.Button
    Friend WithEvents btnT1Value42 As System.Windows.Forms.Button
    Friend WithEvents btnT1Value41 As System.Windows.Forms.Button
    Friend WithEvents btnT1Value3 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnT1Value13 As System.Windows.Forms.Button
    Friend WithEvents btnT1Value12 As System.Windows.Forms.Button
    Friend WithEvents btnT1Value11 As System.Windows.Forms.Button
    Friend WithEvents chkT1Value4 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' If rdoT1Value21 and rdoT1Value22 share a parent container, checking one unchecks the other.
    ''' </summary>
    Friend WithEvents rdoT1Value22 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoT1Value21 As System.Windows.Forms.RadioButton
    Friend WithEvents txtT1Value1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks shapes are not controls of their own: a LineShape is drawn by the ShapeContainer
    ''' it belongs to, and that container is what sits among the other controls.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents tP2 As System.Windows.Forms.TabPage
    Friend WithEvents btnTab1Reset As System.Windows.Forms.Button
    Friend WithEvents btnStep1Site As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnStep1Basic As System.Windows.Forms.Button
    Friend WithEvents btnStep1User As System.Windows.Forms.Button
    ''' <summary>
    ''' The Step1 A to D fields come in matching sets of a panel, a TrackBar and three labels.
    ''' lvStep1's selected index decides which one panel is visible, 0 for A through 3 for D.
    ''' </summary>
    Friend WithEvents panStep1D As System.Windows.Forms.Panel
    Friend WithEvents lblStep1DSet2 As System.Windows.Forms.Label
    Friend WithEvents lblStep1DSet1 As System.Windows.Forms.Label
    Friend WithEvents lblStep1DTitle As System.Windows.Forms.Label
    Friend WithEvents tBarStep1D As System.Windows.Forms.TrackBar
    Friend WithEvents panStep1C As System.Windows.Forms.Panel
    Friend WithEvents lblStep1CSet2 As System.Windows.Forms.Label
    Friend WithEvents lblStep1CSet1 As System.Windows.Forms.Label
    Friend WithEvents lblStep1CTitle As System.Windows.Forms.Label
    Friend WithEvents tBarStep1C As System.Windows.Forms.TrackBar
    Friend WithEvents panStep1B As System.Windows.Forms.Panel
    Friend WithEvents lblStep1BSet2 As System.Windows.Forms.Label
    Friend WithEvents lblStep1BSet1 As System.Windows.Forms.Label
    Friend WithEvents lblStep1BTitle As System.Windows.Forms.Label
    Friend WithEvents tBarStep1B As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' panStep1A is the reference panel: Load copies its Location and Size onto the other three, so
    ''' moving or resizing it in the designer moves all four.
    ''' </summary>
    Friend WithEvents panStep1A As System.Windows.Forms.Panel
    Friend WithEvents lblStep1ASet2 As System.Windows.Forms.Label
    Friend WithEvents lblStep1ASet1 As System.Windows.Forms.Label
    Friend WithEvents lblStep1ATitle As System.Windows.Forms.Label
    Friend WithEvents tBarStep1A As System.Windows.Forms.TrackBar
    Friend WithEvents chkStep1 As System.Windows.Forms.CheckBox
    Friend WithEvents lblStep1Contents As System.Windows.Forms.Label
    Friend WithEvents lblStep1Title As System.Windows.Forms.Label
    Friend WithEvents picStep1Icon As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' An item's position in lvStep1 picks the panel and its ImageIndex picks the picture from
    ''' imgListM, so the items must stay in A-to-D order.
    ''' </summary>
    Friend WithEvents lvStep1 As System.Windows.Forms.ListView
    ''' <summary>
    ''' This list must hold an image at every ImageIndex that lvStep1's items use. An index outside
    ''' the list makes the lookup in lvStep1_SelectedIndexChanged throw.
    ''' </summary>
    Friend WithEvents imgListM As System.Windows.Forms.ImageList
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tP3 As System.Windows.Forms.TabPage
    Friend WithEvents btnStep4Set As System.Windows.Forms.Button
    Friend WithEvents btnStep4SiteDel As System.Windows.Forms.Button
    Friend WithEvents btnStep4Basic As System.Windows.Forms.Button
    Friend WithEvents btnStep4High As System.Windows.Forms.Button
    Friend WithEvents btnStep4Get As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnStep4Site As System.Windows.Forms.Button
    Friend WithEvents lblStep4B As System.Windows.Forms.Label
    Friend WithEvents lblStep4A As System.Windows.Forms.Label
    Friend WithEvents tbarStep4 As System.Windows.Forms.TrackBar
    Friend WithEvents chkStep4C As System.Windows.Forms.CheckBox
    Friend WithEvents chkStep4B As System.Windows.Forms.CheckBox
    Friend WithEvents chkStep4A As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents tP4 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents btnTab4Set2 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents btnTab4Set1 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents btnTab4Writer As System.Windows.Forms.Button
    Friend WithEvents btnTab4Cer As System.Windows.Forms.Button
    Friend WithEvents btnTab4SSL As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnTab4Family As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents tP5 As System.Windows.Forms.TabPage
    Friend WithEvents btnTab5SetLan As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents btnTab5Set2 As System.Windows.Forms.Button
    Friend WithEvents btnTab5Del As System.Windows.Forms.Button
    Friend WithEvents btnTab5AddVPN As System.Windows.Forms.Button
    Friend WithEvents btnTab5Add As System.Windows.Forms.Button
    Friend WithEvents lstTab5 As System.Windows.Forms.ListBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents btnTab5Set As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents tP6 As System.Windows.Forms.TabPage
    Friend WithEvents btnTab6Set As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents comTab6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents btnTab6Etc As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents chkTab6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnTab6Basic As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents tP7 As System.Windows.Forms.TabPage
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents btnTab7Reset As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents btnTab7Reset2 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents panStep8List As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer6 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape21 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape20 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' Both buttons end in Close, so either one passes through frmMain_FormClosing.
    ''' </summary>
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    ''' <summary>
    ''' This form's own Timer1 is a separate object from mdiMain.Timer1, which is the timer that
    ''' closing the form enables.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' FormClosing runs however the form is closed: from either button, from the title bar, or when
    ''' the MDI parent closes. mdiMain.Timer1 is enabled on each of these paths.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Centres the form on mdiMain's outer size, and the Double result converts to Integer for
        ' Point. Math.Round rounds halves to even, so a 1023-pixel parent and a 600-pixel form
        ' give 211.5, which rounds to 212.
        Dim vLocation As New Point(Math.Round((mdiMain.Width - Me.Width) / 2, 0), Math.Round((mdiMain.Height - Me.Height) / 2, 0))
        ' Location is assigned once MdiParent is set, and an MDI child's Location is measured
        ' inside the parent's client area, not on the screen.
        Me.MdiParent = mdiMain
        Me.Location = vLocation

        '보안 영역 패널(B~D)은 A 자리에 A 크기로 놓는다
        panStep1B.Location = panStep1A.Location
        ' Matching Size as well as Location makes the four panels cover exactly one area. This is
        ' a one-time copy, so moving panStep1A later at run time would leave the others where they
        ' are.
        panStep1B.Size = panStep1A.Size
        panStep1C.Location = panStep1A.Location
        panStep1C.Size = panStep1A.Size
        panStep1D.Location = panStep1A.Location
        panStep1D.Size = panStep1A.Size
    End Sub

    Private Sub lvStep1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvStep1.SelectedIndexChanged
        ' ListView also raises SelectedIndexChanged when the old item is deselected before the new
        ' one is selected, leaving nothing selected in between. Exiting then keeps the current
        ' panel and avoids reading SelectedItems(0) of an empty collection.
        If lvStep1.SelectedItems.Count < 1 Then Exit Sub

        '선택한 영역의 패널, 아이콘, 이름을 보여준다
        Dim vIdx As Integer = lvStep1.SelectedItems(0).Index
        ' Each comparison makes just one panel visible for indexes 0 to 3, and an index of 4 or
        ' more hides all four. Selecting the third item (index 2) leaves only panStep1C showing.
        panStep1A.Visible = (vIdx = 0)
        panStep1B.Visible = (vIdx = 1)
        panStep1C.Visible = (vIdx = 2)
        panStep1D.Visible = (vIdx = 3)
        ' ImageIndex is used as a direct index into imgListM. An item without an image has
        ' ImageIndex -1, and this line would throw.
        picStep1Icon.Image = imgListM.Images(lvStep1.SelectedItems(0).ImageIndex)
        lblStep1Title.Text = lvStep1.SelectedItems(0).Text
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub
End Class
