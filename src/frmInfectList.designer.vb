Partial Class frmInfectList
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FlatScrollBarHRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarVRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfectList))
        Dim FlatScrollBarHRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarVRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Me.pnlTop = New DevComponents.DotNetBar.PanelEx()
        Me.btnNotice = New DevComponents.DotNetBar.ButtonX()
        Me.Line3 = New DevComponents.DotNetBar.Controls.Line()
        Me.btnTokenReg = New DevComponents.DotNetBar.ButtonX()
        Me.Line4 = New DevComponents.DotNetBar.Controls.Line()
        Me.chkOld = New DevExpress.XtraEditors.CheckEdit()
        Me.btnTokenApply = New DevComponents.DotNetBar.ButtonX()
        Me.Line2 = New DevComponents.DotNetBar.Controls.Line()
        Me.cmdProliferation = New DevComponents.DotNetBar.ButtonX()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.cmdExit = New DevComponents.DotNetBar.ButtonX()
        Me.pnlBottom = New DevComponents.DotNetBar.PanelEx()
        Me.pBar = New System.Windows.Forms.ProgressBar()
        Me.pnlMiddle = New DevComponents.DotNetBar.PanelEx()
        Me.sTab = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.pnlNewSpr = New DevExpress.XtraEditors.PanelControl()
        Me.sprNewList = New FarPoint.Win.Spread.FpSpread()
        Me.CMS = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.삭제ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.sprNewList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pnlNewTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnSeek = New DevComponents.DotNetBar.ButtonX()
        Me.dtiNeymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.dtiNsymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.sTabNew = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.pnlsTabBback = New DevComponents.DotNetBar.PanelEx()
        Me.cmdSend = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSendList = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.optSpecimen06 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optSpecimen05 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optSpecimen04 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optSpecimen03 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optSpecimen02 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optSpecimen01 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sTabB = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.sprList = New FarPoint.Win.Spread.FpSpread()
        Me.sprList_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.cmdInfectInfo = New DevComponents.DotNetBar.ButtonX()
        Me.cmdList = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSRList = New DevComponents.DotNetBar.ButtonX()
        Me.cmdIRList = New DevComponents.DotNetBar.ButtonX()
        Me.cmdSeek = New DevComponents.DotNetBar.ButtonX()
        Me.dtpEymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.dtpSymd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.sTabA = New DevComponents.DotNetBar.SuperTabItem()
        Me.pnlTop.SuspendLayout()
        CType(Me.chkOld.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        Me.pnlMiddle.SuspendLayout()
        CType(Me.sTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sTab.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        CType(Me.pnlNewSpr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNewSpr.SuspendLayout()
        CType(Me.sprNewList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMS.SuspendLayout()
        CType(Me.sprNewList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlNewTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNewTop.SuspendLayout()
        CType(Me.dtiNeymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtiNsymd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.pnlsTabBback.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        CType(Me.dtpEymd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpSymd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlTop.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.pnlTop.Controls.Add(Me.btnNotice)
        Me.pnlTop.Controls.Add(Me.Line3)
        Me.pnlTop.Controls.Add(Me.btnTokenReg)
        Me.pnlTop.Controls.Add(Me.Line4)
        Me.pnlTop.Controls.Add(Me.chkOld)
        Me.pnlTop.Controls.Add(Me.btnTokenApply)
        Me.pnlTop.Controls.Add(Me.Line2)
        Me.pnlTop.Controls.Add(Me.cmdProliferation)
        Me.pnlTop.Controls.Add(Me.Line1)
        Me.pnlTop.Controls.Add(Me.cmdExit)
        Me.pnlTop.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1196, 34)
        Me.pnlTop.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlTop.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlTop.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlTop.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlTop.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlTop.Style.GradientAngle = 90
        Me.pnlTop.TabIndex = 0
        '
        'btnNotice
        '
        Me.btnNotice.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnNotice.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnNotice.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnNotice.CustomColorName = "MyColors1"
        Me.btnNotice.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnNotice.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNotice.Location = New System.Drawing.Point(606, 0)
        Me.btnNotice.Name = "btnNotice"
        Me.btnNotice.Size = New System.Drawing.Size(119, 34)
        Me.btnNotice.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnNotice.Symbol = ChrW(&HF0A1)
        Me.btnNotice.SymbolColor = System.Drawing.Color.LightPink
        Me.btnNotice.SymbolSize = 13.0!
        Me.btnNotice.TabIndex = 449
        Me.btnNotice.TabStop = False
        Me.btnNotice.Text = "공지사항 확인"
        Me.btnNotice.TextColor = System.Drawing.Color.White
        '
        'Line3
        '
        Me.Line3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Line3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line3.Location = New System.Drawing.Point(725, 0)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 34)
        Me.Line3.TabIndex = 448
        Me.Line3.Text = "Line3"
        Me.Line3.VerticalLine = True
        '
        'btnTokenReg
        '
        Me.btnTokenReg.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnTokenReg.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnTokenReg.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnTokenReg.CustomColorName = "MyColors1"
        Me.btnTokenReg.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnTokenReg.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnTokenReg.Location = New System.Drawing.Point(726, 0)
        Me.btnTokenReg.Name = "btnTokenReg"
        Me.btnTokenReg.Size = New System.Drawing.Size(119, 34)
        Me.btnTokenReg.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnTokenReg.Symbol = ChrW(&HF08E)
        Me.btnTokenReg.SymbolColor = System.Drawing.Color.Gold
        Me.btnTokenReg.SymbolSize = 13.0!
        Me.btnTokenReg.TabIndex = 452
        Me.btnTokenReg.TabStop = False
        Me.btnTokenReg.Text = "토큰등록"
        Me.btnTokenReg.TextColor = System.Drawing.Color.White
        '
        'Line4
        '
        Me.Line4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Line4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line4.Location = New System.Drawing.Point(845, 0)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(1, 34)
        Me.Line4.TabIndex = 451
        Me.Line4.Text = "Line4"
        Me.Line4.VerticalLine = True
        '
        'chkOld
        '
        Me.chkOld.Location = New System.Drawing.Point(12, 8)
        Me.chkOld.Name = "chkOld"
        Me.chkOld.Properties.Appearance.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOld.Properties.Appearance.Options.UseFont = True
        Me.chkOld.Properties.Caption = "기존신고 보이기"
        Me.chkOld.Size = New System.Drawing.Size(116, 20)
        Me.chkOld.TabIndex = 450
        '
        'btnTokenApply
        '
        Me.btnTokenApply.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnTokenApply.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnTokenApply.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnTokenApply.CustomColorName = "MyColors1"
        Me.btnTokenApply.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnTokenApply.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnTokenApply.Location = New System.Drawing.Point(846, 0)
        Me.btnTokenApply.Name = "btnTokenApply"
        Me.btnTokenApply.Size = New System.Drawing.Size(119, 34)
        Me.btnTokenApply.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnTokenApply.Symbol = ChrW(&HF13E)
        Me.btnTokenApply.SymbolColor = System.Drawing.Color.Orange
        Me.btnTokenApply.SymbolSize = 13.0!
        Me.btnTokenApply.TabIndex = 447
        Me.btnTokenApply.TabStop = False
        Me.btnTokenApply.Text = "토큰신청"
        Me.btnTokenApply.TextColor = System.Drawing.Color.White
        '
        'Line2
        '
        Me.Line2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Line2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line2.Location = New System.Drawing.Point(965, 0)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 34)
        Me.Line2.TabIndex = 446
        Me.Line2.Text = "Line2"
        Me.Line2.VerticalLine = True
        '
        'cmdProliferation
        '
        Me.cmdProliferation.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdProliferation.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.cmdProliferation.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdProliferation.CustomColorName = "MyColors1"
        Me.cmdProliferation.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdProliferation.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdProliferation.Location = New System.Drawing.Point(966, 0)
        Me.cmdProliferation.Name = "cmdProliferation"
        Me.cmdProliferation.Size = New System.Drawing.Size(119, 34)
        Me.cmdProliferation.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdProliferation.Symbol = ChrW(&HF06A)
        Me.cmdProliferation.SymbolColor = System.Drawing.Color.Gold
        Me.cmdProliferation.SymbolSize = 13.0!
        Me.cmdProliferation.TabIndex = 445
        Me.cmdProliferation.TabStop = False
        Me.cmdProliferation.Text = "확산정보수집"
        Me.cmdProliferation.TextColor = System.Drawing.Color.White
        '
        'Line1
        '
        Me.Line1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Line1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line1.Location = New System.Drawing.Point(1085, 0)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1, 34)
        Me.Line1.TabIndex = 444
        Me.Line1.Text = "Line1"
        Me.Line1.VerticalLine = True
        '
        'cmdExit
        '
        Me.cmdExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdExit.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.cmdExit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdExit.CustomColorName = "MyColors1"
        Me.cmdExit.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdExit.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(1086, 0)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(110, 34)
        Me.cmdExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdExit.Symbol = ChrW(&HF011)
        Me.cmdExit.SymbolColor = System.Drawing.Color.Red
        Me.cmdExit.SymbolSize = 13.0!
        Me.cmdExit.TabIndex = 443
        Me.cmdExit.Text = "종료"
        Me.cmdExit.TextColor = System.Drawing.Color.White
        '
        'pnlBottom
        '
        Me.pnlBottom.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBottom.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.pnlBottom.Controls.Add(Me.pBar)
        Me.pnlBottom.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 682)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1196, 25)
        Me.pnlBottom.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBottom.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlBottom.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlBottom.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBottom.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBottom.Style.GradientAngle = 90
        Me.pnlBottom.TabIndex = 7
        '
        'pBar
        '
        Me.pBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pBar.Location = New System.Drawing.Point(0, 0)
        Me.pBar.Name = "pBar"
        Me.pBar.Size = New System.Drawing.Size(1196, 25)
        Me.pBar.TabIndex = 0
        '
        'pnlMiddle
        '
        Me.pnlMiddle.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlMiddle.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.pnlMiddle.Controls.Add(Me.sTab)
        Me.pnlMiddle.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlMiddle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMiddle.Location = New System.Drawing.Point(0, 34)
        Me.pnlMiddle.Name = "pnlMiddle"
        Me.pnlMiddle.Size = New System.Drawing.Size(1196, 648)
        Me.pnlMiddle.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlMiddle.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlMiddle.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlMiddle.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlMiddle.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlMiddle.Style.GradientAngle = 90
        Me.pnlMiddle.TabIndex = 11
        '
        'sTab
        '
        '
        '
        '
        Me.sTab.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.sTab.ControlBox.MenuBox.Name = ""
        Me.sTab.ControlBox.Name = ""
        Me.sTab.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.sTab.ControlBox.MenuBox, Me.sTab.ControlBox.CloseBox})
        Me.sTab.Controls.Add(Me.SuperTabControlPanel3)
        Me.sTab.Controls.Add(Me.SuperTabControlPanel2)
        Me.sTab.Controls.Add(Me.SuperTabControlPanel1)
        Me.sTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sTab.Location = New System.Drawing.Point(0, 0)
        Me.sTab.Name = "sTab"
        Me.sTab.ReorderTabsEnabled = True
        Me.sTab.SelectedTabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold)
        Me.sTab.SelectedTabIndex = 0
        Me.sTab.Size = New System.Drawing.Size(1196, 648)
        Me.sTab.TabFont = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.sTab.TabIndex = 0
        Me.sTab.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.sTabNew, Me.sTabA, Me.sTabB})
        Me.sTab.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.pnlNewSpr)
        Me.SuperTabControlPanel3.Controls.Add(Me.pnlNewTop)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(1196, 620)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.sTabNew
        '
        'pnlNewSpr
        '
        Me.pnlNewSpr.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlNewSpr.Controls.Add(Me.sprNewList)
        Me.pnlNewSpr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNewSpr.Location = New System.Drawing.Point(0, 46)
        Me.pnlNewSpr.Name = "pnlNewSpr"
        Me.pnlNewSpr.Size = New System.Drawing.Size(1196, 574)
        Me.pnlNewSpr.TabIndex = 1
        '
        'sprNewList
        '
        Me.sprNewList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0, "
        Me.sprNewList.ContextMenuStrip = Me.CMS
        Me.sprNewList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprNewList.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sprNewList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprNewList.HorizontalScrollBar.Name = ""
        FlatScrollBarHRenderer1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarHRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarHRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarHRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprNewList.HorizontalScrollBar.Renderer = FlatScrollBarHRenderer1
        Me.sprNewList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprNewList.Location = New System.Drawing.Point(0, 0)
        Me.sprNewList.Name = "sprNewList"
        Me.sprNewList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprNewList_Sheet1})
        Me.sprNewList.Size = New System.Drawing.Size(1196, 574)
        Me.sprNewList.TabIndex = 13
        Me.sprNewList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprNewList.VerticalScrollBar.Name = ""
        FlatScrollBarVRenderer1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarVRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarVRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarVRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprNewList.VerticalScrollBar.Renderer = FlatScrollBarVRenderer1
        '
        'CMS
        '
        Me.CMS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.삭제ToolStripMenuItem})
        Me.CMS.Name = "CMS"
        Me.CMS.Size = New System.Drawing.Size(99, 26)
        '
        '삭제ToolStripMenuItem
        '
        Me.삭제ToolStripMenuItem.Name = "삭제ToolStripMenuItem"
        Me.삭제ToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.삭제ToolStripMenuItem.Text = "삭제"
        '
        'sprNewList_Sheet1
        '
        Me.sprNewList_Sheet1.Reset()
        Me.sprNewList_Sheet1.SheetName = "Sheet1"
        Me.sprNewList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprNewList_Sheet1.ColumnCount = 14
        Me.sprNewList_Sheet1.RowCount = 0
        Me.sprNewList_Sheet1.ActiveColumnIndex = -1
        Me.sprNewList_Sheet1.ActiveRowIndex = -1
        '
        'sprNewList_Sheet1.ColumnFooter
        '
        Me.sprNewList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        '
        'sprNewList_Sheet1.ColumnFooterSheetCornerStyle
        '
        Me.sprNewList_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        '
        'sprNewList_Sheet1.ColumnHeader.Cells
        '
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "발생일자"
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "차트번호"
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "수진자명"
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "성"
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "생년월일"
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "담당의사"
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "정보조회"
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "구분"
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "감염병코드"
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "감염병"
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "발생신고"
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "병원체신고"
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "Auto"
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 13).Value = "진료구분"
        Me.sprNewList_Sheet1.ColumnHeader.Cells.Get(0, 13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        '
        'sprNewList_Sheet1.ColumnHeader.DefaultStyle
        '
        Me.sprNewList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprNewList_Sheet1.ColumnHeader.Rows.Get(0).Height = 34.0!
        '
        'sprNewList_Sheet1.Columns
        '
        Me.sprNewList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(0).Label = "발생일자"
        Me.sprNewList_Sheet1.Columns.Get(0).Locked = False
        Me.sprNewList_Sheet1.Columns.Get(0).Tag = "발생일자"
        Me.sprNewList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(0).Width = 72.0!
        Me.sprNewList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(1).Label = "차트번호"
        Me.sprNewList_Sheet1.Columns.Get(1).Locked = False
        Me.sprNewList_Sheet1.Columns.Get(1).Tag = "차트번호"
        Me.sprNewList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(1).Width = 64.0!
        Me.sprNewList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNewList_Sheet1.Columns.Get(2).Label = "수진자명"
        Me.sprNewList_Sheet1.Columns.Get(2).Locked = False
        Me.sprNewList_Sheet1.Columns.Get(2).Tag = "수진자명"
        Me.sprNewList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(3).Label = "성"
        Me.sprNewList_Sheet1.Columns.Get(3).Locked = False
        Me.sprNewList_Sheet1.Columns.Get(3).Tag = "성"
        Me.sprNewList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(3).Width = 17.0!
        Me.sprNewList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(4).Label = "생년월일"
        Me.sprNewList_Sheet1.Columns.Get(4).Locked = False
        Me.sprNewList_Sheet1.Columns.Get(4).Tag = "생년월일"
        Me.sprNewList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(4).Width = 77.0!
        Me.sprNewList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNewList_Sheet1.Columns.Get(5).Label = "담당의사"
        Me.sprNewList_Sheet1.Columns.Get(5).Locked = False
        Me.sprNewList_Sheet1.Columns.Get(5).Tag = "담당의사"
        Me.sprNewList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(6).Label = "정보조회"
        Me.sprNewList_Sheet1.Columns.Get(6).Locked = False
        Me.sprNewList_Sheet1.Columns.Get(6).Tag = "정보조회"
        Me.sprNewList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(6).Visible = False
        Me.sprNewList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(7).Label = "구분"
        Me.sprNewList_Sheet1.Columns.Get(7).Locked = False
        Me.sprNewList_Sheet1.Columns.Get(7).Tag = "감염병구분"
        Me.sprNewList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(7).Width = 34.0!
        Me.sprNewList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(8).Label = "감염병코드"
        Me.sprNewList_Sheet1.Columns.Get(8).Locked = False
        Me.sprNewList_Sheet1.Columns.Get(8).Tag = "감염병코드"
        Me.sprNewList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(8).Width = 73.0!
        Me.sprNewList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNewList_Sheet1.Columns.Get(9).Label = "감염병"
        Me.sprNewList_Sheet1.Columns.Get(9).Locked = False
        Me.sprNewList_Sheet1.Columns.Get(9).Tag = "감염병"
        Me.sprNewList_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(9).Width = 269.0!
        Me.sprNewList_Sheet1.Columns.Get(10).Label = "발생신고"
        Me.sprNewList_Sheet1.Columns.Get(10).Locked = False
        Me.sprNewList_Sheet1.Columns.Get(10).Tag = "발생신고"
        Me.sprNewList_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(10).Width = 70.0!
        Me.sprNewList_Sheet1.Columns.Get(11).Label = "병원체신고"
        Me.sprNewList_Sheet1.Columns.Get(11).Locked = False
        Me.sprNewList_Sheet1.Columns.Get(11).Tag = "병원체신고"
        Me.sprNewList_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(11).Width = 70.0!
        Me.sprNewList_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(12).Label = "Auto"
        Me.sprNewList_Sheet1.Columns.Get(12).Locked = False
        Me.sprNewList_Sheet1.Columns.Get(12).Tag = "Auto"
        Me.sprNewList_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(12).Visible = False
        Me.sprNewList_Sheet1.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprNewList_Sheet1.Columns.Get(13).Label = "진료구분"
        Me.sprNewList_Sheet1.Columns.Get(13).Locked = False
        Me.sprNewList_Sheet1.Columns.Get(13).Tag = "진료구분"
        Me.sprNewList_Sheet1.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.Columns.Get(13).Width = 173.0!
        '
        'sprNewList_Sheet1.DefaultStyle
        '
        Me.sprNewList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.DefaultStyle.Locked = False
        '
        'sprNewList_Sheet1.FilterBar.DefaultStyle
        '
        Me.sprNewList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprNewList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprNewList_Sheet1.Protect = True
        Me.sprNewList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprNewList_Sheet1.RowHeader.Columns.Get(0).Width = 28.0!
        '
        'sprNewList_Sheet1.RowHeader.DefaultStyle
        '
        Me.sprNewList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.RowHeader.DefaultStyle.Locked = False
        '
        'sprNewList_Sheet1.SheetCornerStyle
        '
        Me.sprNewList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprNewList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprNewList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprNewList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'pnlNewTop
        '
        Me.pnlNewTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlNewTop.Controls.Add(Me.btnSeek)
        Me.pnlNewTop.Controls.Add(Me.dtiNeymd)
        Me.pnlNewTop.Controls.Add(Me.LabelX3)
        Me.pnlNewTop.Controls.Add(Me.dtiNsymd)
        Me.pnlNewTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlNewTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlNewTop.Name = "pnlNewTop"
        Me.pnlNewTop.Size = New System.Drawing.Size(1196, 46)
        Me.pnlNewTop.TabIndex = 0
        '
        'btnSeek
        '
        Me.btnSeek.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSeek.BackColor = System.Drawing.Color.PowderBlue
        Me.btnSeek.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSeek.CustomColorName = "MyColors1"
        Me.btnSeek.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSeek.Image = CType(resources.GetObject("btnSeek.Image"), System.Drawing.Image)
        Me.btnSeek.Location = New System.Drawing.Point(321, 11)
        Me.btnSeek.Name = "btnSeek"
        Me.btnSeek.Size = New System.Drawing.Size(71, 26)
        Me.btnSeek.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSeek.TabIndex = 448
        Me.btnSeek.Text = "조회"
        Me.btnSeek.TextColor = System.Drawing.Color.MidnightBlue
        '
        'dtiNeymd
        '
        '
        '
        '
        Me.dtiNeymd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiNeymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiNeymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiNeymd.ButtonDropDown.Visible = True
        Me.dtiNeymd.IsPopupCalendarOpen = False
        Me.dtiNeymd.Location = New System.Drawing.Point(187, 13)
        '
        '
        '
        Me.dtiNeymd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiNeymd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiNeymd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiNeymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiNeymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiNeymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiNeymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiNeymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiNeymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiNeymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiNeymd.MonthCalendar.DisplayMonth = New Date(2018, 10, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiNeymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiNeymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiNeymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiNeymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiNeymd.MonthCalendar.TodayButtonVisible = True
        Me.dtiNeymd.Name = "dtiNeymd"
        Me.dtiNeymd.Size = New System.Drawing.Size(125, 22)
        Me.dtiNeymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.dtiNeymd.TabIndex = 447
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(10, 13)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(37, 23)
        Me.LabelX3.TabIndex = 446
        Me.LabelX3.Text = "기간"
        Me.LabelX3.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'dtiNsymd
        '
        '
        '
        '
        Me.dtiNsymd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtiNsymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiNsymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtiNsymd.ButtonDropDown.Visible = True
        Me.dtiNsymd.IsPopupCalendarOpen = False
        Me.dtiNsymd.Location = New System.Drawing.Point(53, 13)
        '
        '
        '
        Me.dtiNsymd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiNsymd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtiNsymd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtiNsymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtiNsymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiNsymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtiNsymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtiNsymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtiNsymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtiNsymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiNsymd.MonthCalendar.DisplayMonth = New Date(2018, 10, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtiNsymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtiNsymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtiNsymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtiNsymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtiNsymd.MonthCalendar.TodayButtonVisible = True
        Me.dtiNsymd.Name = "dtiNsymd"
        Me.dtiNsymd.Size = New System.Drawing.Size(125, 22)
        Me.dtiNsymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.dtiNsymd.TabIndex = 445
        '
        'sTabNew
        '
        Me.sTabNew.AttachedControl = Me.SuperTabControlPanel3
        Me.sTabNew.GlobalItem = False
        Me.sTabNew.Name = "sTabNew"
        Me.sTabNew.Text = "감염병자동신고(신규)"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SuperTabControlPanel2.Controls.Add(Me.pnlsTabBback)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(1196, 620)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.sTabB
        '
        'pnlsTabBback
        '
        Me.pnlsTabBback.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlsTabBback.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.pnlsTabBback.Controls.Add(Me.cmdSend)
        Me.pnlsTabBback.Controls.Add(Me.cmdSendList)
        Me.pnlsTabBback.Controls.Add(Me.LabelX2)
        Me.pnlsTabBback.Controls.Add(Me.PanelEx2)
        Me.pnlsTabBback.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlsTabBback.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlsTabBback.Location = New System.Drawing.Point(0, 0)
        Me.pnlsTabBback.Name = "pnlsTabBback"
        Me.pnlsTabBback.Size = New System.Drawing.Size(1196, 620)
        Me.pnlsTabBback.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlsTabBback.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlsTabBback.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlsTabBback.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlsTabBback.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlsTabBback.Style.GradientAngle = 90
        Me.pnlsTabBback.TabIndex = 0
        '
        'cmdSend
        '
        Me.cmdSend.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSend.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.cmdSend.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdSend.CustomColorName = "MyColors1"
        Me.cmdSend.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdSend.Location = New System.Drawing.Point(554, 51)
        Me.cmdSend.Name = "cmdSend"
        Me.cmdSend.Size = New System.Drawing.Size(101, 34)
        Me.cmdSend.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSend.Symbol = "59536"
        Me.cmdSend.SymbolColor = System.Drawing.Color.Yellow
        Me.cmdSend.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.cmdSend.TabIndex = 446
        Me.cmdSend.TabStop = False
        Me.cmdSend.Text = "표본신고"
        Me.cmdSend.TextColor = System.Drawing.Color.Yellow
        '
        'cmdSendList
        '
        Me.cmdSendList.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSendList.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.cmdSendList.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdSendList.CustomColorName = "MyColors1"
        Me.cmdSendList.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdSendList.Location = New System.Drawing.Point(661, 51)
        Me.cmdSendList.Name = "cmdSendList"
        Me.cmdSendList.Size = New System.Drawing.Size(129, 34)
        Me.cmdSendList.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSendList.Symbol = "57346"
        Me.cmdSendList.SymbolColor = System.Drawing.Color.White
        Me.cmdSendList.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.cmdSendList.TabIndex = 447
        Me.cmdSendList.TabStop = False
        Me.cmdSendList.Text = "표본신고내역"
        Me.cmdSendList.TextColor = System.Drawing.Color.White
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(42, 40)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(98, 23)
        Me.LabelX2.TabIndex = 4
        Me.LabelX2.Text = "표준감시신고"
        Me.LabelX2.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.PanelEx2.Controls.Add(Me.optSpecimen06)
        Me.PanelEx2.Controls.Add(Me.optSpecimen05)
        Me.PanelEx2.Controls.Add(Me.optSpecimen04)
        Me.PanelEx2.Controls.Add(Me.optSpecimen03)
        Me.PanelEx2.Controls.Add(Me.optSpecimen02)
        Me.PanelEx2.Controls.Add(Me.optSpecimen01)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(30, 51)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(518, 147)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 0
        '
        'optSpecimen06
        '
        '
        '
        '
        Me.optSpecimen06.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optSpecimen06.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optSpecimen06.Location = New System.Drawing.Point(316, 88)
        Me.optSpecimen06.Name = "optSpecimen06"
        Me.optSpecimen06.Size = New System.Drawing.Size(158, 23)
        Me.optSpecimen06.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.optSpecimen06.TabIndex = 5
        Me.optSpecimen06.Text = "엔테로바이러스감염증"
        '
        'optSpecimen05
        '
        '
        '
        '
        Me.optSpecimen05.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optSpecimen05.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optSpecimen05.Location = New System.Drawing.Point(163, 88)
        Me.optSpecimen05.Name = "optSpecimen05"
        Me.optSpecimen05.Size = New System.Drawing.Size(135, 23)
        Me.optSpecimen05.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.optSpecimen05.TabIndex = 4
        Me.optSpecimen05.Text = "급성호흡기감염증"
        '
        'optSpecimen04
        '
        '
        '
        '
        Me.optSpecimen04.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optSpecimen04.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optSpecimen04.Location = New System.Drawing.Point(36, 88)
        Me.optSpecimen04.Name = "optSpecimen04"
        Me.optSpecimen04.Size = New System.Drawing.Size(100, 23)
        Me.optSpecimen04.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.optSpecimen04.TabIndex = 3
        Me.optSpecimen04.Text = "장관감염증"
        '
        'optSpecimen03
        '
        '
        '
        '
        Me.optSpecimen03.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optSpecimen03.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optSpecimen03.Location = New System.Drawing.Point(316, 36)
        Me.optSpecimen03.Name = "optSpecimen03"
        Me.optSpecimen03.Size = New System.Drawing.Size(100, 23)
        Me.optSpecimen03.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.optSpecimen03.TabIndex = 2
        Me.optSpecimen03.Text = "안과감염병"
        '
        'optSpecimen02
        '
        '
        '
        '
        Me.optSpecimen02.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optSpecimen02.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optSpecimen02.Location = New System.Drawing.Point(163, 36)
        Me.optSpecimen02.Name = "optSpecimen02"
        Me.optSpecimen02.Size = New System.Drawing.Size(100, 23)
        Me.optSpecimen02.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.optSpecimen02.TabIndex = 1
        Me.optSpecimen02.Text = "수족구병"
        '
        'optSpecimen01
        '
        '
        '
        '
        Me.optSpecimen01.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.optSpecimen01.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optSpecimen01.Checked = True
        Me.optSpecimen01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.optSpecimen01.CheckValue = "Y"
        Me.optSpecimen01.Location = New System.Drawing.Point(36, 36)
        Me.optSpecimen01.Name = "optSpecimen01"
        Me.optSpecimen01.Size = New System.Drawing.Size(100, 23)
        Me.optSpecimen01.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.optSpecimen01.TabIndex = 0
        Me.optSpecimen01.Text = "인플루엔자"
        '
        'sTabB
        '
        Me.sTabB.AttachedControl = Me.SuperTabControlPanel2
        Me.sTabB.GlobalItem = False
        Me.sTabB.Name = "sTabB"
        Me.sTabB.Text = "표본감시신고"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.sprList)
        Me.SuperTabControlPanel1.Controls.Add(Me.PanelEx1)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 28)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(1196, 620)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.sTabA
        '
        'sprList
        '
        Me.sprList.AccessibleDescription = "sprList, Sheet1, Row 0, Column 0, "
        Me.sprList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprList.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.HorizontalScrollBar.Name = ""
        FlatScrollBarHRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarHRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarHRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarHRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprList.HorizontalScrollBar.Renderer = FlatScrollBarHRenderer2
        Me.sprList.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprList.Location = New System.Drawing.Point(0, 46)
        Me.sprList.Name = "sprList"
        Me.sprList.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprList_Sheet1})
        Me.sprList.Size = New System.Drawing.Size(1196, 574)
        Me.sprList.TabIndex = 12
        Me.sprList.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprList.VerticalScrollBar.Name = ""
        FlatScrollBarVRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(121, Byte), Integer))
        FlatScrollBarVRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        FlatScrollBarVRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(171, Byte), Integer))
        FlatScrollBarVRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.sprList.VerticalScrollBar.Renderer = FlatScrollBarVRenderer2
        '
        'sprList_Sheet1
        '
        Me.sprList_Sheet1.Reset()
        Me.sprList_Sheet1.SheetName = "Sheet1"
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprList_Sheet1.ColumnCount = 15
        Me.sprList_Sheet1.RowCount = 0
        Me.sprList_Sheet1.ActiveColumnIndex = -1
        Me.sprList_Sheet1.ActiveRowIndex = -1
        '
        'sprList_Sheet1.ColumnFooter
        '
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooter.DefaultStyle.Locked = False
        '
        'sprList_Sheet1.ColumnFooterSheetCornerStyle
        '
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnFooterSheetCornerStyle.Locked = False
        '
        'sprList_Sheet1.ColumnHeader.Cells
        '
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "발생일자"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "차트번호"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "수진자명"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "성"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "생년월일"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 5).Value = "담당의사"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 6).Value = "정보조회"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 7).Value = "감염병구분"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 8).Value = "감염병코드"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 9).Value = "감염병"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 10).Value = "발생신고"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 11).Value = "검체의뢰신고"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 12).Value = "검사결과신고"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 13).Value = "Auto"
        Me.sprList_Sheet1.ColumnHeader.Cells.Get(0, 14).Value = "진료구분"
        '
        'sprList_Sheet1.ColumnHeader.DefaultStyle
        '
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.ColumnHeader.DefaultStyle.Locked = False
        Me.sprList_Sheet1.ColumnHeader.Rows.Get(0).Height = 29.0!
        '
        'sprList_Sheet1.Columns
        '
        Me.sprList_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Label = "발생일자"
        Me.sprList_Sheet1.Columns.Get(0).Tag = "발생일자"
        Me.sprList_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(0).Width = 72.0!
        Me.sprList_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(1).Label = "차트번호"
        Me.sprList_Sheet1.Columns.Get(1).Tag = "차트번호"
        Me.sprList_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(2).Label = "수진자명"
        Me.sprList_Sheet1.Columns.Get(2).Tag = "수진자명"
        Me.sprList_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Label = "성"
        Me.sprList_Sheet1.Columns.Get(3).Tag = "성"
        Me.sprList_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(3).Width = 17.0!
        Me.sprList_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Label = "생년월일"
        Me.sprList_Sheet1.Columns.Get(4).Tag = "생년월일"
        Me.sprList_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(4).Width = 77.0!
        Me.sprList_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(5).Label = "담당의사"
        Me.sprList_Sheet1.Columns.Get(5).Tag = "담당의사"
        Me.sprList_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(6).Label = "정보조회"
        Me.sprList_Sheet1.Columns.Get(6).Tag = "정보조회"
        Me.sprList_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Label = "감염병구분"
        Me.sprList_Sheet1.Columns.Get(7).Tag = "감염병구분"
        Me.sprList_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(7).Width = 43.0!
        Me.sprList_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(8).Label = "감염병코드"
        Me.sprList_Sheet1.Columns.Get(8).Tag = "감염병코드"
        Me.sprList_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(8).Width = 69.0!
        Me.sprList_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprList_Sheet1.Columns.Get(9).Label = "감염병"
        Me.sprList_Sheet1.Columns.Get(9).Tag = "감염병"
        Me.sprList_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(9).Width = 269.0!
        Me.sprList_Sheet1.Columns.Get(10).Label = "발생신고"
        Me.sprList_Sheet1.Columns.Get(10).Tag = "발생신고"
        Me.sprList_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(11).Label = "검체의뢰신고"
        Me.sprList_Sheet1.Columns.Get(11).Tag = "검체의뢰신고"
        Me.sprList_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(12).Label = "검사결과신고"
        Me.sprList_Sheet1.Columns.Get(12).Tag = "검사결과신고"
        Me.sprList_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(13).Label = "Auto"
        Me.sprList_Sheet1.Columns.Get(13).Tag = "Auto"
        Me.sprList_Sheet1.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(13).Visible = False
        Me.sprList_Sheet1.Columns.Get(14).Label = "진료구분"
        Me.sprList_Sheet1.Columns.Get(14).Tag = "진료구분"
        Me.sprList_Sheet1.Columns.Get(14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.Columns.Get(14).Width = 173.0!
        '
        'sprList_Sheet1.DefaultStyle
        '
        Me.sprList_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.DefaultStyle.Locked = False
        '
        'sprList_Sheet1.FilterBar.DefaultStyle
        '
        Me.sprList_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBar.DefaultStyle.Locked = False
        Me.sprList_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.FilterBarHeaderStyle.Locked = False
        Me.sprList_Sheet1.Protect = True
        Me.sprList_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprList_Sheet1.RowHeader.Columns.Get(0).Width = 28.0!
        '
        'sprList_Sheet1.RowHeader.DefaultStyle
        '
        Me.sprList_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.RowHeader.DefaultStyle.Locked = False
        '
        'sprList_Sheet1.SheetCornerStyle
        '
        Me.sprList_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprList_Sheet1.SheetCornerStyle.Locked = False
        Me.sprList_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprList_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.PanelEx1.Controls.Add(Me.cmdInfectInfo)
        Me.PanelEx1.Controls.Add(Me.cmdList)
        Me.PanelEx1.Controls.Add(Me.cmdSRList)
        Me.PanelEx1.Controls.Add(Me.cmdIRList)
        Me.PanelEx1.Controls.Add(Me.cmdSeek)
        Me.PanelEx1.Controls.Add(Me.dtpEymd)
        Me.PanelEx1.Controls.Add(Me.LabelX1)
        Me.PanelEx1.Controls.Add(Me.dtpSymd)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(1196, 46)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 11
        '
        'cmdInfectInfo
        '
        Me.cmdInfectInfo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdInfectInfo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.cmdInfectInfo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdInfectInfo.CustomColorName = "MyColors1"
        Me.cmdInfectInfo.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdInfectInfo.Image = CType(resources.GetObject("cmdInfectInfo.Image"), System.Drawing.Image)
        Me.cmdInfectInfo.Location = New System.Drawing.Point(449, 11)
        Me.cmdInfectInfo.Name = "cmdInfectInfo"
        Me.cmdInfectInfo.Size = New System.Drawing.Size(134, 26)
        Me.cmdInfectInfo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdInfectInfo.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.cmdInfectInfo.TabIndex = 449
        Me.cmdInfectInfo.Text = "감염병정보조회"
        Me.cmdInfectInfo.TextColor = System.Drawing.Color.MidnightBlue
        '
        'cmdList
        '
        Me.cmdList.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdList.BackColor = System.Drawing.Color.PowderBlue
        Me.cmdList.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdList.CustomColorName = "MyColors1"
        Me.cmdList.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdList.Image = CType(resources.GetObject("cmdList.Image"), System.Drawing.Image)
        Me.cmdList.Location = New System.Drawing.Point(623, 11)
        Me.cmdList.Name = "cmdList"
        Me.cmdList.Size = New System.Drawing.Size(119, 26)
        Me.cmdList.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdList.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.cmdList.TabIndex = 448
        Me.cmdList.Text = "발생신고내역"
        Me.cmdList.TextColor = System.Drawing.Color.MidnightBlue
        '
        'cmdSRList
        '
        Me.cmdSRList.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSRList.BackColor = System.Drawing.Color.PowderBlue
        Me.cmdSRList.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdSRList.CustomColorName = "MyColors1"
        Me.cmdSRList.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdSRList.Image = CType(resources.GetObject("cmdSRList.Image"), System.Drawing.Image)
        Me.cmdSRList.Location = New System.Drawing.Point(746, 11)
        Me.cmdSRList.Name = "cmdSRList"
        Me.cmdSRList.Size = New System.Drawing.Size(119, 26)
        Me.cmdSRList.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSRList.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.cmdSRList.TabIndex = 447
        Me.cmdSRList.Text = "검체의뢰내역"
        Me.cmdSRList.TextColor = System.Drawing.Color.MidnightBlue
        '
        'cmdIRList
        '
        Me.cmdIRList.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdIRList.BackColor = System.Drawing.Color.PowderBlue
        Me.cmdIRList.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdIRList.CustomColorName = "MyColors1"
        Me.cmdIRList.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdIRList.Image = CType(resources.GetObject("cmdIRList.Image"), System.Drawing.Image)
        Me.cmdIRList.Location = New System.Drawing.Point(869, 11)
        Me.cmdIRList.Name = "cmdIRList"
        Me.cmdIRList.Size = New System.Drawing.Size(119, 26)
        Me.cmdIRList.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdIRList.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.cmdIRList.TabIndex = 446
        Me.cmdIRList.Text = "검사결과내역"
        Me.cmdIRList.TextColor = System.Drawing.Color.MidnightBlue
        '
        'cmdSeek
        '
        Me.cmdSeek.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdSeek.BackColor = System.Drawing.Color.PowderBlue
        Me.cmdSeek.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cmdSeek.CustomColorName = "MyColors1"
        Me.cmdSeek.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmdSeek.Image = CType(resources.GetObject("cmdSeek.Image"), System.Drawing.Image)
        Me.cmdSeek.Location = New System.Drawing.Point(321, 11)
        Me.cmdSeek.Name = "cmdSeek"
        Me.cmdSeek.Size = New System.Drawing.Size(71, 26)
        Me.cmdSeek.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdSeek.TabIndex = 444
        Me.cmdSeek.Text = "조회"
        Me.cmdSeek.TextColor = System.Drawing.Color.MidnightBlue
        '
        'dtpEymd
        '
        '
        '
        '
        Me.dtpEymd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpEymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpEymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpEymd.ButtonDropDown.Visible = True
        Me.dtpEymd.IsPopupCalendarOpen = False
        Me.dtpEymd.Location = New System.Drawing.Point(187, 13)
        '
        '
        '
        Me.dtpEymd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpEymd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpEymd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpEymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpEymd.MonthCalendar.DisplayMonth = New Date(2018, 10, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpEymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpEymd.MonthCalendar.TodayButtonVisible = True
        Me.dtpEymd.Name = "dtpEymd"
        Me.dtpEymd.Size = New System.Drawing.Size(125, 21)
        Me.dtpEymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.dtpEymd.TabIndex = 24
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(10, 13)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(37, 23)
        Me.LabelX1.TabIndex = 23
        Me.LabelX1.Text = "기간"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'dtpSymd
        '
        '
        '
        '
        Me.dtpSymd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpSymd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpSymd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpSymd.ButtonDropDown.Visible = True
        Me.dtpSymd.IsPopupCalendarOpen = False
        Me.dtpSymd.Location = New System.Drawing.Point(53, 13)
        '
        '
        '
        Me.dtpSymd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpSymd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpSymd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpSymd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpSymd.MonthCalendar.DisplayMonth = New Date(2018, 10, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpSymd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpSymd.MonthCalendar.TodayButtonVisible = True
        Me.dtpSymd.Name = "dtpSymd"
        Me.dtpSymd.Size = New System.Drawing.Size(125, 21)
        Me.dtpSymd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.dtpSymd.TabIndex = 22
        '
        'sTabA
        '
        Me.sTabA.AttachedControl = Me.SuperTabControlPanel1
        Me.sTabA.GlobalItem = False
        Me.sTabA.Name = "sTabA"
        Me.sTabA.Text = "감염병자동신고"
        '
        'frmInfectList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1196, 707)
        Me.Controls.Add(Me.pnlMiddle)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInfectList"
        Me.Text = "감염병 신고관리 시스템"
        Me.pnlTop.ResumeLayout(False)
        CType(Me.chkOld.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlMiddle.ResumeLayout(False)
        CType(Me.sTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sTab.ResumeLayout(False)
        Me.SuperTabControlPanel3.ResumeLayout(False)
        CType(Me.pnlNewSpr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNewSpr.ResumeLayout(False)
        CType(Me.sprNewList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMS.ResumeLayout(False)
        CType(Me.sprNewList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlNewTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNewTop.ResumeLayout(False)
        CType(Me.dtiNeymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtiNsymd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.pnlsTabBback.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        CType(Me.sprList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprList_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.dtpEymd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpSymd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
