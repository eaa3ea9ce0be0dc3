<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim ListViewGroup1 As ListViewGroup = New ListViewGroup("ASP.NET", HorizontalAlignment.Left)
        Dim ListViewGroup2 As ListViewGroup = New ListViewGroup("IIS", HorizontalAlignment.Left)
        Dim ListViewGroup3 As ListViewGroup = New ListViewGroup("관리", HorizontalAlignment.Left)
        Dim ListViewGroup4 As ListViewGroup = New ListViewGroup("FTP", HorizontalAlignment.Left)
        Dim ListViewGroup5 As ListViewGroup = New ListViewGroup("관리", HorizontalAlignment.Left)
        Dim ListViewItem1 As ListViewItem = New ListViewItem(New String() {"Classic .NET AppPool", "시작됨", "v2.0", "클래식", "ApplicationPoolIdentity", "0"}, 1)
        Dim ListViewItem2 As ListViewItem = New ListViewItem(New String() {"DefaultAppPool", "시작됨", "v2.0", "통합", "ApplicationPoolIdentity", "1"}, 1)
        Dim ListViewItem3 As ListViewItem = New ListViewItem(New String() {"응용 프로그램 풀"}, 1)
        Dim ListViewItem4 As ListViewItem = New ListViewItem(New String() {"사이트"}, 2)
        Me.mnuMain = New MenuStrip
        Me.mnuFile = New ToolStripMenuItem
        Me.mnuView = New ToolStripMenuItem
        Me.mnuHelp = New ToolStripMenuItem
        Me.mnuFileSave = New ToolStripMenuItem
        Me.ToolStripSeparator7 = New ToolStripSeparator
        Me.mnuFileClose = New ToolStripMenuItem
        Me.mnuViewBack = New ToolStripMenuItem
        Me.mnuViewHome = New ToolStripMenuItem
        Me.mnuViewStop = New ToolStripMenuItem
        Me.mnuViewRefresh = New ToolStripMenuItem
        Me.ToolStripSeparator3 = New ToolStripSeparator
        Me.mnuViewDiv = New ToolStripMenuItem
        Me.mnuViewBin = New ToolStripMenuItem
        Me.ToolStripSeparator13 = New ToolStripSeparator
        Me.mnuViewGroup = New ToolStripMenuItem
        Me.mnuViewOrder = New ToolStripMenuItem
        Me.mnuViewView = New ToolStripMenuItem
        Me.mnuViewGroup1 = New ToolStripMenuItem
        Me.mnuViewGroup2 = New ToolStripMenuItem
        Me.mnuViewOrder1 = New ToolStripMenuItem
        Me.mnuViewOrder2 = New ToolStripMenuItem
        Me.mnuViewView1 = New ToolStripMenuItem
        Me.mnuViewView2 = New ToolStripMenuItem
        Me.mnuViewView3 = New ToolStripMenuItem
        Me.mnuViewView4 = New ToolStripMenuItem
        Me.mnuHelp1 = New ToolStripMenuItem
        Me.ToolStripSeparator4 = New ToolStripSeparator
        Me.mnuHelp2 = New ToolStripMenuItem
        Me.mnuHelp3 = New ToolStripMenuItem
        Me.mnuHelp4 = New ToolStripMenuItem
        Me.mnuHelp5 = New ToolStripMenuItem
        Me.ToolStripSeparator2 = New ToolStripSeparator
        Me.mnuHelp6 = New ToolStripMenuItem
        Me.stateMain = New StatusStrip
        Me.statText = New ToolStripStatusLabel
        Me.cmenu = New ContextMenuStrip(Me.components)
        Me.cmnuRefresh = New ToolStripMenuItem
        Me.ToolStripSeparator1 = New ToolStripSeparator
        Me.cmnuSiteAdd = New ToolStripMenuItem
        Me.cmnuFTPAdd = New ToolStripMenuItem
        Me.ToolStripSeparator21 = New ToolStripSeparator
        Me.cmnuStart = New ToolStripMenuItem
        Me.cmnuStop = New ToolStripMenuItem
        Me.ToolStripSeparator5 = New ToolStripSeparator
        Me.cmnuRename = New ToolStripMenuItem
        Me.ToolStripSeparator6 = New ToolStripSeparator
        Me.cmnuView = New ToolStripMenuItem
        Me.dmenu = New ContextMenuStrip(Me.components)
        Me.dmnuSiteAdd = New ToolStripMenuItem
        Me.ToolStripSeparator9 = New ToolStripSeparator
        Me.dmnuFTPAdd = New ToolStripMenuItem
        Me.ToolStripSeparator10 = New ToolStripSeparator
        Me.dmnuRefresh = New ToolStripMenuItem
        Me.ToolStripSeparator12 = New ToolStripSeparator
        Me.dmnuView = New ToolStripMenuItem
        Me.mnuweb = New ContextMenuStrip(Me.components)
        Me.mnuwebExp = New ToolStripMenuItem
        Me.mnuwebEdit = New ToolStripMenuItem
        Me.ToolStripSeparator8 = New ToolStripSeparator
        Me.mnuwebApp = New ToolStripMenuItem
        Me.mnuwebDir = New ToolStripMenuItem
        Me.ToolStripSeparator15 = New ToolStripSeparator
        Me.mnuwebBinding = New ToolStripMenuItem
        Me.mnuwebWeb = New ToolStripMenuItem
        Me.ToolStripSeparator16 = New ToolStripSeparator
        Me.mnuwebRefresh = New ToolStripMenuItem
        Me.ToolStripSeparator11 = New ToolStripSeparator
        Me.mnuwebDel = New ToolStripMenuItem
        Me.ToolStripSeparator14 = New ToolStripSeparator
        Me.mnuwebFTP = New ToolStripMenuItem
        Me.ToolStripSeparator18 = New ToolStripSeparator
        Me.mnuwebRename = New ToolStripMenuItem
        Me.ToolStripSeparator19 = New ToolStripSeparator
        Me.mnuwebView = New ToolStripMenuItem
        Me.mnuwebWeb1 = New ToolStripMenuItem
        Me.mnuwebWeb2 = New ToolStripMenuItem
        Me.mnuwebWeb3 = New ToolStripMenuItem
        Me.ToolStripSeparator20 = New ToolStripSeparator
        Me.mnuwebWeb4 = New ToolStripMenuItem
        Me.ToolStripSeparator22 = New ToolStripSeparator
        Me.mnuwebWebSet = New ToolStripMenuItem
        Me.mnuftp = New ContextMenuStrip(Me.components)
        Me.mnuftpExp = New ToolStripMenuItem
        Me.mnuftpEdit = New ToolStripMenuItem
        Me.ToolStripSeparator24 = New ToolStripSeparator
        Me.mnuftpApp = New ToolStripMenuItem
        Me.mnuftpDir = New ToolStripMenuItem
        Me.ToolStripSeparator25 = New ToolStripSeparator
        Me.mnuftpBinding = New ToolStripMenuItem
        Me.mnuftpSite = New ToolStripMenuItem
        Me.ToolStripSeparator26 = New ToolStripSeparator
        Me.mnuftpRefresh = New ToolStripMenuItem
        Me.ToolStripSeparator29 = New ToolStripSeparator
        Me.mnuftpDel = New ToolStripMenuItem
        Me.ToolStripSeparator30 = New ToolStripSeparator
        Me.mnuftpRename = New ToolStripMenuItem
        Me.ToolStripSeparator32 = New ToolStripSeparator
        Me.mnuftpView = New ToolStripMenuItem
        Me.mnuftpSite1 = New ToolStripMenuItem
        Me.mnuftpSite2 = New ToolStripMenuItem
        Me.mnuftpSite3 = New ToolStripMenuItem
        Me.ToolStripSeparator27 = New ToolStripSeparator
        Me.mnuftpSiteSet = New ToolStripMenuItem
        Me.mnuweb2 = New ContextMenuStrip(Me.components)
        Me.mnuweb2Open = New ToolStripMenuItem
        Me.toolmnuweb2Open = New ToolStripSeparator
        Me.mnuweb2Exp = New ToolStripMenuItem
        Me.mnuweb2Edit = New ToolStripMenuItem
        Me.ToolStripSeparator31 = New ToolStripSeparator
        Me.mnuweb2Binding = New ToolStripMenuItem
        Me.mnuweb2SetBase = New ToolStripMenuItem
        Me.ToolStripSeparator33 = New ToolStripSeparator
        Me.mnuweb2App = New ToolStripMenuItem
        Me.mnuweb2Dir = New ToolStripMenuItem
        Me.ToolStripSeparator34 = New ToolStripSeparator
        Me.mnuweb2Site = New ToolStripMenuItem
        Me.ToolStripSeparator37 = New ToolStripSeparator
        Me.mnuweb2FTP = New ToolStripMenuItem
        Me.ToolStripSeparator39 = New ToolStripSeparator
        Me.mnuweb2Help = New ToolStripMenuItem
        Me.mnuweb2HelpOnline = New ToolStripMenuItem
        Me.mnuweb2Site1 = New ToolStripMenuItem
        Me.mnuweb2Site2 = New ToolStripMenuItem
        Me.mnuweb2Site3 = New ToolStripMenuItem
        Me.ToolStripSeparator35 = New ToolStripSeparator
        Me.mnuweb2SiteFind = New ToolStripMenuItem
        Me.ToolStripSeparator36 = New ToolStripSeparator
        Me.mnuweb2SiteSet = New ToolStripMenuItem
        Me.ToolStripSeparator38 = New ToolStripSeparator
        Me.mnuweb2SiteLimit = New ToolStripMenuItem
        Me.mnuftp2 = New ContextMenuStrip(Me.components)
        Me.mnuftp2Open = New ToolStripMenuItem
        Me.toolmnuftp2Open = New ToolStripSeparator
        Me.mnuftp2Exp = New ToolStripMenuItem
        Me.mnuftp2Edit = New ToolStripMenuItem
        Me.ToolStripSeparator41 = New ToolStripSeparator
        Me.mnuftp2Binding = New ToolStripMenuItem
        Me.mnuftp2SetBase = New ToolStripMenuItem
        Me.ToolStripSeparator42 = New ToolStripSeparator
        Me.mnuftp2App = New ToolStripMenuItem
        Me.mnuftp2Dir = New ToolStripMenuItem
        Me.ToolStripSeparator43 = New ToolStripSeparator
        Me.mnuftp2Site = New ToolStripMenuItem
        Me.ToolStripSeparator47 = New ToolStripSeparator
        Me.mnuftp2Help = New ToolStripMenuItem
        Me.mnuftp2HelpOnline = New ToolStripMenuItem
        Me.mnuftp2SiteRestart = New ToolStripMenuItem
        Me.mnuftp2SiteStart = New ToolStripMenuItem
        Me.mnuftp2SiteStop = New ToolStripMenuItem
        Me.ToolStripSeparator44 = New ToolStripSeparator
        Me.mnuftp2SiteSet = New ToolStripMenuItem
        Me.mnuWeb17 = New ContextMenuStrip(Me.components)
        Me.mnuWeb17Add = New ToolStripMenuItem
        Me.mnuWeb17Set = New ToolStripMenuItem
        Me.ToolStripSeparator17 = New ToolStripSeparator
        Me.mnuWeb17Edit = New ToolStripMenuItem
        Me.mnuWeb17Del = New ToolStripMenuItem
        Me.mnuWeb17Line = New ToolStripSeparator
        Me.mnuWeb17Help = New ToolStripMenuItem
        Me.mnuWeb17HelpOnline = New ToolStripMenuItem
        Me.mnuWeb18 = New ContextMenuStrip(Me.components)
        Me.mnuWeb18Add = New ToolStripMenuItem
        Me.ToolStripSeparator23 = New ToolStripSeparator
        Me.mnuWeb18Edit = New ToolStripMenuItem
        Me.mnuWeb18Rename = New ToolStripMenuItem
        Me.mnuWeb18Del = New ToolStripMenuItem
        Me.mnuWeb18Reset = New ToolStripMenuItem
        Me.mnuWeb18List = New ToolStripMenuItem
        Me.ToolStripSeparator28 = New ToolStripSeparator
        Me.mnuWeb18Help = New ToolStripMenuItem
        Me.mnuWeb18HelpOnline = New ToolStripMenuItem
        Me.mnuWeb19 = New ContextMenuStrip(Me.components)
        Me.mnuWeb19Add = New ToolStripMenuItem
        Me.mnuWeb19Line = New ToolStripSeparator
        Me.mnuWeb19Edit = New ToolStripMenuItem
        Me.mnuWeb19Del = New ToolStripMenuItem
        Me.ToolStripSeparator45 = New ToolStripSeparator
        Me.mnuWeb19Help = New ToolStripMenuItem
        Me.mnuWeb19HelpOnline = New ToolStripMenuItem
        Me.mnuWeb21 = New ContextMenuStrip(Me.components)
        Me.mnuWeb21Add = New ToolStripMenuItem
        Me.mnuWeb21Line = New ToolStripSeparator
        Me.mnuWeb21Del = New ToolStripMenuItem
        Me.mnuWeb21Up = New ToolStripMenuItem
        Me.mnuWeb21Down = New ToolStripMenuItem
        Me.ToolStripSeparator40 = New ToolStripSeparator
        Me.mnuWeb21Use = New ToolStripMenuItem
        Me.mnuWeb21Reset = New ToolStripMenuItem
        Me.ToolStripSeparator46 = New ToolStripSeparator
        Me.mnuWeb21Help = New ToolStripMenuItem
        Me.mnuWeb21HelpOnline = New ToolStripMenuItem
        Me.mnuWeb26 = New ContextMenuStrip(Me.components)
        Me.mnuWeb26Add = New ToolStripMenuItem
        Me.mnuWeb26Line = New ToolStripSeparator
        Me.mnuWeb26Edit = New ToolStripMenuItem
        Me.mnuWeb26Del = New ToolStripMenuItem
        Me.ToolStripSeparator49 = New ToolStripSeparator
        Me.mnuWeb26Set = New ToolStripMenuItem
        Me.ToolStripSeparator50 = New ToolStripSeparator
        Me.mnuWeb26Help = New ToolStripMenuItem
        Me.mnuWeb26HelpOnline = New ToolStripMenuItem
        Me.mnuWeb28 = New ContextMenuStrip(Me.components)
        Me.mnuWeb28Use = New ToolStripMenuItem
        Me.mnuWeb28Edit = New ToolStripMenuItem
        Me.mnuWeb28Line = New ToolStripSeparator
        Me.mnuWeb28Help = New ToolStripMenuItem
        Me.mnuWeb28HelpLine = New ToolStripMenuItem
        Me.mnuWeb32 = New ContextMenuStrip(Me.components)
        Me.mnuWeb32Add = New ToolStripMenuItem
        Me.mnuWeb32Deny = New ToolStripMenuItem
        Me.mnuWeb32Del = New ToolStripMenuItem
        Me.mnuFTP1 = New ContextMenuStrip(Me.components)
        Me.mnuFTP1Allow = New ToolStripMenuItem
        Me.mnuFTP1Deny = New ToolStripMenuItem
        Me.ToolStripSeparator48 = New ToolStripSeparator
        Me.mnuFTP1Del = New ToolStripMenuItem
        Me.mnuFTP1Edit = New ToolStripMenuItem
        Me.mnuFTP1Reset = New ToolStripMenuItem
        Me.mnuFTP1List = New ToolStripMenuItem
        Me.ToolStripSeparator51 = New ToolStripSeparator
        Me.mnuFTP1Help = New ToolStripMenuItem
        Me.mnuFTP1HelpOnline = New ToolStripMenuItem
        Me.mnuFTP3 = New ContextMenuStrip(Me.components)
        Me.mnuFTP3Allow = New ToolStripMenuItem
        Me.mnuFTP3Deny = New ToolStripMenuItem
        Me.mnuFTP3Line = New ToolStripSeparator
        Me.mnuFTP3Edit = New ToolStripMenuItem
        Me.mnuFTP3Del = New ToolStripMenuItem
        Me.ToolStripMenuItem4 = New ToolStripMenuItem
        Me.ToolStripMenuItem5 = New ToolStripMenuItem
        Me.ToolStripMenuItem6 = New ToolStripMenuItem
        Me.ToolStripSeparator53 = New ToolStripSeparator
        Me.mnuFTP3Help = New ToolStripMenuItem
        Me.mnuFTP3HelpOnline = New ToolStripMenuItem
        Me.mnuFTP10 = New ContextMenuStrip(Me.components)
        Me.mnuFTP10Use = New ToolStripMenuItem
        Me.mnuFTP10Edit = New ToolStripMenuItem
        Me.mnuFTP10Line = New ToolStripSeparator
        Me.mnuFTP10Del = New ToolStripMenuItem
        Me.imgLeft = New ImageList(Me.components)
        Me.imgWeb = New ImageList(Me.components)
        Me.imgFTP = New ImageList(Me.components)
        Me.imgMain = New ImageList(Me.components)
        Me.imgTitle = New ImageList(Me.components)
        Me.spMain = New SplitContainer
        Me.tvLeft = New TreeView
        Me.panCenter = New Panel
        Me.panMain = New Panel
        Me.panSub = New Panel
        Me.lvMain = New ListView
        Me.lvApp = New ListView
        Me.colName = New ColumnHeader
        Me.colState = New ColumnHeader
        Me.colVer = New ColumnHeader
        Me.colPi = New ColumnHeader
        Me.colID = New ColumnHeader
        Me.colApp = New ColumnHeader
        Me.lvSite = New ListView
        Me.colSiteName = New ColumnHeader
        Me.colSiteID = New ColumnHeader
        Me.colSiteState = New ColumnHeader
        Me.colSiteBind = New ColumnHeader
        Me.colSiteDir = New ColumnHeader
        Me.lvWeb = New ListView
        Me.lvFTP = New ListView
        Me.picTitle = New PictureBox
        Me.lblTitle = New Label
        Me.tpanWeb1 = New TableLayoutPanel
        Me.Panel2 = New Panel
        Me.PictureBox3 = New PictureBox
        Me.Label11 = New Label
        Me.lvWeb1 = New ListView
        Me.colWeb1Mode = New ColumnHeader
        Me.colWeb1User = New ColumnHeader
        Me.colWeb1Job = New ColumnHeader
        Me.colWeb1Move = New ColumnHeader
        Me.colWeb1Type = New ColumnHeader
        Me.tpanWeb2 = New TableLayoutPanel
        Me.Panel13 = New Panel
        Me.PictureBox18 = New PictureBox
        Me.Label39 = New Label
        Me.lvWeb2 = New ListView
        Me.ColumnHeader34 = New ColumnHeader
        Me.ColumnHeader35 = New ColumnHeader
        Me.ColumnHeader36 = New ColumnHeader
        Me.ColumnHeader37 = New ColumnHeader
        Me.panWeb3 = New Panel
        Me.PictureBox19 = New PictureBox
        Me.Label40 = New Label
        Me.Label41 = New Label
        Me.Label42 = New Label
        Me.ComboBox1 = New ComboBox
        Me.tpanWeb4 = New TableLayoutPanel
        Me.Panel14 = New Panel
        Me.PictureBox20 = New PictureBox
        Me.Label43 = New Label
        Me.lvWeb4 = New ListView
        Me.ColumnHeader38 = New ColumnHeader
        Me.ColumnHeader39 = New ColumnHeader
        Me.tpanWeb5 = New TableLayoutPanel
        Me.Panel15 = New Panel
        Me.PictureBox21 = New PictureBox
        Me.Label44 = New Label
        Me.lvWeb12 = New ListView
        Me.ColumnHeader40 = New ColumnHeader
        Me.ColumnHeader41 = New ColumnHeader
        Me.ColumnHeader42 = New ColumnHeader
        Me.panweb6 = New Panel
        Me.PictureBox22 = New PictureBox
        Me.Label46 = New Label
        Me.panWeb7 = New Panel
        Me.PictureBox23 = New PictureBox
        Me.Label45 = New Label
        Me.panWeb8 = New Panel
        Me.PictureBox24 = New PictureBox
        Me.Label47 = New Label
        Me.panWeb9 = New Panel
        Me.PictureBox16 = New PictureBox
        Me.Label26 = New Label
        Me.Label27 = New Label
        Me.Label28 = New Label
        Me.txtWeb9Email = New TextBox
        Me.rdoWeb9A = New RadioButton
        Me.panWeb9A = New Panel
        Me.Label29 = New Label
        Me.txtWeb9AServer = New TextBox
        Me.chkweb9A = New CheckBox
        Me.Label30 = New Label
        Me.txtWeb9Port = New TextBox
        Me.GroupBox3 = New GroupBox
        Me.rdoWeb9A1 = New RadioButton
        Me.rdoWeb9A2 = New RadioButton
        Me.rdoWeb9A3 = New RadioButton
        Me.txtWeb9Cer = New TextBox
        Me.btnWeb9Set = New Button
        Me.rdoWeb9B = New RadioButton
        Me.txtWeb9B = New TextBox
        Me.btnWeb9Dir = New Button
        Me.panWeb10 = New Panel
        Me.PictureBox25 = New PictureBox
        Me.Label48 = New Label
        Me.panWeb11 = New Panel
        Me.PictureBox17 = New PictureBox
        Me.Label31 = New Label
        Me.GroupBox5 = New GroupBox
        Me.rdoWeb11A = New RadioButton
        Me.rdoWeb11B = New RadioButton
        Me.rdoWeb11C = New RadioButton
        Me.rdoWeb11D = New RadioButton
        Me.panWeb11D = New Panel
        Me.Label32 = New Label
        Me.comWeb11D = New ComboBox
        Me.btnWeb11D = New Button
        Me.Label34 = New Label
        Me.txtWeb11D = New TextBox
        Me.rdoWeb11E = New RadioButton
        Me.panWeb11E = New Panel
        Me.Label33 = New Label
        Me.comWeb11E = New ComboBox
        Me.btnweb11E = New Button
        Me.Label35 = New Label
        Me.txtWeb11E = New TextBox
        Me.chkWeb11E = New CheckBox
        Me.groupWeb11 = New GroupBox
        Me.Label36 = New Label
        Me.comWeb11Cook = New ComboBox
        Me.Label37 = New Label
        Me.txtweb11Cookname = New TextBox
        Me.Label38 = New Label
        Me.txtweb11CookTime = New TextBox
        Me.chkWeb11Cook = New CheckBox
        Me.chkWeb11 = New CheckBox
        Me.panWeb12 = New Panel
        Me.PictureBox26 = New PictureBox
        Me.Label49 = New Label
        Me.panWeb13 = New Panel
        Me.PictureBox27 = New PictureBox
        Me.Label50 = New Label
        Me.panWeb14 = New Panel
        Me.PictureBox28 = New PictureBox
        Me.Label51 = New Label
        Me.panWeb15 = New Panel
        Me.PictureBox29 = New PictureBox
        Me.Label52 = New Label
        Me.tpanWeb16 = New TableLayoutPanel
        Me.Panel1 = New Panel
        Me.PictureBox4 = New PictureBox
        Me.Label13 = New Label
        Me.proGrid16 = New PropertyGrid
        Me.tpanWeb17 = New TableLayoutPanel
        Me.Panel3 = New Panel
        Me.PictureBox5 = New PictureBox
        Me.Label14 = New Label
        Me.lvWeb17 = New ListView
        Me.colw17Name = New ColumnHeader
        Me.colw17Value = New ColumnHeader
        Me.colw17Type = New ColumnHeader
        Me.tpanWeb32 = New TableLayoutPanel
        Me.lvWeb32 = New ListView
        Me.tpanWeb18 = New TableLayoutPanel
        Me.Panel4 = New Panel
        Me.PictureBox6 = New PictureBox
        Me.Label15 = New Label
        Me.lvWeb18 = New ListView
        Me.ColumnHeader1 = New ColumnHeader
        Me.ColumnHeader2 = New ColumnHeader
        Me.ColumnHeader3 = New ColumnHeader
        Me.tpanWeb19 = New TableLayoutPanel
        Me.Panel5 = New Panel
        Me.PictureBox7 = New PictureBox
        Me.Label16 = New Label
        Me.lvWeb19 = New ListView
        Me.ColumnHeader4 = New ColumnHeader
        Me.ColumnHeader5 = New ColumnHeader
        Me.ColumnHeader6 = New ColumnHeader
        Me.panWeb20 = New Panel
        Me.PictureBox1 = New PictureBox
        Me.Label7 = New Label
        Me.Label8 = New Label
        Me.CheckBox1 = New CheckBox
        Me.Label12 = New Label
        Me.RadioButton1 = New RadioButton
        Me.RadioButton2 = New RadioButton
        Me.RadioButton3 = New RadioButton
        Me.tpanWeb21 = New TableLayoutPanel
        Me.Panel6 = New Panel
        Me.PictureBox8 = New PictureBox
        Me.Label17 = New Label
        Me.lvWeb21 = New ListView
        Me.ColumnHeader7 = New ColumnHeader
        Me.ColumnHeader8 = New ColumnHeader
        Me.panWeb22 = New Panel
        Me.PictureBox2 = New PictureBox
        Me.Label9 = New Label
        Me.Label10 = New Label
        Me.CheckBox2 = New CheckBox
        Me.CheckBox3 = New CheckBox
        Me.CheckBox4 = New CheckBox
        Me.CheckBox5 = New CheckBox
        Me.CheckBox6 = New CheckBox
        Me.panWeb23 = New Panel
        Me.Label2 = New Label
        Me.Label1 = New Label
        Me.comWeb23LogUnit = New ComboBox
        Me.GroupBox2 = New GroupBox
        Me.Label3 = New Label
        Me.comWeb23LogType = New ComboBox
        Me.btnWeb23LogType = New Button
        Me.Label4 = New Label
        Me.txtWeb23Dir = New TextBox
        Me.btnWeb23Dir = New Button
        Me.Label5 = New Label
        Me.comWeb23Encode = New ComboBox
        Me.GroupBox1 = New GroupBox
        Me.Label6 = New Label
        Me.rdoWeb23A = New RadioButton
        Me.comWeb23Day = New ComboBox
        Me.rdoWeb23B = New RadioButton
        Me.txtWeb23Size = New TextBox
        Me.rdoWeb23C = New RadioButton
        Me.chkWeb23Use = New CheckBox
        Me.tpanWeb24 = New TableLayoutPanel
        Me.Panel7 = New Panel
        Me.PictureBox9 = New PictureBox
        Me.Label18 = New Label
        Me.lvWeb24 = New ListView
        Me.ColumnHeader9 = New ColumnHeader
        Me.ColumnHeader11 = New ColumnHeader
        Me.ColumnHeader12 = New ColumnHeader
        Me.ColumnHeader10 = New ColumnHeader
        Me.panWeb25 = New Panel
        Me.PictureBox10 = New PictureBox
        Me.Label19 = New Label
        Me.Label25 = New Label
        Me.chkWeb25A = New CheckBox
        Me.chkWeb25B = New CheckBox
        Me.tpanWeb26 = New TableLayoutPanel
        Me.Panel8 = New Panel
        Me.PictureBox11 = New PictureBox
        Me.Label20 = New Label
        Me.lvWeb26 = New ListView
        Me.ColumnHeader13 = New ColumnHeader
        Me.ColumnHeader14 = New ColumnHeader
        Me.ColumnHeader15 = New ColumnHeader
        Me.ColumnHeader16 = New ColumnHeader
        Me.tpanWeb27 = New TableLayoutPanel
        Me.Panel9 = New Panel
        Me.PictureBox12 = New PictureBox
        Me.Label21 = New Label
        Me.lvWeb27 = New ListView
        Me.ColumnHeader17 = New ColumnHeader
        Me.ColumnHeader18 = New ColumnHeader
        Me.ColumnHeader19 = New ColumnHeader
        Me.ColumnHeader20 = New ColumnHeader
        Me.tpanWeb28 = New TableLayoutPanel
        Me.Panel10 = New Panel
        Me.PictureBox13 = New PictureBox
        Me.Label22 = New Label
        Me.lvWeb28 = New ListView
        Me.ColumnHeader21 = New ColumnHeader
        Me.ColumnHeader22 = New ColumnHeader
        Me.ColumnHeader23 = New ColumnHeader
        Me.tpanWeb29 = New TableLayoutPanel
        Me.Panel11 = New Panel
        Me.PictureBox14 = New PictureBox
        Me.Label23 = New Label
        Me.lvWeb29 = New ListView
        Me.ColumnHeader24 = New ColumnHeader
        Me.ColumnHeader25 = New ColumnHeader
        Me.ColumnHeader26 = New ColumnHeader
        Me.ColumnHeader27 = New ColumnHeader
        Me.ColumnHeader28 = New ColumnHeader
        Me.ColumnHeader29 = New ColumnHeader
        Me.tpanWeb30 = New TableLayoutPanel
        Me.Panel12 = New Panel
        Me.PictureBox15 = New PictureBox
        Me.Label24 = New Label
        Me.lvWeb30 = New ListView
        Me.ColumnHeader30 = New ColumnHeader
        Me.ColumnHeader31 = New ColumnHeader
        Me.ColumnHeader32 = New ColumnHeader
        Me.ColumnHeader33 = New ColumnHeader
        Me.panWeb31 = New Panel
        Me.PictureBox30 = New PictureBox
        Me.Label53 = New Label
        Me.tpanFTP1 = New TableLayoutPanel
        Me.Panel16 = New Panel
        Me.PictureBox31 = New PictureBox
        Me.Label54 = New Label
        Me.lvFtp1 = New ListView
        Me.ColumnHeader43 = New ColumnHeader
        Me.ColumnHeader44 = New ColumnHeader
        Me.panFTP2 = New Panel
        Me.PictureBox32 = New PictureBox
        Me.Label55 = New Label
        Me.Label56 = New Label
        Me.comFTP2SSL = New ComboBox
        Me.btnFtp2SSL = New Button
        Me.GroupBox4 = New GroupBox
        Me.rdoFTP2A = New RadioButton
        Me.rdoFTP2B = New RadioButton
        Me.rdoFTP2C = New RadioButton
        Me.btnFtp2Heigh = New Button
        Me.chkFTP2E = New CheckBox
        Me.tpanFTP3 = New TableLayoutPanel
        Me.Panel17 = New Panel
        Me.PictureBox33 = New PictureBox
        Me.Label57 = New Label
        Me.lvFTP3 = New ListView
        Me.ColumnHeader45 = New ColumnHeader
        Me.ColumnHeader46 = New ColumnHeader
        Me.ColumnHeader47 = New ColumnHeader
        Me.ColumnHeader48 = New ColumnHeader
        Me.panFTP4 = New Panel
        Me.PictureBox34 = New PictureBox
        Me.Label58 = New Label
        Me.GroupBox6 = New GroupBox
        Me.rdoFTP4A1 = New RadioButton
        Me.rdoFTP4A2 = New RadioButton
        Me.GroupBox7 = New GroupBox
        Me.Label59 = New Label
        Me.chkFTP4B1 = New CheckBox
        Me.chkFTP4B2 = New CheckBox
        Me.chkFTP4B3 = New CheckBox
        Me.panFTP5 = New Panel
        Me.PictureBox35 = New PictureBox
        Me.Label60 = New Label
        Me.Label65 = New Label
        Me.comFTP5LogUnit = New ComboBox
        Me.GroupBox9 = New GroupBox
        Me.Label64 = New Label
        Me.btnFTP5LogType = New Button
        Me.Label63 = New Label
        Me.txtFTP5Dir = New TextBox
        Me.btnFTP5Dir = New Button
        Me.Label62 = New Label
        Me.comFTP5Encode = New ComboBox
        Me.GroupBox8 = New GroupBox
        Me.Label61 = New Label
        Me.rdoFTP5A = New RadioButton
        Me.comFTP5Day = New ComboBox
        Me.rdoFTP5B = New RadioButton
        Me.txtFTP5Size = New TextBox
        Me.rdoFTP5C = New RadioButton
        Me.chkFTP5Use = New CheckBox
        Me.panFTP6 = New Panel
        Me.PictureBox36 = New PictureBox
        Me.Label66 = New Label
        Me.GroupBox11 = New GroupBox
        Me.chkFTP6A1 = New CheckBox
        Me.chkFTP6A2 = New CheckBox
        Me.chkFTP6A3 = New CheckBox
        Me.GroupBox10 = New GroupBox
        Me.Label67 = New Label
        Me.txtFTP6Banner = New TextBox
        Me.Label68 = New Label
        Me.txtFTP6Start = New TextBox
        Me.Label69 = New Label
        Me.txtFTP6End = New TextBox
        Me.Label70 = New Label
        Me.txtFTP6Cnn = New TextBox
        Me.panFTP7 = New Panel
        Me.PictureBox37 = New PictureBox
        Me.Label71 = New Label
        Me.Label72 = New Label
        Me.Label73 = New Label
        Me.txtFTP7Port = New TextBox
        Me.Label74 = New Label
        Me.Label75 = New Label
        Me.txtFTP7IP = New TextBox
        Me.panFTP8 = New Panel
        Me.rdoFTP81 = New RadioButton
        Me.rdoFTP82 = New RadioButton
        Me.rdoFTP83 = New RadioButton
        Me.rdoFTP84 = New RadioButton
        Me.rdoFTP85 = New RadioButton
        Me.tpanFTP9 = New TableLayoutPanel
        Me.tpanFTP10 = New TableLayoutPanel
        Me.lvFTP10 = New ListView
        Me.tpanFTP11 = New TableLayoutPanel
        Me.panFTP12 = New Panel
        Me.SuspendLayout()
        'mnuMain
        Me.mnuMain.Items.AddRange(New ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuHelp})
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Location = New Point(0, 0)
        Me.mnuMain.Size = New Size(1000, 24)
        'mnuFile
        Me.mnuFile.DropDownItems.AddRange(New ToolStripItem() {Me.mnuFileSave, Me.ToolStripSeparator7, Me.mnuFileClose})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Text = "파일(&F)"
        'mnuView
        Me.mnuView.DropDownItems.AddRange(New ToolStripItem() {Me.mnuViewBack, Me.mnuViewHome, Me.mnuViewStop, Me.mnuViewRefresh, Me.ToolStripSeparator3, Me.mnuViewDiv, Me.mnuViewBin, Me.ToolStripSeparator13, Me.mnuViewGroup, Me.mnuViewOrder, Me.mnuViewView})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Text = "보기(&V)"
        'mnuHelp
        Me.mnuHelp.DropDownItems.AddRange(New ToolStripItem() {Me.mnuHelp1, Me.ToolStripSeparator4, Me.mnuHelp2, Me.mnuHelp3, Me.mnuHelp4, Me.mnuHelp5, Me.ToolStripSeparator2, Me.mnuHelp6})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Text = "도움말(&H)"
        'mnuFileSave
        Me.mnuFileSave.Name = "mnuFileSave"
        Me.mnuFileSave.Text = "연결 저장(&S)"
        'ToolStripSeparator7
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        'mnuFileClose
        Me.mnuFileClose.Name = "mnuFileClose"
        Me.mnuFileClose.Text = "끝내기(&X)"
        'mnuViewBack
        Me.mnuViewBack.Name = "mnuViewBack"
        Me.mnuViewBack.Text = "뒤로(&B)"
        'mnuViewHome
        Me.mnuViewHome.Name = "mnuViewHome"
        Me.mnuViewHome.Text = "홈(&H)"
        'mnuViewStop
        Me.mnuViewStop.Name = "mnuViewStop"
        Me.mnuViewStop.Text = "중지(&S)"
        'mnuViewRefresh
        Me.mnuViewRefresh.Name = "mnuViewRefresh"
        Me.mnuViewRefresh.Text = "새로 고침(&R)"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        'mnuViewDiv
        Me.mnuViewDiv.Name = "mnuViewDiv"
        Me.mnuViewDiv.Text = "기능 보기(&F)"
        'mnuViewBin
        Me.mnuViewBin.Name = "mnuViewBin"
        Me.mnuViewBin.Text = "콘텐츠 보기(&C)"
        'ToolStripSeparator13
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        'mnuViewGroup
        Me.mnuViewGroup.DropDownItems.AddRange(New ToolStripItem() {Me.mnuViewGroup1, Me.mnuViewGroup2})
        Me.mnuViewGroup.Name = "mnuViewGroup"
        Me.mnuViewGroup.Text = "그룹화 방법(&G)"
        'mnuViewOrder
        Me.mnuViewOrder.DropDownItems.AddRange(New ToolStripItem() {Me.mnuViewOrder1, Me.mnuViewOrder2})
        Me.mnuViewOrder.Name = "mnuViewOrder"
        Me.mnuViewOrder.Text = "정렬 방법(&O)"
        'mnuViewView
        Me.mnuViewView.DropDownItems.AddRange(New ToolStripItem() {Me.mnuViewView1, Me.mnuViewView2, Me.mnuViewView3, Me.mnuViewView4})
        Me.mnuViewView.Name = "mnuViewView"
        Me.mnuViewView.Text = "보기(&V)"
        'mnuViewGroup1
        Me.mnuViewGroup1.Name = "mnuViewGroup1"
        Me.mnuViewGroup1.Text = "영역"
        'mnuViewGroup2
        Me.mnuViewGroup2.Name = "mnuViewGroup2"
        Me.mnuViewGroup2.Text = "그룹화 안 함"
        'mnuViewOrder1
        Me.mnuViewOrder1.Name = "mnuViewOrder1"
        Me.mnuViewOrder1.Text = "이름"
        'mnuViewOrder2
        Me.mnuViewOrder2.Name = "mnuViewOrder2"
        Me.mnuViewOrder2.Text = "설명"
        'mnuViewView1
        Me.mnuViewView1.Name = "mnuViewView1"
        Me.mnuViewView1.Text = "아이콘"
        'mnuViewView2
        Me.mnuViewView2.Name = "mnuViewView2"
        Me.mnuViewView2.Text = "타일"
        'mnuViewView3
        Me.mnuViewView3.Name = "mnuViewView3"
        Me.mnuViewView3.Text = "목록"
        'mnuViewView4
        Me.mnuViewView4.Name = "mnuViewView4"
        Me.mnuViewView4.Text = "자세히"
        'mnuHelp1
        Me.mnuHelp1.Name = "mnuHelp1"
        Me.mnuHelp1.Text = "IIS 도움말(&I)"
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        'mnuHelp2
        Me.mnuHelp2.Name = "mnuHelp2"
        Me.mnuHelp2.Text = "온라인 도움말(&O)"
        'mnuHelp3
        Me.mnuHelp3.Name = "mnuHelp3"
        Me.mnuHelp3.Text = "IIS 뉴스(&N)"
        'mnuHelp4
        Me.mnuHelp4.Name = "mnuHelp4"
        Me.mnuHelp4.Text = "IIS.NET(&W)"
        'mnuHelp5
        Me.mnuHelp5.Name = "mnuHelp5"
        Me.mnuHelp5.Text = "업데이트 확인(&U)"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        'mnuHelp6
        Me.mnuHelp6.Name = "mnuHelp6"
        Me.mnuHelp6.Text = "정보(&A)"
        'stateMain
        Me.stateMain.Items.AddRange(New ToolStripItem() {Me.statText})
        Me.stateMain.Name = "stateMain"
        Me.stateMain.Location = New Point(0, 685)
        Me.stateMain.Size = New Size(1000, 22)
        'statText
        Me.statText.Name = "statText"
        Me.statText.Text = "준비"
        'cmenu
        Me.cmenu.Items.AddRange(New ToolStripItem() {Me.cmnuRefresh, Me.ToolStripSeparator1, Me.cmnuSiteAdd, Me.cmnuFTPAdd, Me.ToolStripSeparator21, Me.cmnuStart, Me.cmnuStop, Me.ToolStripSeparator5, Me.cmnuRename, Me.ToolStripSeparator6, Me.cmnuView})
        Me.cmenu.Name = "cmenu"
        'cmnuRefresh
        Me.cmnuRefresh.Name = "cmnuRefresh"
        Me.cmnuRefresh.Text = "새로 고침(&R)"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        'cmnuSiteAdd
        Me.cmnuSiteAdd.Name = "cmnuSiteAdd"
        Me.cmnuSiteAdd.Text = "웹 사이트 추가(&W)..."
        'cmnuFTPAdd
        Me.cmnuFTPAdd.Name = "cmnuFTPAdd"
        Me.cmnuFTPAdd.Text = "FTP 사이트 추가(&F)..."
        'ToolStripSeparator21
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        'cmnuStart
        Me.cmnuStart.Name = "cmnuStart"
        Me.cmnuStart.Text = "시작(&S)"
        'cmnuStop
        Me.cmnuStop.Name = "cmnuStop"
        Me.cmnuStop.Text = "중지(&T)"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        'cmnuRename
        Me.cmnuRename.Name = "cmnuRename"
        Me.cmnuRename.Text = "이름 바꾸기(&N)"
        'ToolStripSeparator6
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        'cmnuView
        Me.cmnuView.Name = "cmnuView"
        Me.cmnuView.Text = "콘텐츠 보기로 전환(&C)"
        'dmenu
        Me.dmenu.Items.AddRange(New ToolStripItem() {Me.dmnuSiteAdd, Me.ToolStripSeparator9, Me.dmnuFTPAdd, Me.ToolStripSeparator10, Me.dmnuRefresh, Me.ToolStripSeparator12, Me.dmnuView})
        Me.dmenu.Name = "dmenu"
        'dmnuSiteAdd
        Me.dmnuSiteAdd.Name = "dmnuSiteAdd"
        Me.dmnuSiteAdd.Text = "웹 사이트 추가(&W)..."
        'ToolStripSeparator9
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        'dmnuFTPAdd
        Me.dmnuFTPAdd.Name = "dmnuFTPAdd"
        Me.dmnuFTPAdd.Text = "FTP 사이트 추가(&F)..."
        'ToolStripSeparator10
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        'dmnuRefresh
        Me.dmnuRefresh.Name = "dmnuRefresh"
        Me.dmnuRefresh.Text = "새로 고침(&R)"
        'ToolStripSeparator12
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        'dmnuView
        Me.dmnuView.Name = "dmnuView"
        Me.dmnuView.Text = "콘텐츠 보기로 전환(&C)"
        'mnuweb
        Me.mnuweb.Items.AddRange(New ToolStripItem() {Me.mnuwebExp, Me.mnuwebEdit, Me.ToolStripSeparator8, Me.mnuwebApp, Me.mnuwebDir, Me.ToolStripSeparator15, Me.mnuwebBinding, Me.mnuwebWeb, Me.ToolStripSeparator16, Me.mnuwebRefresh, Me.ToolStripSeparator11, Me.mnuwebDel, Me.ToolStripSeparator14, Me.mnuwebFTP, Me.ToolStripSeparator18, Me.mnuwebRename, Me.ToolStripSeparator19, Me.mnuwebView})
        Me.mnuweb.Name = "mnuweb"
        'mnuwebExp
        Me.mnuwebExp.Name = "mnuwebExp"
        Me.mnuwebExp.Text = "탐색(&X)"
        'mnuwebEdit
        Me.mnuwebEdit.Name = "mnuwebEdit"
        Me.mnuwebEdit.Text = "사용 권한 편집(&P)..."
        'ToolStripSeparator8
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        'mnuwebApp
        Me.mnuwebApp.Name = "mnuwebApp"
        Me.mnuwebApp.Text = "응용 프로그램 추가(&A)..."
        'mnuwebDir
        Me.mnuwebDir.Name = "mnuwebDir"
        Me.mnuwebDir.Text = "가상 디렉터리 추가(&V)..."
        'ToolStripSeparator15
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        'mnuwebBinding
        Me.mnuwebBinding.Name = "mnuwebBinding"
        Me.mnuwebBinding.Text = "바인딩 편집(&B)..."
        'mnuwebWeb
        Me.mnuwebWeb.DropDownItems.AddRange(New ToolStripItem() {Me.mnuwebWeb1, Me.mnuwebWeb2, Me.mnuwebWeb3, Me.ToolStripSeparator20, Me.mnuwebWeb4, Me.ToolStripSeparator22, Me.mnuwebWebSet})
        Me.mnuwebWeb.Name = "mnuwebWeb"
        Me.mnuwebWeb.Text = "웹 사이트 관리(&W)"
        'ToolStripSeparator16
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        'mnuwebRefresh
        Me.mnuwebRefresh.Name = "mnuwebRefresh"
        Me.mnuwebRefresh.Text = "새로 고침(&R)"
        'ToolStripSeparator11
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        'mnuwebDel
        Me.mnuwebDel.Name = "mnuwebDel"
        Me.mnuwebDel.Text = "제거(&M)"
        'ToolStripSeparator14
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        'mnuwebFTP
        Me.mnuwebFTP.Name = "mnuwebFTP"
        Me.mnuwebFTP.Text = "FTP 게시 추가(&F)..."
        'ToolStripSeparator18
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        'mnuwebRename
        Me.mnuwebRename.Name = "mnuwebRename"
        Me.mnuwebRename.Text = "이름 바꾸기(&N)"
        'ToolStripSeparator19
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        'mnuwebView
        Me.mnuwebView.Name = "mnuwebView"
        Me.mnuwebView.Text = "콘텐츠 보기로 전환(&C)"
        'mnuwebWeb1
        Me.mnuwebWeb1.Name = "mnuwebWeb1"
        Me.mnuwebWeb1.Text = "다시 시작(&R)"
        'mnuwebWeb2
        Me.mnuwebWeb2.Name = "mnuwebWeb2"
        Me.mnuwebWeb2.Text = "시작(&S)"
        Me.mnuwebWeb2.Enabled = False
        'mnuwebWeb3
        Me.mnuwebWeb3.Name = "mnuwebWeb3"
        Me.mnuwebWeb3.Text = "중지(&T)"
        'ToolStripSeparator20
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        'mnuwebWeb4
        Me.mnuwebWeb4.Name = "mnuwebWeb4"
        Me.mnuwebWeb4.Text = "찾아보기(&B)"
        'ToolStripSeparator22
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        'mnuwebWebSet
        Me.mnuwebWebSet.Name = "mnuwebWebSet"
        Me.mnuwebWebSet.Text = "고급 설정(&D)..."
        'mnuftp
        Me.mnuftp.Items.AddRange(New ToolStripItem() {Me.mnuftpExp, Me.mnuftpEdit, Me.ToolStripSeparator24, Me.mnuftpApp, Me.mnuftpDir, Me.ToolStripSeparator25, Me.mnuftpBinding, Me.mnuftpSite, Me.ToolStripSeparator26, Me.mnuftpRefresh, Me.ToolStripSeparator29, Me.mnuftpDel, Me.ToolStripSeparator30, Me.mnuftpRename, Me.ToolStripSeparator32, Me.mnuftpView})
        Me.mnuftp.Name = "mnuftp"
        'mnuftpExp
        Me.mnuftpExp.Name = "mnuftpExp"
        Me.mnuftpExp.Text = "탐색(&X)"
        'mnuftpEdit
        Me.mnuftpEdit.Name = "mnuftpEdit"
        Me.mnuftpEdit.Text = "사용 권한 편집(&P)..."
        'ToolStripSeparator24
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        'mnuftpApp
        Me.mnuftpApp.Name = "mnuftpApp"
        Me.mnuftpApp.Text = "응용 프로그램 추가(&A)..."
        'mnuftpDir
        Me.mnuftpDir.Name = "mnuftpDir"
        Me.mnuftpDir.Text = "가상 디렉터리 추가(&V)..."
        'ToolStripSeparator25
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        'mnuftpBinding
        Me.mnuftpBinding.Name = "mnuftpBinding"
        Me.mnuftpBinding.Text = "바인딩 편집(&B)..."
        'mnuftpSite
        Me.mnuftpSite.DropDownItems.AddRange(New ToolStripItem() {Me.mnuftpSite1, Me.mnuftpSite2, Me.mnuftpSite3, Me.ToolStripSeparator27, Me.mnuftpSiteSet})
        Me.mnuftpSite.Name = "mnuftpSite"
        Me.mnuftpSite.Text = "FTP 사이트 관리(&F)"
        'ToolStripSeparator26
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        'mnuftpRefresh
        Me.mnuftpRefresh.Name = "mnuftpRefresh"
        Me.mnuftpRefresh.Text = "새로 고침(&R)"
        'ToolStripSeparator29
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        'mnuftpDel
        Me.mnuftpDel.Name = "mnuftpDel"
        Me.mnuftpDel.Text = "제거(&M)"
        'ToolStripSeparator30
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        'mnuftpRename
        Me.mnuftpRename.Name = "mnuftpRename"
        Me.mnuftpRename.Text = "이름 바꾸기(&N)"
        'ToolStripSeparator32
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        'mnuftpView
        Me.mnuftpView.Name = "mnuftpView"
        Me.mnuftpView.Text = "콘텐츠 보기로 전환(&C)"
        'mnuftpSite1
        Me.mnuftpSite1.Name = "mnuftpSite1"
        Me.mnuftpSite1.Text = "다시 시작(&R)"
        'mnuftpSite2
        Me.mnuftpSite2.Name = "mnuftpSite2"
        Me.mnuftpSite2.Text = "시작(&S)"
        Me.mnuftpSite2.Enabled = False
        'mnuftpSite3
        Me.mnuftpSite3.Name = "mnuftpSite3"
        Me.mnuftpSite3.Text = "중지(&T)"
        'ToolStripSeparator27
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        'mnuftpSiteSet
        Me.mnuftpSiteSet.Name = "mnuftpSiteSet"
        Me.mnuftpSiteSet.Text = "고급 설정(&D)..."
        'mnuweb2
        Me.mnuweb2.Items.AddRange(New ToolStripItem() {Me.mnuweb2Open, Me.toolmnuweb2Open, Me.mnuweb2Exp, Me.mnuweb2Edit, Me.ToolStripSeparator31, Me.mnuweb2Binding, Me.mnuweb2SetBase, Me.ToolStripSeparator33, Me.mnuweb2App, Me.mnuweb2Dir, Me.ToolStripSeparator34, Me.mnuweb2Site, Me.ToolStripSeparator37, Me.mnuweb2FTP, Me.ToolStripSeparator39, Me.mnuweb2Help, Me.mnuweb2HelpOnline})
        Me.mnuweb2.Name = "mnuweb2"
        'mnuweb2Open
        Me.mnuweb2Open.Name = "mnuweb2Open"
        Me.mnuweb2Open.Text = "기능 열기(&O)"
        'toolmnuweb2Open
        Me.toolmnuweb2Open.Name = "toolmnuweb2Open"
        'mnuweb2Exp
        Me.mnuweb2Exp.Name = "mnuweb2Exp"
        Me.mnuweb2Exp.Text = "탐색(&X)"
        'mnuweb2Edit
        Me.mnuweb2Edit.Name = "mnuweb2Edit"
        Me.mnuweb2Edit.Text = "사용 권한 편집(&P)..."
        'ToolStripSeparator31
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        'mnuweb2Binding
        Me.mnuweb2Binding.Name = "mnuweb2Binding"
        Me.mnuweb2Binding.Text = "바인딩(&B)..."
        'mnuweb2SetBase
        Me.mnuweb2SetBase.Name = "mnuweb2SetBase"
        Me.mnuweb2SetBase.Text = "기본 설정(&S)..."
        'ToolStripSeparator33
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        'mnuweb2App
        Me.mnuweb2App.Name = "mnuweb2App"
        Me.mnuweb2App.Text = "응용 프로그램 보기(&A)"
        'mnuweb2Dir
        Me.mnuweb2Dir.Name = "mnuweb2Dir"
        Me.mnuweb2Dir.Text = "가상 디렉터리 보기(&V)"
        'ToolStripSeparator34
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        'mnuweb2Site
        Me.mnuweb2Site.DropDownItems.AddRange(New ToolStripItem() {Me.mnuweb2Site1, Me.mnuweb2Site2, Me.mnuweb2Site3, Me.ToolStripSeparator35, Me.mnuweb2SiteFind, Me.ToolStripSeparator36, Me.mnuweb2SiteSet, Me.ToolStripSeparator38, Me.mnuweb2SiteLimit})
        Me.mnuweb2Site.Name = "mnuweb2Site"
        Me.mnuweb2Site.Text = "웹 사이트 관리(&W)"
        'ToolStripSeparator37
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        'mnuweb2FTP
        Me.mnuweb2FTP.Name = "mnuweb2FTP"
        Me.mnuweb2FTP.Text = "FTP 게시 추가(&F)..."
        'ToolStripSeparator39
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        'mnuweb2Help
        Me.mnuweb2Help.Name = "mnuweb2Help"
        Me.mnuweb2Help.Text = "도움말(&H)"
        'mnuweb2HelpOnline
        Me.mnuweb2HelpOnline.Name = "mnuweb2HelpOnline"
        Me.mnuweb2HelpOnline.Text = "온라인 도움말(&L)"
        'mnuweb2Site1
        Me.mnuweb2Site1.Name = "mnuweb2Site1"
        Me.mnuweb2Site1.Text = "다시 시작(&R)"
        'mnuweb2Site2
        Me.mnuweb2Site2.Name = "mnuweb2Site2"
        Me.mnuweb2Site2.Text = "시작(&S)"
        Me.mnuweb2Site2.Enabled = False
        'mnuweb2Site3
        Me.mnuweb2Site3.Name = "mnuweb2Site3"
        Me.mnuweb2Site3.Text = "중지(&T)"
        'ToolStripSeparator35
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        'mnuweb2SiteFind
        Me.mnuweb2SiteFind.Name = "mnuweb2SiteFind"
        Me.mnuweb2SiteFind.Text = "찾아보기(&B)"
        'ToolStripSeparator36
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        'mnuweb2SiteSet
        Me.mnuweb2SiteSet.Name = "mnuweb2SiteSet"
        Me.mnuweb2SiteSet.Text = "고급 설정(&D)..."
        'ToolStripSeparator38
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        'mnuweb2SiteLimit
        Me.mnuweb2SiteLimit.Name = "mnuweb2SiteLimit"
        Me.mnuweb2SiteLimit.Text = "제한(&L)..."
        'mnuftp2
        Me.mnuftp2.Items.AddRange(New ToolStripItem() {Me.mnuftp2Open, Me.toolmnuftp2Open, Me.mnuftp2Exp, Me.mnuftp2Edit, Me.ToolStripSeparator41, Me.mnuftp2Binding, Me.mnuftp2SetBase, Me.ToolStripSeparator42, Me.mnuftp2App, Me.mnuftp2Dir, Me.ToolStripSeparator43, Me.mnuftp2Site, Me.ToolStripSeparator47, Me.mnuftp2Help, Me.mnuftp2HelpOnline})
        Me.mnuftp2.Name = "mnuftp2"
        'mnuftp2Open
        Me.mnuftp2Open.Name = "mnuftp2Open"
        Me.mnuftp2Open.Text = "기능 열기(&O)"
        'toolmnuftp2Open
        Me.toolmnuftp2Open.Name = "toolmnuftp2Open"
        'mnuftp2Exp
        Me.mnuftp2Exp.Name = "mnuftp2Exp"
        Me.mnuftp2Exp.Text = "탐색(&X)"
        'mnuftp2Edit
        Me.mnuftp2Edit.Name = "mnuftp2Edit"
        Me.mnuftp2Edit.Text = "사용 권한 편집(&P)..."
        'ToolStripSeparator41
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        'mnuftp2Binding
        Me.mnuftp2Binding.Name = "mnuftp2Binding"
        Me.mnuftp2Binding.Text = "바인딩(&B)..."
        'mnuftp2SetBase
        Me.mnuftp2SetBase.Name = "mnuftp2SetBase"
        Me.mnuftp2SetBase.Text = "기본 설정(&S)..."
        'ToolStripSeparator42
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        'mnuftp2App
        Me.mnuftp2App.Name = "mnuftp2App"
        Me.mnuftp2App.Text = "응용 프로그램 보기(&A)"
        'mnuftp2Dir
        Me.mnuftp2Dir.Name = "mnuftp2Dir"
        Me.mnuftp2Dir.Text = "가상 디렉터리 보기(&V)"
        'ToolStripSeparator43
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        'mnuftp2Site
        Me.mnuftp2Site.DropDownItems.AddRange(New ToolStripItem() {Me.mnuftp2SiteRestart, Me.mnuftp2SiteStart, Me.mnuftp2SiteStop, Me.ToolStripSeparator44, Me.mnuftp2SiteSet})
        Me.mnuftp2Site.Name = "mnuftp2Site"
        Me.mnuftp2Site.Text = "FTP 사이트 관리(&F)"
        'ToolStripSeparator47
        Me.ToolStripSeparator47.Name = "ToolStripSeparator47"
        'mnuftp2Help
        Me.mnuftp2Help.Name = "mnuftp2Help"
        Me.mnuftp2Help.Text = "도움말(&H)"
        'mnuftp2HelpOnline
        Me.mnuftp2HelpOnline.Name = "mnuftp2HelpOnline"
        Me.mnuftp2HelpOnline.Text = "온라인 도움말(&L)"
        'mnuftp2SiteRestart
        Me.mnuftp2SiteRestart.Name = "mnuftp2SiteRestart"
        Me.mnuftp2SiteRestart.Text = "다시 시작(&R)"
        'mnuftp2SiteStart
        Me.mnuftp2SiteStart.Name = "mnuftp2SiteStart"
        Me.mnuftp2SiteStart.Text = "시작(&S)"
        Me.mnuftp2SiteStart.Enabled = False
        'mnuftp2SiteStop
        Me.mnuftp2SiteStop.Name = "mnuftp2SiteStop"
        Me.mnuftp2SiteStop.Text = "중지(&T)"
        'ToolStripSeparator44
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        'mnuftp2SiteSet
        Me.mnuftp2SiteSet.Name = "mnuftp2SiteSet"
        Me.mnuftp2SiteSet.Text = "고급 설정(&D)..."
        'mnuWeb17
        Me.mnuWeb17.Items.AddRange(New ToolStripItem() {Me.mnuWeb17Add, Me.mnuWeb17Set, Me.ToolStripSeparator17, Me.mnuWeb17Edit, Me.mnuWeb17Del, Me.mnuWeb17Line, Me.mnuWeb17Help, Me.mnuWeb17HelpOnline})
        Me.mnuWeb17.Name = "mnuWeb17"
        'mnuWeb17Add
        Me.mnuWeb17Add.Name = "mnuWeb17Add"
        Me.mnuWeb17Add.Text = "추가(&A)..."
        'mnuWeb17Set
        Me.mnuWeb17Set.Name = "mnuWeb17Set"
        Me.mnuWeb17Set.Text = "공통 헤더 설정(&C)..."
        'ToolStripSeparator17
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        'mnuWeb17Edit
        Me.mnuWeb17Edit.Name = "mnuWeb17Edit"
        Me.mnuWeb17Edit.Text = "편집(&E)..."
        'mnuWeb17Del
        Me.mnuWeb17Del.Name = "mnuWeb17Del"
        Me.mnuWeb17Del.Text = "제거(&R)"
        'mnuWeb17Line
        Me.mnuWeb17Line.Name = "mnuWeb17Line"
        'mnuWeb17Help
        Me.mnuWeb17Help.Name = "mnuWeb17Help"
        Me.mnuWeb17Help.Text = "도움말(&H)"
        'mnuWeb17HelpOnline
        Me.mnuWeb17HelpOnline.Name = "mnuWeb17HelpOnline"
        Me.mnuWeb17HelpOnline.Text = "온라인 도움말(&L)"
        'mnuWeb18
        Me.mnuWeb18.Items.AddRange(New ToolStripItem() {Me.mnuWeb18Add, Me.ToolStripSeparator23, Me.mnuWeb18Edit, Me.mnuWeb18Rename, Me.mnuWeb18Del, Me.mnuWeb18Reset, Me.mnuWeb18List, Me.ToolStripSeparator28, Me.mnuWeb18Help, Me.mnuWeb18HelpOnline})
        Me.mnuWeb18.Name = "mnuWeb18"
        'mnuWeb18Add
        Me.mnuWeb18Add.Name = "mnuWeb18Add"
        Me.mnuWeb18Add.Text = "추가(&A)..."
        'ToolStripSeparator23
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        'mnuWeb18Edit
        Me.mnuWeb18Edit.Name = "mnuWeb18Edit"
        Me.mnuWeb18Edit.Text = "편집(&E)..."
        'mnuWeb18Rename
        Me.mnuWeb18Rename.Name = "mnuWeb18Rename"
        Me.mnuWeb18Rename.Text = "이름 바꾸기(&N)"
        'mnuWeb18Del
        Me.mnuWeb18Del.Name = "mnuWeb18Del"
        Me.mnuWeb18Del.Text = "제거(&R)"
        'mnuWeb18Reset
        Me.mnuWeb18Reset.Name = "mnuWeb18Reset"
        Me.mnuWeb18Reset.Text = "상속된 항목으로 되돌리기(&I)"
        'mnuWeb18List
        Me.mnuWeb18List.Name = "mnuWeb18List"
        Me.mnuWeb18List.Text = "정렬된 목록 보기(&V)"
        'ToolStripSeparator28
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        'mnuWeb18Help
        Me.mnuWeb18Help.Name = "mnuWeb18Help"
        Me.mnuWeb18Help.Text = "도움말(&H)"
        'mnuWeb18HelpOnline
        Me.mnuWeb18HelpOnline.Name = "mnuWeb18HelpOnline"
        Me.mnuWeb18HelpOnline.Text = "온라인 도움말(&L)"
        'mnuWeb19
        Me.mnuWeb19.Items.AddRange(New ToolStripItem() {Me.mnuWeb19Add, Me.mnuWeb19Line, Me.mnuWeb19Edit, Me.mnuWeb19Del, Me.ToolStripSeparator45, Me.mnuWeb19Help, Me.mnuWeb19HelpOnline})
        Me.mnuWeb19.Name = "mnuWeb19"
        'mnuWeb19Add
        Me.mnuWeb19Add.Name = "mnuWeb19Add"
        Me.mnuWeb19Add.Text = "추가(&A)..."
        'mnuWeb19Line
        Me.mnuWeb19Line.Name = "mnuWeb19Line"
        'mnuWeb19Edit
        Me.mnuWeb19Edit.Name = "mnuWeb19Edit"
        Me.mnuWeb19Edit.Text = "편집(&E)..."
        'mnuWeb19Del
        Me.mnuWeb19Del.Name = "mnuWeb19Del"
        Me.mnuWeb19Del.Text = "제거(&R)"
        'ToolStripSeparator45
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        'mnuWeb19Help
        Me.mnuWeb19Help.Name = "mnuWeb19Help"
        Me.mnuWeb19Help.Text = "도움말(&H)"
        'mnuWeb19HelpOnline
        Me.mnuWeb19HelpOnline.Name = "mnuWeb19HelpOnline"
        Me.mnuWeb19HelpOnline.Text = "온라인 도움말(&L)"
        'mnuWeb21
        Me.mnuWeb21.Items.AddRange(New ToolStripItem() {Me.mnuWeb21Add, Me.mnuWeb21Line, Me.mnuWeb21Del, Me.mnuWeb21Up, Me.mnuWeb21Down, Me.ToolStripSeparator40, Me.mnuWeb21Use, Me.mnuWeb21Reset, Me.ToolStripSeparator46, Me.mnuWeb21Help, Me.mnuWeb21HelpOnline})
        Me.mnuWeb21.Name = "mnuWeb21"
        'mnuWeb21Add
        Me.mnuWeb21Add.Name = "mnuWeb21Add"
        Me.mnuWeb21Add.Text = "추가(&A)..."
        'mnuWeb21Line
        Me.mnuWeb21Line.Name = "mnuWeb21Line"
        'mnuWeb21Del
        Me.mnuWeb21Del.Name = "mnuWeb21Del"
        Me.mnuWeb21Del.Text = "제거(&R)"
        'mnuWeb21Up
        Me.mnuWeb21Up.Name = "mnuWeb21Up"
        Me.mnuWeb21Up.Text = "위로 이동(&U)"
        'mnuWeb21Down
        Me.mnuWeb21Down.Name = "mnuWeb21Down"
        Me.mnuWeb21Down.Text = "아래로 이동(&D)"
        'ToolStripSeparator40
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        'mnuWeb21Use
        Me.mnuWeb21Use.Name = "mnuWeb21Use"
        Me.mnuWeb21Use.Text = "사용 안 함(&B)"
        'mnuWeb21Reset
        Me.mnuWeb21Reset.Name = "mnuWeb21Reset"
        Me.mnuWeb21Reset.Text = "상속된 항목으로 되돌리기(&I)"
        'ToolStripSeparator46
        Me.ToolStripSeparator46.Name = "ToolStripSeparator46"
        'mnuWeb21Help
        Me.mnuWeb21Help.Name = "mnuWeb21Help"
        Me.mnuWeb21Help.Text = "도움말(&H)"
        'mnuWeb21HelpOnline
        Me.mnuWeb21HelpOnline.Name = "mnuWeb21HelpOnline"
        Me.mnuWeb21HelpOnline.Text = "온라인 도움말(&L)"
        'mnuWeb26
        Me.mnuWeb26.Items.AddRange(New ToolStripItem() {Me.mnuWeb26Add, Me.mnuWeb26Line, Me.mnuWeb26Edit, Me.mnuWeb26Del, Me.ToolStripSeparator49, Me.mnuWeb26Set, Me.ToolStripSeparator50, Me.mnuWeb26Help, Me.mnuWeb26HelpOnline})
        Me.mnuWeb26.Name = "mnuWeb26"
        'mnuWeb26Add
        Me.mnuWeb26Add.Name = "mnuWeb26Add"
        Me.mnuWeb26Add.Text = "추가(&A)..."
        'mnuWeb26Line
        Me.mnuWeb26Line.Name = "mnuWeb26Line"
        'mnuWeb26Edit
        Me.mnuWeb26Edit.Name = "mnuWeb26Edit"
        Me.mnuWeb26Edit.Text = "편집(&E)..."
        'mnuWeb26Del
        Me.mnuWeb26Del.Name = "mnuWeb26Del"
        Me.mnuWeb26Del.Text = "제거(&R)"
        'ToolStripSeparator49
        Me.ToolStripSeparator49.Name = "ToolStripSeparator49"
        'mnuWeb26Set
        Me.mnuWeb26Set.Name = "mnuWeb26Set"
        Me.mnuWeb26Set.Text = "기능 설정 편집(&F)..."
        'ToolStripSeparator50
        Me.ToolStripSeparator50.Name = "ToolStripSeparator50"
        'mnuWeb26Help
        Me.mnuWeb26Help.Name = "mnuWeb26Help"
        Me.mnuWeb26Help.Text = "도움말(&H)"
        'mnuWeb26HelpOnline
        Me.mnuWeb26HelpOnline.Name = "mnuWeb26HelpOnline"
        Me.mnuWeb26HelpOnline.Text = "온라인 도움말(&L)"
        'mnuWeb28
        Me.mnuWeb28.Items.AddRange(New ToolStripItem() {Me.mnuWeb28Use, Me.mnuWeb28Edit, Me.mnuWeb28Line, Me.mnuWeb28Help, Me.mnuWeb28HelpLine})
        Me.mnuWeb28.Name = "mnuWeb28"
        'mnuWeb28Use
        Me.mnuWeb28Use.Name = "mnuWeb28Use"
        Me.mnuWeb28Use.Text = "사용"
        'mnuWeb28Edit
        Me.mnuWeb28Edit.Name = "mnuWeb28Edit"
        Me.mnuWeb28Edit.Text = "편집(&E)..."
        'mnuWeb28Line
        Me.mnuWeb28Line.Name = "mnuWeb28Line"
        'mnuWeb28Help
        Me.mnuWeb28Help.Name = "mnuWeb28Help"
        Me.mnuWeb28Help.Text = "도움말(&H)"
        'mnuWeb28HelpLine
        Me.mnuWeb28HelpLine.Name = "mnuWeb28HelpLine"
        Me.mnuWeb28HelpLine.Text = "온라인 도움말(&L)"
        'mnuWeb32
        Me.mnuWeb32.Items.AddRange(New ToolStripItem() {Me.mnuWeb32Add, Me.mnuWeb32Deny, Me.mnuWeb32Del})
        Me.mnuWeb32.Name = "mnuWeb32"
        'mnuWeb32Add
        Me.mnuWeb32Add.Name = "mnuWeb32Add"
        Me.mnuWeb32Add.Text = "허용 항목 추가(&A)..."
        'mnuWeb32Deny
        Me.mnuWeb32Deny.Name = "mnuWeb32Deny"
        Me.mnuWeb32Deny.Text = "거부 항목 추가(&D)..."
        'mnuWeb32Del
        Me.mnuWeb32Del.Name = "mnuWeb32Del"
        Me.mnuWeb32Del.Text = "제거(&R)"
        'mnuFTP1
        Me.mnuFTP1.Items.AddRange(New ToolStripItem() {Me.mnuFTP1Allow, Me.mnuFTP1Deny, Me.ToolStripSeparator48, Me.mnuFTP1Del, Me.mnuFTP1Edit, Me.mnuFTP1Reset, Me.mnuFTP1List, Me.ToolStripSeparator51, Me.mnuFTP1Help, Me.mnuFTP1HelpOnline})
        Me.mnuFTP1.Name = "mnuFTP1"
        'mnuFTP1Allow
        Me.mnuFTP1Allow.Name = "mnuFTP1Allow"
        Me.mnuFTP1Allow.Text = "허용 항목 추가(&A)..."
        'mnuFTP1Deny
        Me.mnuFTP1Deny.Name = "mnuFTP1Deny"
        Me.mnuFTP1Deny.Text = "거부 항목 추가(&D)..."
        'ToolStripSeparator48
        Me.ToolStripSeparator48.Name = "ToolStripSeparator48"
        'mnuFTP1Del
        Me.mnuFTP1Del.Name = "mnuFTP1Del"
        Me.mnuFTP1Del.Text = "제거(&R)"
        'mnuFTP1Edit
        Me.mnuFTP1Edit.Name = "mnuFTP1Edit"
        Me.mnuFTP1Edit.Text = "기능 설정 편집(&F)..."
        'mnuFTP1Reset
        Me.mnuFTP1Reset.Name = "mnuFTP1Reset"
        Me.mnuFTP1Reset.Text = "상속된 항목으로 되돌리기(&I)"
        'mnuFTP1List
        Me.mnuFTP1List.Name = "mnuFTP1List"
        Me.mnuFTP1List.Text = "정렬된 목록 보기(&V)"
        'ToolStripSeparator51
        Me.ToolStripSeparator51.Name = "ToolStripSeparator51"
        'mnuFTP1Help
        Me.mnuFTP1Help.Name = "mnuFTP1Help"
        Me.mnuFTP1Help.Text = "도움말(&H)"
        'mnuFTP1HelpOnline
        Me.mnuFTP1HelpOnline.Name = "mnuFTP1HelpOnline"
        Me.mnuFTP1HelpOnline.Text = "온라인 도움말(&L)"
        'mnuFTP3
        Me.mnuFTP3.Items.AddRange(New ToolStripItem() {Me.mnuFTP3Allow, Me.mnuFTP3Deny, Me.mnuFTP3Line, Me.mnuFTP3Edit, Me.mnuFTP3Del, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripSeparator53, Me.mnuFTP3Help, Me.mnuFTP3HelpOnline})
        Me.mnuFTP3.Name = "mnuFTP3"
        'mnuFTP3Allow
        Me.mnuFTP3Allow.Name = "mnuFTP3Allow"
        Me.mnuFTP3Allow.Text = "허용 규칙 추가(&A)..."
        'mnuFTP3Deny
        Me.mnuFTP3Deny.Name = "mnuFTP3Deny"
        Me.mnuFTP3Deny.Text = "거부 규칙 추가(&D)..."
        'mnuFTP3Line
        Me.mnuFTP3Line.Name = "mnuFTP3Line"
        'mnuFTP3Edit
        Me.mnuFTP3Edit.Name = "mnuFTP3Edit"
        Me.mnuFTP3Edit.Text = "편집(&E)..."
        'mnuFTP3Del
        Me.mnuFTP3Del.Name = "mnuFTP3Del"
        Me.mnuFTP3Del.Text = "제거(&R)"
        'ToolStripMenuItem4
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "정렬된 목록 보기(&V)"
        'ToolStripMenuItem5
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Text = "위로 이동(&U)"
        'ToolStripMenuItem6
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Text = "아래로 이동(&N)"
        'ToolStripSeparator53
        Me.ToolStripSeparator53.Name = "ToolStripSeparator53"
        'mnuFTP3Help
        Me.mnuFTP3Help.Name = "mnuFTP3Help"
        Me.mnuFTP3Help.Text = "도움말(&H)"
        'mnuFTP3HelpOnline
        Me.mnuFTP3HelpOnline.Name = "mnuFTP3HelpOnline"
        Me.mnuFTP3HelpOnline.Text = "온라인 도움말(&L)"
        'mnuFTP10
        Me.mnuFTP10.Items.AddRange(New ToolStripItem() {Me.mnuFTP10Use, Me.mnuFTP10Edit, Me.mnuFTP10Line, Me.mnuFTP10Del})
        Me.mnuFTP10.Name = "mnuFTP10"
        'mnuFTP10Use
        Me.mnuFTP10Use.Name = "mnuFTP10Use"
        Me.mnuFTP10Use.Text = "사용"
        'mnuFTP10Edit
        Me.mnuFTP10Edit.Name = "mnuFTP10Edit"
        Me.mnuFTP10Edit.Text = "편집(&E)..."
        'mnuFTP10Line
        Me.mnuFTP10Line.Name = "mnuFTP10Line"
        'mnuFTP10Del
        Me.mnuFTP10Del.Name = "mnuFTP10Del"
        Me.mnuFTP10Del.Text = "제거(&R)"
        'imgLeft
        Me.imgLeft.ImageStream = CType(resources.GetObject("imgLeft.ImageStream"), ImageListStreamer)
        Me.imgLeft.TransparentColor = Color.Transparent
        'imgWeb
        Me.imgWeb.ImageStream = CType(resources.GetObject("imgWeb.ImageStream"), ImageListStreamer)
        Me.imgWeb.TransparentColor = Color.Transparent
        'imgFTP
        Me.imgFTP.ImageStream = CType(resources.GetObject("imgFTP.ImageStream"), ImageListStreamer)
        Me.imgFTP.TransparentColor = Color.Transparent
        'imgMain
        Me.imgMain.ImageSize = New Size(32, 32)
        Me.imgMain.TransparentColor = Color.Transparent
        'imgTitle
        Me.imgTitle.ImageSize = New Size(32, 32)
        Me.imgTitle.TransparentColor = Color.Transparent
        'spMain
        Me.spMain.Panel1.Controls.Add(Me.tvLeft)
        Me.spMain.Panel2.Controls.Add(Me.panCenter)
        Me.spMain.Name = "spMain"
        Me.spMain.Dock = DockStyle.Fill
        Me.spMain.Location = New Point(0, 24)
        Me.spMain.Size = New Size(1000, 661)
        Me.spMain.SplitterDistance = 220
        'tvLeft
        Me.tvLeft.Name = "tvLeft"
        Me.tvLeft.Dock = DockStyle.Fill
        Me.tvLeft.HideSelection = False
        Me.tvLeft.ImageIndex = 0
        Me.tvLeft.ImageList = Me.imgLeft
        Me.tvLeft.SelectedImageIndex = 0
        'panCenter
        Me.panCenter.Controls.Add(Me.panMain)
        Me.panCenter.Controls.Add(Me.panSub)
        Me.panCenter.Name = "panCenter"
        Me.panCenter.Dock = DockStyle.Fill
        'panMain
        Me.panMain.Controls.Add(Me.lvMain)
        Me.panMain.Controls.Add(Me.lvApp)
        Me.panMain.Controls.Add(Me.lvSite)
        Me.panMain.Controls.Add(Me.lvWeb)
        Me.panMain.Controls.Add(Me.lvFTP)
        Me.panMain.Controls.Add(Me.picTitle)
        Me.panMain.Controls.Add(Me.lblTitle)
        Me.panMain.Name = "panMain"
        Me.panMain.Dock = DockStyle.Fill
        Me.panMain.Padding = New Padding(0, 52, 0, 0)
        'panSub
        Me.panSub.Controls.Add(Me.tpanWeb1)
        Me.panSub.Controls.Add(Me.tpanWeb2)
        Me.panSub.Controls.Add(Me.panWeb3)
        Me.panSub.Controls.Add(Me.tpanWeb4)
        Me.panSub.Controls.Add(Me.tpanWeb5)
        Me.panSub.Controls.Add(Me.panweb6)
        Me.panSub.Controls.Add(Me.panWeb7)
        Me.panSub.Controls.Add(Me.panWeb8)
        Me.panSub.Controls.Add(Me.panWeb9)
        Me.panSub.Controls.Add(Me.panWeb10)
        Me.panSub.Controls.Add(Me.panWeb11)
        Me.panSub.Controls.Add(Me.panWeb12)
        Me.panSub.Controls.Add(Me.panWeb13)
        Me.panSub.Controls.Add(Me.panWeb14)
        Me.panSub.Controls.Add(Me.panWeb15)
        Me.panSub.Controls.Add(Me.tpanWeb16)
        Me.panSub.Controls.Add(Me.tpanWeb17)
        Me.panSub.Controls.Add(Me.tpanWeb32)
        Me.panSub.Controls.Add(Me.tpanWeb18)
        Me.panSub.Controls.Add(Me.tpanWeb19)
        Me.panSub.Controls.Add(Me.panWeb20)
        Me.panSub.Controls.Add(Me.tpanWeb21)
        Me.panSub.Controls.Add(Me.panWeb22)
        Me.panSub.Controls.Add(Me.panWeb23)
        Me.panSub.Controls.Add(Me.tpanWeb24)
        Me.panSub.Controls.Add(Me.panWeb25)
        Me.panSub.Controls.Add(Me.tpanWeb26)
        Me.panSub.Controls.Add(Me.tpanWeb27)
        Me.panSub.Controls.Add(Me.tpanWeb28)
        Me.panSub.Controls.Add(Me.tpanWeb29)
        Me.panSub.Controls.Add(Me.tpanWeb30)
        Me.panSub.Controls.Add(Me.panWeb31)
        Me.panSub.Controls.Add(Me.tpanFTP1)
        Me.panSub.Controls.Add(Me.panFTP2)
        Me.panSub.Controls.Add(Me.tpanFTP3)
        Me.panSub.Controls.Add(Me.panFTP4)
        Me.panSub.Controls.Add(Me.panFTP5)
        Me.panSub.Controls.Add(Me.panFTP6)
        Me.panSub.Controls.Add(Me.panFTP7)
        Me.panSub.Controls.Add(Me.panFTP8)
        Me.panSub.Controls.Add(Me.tpanFTP9)
        Me.panSub.Controls.Add(Me.tpanFTP10)
        Me.panSub.Controls.Add(Me.tpanFTP11)
        Me.panSub.Controls.Add(Me.panFTP12)
        Me.panSub.Name = "panSub"
        Me.panSub.Visible = False
        Me.panSub.Size = New Size(776, 661)
        'lvMain
        Me.lvMain.Name = "lvMain"
        Me.lvMain.Dock = DockStyle.Fill
        Me.lvMain.Items.AddRange(New ListViewItem() {ListViewItem3, ListViewItem4})
        Me.lvMain.LargeImageList = Me.imgMain
        'lvApp
        Me.lvApp.Columns.AddRange(New ColumnHeader() {Me.colName, Me.colState, Me.colVer, Me.colPi, Me.colID, Me.colApp})
        Me.lvApp.Name = "lvApp"
        Me.lvApp.Dock = DockStyle.Fill
        Me.lvApp.Visible = False
        Me.lvApp.FullRowSelect = True
        Me.lvApp.Items.AddRange(New ListViewItem() {ListViewItem1, ListViewItem2})
        Me.lvApp.SmallImageList = Me.imgLeft
        Me.lvApp.View = View.Details
        'colName
        Me.colName.Text = "이름"
        Me.colName.Width = 160
        'colState
        Me.colState.Text = "상태"
        Me.colState.Width = 70
        'colVer
        Me.colVer.Text = ".NET Framework 버전"
        Me.colVer.Width = 130
        'colPi
        Me.colPi.Text = "관리되는 파이프라인 모드"
        Me.colPi.Width = 160
        'colID
        Me.colID.Text = "ID"
        Me.colID.Width = 160
        'colApp
        Me.colApp.Text = "응용 프로그램"
        Me.colApp.Width = 90
        'lvSite
        Me.lvSite.Columns.AddRange(New ColumnHeader() {Me.colSiteName, Me.colSiteID, Me.colSiteState, Me.colSiteBind, Me.colSiteDir})
        Me.lvSite.Name = "lvSite"
        Me.lvSite.Dock = DockStyle.Fill
        Me.lvSite.Visible = False
        Me.lvSite.FullRowSelect = True
        Me.lvSite.SmallImageList = Me.imgLeft
        Me.lvSite.View = View.Details
        'colSiteName
        Me.colSiteName.Text = "이름"
        Me.colSiteName.Width = 160
        'colSiteID
        Me.colSiteID.Text = "ID"
        Me.colSiteID.Width = 50
        'colSiteState
        Me.colSiteState.Text = "상태"
        Me.colSiteState.Width = 100
        'colSiteBind
        Me.colSiteBind.Text = "바인딩"
        Me.colSiteBind.Width = 200
        'colSiteDir
        Me.colSiteDir.Text = "경로"
        Me.colSiteDir.Width = 220
        'lvWeb
        Me.lvWeb.Name = "lvWeb"
        Me.lvWeb.Dock = DockStyle.Fill
        Me.lvWeb.Visible = False
        Me.lvWeb.Groups.AddRange(New ListViewGroup() {ListViewGroup1, ListViewGroup2, ListViewGroup3})
        Me.lvWeb.LargeImageList = Me.imgWeb
        Me.lvWeb.MultiSelect = False
        'lvFTP
        Me.lvFTP.Name = "lvFTP"
        Me.lvFTP.Dock = DockStyle.Fill
        Me.lvFTP.Visible = False
        Me.lvFTP.Groups.AddRange(New ListViewGroup() {ListViewGroup4, ListViewGroup5})
        Me.lvFTP.LargeImageList = Me.imgFTP
        Me.lvFTP.MultiSelect = False
        'picTitle
        Me.picTitle.Name = "picTitle"
        Me.picTitle.Location = New Point(10, 10)
        Me.picTitle.Size = New Size(32, 32)
        'lblTitle
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Location = New Point(48, 18)
        Me.lblTitle.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.lblTitle.Text = "시작 페이지"
        'tpanWeb1
        Me.tpanWeb1.Controls.Add(Me.Panel2, 0, 0)
        Me.tpanWeb1.Controls.Add(Me.lvWeb1, 0, 1)
        Me.tpanWeb1.Name = "tpanWeb1"
        Me.tpanWeb1.Visible = False
        Me.tpanWeb1.ColumnCount = 1
        Me.tpanWeb1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb1.RowCount = 2
        Me.tpanWeb1.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb1.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel2
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Dock = DockStyle.Fill
        'PictureBox3
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Location = New Point(10, 10)
        Me.PictureBox3.Size = New Size(32, 32)
        'Label11
        Me.Label11.Name = "Label11"
        Me.Label11.AutoSize = True
        Me.Label11.Location = New Point(48, 18)
        Me.Label11.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label11.Text = ".NET 권한 부여 규칙"
        'lvWeb1
        Me.lvWeb1.Columns.AddRange(New ColumnHeader() {Me.colWeb1Mode, Me.colWeb1User, Me.colWeb1Job, Me.colWeb1Move, Me.colWeb1Type})
        Me.lvWeb1.Name = "lvWeb1"
        Me.lvWeb1.Dock = DockStyle.Fill
        Me.lvWeb1.FullRowSelect = True
        Me.lvWeb1.View = View.Details
        'colWeb1Mode
        Me.colWeb1Mode.Text = "모드"
        Me.colWeb1Mode.Width = 80
        'colWeb1User
        Me.colWeb1User.Text = "사용자"
        Me.colWeb1User.Width = 150
        'colWeb1Job
        Me.colWeb1Job.Text = "역할"
        Me.colWeb1Job.Width = 150
        'colWeb1Move
        Me.colWeb1Move.Text = "동사"
        Me.colWeb1Move.Width = 100
        'colWeb1Type
        Me.colWeb1Type.Text = "항목 유형"
        Me.colWeb1Type.Width = 100
        'tpanWeb2
        Me.tpanWeb2.Controls.Add(Me.Panel13, 0, 0)
        Me.tpanWeb2.Controls.Add(Me.lvWeb2, 0, 1)
        Me.tpanWeb2.Name = "tpanWeb2"
        Me.tpanWeb2.Visible = False
        Me.tpanWeb2.ColumnCount = 1
        Me.tpanWeb2.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb2.RowCount = 2
        Me.tpanWeb2.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb2.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel13
        Me.Panel13.Controls.Add(Me.PictureBox18)
        Me.Panel13.Controls.Add(Me.Label39)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Dock = DockStyle.Fill
        'PictureBox18
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Location = New Point(10, 10)
        Me.PictureBox18.Size = New Size(32, 32)
        'Label39
        Me.Label39.Name = "Label39"
        Me.Label39.AutoSize = True
        Me.Label39.Location = New Point(48, 18)
        Me.Label39.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label39.Text = ".NET 사용자"
        'lvWeb2
        Me.lvWeb2.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader34, Me.ColumnHeader35, Me.ColumnHeader36, Me.ColumnHeader37})
        Me.lvWeb2.Name = "lvWeb2"
        Me.lvWeb2.Dock = DockStyle.Fill
        Me.lvWeb2.FullRowSelect = True
        Me.lvWeb2.View = View.Details
        'ColumnHeader34
        Me.ColumnHeader34.Text = "이름"
        Me.ColumnHeader34.Width = 120
        'ColumnHeader35
        Me.ColumnHeader35.Text = "전자 메일 주소"
        Me.ColumnHeader35.Width = 160
        'ColumnHeader36
        Me.ColumnHeader36.Text = "만든 날짜"
        Me.ColumnHeader36.Width = 120
        'ColumnHeader37
        Me.ColumnHeader37.Text = "마지막 로그인"
        Me.ColumnHeader37.Width = 120
        'panWeb3
        Me.panWeb3.Controls.Add(Me.PictureBox19)
        Me.panWeb3.Controls.Add(Me.Label40)
        Me.panWeb3.Controls.Add(Me.Label41)
        Me.panWeb3.Controls.Add(Me.Label42)
        Me.panWeb3.Controls.Add(Me.ComboBox1)
        Me.panWeb3.Name = "panWeb3"
        Me.panWeb3.Visible = False
        'PictureBox19
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Location = New Point(10, 10)
        Me.PictureBox19.Size = New Size(32, 32)
        'Label40
        Me.Label40.Name = "Label40"
        Me.Label40.AutoSize = True
        Me.Label40.Location = New Point(48, 18)
        Me.Label40.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label40.Text = ".NET 신뢰 수준"
        'Label41
        Me.Label41.Name = "Label41"
        Me.Label41.AutoSize = True
        Me.Label41.Location = New Point(12, 55)
        Me.Label41.Text = "이 응용 프로그램의 코드 액세스 보안 신뢰 수준을 지정합니다."
        'Label42
        Me.Label42.Name = "Label42"
        Me.Label42.AutoSize = True
        Me.Label42.Location = New Point(12, 85)
        Me.Label42.Text = "신뢰 수준(&T):"
        'ComboBox1
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Location = New Point(12, 101)
        Me.ComboBox1.Size = New Size(300, 20)
        Me.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"Full (내부)", "High (web_hightrust.config)", "Medium (web_mediumtrust.config)", "Low (web_lowtrust.config)", "Minimal (web_minimaltrust.config)"})
        'tpanWeb4
        Me.tpanWeb4.Controls.Add(Me.Panel14, 0, 0)
        Me.tpanWeb4.Controls.Add(Me.lvWeb4, 0, 1)
        Me.tpanWeb4.Name = "tpanWeb4"
        Me.tpanWeb4.Visible = False
        Me.tpanWeb4.ColumnCount = 1
        Me.tpanWeb4.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb4.RowCount = 2
        Me.tpanWeb4.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb4.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel14
        Me.Panel14.Controls.Add(Me.PictureBox20)
        Me.Panel14.Controls.Add(Me.Label43)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Dock = DockStyle.Fill
        'PictureBox20
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Location = New Point(10, 10)
        Me.PictureBox20.Size = New Size(32, 32)
        'Label43
        Me.Label43.Name = "Label43"
        Me.Label43.AutoSize = True
        Me.Label43.Location = New Point(48, 18)
        Me.Label43.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label43.Text = ".NET 역할"
        'lvWeb4
        Me.lvWeb4.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader38, Me.ColumnHeader39})
        Me.lvWeb4.Name = "lvWeb4"
        Me.lvWeb4.Dock = DockStyle.Fill
        Me.lvWeb4.FullRowSelect = True
        Me.lvWeb4.View = View.Details
        'ColumnHeader38
        Me.ColumnHeader38.Text = "이름"
        Me.ColumnHeader38.Width = 160
        'ColumnHeader39
        Me.ColumnHeader39.Text = "사용자"
        Me.ColumnHeader39.Width = 120
        'tpanWeb5
        Me.tpanWeb5.Controls.Add(Me.Panel15, 0, 0)
        Me.tpanWeb5.Controls.Add(Me.lvWeb12, 0, 1)
        Me.tpanWeb5.Name = "tpanWeb5"
        Me.tpanWeb5.Visible = False
        Me.tpanWeb5.ColumnCount = 1
        Me.tpanWeb5.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb5.RowCount = 2
        Me.tpanWeb5.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb5.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel15
        Me.Panel15.Controls.Add(Me.PictureBox21)
        Me.Panel15.Controls.Add(Me.Label44)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Dock = DockStyle.Fill
        'PictureBox21
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Location = New Point(10, 10)
        Me.PictureBox21.Size = New Size(32, 32)
        'Label44
        Me.Label44.Name = "Label44"
        Me.Label44.AutoSize = True
        Me.Label44.Location = New Point(48, 18)
        Me.Label44.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label44.Text = ".NET 오류 페이지"
        'lvWeb12
        Me.lvWeb12.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader40, Me.ColumnHeader41, Me.ColumnHeader42})
        Me.lvWeb12.Name = "lvWeb12"
        Me.lvWeb12.Dock = DockStyle.Fill
        Me.lvWeb12.FullRowSelect = True
        Me.lvWeb12.View = View.Details
        'ColumnHeader40
        Me.ColumnHeader40.Text = "상태 코드"
        Me.ColumnHeader40.Width = 120
        'ColumnHeader41
        Me.ColumnHeader41.Text = "경로"
        Me.ColumnHeader41.Width = 250
        'ColumnHeader42
        Me.ColumnHeader42.Text = "항목 유형"
        Me.ColumnHeader42.Width = 120
        'panweb6
        Me.panweb6.Controls.Add(Me.PictureBox22)
        Me.panweb6.Controls.Add(Me.Label46)
        Me.panweb6.Name = "panweb6"
        Me.panweb6.Visible = False
        'PictureBox22
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Location = New Point(10, 10)
        Me.PictureBox22.Size = New Size(32, 32)
        'Label46
        Me.Label46.Name = "Label46"
        Me.Label46.AutoSize = True
        Me.Label46.Location = New Point(48, 18)
        Me.Label46.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label46.Text = ".NET 전역화"
        'panWeb7
        Me.panWeb7.Controls.Add(Me.PictureBox23)
        Me.panWeb7.Controls.Add(Me.Label45)
        Me.panWeb7.Name = "panWeb7"
        Me.panWeb7.Visible = False
        'PictureBox23
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Location = New Point(10, 10)
        Me.PictureBox23.Size = New Size(32, 32)
        'Label45
        Me.Label45.Name = "Label45"
        Me.Label45.AutoSize = True
        Me.Label45.Location = New Point(48, 18)
        Me.Label45.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label45.Text = ".NET 컴파일"
        'panWeb8
        Me.panWeb8.Controls.Add(Me.PictureBox24)
        Me.panWeb8.Controls.Add(Me.Label47)
        Me.panWeb8.Name = "panWeb8"
        Me.panWeb8.Visible = False
        'PictureBox24
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Location = New Point(10, 10)
        Me.PictureBox24.Size = New Size(32, 32)
        'Label47
        Me.Label47.Name = "Label47"
        Me.Label47.AutoSize = True
        Me.Label47.Location = New Point(48, 18)
        Me.Label47.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label47.Text = ".NET 프로필"
        'panWeb9
        Me.panWeb9.Controls.Add(Me.PictureBox16)
        Me.panWeb9.Controls.Add(Me.Label26)
        Me.panWeb9.Controls.Add(Me.Label27)
        Me.panWeb9.Controls.Add(Me.Label28)
        Me.panWeb9.Controls.Add(Me.txtWeb9Email)
        Me.panWeb9.Controls.Add(Me.rdoWeb9A)
        Me.panWeb9.Controls.Add(Me.panWeb9A)
        Me.panWeb9.Controls.Add(Me.rdoWeb9B)
        Me.panWeb9.Controls.Add(Me.txtWeb9B)
        Me.panWeb9.Controls.Add(Me.btnWeb9Dir)
        Me.panWeb9.Name = "panWeb9"
        Me.panWeb9.Visible = False
        'PictureBox16
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Location = New Point(10, 10)
        Me.PictureBox16.Size = New Size(32, 32)
        'Label26
        Me.Label26.Name = "Label26"
        Me.Label26.AutoSize = True
        Me.Label26.Location = New Point(48, 18)
        Me.Label26.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label26.Text = "SMTP 전자 메일"
        'Label27
        Me.Label27.Name = "Label27"
        Me.Label27.AutoSize = True
        Me.Label27.Location = New Point(12, 55)
        Me.Label27.Text = "System.Net.Mail API를 통해 전자 메일을 보내는 데 사용할 전자 메일 주소와 배달 옵션을 지정합니다."
        'Label28
        Me.Label28.Name = "Label28"
        Me.Label28.AutoSize = True
        Me.Label28.Location = New Point(12, 85)
        Me.Label28.Text = "전자 메일 주소(&E):"
        'txtWeb9Email
        Me.txtWeb9Email.Name = "txtWeb9Email"
        Me.txtWeb9Email.Location = New Point(12, 101)
        Me.txtWeb9Email.Size = New Size(300, 21)
        'rdoWeb9A
        Me.rdoWeb9A.Name = "rdoWeb9A"
        Me.rdoWeb9A.AutoSize = True
        Me.rdoWeb9A.Location = New Point(12, 135)
        Me.rdoWeb9A.Checked = True
        Me.rdoWeb9A.Text = "SMTP 서버로 전자 메일 배달(&D)"
        'panWeb9A
        Me.panWeb9A.Controls.Add(Me.Label29)
        Me.panWeb9A.Controls.Add(Me.txtWeb9AServer)
        Me.panWeb9A.Controls.Add(Me.chkweb9A)
        Me.panWeb9A.Controls.Add(Me.Label30)
        Me.panWeb9A.Controls.Add(Me.txtWeb9Port)
        Me.panWeb9A.Controls.Add(Me.GroupBox3)
        Me.panWeb9A.Name = "panWeb9A"
        Me.panWeb9A.Location = New Point(30, 157)
        Me.panWeb9A.Size = New Size(420, 230)
        'Label29
        Me.Label29.Name = "Label29"
        Me.Label29.AutoSize = True
        Me.Label29.Location = New Point(0, 0)
        Me.Label29.Text = "SMTP 서버(&S):"
        'txtWeb9AServer
        Me.txtWeb9AServer.Name = "txtWeb9AServer"
        Me.txtWeb9AServer.Location = New Point(0, 16)
        Me.txtWeb9AServer.Size = New Size(300, 21)
        'chkweb9A
        Me.chkweb9A.Name = "chkweb9A"
        Me.chkweb9A.AutoSize = True
        Me.chkweb9A.Location = New Point(0, 42)
        Me.chkweb9A.Text = "localhost 사용(&L)"
        'Label30
        Me.Label30.Name = "Label30"
        Me.Label30.AutoSize = True
        Me.Label30.Location = New Point(0, 70)
        Me.Label30.Text = "포트(&P):"
        'txtWeb9Port
        Me.txtWeb9Port.Name = "txtWeb9Port"
        Me.txtWeb9Port.Location = New Point(0, 86)
        Me.txtWeb9Port.Size = New Size(80, 21)
        Me.txtWeb9Port.Text = "25"
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.rdoWeb9A1)
        Me.GroupBox3.Controls.Add(Me.rdoWeb9A2)
        Me.GroupBox3.Controls.Add(Me.rdoWeb9A3)
        Me.GroupBox3.Controls.Add(Me.txtWeb9Cer)
        Me.GroupBox3.Controls.Add(Me.btnWeb9Set)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Location = New Point(0, 115)
        Me.GroupBox3.Size = New Size(400, 105)
        Me.GroupBox3.Text = "인증 설정"
        'rdoWeb9A1
        Me.rdoWeb9A1.Name = "rdoWeb9A1"
        Me.rdoWeb9A1.AutoSize = True
        Me.rdoWeb9A1.Location = New Point(15, 20)
        Me.rdoWeb9A1.Checked = True
        Me.rdoWeb9A1.Text = "필요 없음(&N)"
        'rdoWeb9A2
        Me.rdoWeb9A2.Name = "rdoWeb9A2"
        Me.rdoWeb9A2.AutoSize = True
        Me.rdoWeb9A2.Location = New Point(15, 44)
        Me.rdoWeb9A2.Text = "Windows(&W)"
        'rdoWeb9A3
        Me.rdoWeb9A3.Name = "rdoWeb9A3"
        Me.rdoWeb9A3.AutoSize = True
        Me.rdoWeb9A3.Location = New Point(15, 68)
        Me.rdoWeb9A3.Text = "지정(&C):"
        'txtWeb9Cer
        Me.txtWeb9Cer.Name = "txtWeb9Cer"
        Me.txtWeb9Cer.Location = New Point(110, 66)
        Me.txtWeb9Cer.Size = New Size(180, 21)
        Me.txtWeb9Cer.Enabled = False
        'btnWeb9Set
        Me.btnWeb9Set.Name = "btnWeb9Set"
        Me.btnWeb9Set.Location = New Point(298, 65)
        Me.btnWeb9Set.Size = New Size(80, 23)
        Me.btnWeb9Set.Text = "설정(&T)..."
        'rdoWeb9B
        Me.rdoWeb9B.Name = "rdoWeb9B"
        Me.rdoWeb9B.AutoSize = True
        Me.rdoWeb9B.Location = New Point(12, 395)
        Me.rdoWeb9B.Text = "픽업 디렉터리에 전자 메일 저장(&I)"
        'txtWeb9B
        Me.txtWeb9B.Name = "txtWeb9B"
        Me.txtWeb9B.Location = New Point(30, 417)
        Me.txtWeb9B.Size = New Size(300, 21)
        Me.txtWeb9B.Enabled = False
        'btnWeb9Dir
        Me.btnWeb9Dir.Name = "btnWeb9Dir"
        Me.btnWeb9Dir.Location = New Point(336, 416)
        Me.btnWeb9Dir.Size = New Size(30, 23)
        Me.btnWeb9Dir.Text = "..."
        'panWeb10
        Me.panWeb10.Controls.Add(Me.PictureBox25)
        Me.panWeb10.Controls.Add(Me.Label48)
        Me.panWeb10.Name = "panWeb10"
        Me.panWeb10.Visible = False
        'PictureBox25
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Location = New Point(10, 10)
        Me.PictureBox25.Size = New Size(32, 32)
        'Label48
        Me.Label48.Name = "Label48"
        Me.Label48.AutoSize = True
        Me.Label48.Location = New Point(48, 18)
        Me.Label48.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label48.Text = "공급자"
        'panWeb11
        Me.panWeb11.Controls.Add(Me.PictureBox17)
        Me.panWeb11.Controls.Add(Me.Label31)
        Me.panWeb11.Controls.Add(Me.GroupBox5)
        Me.panWeb11.Controls.Add(Me.groupWeb11)
        Me.panWeb11.Controls.Add(Me.chkWeb11)
        Me.panWeb11.Name = "panWeb11"
        Me.panWeb11.Visible = False
        'PictureBox17
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Location = New Point(10, 10)
        Me.PictureBox17.Size = New Size(32, 32)
        'Label31
        Me.Label31.Name = "Label31"
        Me.Label31.AutoSize = True
        Me.Label31.Location = New Point(48, 18)
        Me.Label31.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label31.Text = "세션 상태"
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.rdoWeb11A)
        Me.GroupBox5.Controls.Add(Me.rdoWeb11B)
        Me.GroupBox5.Controls.Add(Me.rdoWeb11C)
        Me.GroupBox5.Controls.Add(Me.rdoWeb11D)
        Me.GroupBox5.Controls.Add(Me.panWeb11D)
        Me.GroupBox5.Controls.Add(Me.rdoWeb11E)
        Me.GroupBox5.Controls.Add(Me.panWeb11E)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Location = New Point(12, 55)
        Me.GroupBox5.Size = New Size(500, 330)
        Me.GroupBox5.Text = "세션 상태 모드 설정"
        'rdoWeb11A
        Me.rdoWeb11A.Name = "rdoWeb11A"
        Me.rdoWeb11A.AutoSize = True
        Me.rdoWeb11A.Location = New Point(15, 20)
        Me.rdoWeb11A.Text = "사용 안 함(&N)"
        'rdoWeb11B
        Me.rdoWeb11B.Name = "rdoWeb11B"
        Me.rdoWeb11B.AutoSize = True
        Me.rdoWeb11B.Location = New Point(15, 44)
        Me.rdoWeb11B.Checked = True
        Me.rdoWeb11B.Text = "In Process(&I)"
        'rdoWeb11C
        Me.rdoWeb11C.Name = "rdoWeb11C"
        Me.rdoWeb11C.AutoSize = True
        Me.rdoWeb11C.Location = New Point(15, 68)
        Me.rdoWeb11C.Text = "사용자 지정(&C)"
        'rdoWeb11D
        Me.rdoWeb11D.Name = "rdoWeb11D"
        Me.rdoWeb11D.AutoSize = True
        Me.rdoWeb11D.Location = New Point(15, 92)
        Me.rdoWeb11D.Text = "상태 서버(&S)"
        'panWeb11D
        Me.panWeb11D.Controls.Add(Me.Label32)
        Me.panWeb11D.Controls.Add(Me.comWeb11D)
        Me.panWeb11D.Controls.Add(Me.btnWeb11D)
        Me.panWeb11D.Controls.Add(Me.Label34)
        Me.panWeb11D.Controls.Add(Me.txtWeb11D)
        Me.panWeb11D.Name = "panWeb11D"
        Me.panWeb11D.Location = New Point(35, 114)
        Me.panWeb11D.Size = New Size(440, 85)
        Me.panWeb11D.Enabled = False
        'Label32
        Me.Label32.Name = "Label32"
        Me.Label32.AutoSize = True
        Me.Label32.Location = New Point(0, 0)
        Me.Label32.Text = "연결 문자열(&O):"
        'comWeb11D
        Me.comWeb11D.Name = "comWeb11D"
        Me.comWeb11D.Location = New Point(0, 16)
        Me.comWeb11D.Size = New Size(330, 20)
        Me.comWeb11D.Items.AddRange(New Object() {"tcpip=loopback:42424"})
        'btnWeb11D
        Me.btnWeb11D.Name = "btnWeb11D"
        Me.btnWeb11D.Location = New Point(340, 15)
        Me.btnWeb11D.Size = New Size(90, 23)
        Me.btnWeb11D.Text = "만들기(&E)..."
        'Label34
        Me.Label34.Name = "Label34"
        Me.Label34.AutoSize = True
        Me.Label34.Location = New Point(0, 45)
        Me.Label34.Text = "시간 제한(초)(&T):"
        'txtWeb11D
        Me.txtWeb11D.Name = "txtWeb11D"
        Me.txtWeb11D.Location = New Point(0, 61)
        Me.txtWeb11D.Size = New Size(80, 21)
        'rdoWeb11E
        Me.rdoWeb11E.Name = "rdoWeb11E"
        Me.rdoWeb11E.AutoSize = True
        Me.rdoWeb11E.Location = New Point(15, 205)
        Me.rdoWeb11E.Text = "SQL Server(&Q)"
        'panWeb11E
        Me.panWeb11E.Controls.Add(Me.Label33)
        Me.panWeb11E.Controls.Add(Me.comWeb11E)
        Me.panWeb11E.Controls.Add(Me.btnweb11E)
        Me.panWeb11E.Controls.Add(Me.Label35)
        Me.panWeb11E.Controls.Add(Me.txtWeb11E)
        Me.panWeb11E.Controls.Add(Me.chkWeb11E)
        Me.panWeb11E.Name = "panWeb11E"
        Me.panWeb11E.Location = New Point(35, 227)
        Me.panWeb11E.Size = New Size(440, 90)
        Me.panWeb11E.Enabled = False
        'Label33
        Me.Label33.Name = "Label33"
        Me.Label33.AutoSize = True
        Me.Label33.Location = New Point(0, 0)
        Me.Label33.Text = "연결 문자열(&R):"
        'comWeb11E
        Me.comWeb11E.Name = "comWeb11E"
        Me.comWeb11E.Location = New Point(0, 16)
        Me.comWeb11E.Size = New Size(330, 20)
        Me.comWeb11E.Items.AddRange(New Object() {"data source=localhost;Integrated Security=SSPI"})
        'btnweb11E
        Me.btnweb11E.Name = "btnweb11E"
        Me.btnweb11E.Location = New Point(340, 15)
        Me.btnweb11E.Size = New Size(90, 23)
        Me.btnweb11E.Text = "만들기(&A)..."
        'Label35
        Me.Label35.Name = "Label35"
        Me.Label35.AutoSize = True
        Me.Label35.Location = New Point(0, 45)
        Me.Label35.Text = "시간 제한(초)(&M):"
        'txtWeb11E
        Me.txtWeb11E.Name = "txtWeb11E"
        Me.txtWeb11E.Location = New Point(0, 61)
        Me.txtWeb11E.Size = New Size(80, 21)
        'chkWeb11E
        Me.chkWeb11E.Name = "chkWeb11E"
        Me.chkWeb11E.AutoSize = True
        Me.chkWeb11E.Location = New Point(120, 63)
        Me.chkWeb11E.Text = "사용자 지정 데이터베이스 사용(&U)"
        'groupWeb11
        Me.groupWeb11.Controls.Add(Me.Label36)
        Me.groupWeb11.Controls.Add(Me.comWeb11Cook)
        Me.groupWeb11.Controls.Add(Me.Label37)
        Me.groupWeb11.Controls.Add(Me.txtweb11Cookname)
        Me.groupWeb11.Controls.Add(Me.Label38)
        Me.groupWeb11.Controls.Add(Me.txtweb11CookTime)
        Me.groupWeb11.Controls.Add(Me.chkWeb11Cook)
        Me.groupWeb11.Name = "groupWeb11"
        Me.groupWeb11.Location = New Point(12, 395)
        Me.groupWeb11.Size = New Size(500, 120)
        Me.groupWeb11.Text = "쿠키 설정"
        'Label36
        Me.Label36.Name = "Label36"
        Me.Label36.AutoSize = True
        Me.Label36.Location = New Point(15, 22)
        Me.Label36.Text = "모드(&D):"
        'comWeb11Cook
        Me.comWeb11Cook.Name = "comWeb11Cook"
        Me.comWeb11Cook.Location = New Point(15, 38)
        Me.comWeb11Cook.Size = New Size(200, 20)
        Me.comWeb11Cook.DropDownStyle = ComboBoxStyle.DropDownList
        Me.comWeb11Cook.Items.AddRange(New Object() {"자동 검색", "쿠키 사용", "장치 프로필 사용", "URI 사용"})
        'Label37
        Me.Label37.Name = "Label37"
        Me.Label37.AutoSize = True
        Me.Label37.Location = New Point(230, 22)
        Me.Label37.Text = "이름(&A):"
        'txtweb11Cookname
        Me.txtweb11Cookname.Name = "txtweb11Cookname"
        Me.txtweb11Cookname.Location = New Point(230, 38)
        Me.txtweb11Cookname.Size = New Size(200, 21)
        'Label38
        Me.Label38.Name = "Label38"
        Me.Label38.AutoSize = True
        Me.Label38.Location = New Point(15, 68)
        Me.Label38.Text = "시간 제한(분)(&T):"
        'txtweb11CookTime
        Me.txtweb11CookTime.Name = "txtweb11CookTime"
        Me.txtweb11CookTime.Location = New Point(15, 84)
        Me.txtweb11CookTime.Size = New Size(80, 21)
        'chkWeb11Cook
        Me.chkWeb11Cook.Name = "chkWeb11Cook"
        Me.chkWeb11Cook.AutoSize = True
        Me.chkWeb11Cook.Location = New Point(120, 86)
        Me.chkWeb11Cook.Text = "만료된 세션 ID 다시 생성(&G)"
        'chkWeb11
        Me.chkWeb11.Name = "chkWeb11"
        Me.chkWeb11.AutoSize = True
        Me.chkWeb11.Location = New Point(12, 525)
        Me.chkWeb11.Text = "호스팅 식별 사용(&H)"
        'panWeb12
        Me.panWeb12.Controls.Add(Me.PictureBox26)
        Me.panWeb12.Controls.Add(Me.Label49)
        Me.panWeb12.Name = "panWeb12"
        Me.panWeb12.Visible = False
        'PictureBox26
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Location = New Point(10, 10)
        Me.PictureBox26.Size = New Size(32, 32)
        'Label49
        Me.Label49.Name = "Label49"
        Me.Label49.AutoSize = True
        Me.Label49.Location = New Point(48, 18)
        Me.Label49.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label49.Text = "연결 문자열"
        'panWeb13
        Me.panWeb13.Controls.Add(Me.PictureBox27)
        Me.panWeb13.Controls.Add(Me.Label50)
        Me.panWeb13.Name = "panWeb13"
        Me.panWeb13.Visible = False
        'PictureBox27
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Location = New Point(10, 10)
        Me.PictureBox27.Size = New Size(32, 32)
        'Label50
        Me.Label50.Name = "Label50"
        Me.Label50.AutoSize = True
        Me.Label50.Location = New Point(48, 18)
        Me.Label50.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label50.Text = "응용 프로그램 설정"
        'panWeb14
        Me.panWeb14.Controls.Add(Me.PictureBox28)
        Me.panWeb14.Controls.Add(Me.Label51)
        Me.panWeb14.Name = "panWeb14"
        Me.panWeb14.Visible = False
        'PictureBox28
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Location = New Point(10, 10)
        Me.PictureBox28.Size = New Size(32, 32)
        'Label51
        Me.Label51.Name = "Label51"
        Me.Label51.AutoSize = True
        Me.Label51.Location = New Point(48, 18)
        Me.Label51.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label51.Text = "컴퓨터 키"
        'panWeb15
        Me.panWeb15.Controls.Add(Me.PictureBox29)
        Me.panWeb15.Controls.Add(Me.Label52)
        Me.panWeb15.Name = "panWeb15"
        Me.panWeb15.Visible = False
        'PictureBox29
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Location = New Point(10, 10)
        Me.PictureBox29.Size = New Size(32, 32)
        'Label52
        Me.Label52.Name = "Label52"
        Me.Label52.AutoSize = True
        Me.Label52.Location = New Point(48, 18)
        Me.Label52.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label52.Text = "페이지 및 컨트롤"
        'tpanWeb16
        Me.tpanWeb16.Controls.Add(Me.Panel1, 0, 0)
        Me.tpanWeb16.Controls.Add(Me.proGrid16, 0, 1)
        Me.tpanWeb16.Name = "tpanWeb16"
        Me.tpanWeb16.Visible = False
        Me.tpanWeb16.ColumnCount = 1
        Me.tpanWeb16.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb16.RowCount = 2
        Me.tpanWeb16.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb16.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel1
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Dock = DockStyle.Fill
        'PictureBox4
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Location = New Point(10, 10)
        Me.PictureBox4.Size = New Size(32, 32)
        'Label13
        Me.Label13.Name = "Label13"
        Me.Label13.AutoSize = True
        Me.Label13.Location = New Point(48, 18)
        Me.Label13.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label13.Text = "ASP"
        'proGrid16
        Me.proGrid16.Name = "proGrid16"
        Me.proGrid16.Dock = DockStyle.Fill
        'tpanWeb17
        Me.tpanWeb17.Controls.Add(Me.Panel3, 0, 0)
        Me.tpanWeb17.Controls.Add(Me.lvWeb17, 0, 1)
        Me.tpanWeb17.Name = "tpanWeb17"
        Me.tpanWeb17.Visible = False
        Me.tpanWeb17.ColumnCount = 1
        Me.tpanWeb17.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb17.RowCount = 2
        Me.tpanWeb17.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb17.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel3
        Me.Panel3.Controls.Add(Me.PictureBox5)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Dock = DockStyle.Fill
        'PictureBox5
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Location = New Point(10, 10)
        Me.PictureBox5.Size = New Size(32, 32)
        'Label14
        Me.Label14.Name = "Label14"
        Me.Label14.AutoSize = True
        Me.Label14.Location = New Point(48, 18)
        Me.Label14.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label14.Text = "HTTP 응답 헤더"
        'lvWeb17
        Me.lvWeb17.Columns.AddRange(New ColumnHeader() {Me.colw17Name, Me.colw17Value, Me.colw17Type})
        Me.lvWeb17.Name = "lvWeb17"
        Me.lvWeb17.Dock = DockStyle.Fill
        Me.lvWeb17.FullRowSelect = True
        Me.lvWeb17.View = View.Details
        'colw17Name
        Me.colw17Name.Text = "이름"
        Me.colw17Name.Width = 160
        'colw17Value
        Me.colw17Value.Text = "값"
        Me.colw17Value.Width = 200
        'colw17Type
        Me.colw17Type.Text = "항목 유형"
        Me.colw17Type.Width = 100
        'tpanWeb32
        Me.tpanWeb32.Controls.Add(Me.lvWeb32, 0, 1)
        Me.tpanWeb32.Name = "tpanWeb32"
        Me.tpanWeb32.Visible = False
        Me.tpanWeb32.ColumnCount = 1
        Me.tpanWeb32.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb32.RowCount = 2
        Me.tpanWeb32.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb32.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'lvWeb32
        Me.lvWeb32.Name = "lvWeb32"
        Me.lvWeb32.Dock = DockStyle.Fill
        Me.lvWeb32.FullRowSelect = True
        Me.lvWeb32.View = View.Details
        Me.lvWeb32.Columns.Add("모드", 80)
        Me.lvWeb32.Columns.Add("요청자", 200)
        Me.lvWeb32.Columns.Add("항목 유형", 100)
        'tpanWeb18
        Me.tpanWeb18.Controls.Add(Me.Panel4, 0, 0)
        Me.tpanWeb18.Controls.Add(Me.lvWeb18, 0, 1)
        Me.tpanWeb18.Name = "tpanWeb18"
        Me.tpanWeb18.Visible = False
        Me.tpanWeb18.ColumnCount = 1
        Me.tpanWeb18.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb18.RowCount = 2
        Me.tpanWeb18.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb18.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel4
        Me.Panel4.Controls.Add(Me.PictureBox6)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Dock = DockStyle.Fill
        'PictureBox6
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Location = New Point(10, 10)
        Me.PictureBox6.Size = New Size(32, 32)
        'Label15
        Me.Label15.Name = "Label15"
        Me.Label15.AutoSize = True
        Me.Label15.Location = New Point(48, 18)
        Me.Label15.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label15.Text = "ISAPI 필터"
        'lvWeb18
        Me.lvWeb18.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvWeb18.Name = "lvWeb18"
        Me.lvWeb18.Dock = DockStyle.Fill
        Me.lvWeb18.FullRowSelect = True
        Me.lvWeb18.View = View.Details
        'ColumnHeader1
        Me.ColumnHeader1.Text = "이름"
        Me.ColumnHeader1.Width = 160
        'ColumnHeader2
        Me.ColumnHeader2.Text = "실행 파일"
        Me.ColumnHeader2.Width = 250
        'ColumnHeader3
        Me.ColumnHeader3.Text = "항목 유형"
        Me.ColumnHeader3.Width = 100
        'tpanWeb19
        Me.tpanWeb19.Controls.Add(Me.Panel5, 0, 0)
        Me.tpanWeb19.Controls.Add(Me.lvWeb19, 0, 1)
        Me.tpanWeb19.Name = "tpanWeb19"
        Me.tpanWeb19.Visible = False
        Me.tpanWeb19.ColumnCount = 1
        Me.tpanWeb19.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb19.RowCount = 2
        Me.tpanWeb19.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb19.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel5
        Me.Panel5.Controls.Add(Me.PictureBox7)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Dock = DockStyle.Fill
        'PictureBox7
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Location = New Point(10, 10)
        Me.PictureBox7.Size = New Size(32, 32)
        'Label16
        Me.Label16.Name = "Label16"
        Me.Label16.AutoSize = True
        Me.Label16.Location = New Point(48, 18)
        Me.Label16.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label16.Text = "MIME 형식"
        'lvWeb19
        Me.lvWeb19.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.lvWeb19.Name = "lvWeb19"
        Me.lvWeb19.Dock = DockStyle.Fill
        Me.lvWeb19.FullRowSelect = True
        Me.lvWeb19.View = View.Details
        'ColumnHeader4
        Me.ColumnHeader4.Text = "파일 이름 확장명"
        Me.ColumnHeader4.Width = 120
        'ColumnHeader5
        Me.ColumnHeader5.Text = "MIME 형식"
        Me.ColumnHeader5.Width = 250
        'ColumnHeader6
        Me.ColumnHeader6.Text = "항목 유형"
        Me.ColumnHeader6.Width = 100
        'panWeb20
        Me.panWeb20.Controls.Add(Me.PictureBox1)
        Me.panWeb20.Controls.Add(Me.Label7)
        Me.panWeb20.Controls.Add(Me.Label8)
        Me.panWeb20.Controls.Add(Me.CheckBox1)
        Me.panWeb20.Controls.Add(Me.Label12)
        Me.panWeb20.Controls.Add(Me.RadioButton1)
        Me.panWeb20.Controls.Add(Me.RadioButton2)
        Me.panWeb20.Controls.Add(Me.RadioButton3)
        Me.panWeb20.Name = "panWeb20"
        Me.panWeb20.Visible = False
        'PictureBox1
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Location = New Point(10, 10)
        Me.PictureBox1.Size = New Size(32, 32)
        'Label7
        Me.Label7.Name = "Label7"
        Me.Label7.AutoSize = True
        Me.Label7.Location = New Point(48, 18)
        Me.Label7.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label7.Text = "SSL 설정"
        'Label8
        Me.Label8.Name = "Label8"
        Me.Label8.AutoSize = True
        Me.Label8.Location = New Point(12, 55)
        Me.Label8.Text = "이 페이지에서 웹 사이트 또는 응용 프로그램의 SSL 설정을 수정할 수 있습니다."
        'CheckBox1
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New Point(12, 85)
        Me.CheckBox1.Text = "SSL 필요(&Q)"
        'Label12
        Me.Label12.Name = "Label12"
        Me.Label12.AutoSize = True
        Me.Label12.Location = New Point(12, 115)
        Me.Label12.Text = "클라이언트 인증서:"
        'RadioButton1
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New Point(24, 135)
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Text = "무시(&I)"
        'RadioButton2
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New Point(24, 159)
        Me.RadioButton2.Text = "허용(&A)"
        'RadioButton3
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New Point(24, 183)
        Me.RadioButton3.Text = "필요(&R)"
        'tpanWeb21
        Me.tpanWeb21.Controls.Add(Me.Panel6, 0, 0)
        Me.tpanWeb21.Controls.Add(Me.lvWeb21, 0, 1)
        Me.tpanWeb21.Name = "tpanWeb21"
        Me.tpanWeb21.Visible = False
        Me.tpanWeb21.ColumnCount = 1
        Me.tpanWeb21.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb21.RowCount = 2
        Me.tpanWeb21.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb21.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel6
        Me.Panel6.Controls.Add(Me.PictureBox8)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Dock = DockStyle.Fill
        'PictureBox8
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Location = New Point(10, 10)
        Me.PictureBox8.Size = New Size(32, 32)
        'Label17
        Me.Label17.Name = "Label17"
        Me.Label17.AutoSize = True
        Me.Label17.Location = New Point(48, 18)
        Me.Label17.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label17.Text = "기본 문서"
        'lvWeb21
        Me.lvWeb21.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lvWeb21.Name = "lvWeb21"
        Me.lvWeb21.Dock = DockStyle.Fill
        Me.lvWeb21.FullRowSelect = True
        Me.lvWeb21.View = View.Details
        'ColumnHeader7
        Me.ColumnHeader7.Text = "이름"
        Me.ColumnHeader7.Width = 200
        'ColumnHeader8
        Me.ColumnHeader8.Text = "항목 유형"
        Me.ColumnHeader8.Width = 100
        'panWeb22
        Me.panWeb22.Controls.Add(Me.PictureBox2)
        Me.panWeb22.Controls.Add(Me.Label9)
        Me.panWeb22.Controls.Add(Me.Label10)
        Me.panWeb22.Controls.Add(Me.CheckBox2)
        Me.panWeb22.Controls.Add(Me.CheckBox3)
        Me.panWeb22.Controls.Add(Me.CheckBox4)
        Me.panWeb22.Controls.Add(Me.CheckBox5)
        Me.panWeb22.Controls.Add(Me.CheckBox6)
        Me.panWeb22.Name = "panWeb22"
        Me.panWeb22.Visible = False
        'PictureBox2
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Location = New Point(10, 10)
        Me.PictureBox2.Size = New Size(32, 32)
        'Label9
        Me.Label9.Name = "Label9"
        Me.Label9.AutoSize = True
        Me.Label9.Location = New Point(48, 18)
        Me.Label9.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label9.Text = "디렉터리 검색"
        'Label10
        Me.Label10.Name = "Label10"
        Me.Label10.AutoSize = True
        Me.Label10.Location = New Point(12, 55)
        Me.Label10.Text = "디렉터리 목록에 표시할 정보를 지정합니다."
        'CheckBox2
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New Point(12, 80)
        Me.CheckBox2.Text = "시간(&T)"
        'CheckBox3
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New Point(12, 104)
        Me.CheckBox3.Text = "크기(&S)"
        'CheckBox4
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New Point(12, 128)
        Me.CheckBox4.Text = "확장명(&E)"
        'CheckBox5
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New Point(12, 152)
        Me.CheckBox5.Text = "날짜(&D)"
        'CheckBox6
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New Point(12, 176)
        Me.CheckBox6.Text = "긴 날짜(&L)"
        'panWeb23
        Me.panWeb23.Controls.Add(Me.Label2)
        Me.panWeb23.Controls.Add(Me.Label1)
        Me.panWeb23.Controls.Add(Me.comWeb23LogUnit)
        Me.panWeb23.Controls.Add(Me.GroupBox2)
        Me.panWeb23.Controls.Add(Me.GroupBox1)
        Me.panWeb23.Name = "panWeb23"
        Me.panWeb23.Visible = False
        'Label2
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(12, 18)
        Me.Label2.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label2.Text = "로깅"
        'Label1
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 55)
        Me.Label1.Text = "한 로그 파일 대상(&O):"
        'comWeb23LogUnit
        Me.comWeb23LogUnit.Name = "comWeb23LogUnit"
        Me.comWeb23LogUnit.Location = New Point(150, 51)
        Me.comWeb23LogUnit.Size = New Size(120, 20)
        Me.comWeb23LogUnit.DropDownStyle = ComboBoxStyle.DropDownList
        Me.comWeb23LogUnit.Items.AddRange(New Object() {"사이트", "서버"})
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.comWeb23LogType)
        Me.GroupBox2.Controls.Add(Me.btnWeb23LogType)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtWeb23Dir)
        Me.GroupBox2.Controls.Add(Me.btnWeb23Dir)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.comWeb23Encode)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Location = New Point(12, 85)
        Me.GroupBox2.Size = New Size(520, 145)
        Me.GroupBox2.Text = "로그 파일"
        'Label3
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(15, 24)
        Me.Label3.Text = "형식(&M):"
        'comWeb23LogType
        Me.comWeb23LogType.Name = "comWeb23LogType"
        Me.comWeb23LogType.Location = New Point(15, 40)
        Me.comWeb23LogType.Size = New Size(150, 20)
        Me.comWeb23LogType.DropDownStyle = ComboBoxStyle.DropDownList
        Me.comWeb23LogType.Items.AddRange(New Object() {"IIS", "NCSA", "W3C"})
        'btnWeb23LogType
        Me.btnWeb23LogType.Name = "btnWeb23LogType"
        Me.btnWeb23LogType.Location = New Point(175, 39)
        Me.btnWeb23LogType.Size = New Size(100, 23)
        Me.btnWeb23LogType.Enabled = False
        Me.btnWeb23LogType.Text = "필드 선택(&S)..."
        'Label4
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New Point(15, 70)
        Me.Label4.Text = "디렉터리(&Y):"
        'txtWeb23Dir
        Me.txtWeb23Dir.Name = "txtWeb23Dir"
        Me.txtWeb23Dir.Location = New Point(15, 86)
        Me.txtWeb23Dir.Size = New Size(380, 21)
        'btnWeb23Dir
        Me.btnWeb23Dir.Name = "btnWeb23Dir"
        Me.btnWeb23Dir.Location = New Point(400, 85)
        Me.btnWeb23Dir.Size = New Size(100, 23)
        Me.btnWeb23Dir.Text = "찾아보기(&B)..."
        'Label5
        Me.Label5.Name = "Label5"
        Me.Label5.AutoSize = True
        Me.Label5.Location = New Point(15, 117)
        Me.Label5.Text = "인코딩(&E):"
        'comWeb23Encode
        Me.comWeb23Encode.Name = "comWeb23Encode"
        Me.comWeb23Encode.Location = New Point(90, 113)
        Me.comWeb23Encode.Size = New Size(120, 20)
        Me.comWeb23Encode.DropDownStyle = ComboBoxStyle.DropDownList
        Me.comWeb23Encode.Items.AddRange(New Object() {"UTF-8", "ANSI"})
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.rdoWeb23A)
        Me.GroupBox1.Controls.Add(Me.comWeb23Day)
        Me.GroupBox1.Controls.Add(Me.rdoWeb23B)
        Me.GroupBox1.Controls.Add(Me.txtWeb23Size)
        Me.GroupBox1.Controls.Add(Me.rdoWeb23C)
        Me.GroupBox1.Controls.Add(Me.chkWeb23Use)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Location = New Point(12, 240)
        Me.GroupBox1.Size = New Size(520, 195)
        Me.GroupBox1.Text = "로그 파일 롤오버"
        'Label6
        Me.Label6.Name = "Label6"
        Me.Label6.AutoSize = True
        Me.Label6.Location = New Point(15, 22)
        Me.Label6.Text = "IIS에서 새 로그 파일을 만드는 데 사용할 방법을 선택하십시오."
        'rdoWeb23A
        Me.rdoWeb23A.Name = "rdoWeb23A"
        Me.rdoWeb23A.AutoSize = True
        Me.rdoWeb23A.Location = New Point(15, 45)
        Me.rdoWeb23A.Checked = True
        Me.rdoWeb23A.Text = "예약(&C):"
        'comWeb23Day
        Me.comWeb23Day.Name = "comWeb23Day"
        Me.comWeb23Day.Location = New Point(35, 67)
        Me.comWeb23Day.Size = New Size(120, 20)
        Me.comWeb23Day.DropDownStyle = ComboBoxStyle.DropDownList
        Me.comWeb23Day.Items.AddRange(New Object() {"시간별", "매일", "매주", "매월"})
        'rdoWeb23B
        Me.rdoWeb23B.Name = "rdoWeb23B"
        Me.rdoWeb23B.AutoSize = True
        Me.rdoWeb23B.Location = New Point(15, 95)
        Me.rdoWeb23B.Text = "최대 파일 크기(바이트)(&Z):"
        'txtWeb23Size
        Me.txtWeb23Size.Name = "txtWeb23Size"
        Me.txtWeb23Size.Location = New Point(35, 117)
        Me.txtWeb23Size.Size = New Size(120, 21)
        Me.txtWeb23Size.Enabled = False
        'rdoWeb23C
        Me.rdoWeb23C.Name = "rdoWeb23C"
        Me.rdoWeb23C.AutoSize = True
        Me.rdoWeb23C.Location = New Point(15, 145)
        Me.rdoWeb23C.Text = "로그 파일 롤오버 안 함(&D)"
        'chkWeb23Use
        Me.chkWeb23Use.Name = "chkWeb23Use"
        Me.chkWeb23Use.AutoSize = True
        Me.chkWeb23Use.Location = New Point(15, 169)
        Me.chkWeb23Use.Text = "파일 이름 지정 및 롤오버에 현지 시간 사용(&T)"
        'tpanWeb24
        Me.tpanWeb24.Controls.Add(Me.Panel7, 0, 0)
        Me.tpanWeb24.Controls.Add(Me.lvWeb24, 0, 1)
        Me.tpanWeb24.Name = "tpanWeb24"
        Me.tpanWeb24.Visible = False
        Me.tpanWeb24.ColumnCount = 1
        Me.tpanWeb24.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb24.RowCount = 2
        Me.tpanWeb24.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb24.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel7
        Me.Panel7.Controls.Add(Me.PictureBox9)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Dock = DockStyle.Fill
        'PictureBox9
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Location = New Point(10, 10)
        Me.PictureBox9.Size = New Size(32, 32)
        'Label18
        Me.Label18.Name = "Label18"
        Me.Label18.AutoSize = True
        Me.Label18.Location = New Point(48, 18)
        Me.Label18.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label18.Text = "모듈"
        'lvWeb24
        Me.lvWeb24.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader9, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader10})
        Me.lvWeb24.Name = "lvWeb24"
        Me.lvWeb24.Dock = DockStyle.Fill
        Me.lvWeb24.FullRowSelect = True
        Me.lvWeb24.View = View.Details
        'ColumnHeader9
        Me.ColumnHeader9.Text = "이름"
        Me.ColumnHeader9.Width = 160
        'ColumnHeader11
        Me.ColumnHeader11.Text = "코드"
        Me.ColumnHeader11.Width = 250
        'ColumnHeader12
        Me.ColumnHeader12.Text = "모듈 형식"
        Me.ColumnHeader12.Width = 120
        'ColumnHeader10
        Me.ColumnHeader10.Text = "항목 유형"
        Me.ColumnHeader10.Width = 100
        'panWeb25
        Me.panWeb25.Controls.Add(Me.PictureBox10)
        Me.panWeb25.Controls.Add(Me.Label19)
        Me.panWeb25.Controls.Add(Me.Label25)
        Me.panWeb25.Controls.Add(Me.chkWeb25A)
        Me.panWeb25.Controls.Add(Me.chkWeb25B)
        Me.panWeb25.Name = "panWeb25"
        Me.panWeb25.Visible = False
        'PictureBox10
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Location = New Point(10, 10)
        Me.PictureBox10.Size = New Size(32, 32)
        'Label19
        Me.Label19.Name = "Label19"
        Me.Label19.AutoSize = True
        Me.Label19.Location = New Point(48, 18)
        Me.Label19.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label19.Text = "압축"
        'Label25
        Me.Label25.Name = "Label25"
        Me.Label25.AutoSize = True
        Me.Label25.Location = New Point(12, 55)
        Me.Label25.Text = "응답 압축과 관련된 설정을 구성합니다."
        'chkWeb25A
        Me.chkWeb25A.Name = "chkWeb25A"
        Me.chkWeb25A.AutoSize = True
        Me.chkWeb25A.Location = New Point(12, 80)
        Me.chkWeb25A.Checked = True
        Me.chkWeb25A.Text = "동적 콘텐츠 압축 사용(&D)"
        'chkWeb25B
        Me.chkWeb25B.Name = "chkWeb25B"
        Me.chkWeb25B.AutoSize = True
        Me.chkWeb25B.Location = New Point(12, 104)
        Me.chkWeb25B.Checked = True
        Me.chkWeb25B.Text = "정적 콘텐츠 압축 사용(&S)"
        'tpanWeb26
        Me.tpanWeb26.Controls.Add(Me.Panel8, 0, 0)
        Me.tpanWeb26.Controls.Add(Me.lvWeb26, 0, 1)
        Me.tpanWeb26.Name = "tpanWeb26"
        Me.tpanWeb26.Visible = False
        Me.tpanWeb26.ColumnCount = 1
        Me.tpanWeb26.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb26.RowCount = 2
        Me.tpanWeb26.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb26.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel8
        Me.Panel8.Controls.Add(Me.PictureBox11)
        Me.Panel8.Controls.Add(Me.Label20)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Dock = DockStyle.Fill
        'PictureBox11
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Location = New Point(10, 10)
        Me.PictureBox11.Size = New Size(32, 32)
        'Label20
        Me.Label20.Name = "Label20"
        Me.Label20.AutoSize = True
        Me.Label20.Location = New Point(48, 18)
        Me.Label20.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label20.Text = "오류 페이지"
        'lvWeb26
        Me.lvWeb26.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16})
        Me.lvWeb26.Name = "lvWeb26"
        Me.lvWeb26.Dock = DockStyle.Fill
        Me.lvWeb26.FullRowSelect = True
        Me.lvWeb26.View = View.Details
        'ColumnHeader13
        Me.ColumnHeader13.Text = "상태 코드"
        Me.ColumnHeader13.Width = 80
        'ColumnHeader14
        Me.ColumnHeader14.Text = "경로"
        Me.ColumnHeader14.Width = 300
        'ColumnHeader15
        Me.ColumnHeader15.Text = "형식"
        Me.ColumnHeader15.Width = 80
        'ColumnHeader16
        Me.ColumnHeader16.Text = "항목 유형"
        Me.ColumnHeader16.Width = 100
        'tpanWeb27
        Me.tpanWeb27.Controls.Add(Me.Panel9, 0, 0)
        Me.tpanWeb27.Controls.Add(Me.lvWeb27, 0, 1)
        Me.tpanWeb27.Name = "tpanWeb27"
        Me.tpanWeb27.Visible = False
        Me.tpanWeb27.ColumnCount = 1
        Me.tpanWeb27.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb27.RowCount = 2
        Me.tpanWeb27.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb27.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel9
        Me.Panel9.Controls.Add(Me.PictureBox12)
        Me.Panel9.Controls.Add(Me.Label21)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Dock = DockStyle.Fill
        'PictureBox12
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Location = New Point(10, 10)
        Me.PictureBox12.Size = New Size(32, 32)
        'Label21
        Me.Label21.Name = "Label21"
        Me.Label21.AutoSize = True
        Me.Label21.Location = New Point(48, 18)
        Me.Label21.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label21.Text = "요청 필터링"
        'lvWeb27
        Me.lvWeb27.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20})
        Me.lvWeb27.Name = "lvWeb27"
        Me.lvWeb27.Dock = DockStyle.Fill
        Me.lvWeb27.FullRowSelect = True
        Me.lvWeb27.View = View.Details
        'ColumnHeader17
        Me.ColumnHeader17.Text = "파일 이름 확장명"
        Me.ColumnHeader17.Width = 120
        'ColumnHeader18
        Me.ColumnHeader18.Text = "허용"
        Me.ColumnHeader18.Width = 80
        'ColumnHeader19
        Me.ColumnHeader19.Text = "항목 유형"
        Me.ColumnHeader19.Width = 100
        'ColumnHeader20
        Me.ColumnHeader20.Text = "설명"
        Me.ColumnHeader20.Width = 150
        'tpanWeb28
        Me.tpanWeb28.Controls.Add(Me.Panel10, 0, 0)
        Me.tpanWeb28.Controls.Add(Me.lvWeb28, 0, 1)
        Me.tpanWeb28.Name = "tpanWeb28"
        Me.tpanWeb28.Visible = False
        Me.tpanWeb28.ColumnCount = 1
        Me.tpanWeb28.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb28.RowCount = 2
        Me.tpanWeb28.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb28.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel10
        Me.Panel10.Controls.Add(Me.PictureBox13)
        Me.Panel10.Controls.Add(Me.Label22)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Dock = DockStyle.Fill
        'PictureBox13
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Location = New Point(10, 10)
        Me.PictureBox13.Size = New Size(32, 32)
        'Label22
        Me.Label22.Name = "Label22"
        Me.Label22.AutoSize = True
        Me.Label22.Location = New Point(48, 18)
        Me.Label22.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label22.Text = "인증"
        'lvWeb28
        Me.lvWeb28.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23})
        Me.lvWeb28.Name = "lvWeb28"
        Me.lvWeb28.Dock = DockStyle.Fill
        Me.lvWeb28.FullRowSelect = True
        Me.lvWeb28.View = View.Details
        'ColumnHeader21
        Me.ColumnHeader21.Text = "이름"
        Me.ColumnHeader21.Width = 160
        'ColumnHeader22
        Me.ColumnHeader22.Text = "상태"
        Me.ColumnHeader22.Width = 100
        'ColumnHeader23
        Me.ColumnHeader23.Text = "응답 형식"
        Me.ColumnHeader23.Width = 200
        'tpanWeb29
        Me.tpanWeb29.Controls.Add(Me.Panel11, 0, 0)
        Me.tpanWeb29.Controls.Add(Me.lvWeb29, 0, 1)
        Me.tpanWeb29.Name = "tpanWeb29"
        Me.tpanWeb29.Visible = False
        Me.tpanWeb29.ColumnCount = 1
        Me.tpanWeb29.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb29.RowCount = 2
        Me.tpanWeb29.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb29.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel11
        Me.Panel11.Controls.Add(Me.PictureBox14)
        Me.Panel11.Controls.Add(Me.Label23)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Dock = DockStyle.Fill
        'PictureBox14
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Location = New Point(10, 10)
        Me.PictureBox14.Size = New Size(32, 32)
        'Label23
        Me.Label23.Name = "Label23"
        Me.Label23.AutoSize = True
        Me.Label23.Location = New Point(48, 18)
        Me.Label23.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label23.Text = "처리기 매핑"
        'lvWeb29
        Me.lvWeb29.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29})
        Me.lvWeb29.Name = "lvWeb29"
        Me.lvWeb29.Dock = DockStyle.Fill
        Me.lvWeb29.FullRowSelect = True
        Me.lvWeb29.View = View.Details
        'ColumnHeader24
        Me.ColumnHeader24.Text = "이름"
        Me.ColumnHeader24.Width = 160
        'ColumnHeader25
        Me.ColumnHeader25.Text = "경로"
        Me.ColumnHeader25.Width = 80
        'ColumnHeader26
        Me.ColumnHeader26.Text = "상태"
        Me.ColumnHeader26.Width = 80
        'ColumnHeader27
        Me.ColumnHeader27.Text = "경로 형식"
        Me.ColumnHeader27.Width = 80
        'ColumnHeader28
        Me.ColumnHeader28.Text = "처리기"
        Me.ColumnHeader28.Width = 160
        'ColumnHeader29
        Me.ColumnHeader29.Text = "항목 유형"
        Me.ColumnHeader29.Width = 100
        'tpanWeb30
        Me.tpanWeb30.Controls.Add(Me.Panel12, 0, 0)
        Me.tpanWeb30.Controls.Add(Me.lvWeb30, 0, 1)
        Me.tpanWeb30.Name = "tpanWeb30"
        Me.tpanWeb30.Visible = False
        Me.tpanWeb30.ColumnCount = 1
        Me.tpanWeb30.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanWeb30.RowCount = 2
        Me.tpanWeb30.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanWeb30.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel12
        Me.Panel12.Controls.Add(Me.PictureBox15)
        Me.Panel12.Controls.Add(Me.Label24)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Dock = DockStyle.Fill
        'PictureBox15
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Location = New Point(10, 10)
        Me.PictureBox15.Size = New Size(32, 32)
        'Label24
        Me.Label24.Name = "Label24"
        Me.Label24.AutoSize = True
        Me.Label24.Location = New Point(48, 18)
        Me.Label24.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label24.Text = "출력 캐시"
        'lvWeb30
        Me.lvWeb30.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader30, Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader33})
        Me.lvWeb30.Name = "lvWeb30"
        Me.lvWeb30.Dock = DockStyle.Fill
        Me.lvWeb30.FullRowSelect = True
        Me.lvWeb30.View = View.Details
        'ColumnHeader30
        Me.ColumnHeader30.Text = "파일 이름 확장명"
        Me.ColumnHeader30.Width = 120
        'ColumnHeader31
        Me.ColumnHeader31.Text = "사용자 모드 동작"
        Me.ColumnHeader31.Width = 120
        'ColumnHeader32
        Me.ColumnHeader32.Text = "커널 모드 동작"
        Me.ColumnHeader32.Width = 120
        'ColumnHeader33
        Me.ColumnHeader33.Text = "항목 유형"
        Me.ColumnHeader33.Width = 100
        'panWeb31
        Me.panWeb31.Controls.Add(Me.PictureBox30)
        Me.panWeb31.Controls.Add(Me.Label53)
        Me.panWeb31.Name = "panWeb31"
        Me.panWeb31.Visible = False
        'PictureBox30
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Location = New Point(10, 10)
        Me.PictureBox30.Size = New Size(32, 32)
        'Label53
        Me.Label53.Name = "Label53"
        Me.Label53.AutoSize = True
        Me.Label53.Location = New Point(48, 18)
        Me.Label53.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label53.Text = "구성 편집기"
        'tpanFTP1
        Me.tpanFTP1.Controls.Add(Me.Panel16, 0, 0)
        Me.tpanFTP1.Controls.Add(Me.lvFtp1, 0, 1)
        Me.tpanFTP1.Name = "tpanFTP1"
        Me.tpanFTP1.Visible = False
        Me.tpanFTP1.ColumnCount = 1
        Me.tpanFTP1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanFTP1.RowCount = 2
        Me.tpanFTP1.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanFTP1.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel16
        Me.Panel16.Controls.Add(Me.PictureBox31)
        Me.Panel16.Controls.Add(Me.Label54)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Dock = DockStyle.Fill
        'PictureBox31
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Location = New Point(10, 10)
        Me.PictureBox31.Size = New Size(32, 32)
        'Label54
        Me.Label54.Name = "Label54"
        Me.Label54.AutoSize = True
        Me.Label54.Location = New Point(48, 18)
        Me.Label54.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label54.Text = "FTP IPv4 주소 및 도메인 제한"
        'lvFtp1
        Me.lvFtp1.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader43, Me.ColumnHeader44})
        Me.lvFtp1.Name = "lvFtp1"
        Me.lvFtp1.Dock = DockStyle.Fill
        Me.lvFtp1.FullRowSelect = True
        Me.lvFtp1.View = View.Details
        'ColumnHeader43
        Me.ColumnHeader43.Text = "모드"
        Me.ColumnHeader43.Width = 80
        'ColumnHeader44
        Me.ColumnHeader44.Text = "요청자"
        Me.ColumnHeader44.Width = 250
        'panFTP2
        Me.panFTP2.Controls.Add(Me.PictureBox32)
        Me.panFTP2.Controls.Add(Me.Label55)
        Me.panFTP2.Controls.Add(Me.Label56)
        Me.panFTP2.Controls.Add(Me.comFTP2SSL)
        Me.panFTP2.Controls.Add(Me.btnFtp2SSL)
        Me.panFTP2.Controls.Add(Me.GroupBox4)
        Me.panFTP2.Name = "panFTP2"
        Me.panFTP2.Visible = False
        'PictureBox32
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Location = New Point(10, 10)
        Me.PictureBox32.Size = New Size(32, 32)
        'Label55
        Me.Label55.Name = "Label55"
        Me.Label55.AutoSize = True
        Me.Label55.Location = New Point(48, 18)
        Me.Label55.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label55.Text = "FTP SSL 설정"
        'Label56
        Me.Label56.Name = "Label56"
        Me.Label56.AutoSize = True
        Me.Label56.Location = New Point(12, 55)
        Me.Label56.Text = "SSL 인증서(&C):"
        'comFTP2SSL
        Me.comFTP2SSL.Name = "comFTP2SSL"
        Me.comFTP2SSL.Location = New Point(12, 71)
        Me.comFTP2SSL.Size = New Size(250, 20)
        Me.comFTP2SSL.DropDownStyle = ComboBoxStyle.DropDownList
        Me.comFTP2SSL.Items.AddRange(New Object() {"선택 안 함", "WMSvc-SERVER"})
        'btnFtp2SSL
        Me.btnFtp2SSL.Name = "btnFtp2SSL"
        Me.btnFtp2SSL.Location = New Point(270, 70)
        Me.btnFtp2SSL.Size = New Size(80, 23)
        Me.btnFtp2SSL.Text = "보기(&V)..."
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.rdoFTP2A)
        Me.GroupBox4.Controls.Add(Me.rdoFTP2B)
        Me.GroupBox4.Controls.Add(Me.rdoFTP2C)
        Me.GroupBox4.Controls.Add(Me.btnFtp2Heigh)
        Me.GroupBox4.Controls.Add(Me.chkFTP2E)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Location = New Point(12, 105)
        Me.GroupBox4.Size = New Size(400, 130)
        Me.GroupBox4.Text = "SSL 정책"
        'rdoFTP2A
        Me.rdoFTP2A.Name = "rdoFTP2A"
        Me.rdoFTP2A.AutoSize = True
        Me.rdoFTP2A.Location = New Point(15, 20)
        Me.rdoFTP2A.Checked = True
        Me.rdoFTP2A.Text = "SSL 연결 허용(&A)"
        'rdoFTP2B
        Me.rdoFTP2B.Name = "rdoFTP2B"
        Me.rdoFTP2B.AutoSize = True
        Me.rdoFTP2B.Location = New Point(15, 44)
        Me.rdoFTP2B.Text = "SSL 연결 필요(&R)"
        'rdoFTP2C
        Me.rdoFTP2C.Name = "rdoFTP2C"
        Me.rdoFTP2C.AutoSize = True
        Me.rdoFTP2C.Location = New Point(15, 68)
        Me.rdoFTP2C.Text = "사용자 지정(&U)"
        'btnFtp2Heigh
        Me.btnFtp2Heigh.Name = "btnFtp2Heigh"
        Me.btnFtp2Heigh.Location = New Point(280, 64)
        Me.btnFtp2Heigh.Size = New Size(80, 23)
        Me.btnFtp2Heigh.Text = "고급(&D)..."
        'chkFTP2E
        Me.chkFTP2E.Name = "chkFTP2E"
        Me.chkFTP2E.AutoSize = True
        Me.chkFTP2E.Location = New Point(15, 98)
        Me.chkFTP2E.Text = "SSL 연결에 128비트 암호화 사용(&E)"
        'tpanFTP3
        Me.tpanFTP3.Controls.Add(Me.Panel17, 0, 0)
        Me.tpanFTP3.Controls.Add(Me.lvFTP3, 0, 1)
        Me.tpanFTP3.Name = "tpanFTP3"
        Me.tpanFTP3.Visible = False
        Me.tpanFTP3.ColumnCount = 1
        Me.tpanFTP3.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanFTP3.RowCount = 2
        Me.tpanFTP3.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanFTP3.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'Panel17
        Me.Panel17.Controls.Add(Me.PictureBox33)
        Me.Panel17.Controls.Add(Me.Label57)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Dock = DockStyle.Fill
        'PictureBox33
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Location = New Point(10, 10)
        Me.PictureBox33.Size = New Size(32, 32)
        'Label57
        Me.Label57.Name = "Label57"
        Me.Label57.AutoSize = True
        Me.Label57.Location = New Point(48, 18)
        Me.Label57.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label57.Text = "FTP 권한 부여 규칙"
        'lvFTP3
        Me.lvFTP3.Columns.AddRange(New ColumnHeader() {Me.ColumnHeader45, Me.ColumnHeader46, Me.ColumnHeader47, Me.ColumnHeader48})
        Me.lvFTP3.Name = "lvFTP3"
        Me.lvFTP3.Dock = DockStyle.Fill
        Me.lvFTP3.FullRowSelect = True
        Me.lvFTP3.View = View.Details
        'ColumnHeader45
        Me.ColumnHeader45.Text = "모드"
        Me.ColumnHeader45.Width = 80
        'ColumnHeader46
        Me.ColumnHeader46.Text = "사용자"
        Me.ColumnHeader46.Width = 160
        'ColumnHeader47
        Me.ColumnHeader47.Text = "역할"
        Me.ColumnHeader47.Width = 160
        'ColumnHeader48
        Me.ColumnHeader48.Text = "권한"
        Me.ColumnHeader48.Width = 100
        'panFTP4
        Me.panFTP4.Controls.Add(Me.PictureBox34)
        Me.panFTP4.Controls.Add(Me.Label58)
        Me.panFTP4.Controls.Add(Me.GroupBox6)
        Me.panFTP4.Controls.Add(Me.GroupBox7)
        Me.panFTP4.Name = "panFTP4"
        Me.panFTP4.Visible = False
        'PictureBox34
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Location = New Point(10, 10)
        Me.PictureBox34.Size = New Size(32, 32)
        'Label58
        Me.Label58.Name = "Label58"
        Me.Label58.AutoSize = True
        Me.Label58.Location = New Point(48, 18)
        Me.Label58.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label58.Text = "FTP 디렉터리 검색"
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.rdoFTP4A1)
        Me.GroupBox6.Controls.Add(Me.rdoFTP4A2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Location = New Point(12, 55)
        Me.GroupBox6.Size = New Size(400, 75)
        Me.GroupBox6.Text = "디렉터리 목록 스타일"
        'rdoFTP4A1
        Me.rdoFTP4A1.Name = "rdoFTP4A1"
        Me.rdoFTP4A1.AutoSize = True
        Me.rdoFTP4A1.Location = New Point(15, 20)
        Me.rdoFTP4A1.Checked = True
        Me.rdoFTP4A1.Text = "MS-DOS(&M)"
        'rdoFTP4A2
        Me.rdoFTP4A2.Name = "rdoFTP4A2"
        Me.rdoFTP4A2.AutoSize = True
        Me.rdoFTP4A2.Location = New Point(15, 44)
        Me.rdoFTP4A2.Text = "UNIX(&U)"
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.Controls.Add(Me.chkFTP4B1)
        Me.GroupBox7.Controls.Add(Me.chkFTP4B2)
        Me.GroupBox7.Controls.Add(Me.chkFTP4B3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Location = New Point(12, 140)
        Me.GroupBox7.Size = New Size(400, 115)
        Me.GroupBox7.Text = "디렉터리 목록 옵션"
        'Label59
        Me.Label59.Name = "Label59"
        Me.Label59.AutoSize = True
        Me.Label59.Location = New Point(15, 20)
        Me.Label59.Text = "표시할 정보:"
        'chkFTP4B1
        Me.chkFTP4B1.Name = "chkFTP4B1"
        Me.chkFTP4B1.AutoSize = True
        Me.chkFTP4B1.Location = New Point(15, 40)
        Me.chkFTP4B1.Text = "가상 디렉터리(&V)"
        'chkFTP4B2
        Me.chkFTP4B2.Name = "chkFTP4B2"
        Me.chkFTP4B2.AutoSize = True
        Me.chkFTP4B2.Location = New Point(15, 64)
        Me.chkFTP4B2.Text = "사용 가능한 바이트(&A)"
        'chkFTP4B3
        Me.chkFTP4B3.Name = "chkFTP4B3"
        Me.chkFTP4B3.AutoSize = True
        Me.chkFTP4B3.Location = New Point(15, 88)
        Me.chkFTP4B3.Text = "네 자리 연도(&F)"
        'panFTP5
        Me.panFTP5.Controls.Add(Me.PictureBox35)
        Me.panFTP5.Controls.Add(Me.Label60)
        Me.panFTP5.Controls.Add(Me.Label65)
        Me.panFTP5.Controls.Add(Me.comFTP5LogUnit)
        Me.panFTP5.Controls.Add(Me.GroupBox9)
        Me.panFTP5.Controls.Add(Me.GroupBox8)
        Me.panFTP5.Name = "panFTP5"
        Me.panFTP5.Visible = False
        'PictureBox35
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Location = New Point(10, 10)
        Me.PictureBox35.Size = New Size(32, 32)
        'Label60
        Me.Label60.Name = "Label60"
        Me.Label60.AutoSize = True
        Me.Label60.Location = New Point(48, 18)
        Me.Label60.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label60.Text = "FTP 로깅"
        'Label65
        Me.Label65.Name = "Label65"
        Me.Label65.AutoSize = True
        Me.Label65.Location = New Point(12, 55)
        Me.Label65.Text = "한 로그 파일 대상(&O):"
        'comFTP5LogUnit
        Me.comFTP5LogUnit.Name = "comFTP5LogUnit"
        Me.comFTP5LogUnit.Location = New Point(150, 51)
        Me.comFTP5LogUnit.Size = New Size(120, 20)
        Me.comFTP5LogUnit.DropDownStyle = ComboBoxStyle.DropDownList
        Me.comFTP5LogUnit.Items.AddRange(New Object() {"사이트", "서버"})
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.Label64)
        Me.GroupBox9.Controls.Add(Me.btnFTP5LogType)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Controls.Add(Me.txtFTP5Dir)
        Me.GroupBox9.Controls.Add(Me.btnFTP5Dir)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.comFTP5Encode)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Location = New Point(12, 85)
        Me.GroupBox9.Size = New Size(520, 145)
        Me.GroupBox9.Text = "로그 파일"
        'Label64
        Me.Label64.Name = "Label64"
        Me.Label64.AutoSize = True
        Me.Label64.Location = New Point(15, 24)
        Me.Label64.Text = "형식: W3C"
        'btnFTP5LogType
        Me.btnFTP5LogType.Name = "btnFTP5LogType"
        Me.btnFTP5LogType.Location = New Point(175, 19)
        Me.btnFTP5LogType.Size = New Size(100, 23)
        Me.btnFTP5LogType.Text = "필드 선택(&S)..."
        'Label63
        Me.Label63.Name = "Label63"
        Me.Label63.AutoSize = True
        Me.Label63.Location = New Point(15, 70)
        Me.Label63.Text = "디렉터리(&Y):"
        'txtFTP5Dir
        Me.txtFTP5Dir.Name = "txtFTP5Dir"
        Me.txtFTP5Dir.Location = New Point(15, 86)
        Me.txtFTP5Dir.Size = New Size(380, 21)
        'btnFTP5Dir
        Me.btnFTP5Dir.Name = "btnFTP5Dir"
        Me.btnFTP5Dir.Location = New Point(400, 85)
        Me.btnFTP5Dir.Size = New Size(100, 23)
        Me.btnFTP5Dir.Text = "찾아보기(&B)..."
        'Label62
        Me.Label62.Name = "Label62"
        Me.Label62.AutoSize = True
        Me.Label62.Location = New Point(15, 117)
        Me.Label62.Text = "인코딩(&E):"
        'comFTP5Encode
        Me.comFTP5Encode.Name = "comFTP5Encode"
        Me.comFTP5Encode.Location = New Point(90, 113)
        Me.comFTP5Encode.Size = New Size(120, 20)
        Me.comFTP5Encode.DropDownStyle = ComboBoxStyle.DropDownList
        Me.comFTP5Encode.Items.AddRange(New Object() {"UTF-8", "ANSI"})
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.rdoFTP5A)
        Me.GroupBox8.Controls.Add(Me.comFTP5Day)
        Me.GroupBox8.Controls.Add(Me.rdoFTP5B)
        Me.GroupBox8.Controls.Add(Me.txtFTP5Size)
        Me.GroupBox8.Controls.Add(Me.rdoFTP5C)
        Me.GroupBox8.Controls.Add(Me.chkFTP5Use)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Location = New Point(12, 240)
        Me.GroupBox8.Size = New Size(520, 195)
        Me.GroupBox8.Text = "로그 파일 롤오버"
        'Label61
        Me.Label61.Name = "Label61"
        Me.Label61.AutoSize = True
        Me.Label61.Location = New Point(15, 22)
        Me.Label61.Text = "FTP에서 새 로그 파일을 만드는 데 사용할 방법을 선택하십시오."
        'rdoFTP5A
        Me.rdoFTP5A.Name = "rdoFTP5A"
        Me.rdoFTP5A.AutoSize = True
        Me.rdoFTP5A.Location = New Point(15, 45)
        Me.rdoFTP5A.Checked = True
        Me.rdoFTP5A.Text = "예약(&C):"
        'comFTP5Day
        Me.comFTP5Day.Name = "comFTP5Day"
        Me.comFTP5Day.Location = New Point(35, 67)
        Me.comFTP5Day.Size = New Size(120, 20)
        Me.comFTP5Day.DropDownStyle = ComboBoxStyle.DropDownList
        Me.comFTP5Day.Items.AddRange(New Object() {"시간별", "매일", "매주", "매월"})
        'rdoFTP5B
        Me.rdoFTP5B.Name = "rdoFTP5B"
        Me.rdoFTP5B.AutoSize = True
        Me.rdoFTP5B.Location = New Point(15, 95)
        Me.rdoFTP5B.Text = "최대 파일 크기(바이트)(&Z):"
        'txtFTP5Size
        Me.txtFTP5Size.Name = "txtFTP5Size"
        Me.txtFTP5Size.Location = New Point(35, 117)
        Me.txtFTP5Size.Size = New Size(120, 21)
        Me.txtFTP5Size.Enabled = False
        'rdoFTP5C
        Me.rdoFTP5C.Name = "rdoFTP5C"
        Me.rdoFTP5C.AutoSize = True
        Me.rdoFTP5C.Location = New Point(15, 145)
        Me.rdoFTP5C.Text = "로그 파일 롤오버 안 함(&D)"
        'chkFTP5Use
        Me.chkFTP5Use.Name = "chkFTP5Use"
        Me.chkFTP5Use.AutoSize = True
        Me.chkFTP5Use.Location = New Point(15, 169)
        Me.chkFTP5Use.Text = "파일 이름 지정 및 롤오버에 현지 시간 사용(&T)"
        'panFTP6
        Me.panFTP6.Controls.Add(Me.PictureBox36)
        Me.panFTP6.Controls.Add(Me.Label66)
        Me.panFTP6.Controls.Add(Me.GroupBox11)
        Me.panFTP6.Controls.Add(Me.GroupBox10)
        Me.panFTP6.Name = "panFTP6"
        Me.panFTP6.Visible = False
        'PictureBox36
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Location = New Point(10, 10)
        Me.PictureBox36.Size = New Size(32, 32)
        'Label66
        Me.Label66.Name = "Label66"
        Me.Label66.AutoSize = True
        Me.Label66.Location = New Point(48, 18)
        Me.Label66.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label66.Text = "FTP 메세지"
        'GroupBox11
        Me.GroupBox11.Controls.Add(Me.chkFTP6A1)
        Me.GroupBox11.Controls.Add(Me.chkFTP6A2)
        Me.GroupBox11.Controls.Add(Me.chkFTP6A3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Location = New Point(12, 55)
        Me.GroupBox11.Size = New Size(450, 100)
        Me.GroupBox11.Text = "메시지 동작"
        'chkFTP6A1
        Me.chkFTP6A1.Name = "chkFTP6A1"
        Me.chkFTP6A1.AutoSize = True
        Me.chkFTP6A1.Location = New Point(15, 20)
        Me.chkFTP6A1.Text = "메시지에서 사용자 변수 지원(&S)"
        'chkFTP6A2
        Me.chkFTP6A2.Name = "chkFTP6A2"
        Me.chkFTP6A2.AutoSize = True
        Me.chkFTP6A2.Location = New Point(15, 44)
        Me.chkFTP6A2.Text = "로컬 요청에 대한 자세한 메시지 표시(&D)"
        'chkFTP6A3
        Me.chkFTP6A3.Name = "chkFTP6A3"
        Me.chkFTP6A3.AutoSize = True
        Me.chkFTP6A3.Location = New Point(15, 68)
        Me.chkFTP6A3.Text = "기본 배너 표시 안 함(&B)"
        'GroupBox10
        Me.GroupBox10.Controls.Add(Me.Label67)
        Me.GroupBox10.Controls.Add(Me.txtFTP6Banner)
        Me.GroupBox10.Controls.Add(Me.Label68)
        Me.GroupBox10.Controls.Add(Me.txtFTP6Start)
        Me.GroupBox10.Controls.Add(Me.Label69)
        Me.GroupBox10.Controls.Add(Me.txtFTP6End)
        Me.GroupBox10.Controls.Add(Me.Label70)
        Me.GroupBox10.Controls.Add(Me.txtFTP6Cnn)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Location = New Point(12, 165)
        Me.GroupBox10.Size = New Size(450, 320)
        Me.GroupBox10.Text = "메시지 텍스트"
        'Label67
        Me.Label67.Name = "Label67"
        Me.Label67.AutoSize = True
        Me.Label67.Location = New Point(15, 20)
        Me.Label67.Text = "배너(&N):"
        'txtFTP6Banner
        Me.txtFTP6Banner.Name = "txtFTP6Banner"
        Me.txtFTP6Banner.Location = New Point(15, 36)
        Me.txtFTP6Banner.Size = New Size(420, 50)
        Me.txtFTP6Banner.Multiline = True
        'Label68
        Me.Label68.Name = "Label68"
        Me.Label68.AutoSize = True
        Me.Label68.Location = New Point(15, 95)
        Me.Label68.Text = "시작(&W):"
        'txtFTP6Start
        Me.txtFTP6Start.Name = "txtFTP6Start"
        Me.txtFTP6Start.Location = New Point(15, 111)
        Me.txtFTP6Start.Size = New Size(420, 50)
        Me.txtFTP6Start.Multiline = True
        'Label69
        Me.Label69.Name = "Label69"
        Me.Label69.AutoSize = True
        Me.Label69.Location = New Point(15, 170)
        Me.Label69.Text = "끝(&X):"
        'txtFTP6End
        Me.txtFTP6End.Name = "txtFTP6End"
        Me.txtFTP6End.Location = New Point(15, 186)
        Me.txtFTP6End.Size = New Size(420, 50)
        Me.txtFTP6End.Multiline = True
        'Label70
        Me.Label70.Name = "Label70"
        Me.Label70.AutoSize = True
        Me.Label70.Location = New Point(15, 245)
        Me.Label70.Text = "최대 연결 수(&M):"
        'txtFTP6Cnn
        Me.txtFTP6Cnn.Name = "txtFTP6Cnn"
        Me.txtFTP6Cnn.Location = New Point(15, 261)
        Me.txtFTP6Cnn.Size = New Size(420, 50)
        Me.txtFTP6Cnn.Multiline = True
        'panFTP7
        Me.panFTP7.Controls.Add(Me.PictureBox37)
        Me.panFTP7.Controls.Add(Me.Label71)
        Me.panFTP7.Controls.Add(Me.Label72)
        Me.panFTP7.Controls.Add(Me.Label73)
        Me.panFTP7.Controls.Add(Me.txtFTP7Port)
        Me.panFTP7.Controls.Add(Me.Label74)
        Me.panFTP7.Controls.Add(Me.Label75)
        Me.panFTP7.Controls.Add(Me.txtFTP7IP)
        Me.panFTP7.Name = "panFTP7"
        Me.panFTP7.Visible = False
        'PictureBox37
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Location = New Point(10, 10)
        Me.PictureBox37.Size = New Size(32, 32)
        'Label71
        Me.Label71.Name = "Label71"
        Me.Label71.AutoSize = True
        Me.Label71.Location = New Point(48, 18)
        Me.Label71.Font = New Font("굴림", 12!, FontStyle.Bold)
        Me.Label71.Text = "FTP 방화벽 지원"
        'Label72
        Me.Label72.Name = "Label72"
        Me.Label72.AutoSize = True
        Me.Label72.Location = New Point(12, 55)
        Me.Label72.Text = "FTP 클라이언트가 방화벽 뒤에서 연결할 때 사용할 수동 모드 설정을 구성합니다."
        'Label73
        Me.Label73.Name = "Label73"
        Me.Label73.AutoSize = True
        Me.Label73.Location = New Point(12, 85)
        Me.Label73.Text = "데이터 채널 포트 범위(&D):"
        'txtFTP7Port
        Me.txtFTP7Port.Name = "txtFTP7Port"
        Me.txtFTP7Port.Location = New Point(12, 101)
        Me.txtFTP7Port.Size = New Size(200, 21)
        'Label74
        Me.Label74.Name = "Label74"
        Me.Label74.AutoSize = True
        Me.Label74.Location = New Point(220, 105)
        Me.Label74.Text = "예: 5000-6000"
        'Label75
        Me.Label75.Name = "Label75"
        Me.Label75.AutoSize = True
        Me.Label75.Location = New Point(12, 135)
        Me.Label75.Text = "방화벽의 외부 IP 주소(&E):"
        'txtFTP7IP
        Me.txtFTP7IP.Name = "txtFTP7IP"
        Me.txtFTP7IP.Location = New Point(12, 151)
        Me.txtFTP7IP.Size = New Size(200, 21)
        'panFTP8
        Me.panFTP8.Controls.Add(Me.rdoFTP81)
        Me.panFTP8.Controls.Add(Me.rdoFTP82)
        Me.panFTP8.Controls.Add(Me.rdoFTP83)
        Me.panFTP8.Controls.Add(Me.rdoFTP84)
        Me.panFTP8.Controls.Add(Me.rdoFTP85)
        Me.panFTP8.Name = "panFTP8"
        Me.panFTP8.Visible = False
        'rdoFTP81
        Me.rdoFTP81.Name = "rdoFTP81"
        Me.rdoFTP81.AutoSize = True
        Me.rdoFTP81.Location = New Point(12, 20)
        Me.rdoFTP81.Text = "사용자를 격리 안 함. 사용자 시작 디렉터리: FTP 루트 디렉터리(&R)"
        Me.rdoFTP81.Checked = True
        'rdoFTP82
        Me.rdoFTP82.Name = "rdoFTP82"
        Me.rdoFTP82.AutoSize = True
        Me.rdoFTP82.Location = New Point(12, 44)
        Me.rdoFTP82.Text = "사용자를 격리 안 함. 사용자 시작 디렉터리: 사용자 이름 디렉터리(&U)"
        'rdoFTP83
        Me.rdoFTP83.Name = "rdoFTP83"
        Me.rdoFTP83.AutoSize = True
        Me.rdoFTP83.Location = New Point(12, 68)
        Me.rdoFTP83.Text = "사용자 격리: 사용자 이름 디렉터리(전역 가상 디렉터리 사용 안 함)(&N)"
        'rdoFTP84
        Me.rdoFTP84.Name = "rdoFTP84"
        Me.rdoFTP84.AutoSize = True
        Me.rdoFTP84.Location = New Point(12, 92)
        Me.rdoFTP84.Text = "사용자 격리: 실제 사용자 이름 디렉터리(전역 가상 디렉터리 사용)(&P)"
        'rdoFTP85
        Me.rdoFTP85.Name = "rdoFTP85"
        Me.rdoFTP85.AutoSize = True
        Me.rdoFTP85.Location = New Point(12, 116)
        Me.rdoFTP85.Text = "사용자 격리: Active Directory에 구성된 FTP 홈 디렉터리(&A)"
        'tpanFTP9
        Me.tpanFTP9.Name = "tpanFTP9"
        Me.tpanFTP9.Visible = False
        'tpanFTP10
        Me.tpanFTP10.Controls.Add(Me.lvFTP10, 0, 1)
        Me.tpanFTP10.Name = "tpanFTP10"
        Me.tpanFTP10.Visible = False
        Me.tpanFTP10.ColumnCount = 1
        Me.tpanFTP10.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.tpanFTP10.RowCount = 2
        Me.tpanFTP10.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0!))
        Me.tpanFTP10.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        'lvFTP10
        Me.lvFTP10.Name = "lvFTP10"
        Me.lvFTP10.Dock = DockStyle.Fill
        Me.lvFTP10.FullRowSelect = True
        Me.lvFTP10.View = View.Details
        Me.lvFTP10.Columns.Add("이름", 160)
        Me.lvFTP10.Columns.Add("상태", 100)
        Me.lvFTP10.Columns.Add("형식", 100)
        'tpanFTP11
        Me.tpanFTP11.Name = "tpanFTP11"
        Me.tpanFTP11.Visible = False
        'panFTP12
        Me.panFTP12.Name = "panFTP12"
        Me.panFTP12.Visible = False
        'frmMain
        Me.AutoScaleDimensions = New SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(1000, 707)
        Me.MainMenuStrip = Me.mnuMain
        Me.Name = "frmMain"
        Me.Text = "IIS 관리자"
        Me.Controls.Add(Me.spMain)
        Me.Controls.Add(Me.stateMain)
        Me.Controls.Add(Me.mnuMain)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewBack As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuViewDiv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuViewBin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHelp6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stateMain As System.Windows.Forms.StatusStrip
    Friend WithEvents statText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents spMain As System.Windows.Forms.SplitContainer
    Friend WithEvents tvLeft As System.Windows.Forms.TreeView
    Friend WithEvents imgLeft As System.Windows.Forms.ImageList
    Friend WithEvents mnuweb As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuwebExp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuwebEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuwebApp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuwebDir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuwebBinding As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuwebWeb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuwebRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmnuRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuSiteAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmnuStart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewHome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewGroup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewOrder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewGroup1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewGroup2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewOrder1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewOrder2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewView1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewView2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewView3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewView4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmnuFTPAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmnuRename As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents dmnuSiteAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dmnuRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWeb32Add As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWeb32Deny As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFTP10 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuFTP10Use As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFTP10Edit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFTP10Line As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFTP10Del As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tpanWeb32 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents panFTP8 As System.Windows.Forms.Panel
    Friend WithEvents rdoFTP81 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFTP82 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFTP83 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFTP84 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFTP85 As System.Windows.Forms.RadioButton
    Friend WithEvents tpanFTP9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tpanFTP10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lvFTP10 As System.Windows.Forms.ListView
    Friend WithEvents tpanFTP11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents panFTP12 As System.Windows.Forms.Panel
End Class
