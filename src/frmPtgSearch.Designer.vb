<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPtgSearch
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPtgSearch))
        Dim FlatScrollBarRenderer1 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer2 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer3 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer4 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer5 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Dim FlatScrollBarRenderer6 As FarPoint.Win.Spread.FlatScrollBarRenderer = New FarPoint.Win.Spread.FlatScrollBarRenderer()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSend = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSpcEtc = New DevExpress.XtraEditors.TextEdit()
        Me.txtSpcName = New DevExpress.XtraEditors.TextEdit()
        Me.txtSpcCode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtExmName = New DevExpress.XtraEditors.TextEdit()
        Me.txtExmCode = New DevExpress.XtraEditors.TextEdit()
        Me.txtPtgName = New DevExpress.XtraEditors.TextEdit()
        Me.txtPtgCode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtExmEtc = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.xTab = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.sprPtg = New FarPoint.Win.Spread.FpSpread()
        Me.sprPtg_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.sprExm = New FarPoint.Win.Spread.FpSpread()
        Me.sprExm_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.sprSpc = New FarPoint.Win.Spread.FpSpread()
        Me.sprSpc_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.btnCancelPtg = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelExm = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelSpc = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelExmEtc = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelSpcEtc = New DevExpress.XtraEditors.SimpleButton()
        Me.chkPtgAll = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.PanelControl1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.PanelControl1.SuspendLayout
        CType(Me.txtSpcEtc.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSpcName.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtSpcCode.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtExmName.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtExmCode.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPtgName.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtPtgCode.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtExmEtc.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PanelControl2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.PanelControl2.SuspendLayout
        CType(Me.xTab,System.ComponentModel.ISupportInitialize).BeginInit
        Me.xTab.SuspendLayout
        Me.XtraTabPage1.SuspendLayout
        CType(Me.sprPtg,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.sprPtg_Sheet1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.XtraTabPage2.SuspendLayout
        CType(Me.sprExm,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.sprExm_Sheet1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.XtraTabPage3.SuspendLayout
        CType(Me.sprSpc,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.sprSpc_Sheet1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.chkPtgAll.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.chkPtgAll)
        Me.PanelControl1.Controls.Add(Me.btnCancelSpcEtc)
        Me.PanelControl1.Controls.Add(Me.btnCancelSpc)
        Me.PanelControl1.Controls.Add(Me.btnCancelExmEtc)
        Me.PanelControl1.Controls.Add(Me.btnCancelExm)
        Me.PanelControl1.Controls.Add(Me.btnCancelPtg)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.LabelControl55)
        Me.PanelControl1.Controls.Add(Me.btnExit)
        Me.PanelControl1.Controls.Add(Me.btnCancel)
        Me.PanelControl1.Controls.Add(Me.btnSend)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.txtSpcEtc)
        Me.PanelControl1.Controls.Add(Me.txtSpcName)
        Me.PanelControl1.Controls.Add(Me.txtSpcCode)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.txtExmName)
        Me.PanelControl1.Controls.Add(Me.txtExmCode)
        Me.PanelControl1.Controls.Add(Me.txtPtgName)
        Me.PanelControl1.Controls.Add(Me.txtPtgCode)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.txtExmEtc)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(516, 159)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl9
        '
        Me.LabelControl9.ImageOptions.Image = CType(resources.GetObject("LabelControl9.ImageOptions.Image"),System.Drawing.Image)
        Me.LabelControl9.Location = New System.Drawing.Point(10, 117)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl9.TabIndex = 465
        '
        'LabelControl8
        '
        Me.LabelControl8.ImageOptions.Image = CType(resources.GetObject("LabelControl8.ImageOptions.Image"),System.Drawing.Image)
        Me.LabelControl8.Location = New System.Drawing.Point(10, 94)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl8.TabIndex = 464
        '
        'LabelControl7
        '
        Me.LabelControl7.ImageOptions.Image = CType(resources.GetObject("LabelControl7.ImageOptions.Image"),System.Drawing.Image)
        Me.LabelControl7.Location = New System.Drawing.Point(10, 70)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl7.TabIndex = 463
        '
        'LabelControl6
        '
        Me.LabelControl6.ImageOptions.Image = CType(resources.GetObject("LabelControl6.ImageOptions.Image"),System.Drawing.Image)
        Me.LabelControl6.Location = New System.Drawing.Point(10, 47)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl6.TabIndex = 462
        '
        'LabelControl55
        '
        Me.LabelControl55.ImageOptions.Image = CType(resources.GetObject("LabelControl55.ImageOptions.Image"),System.Drawing.Image)
        Me.LabelControl55.Location = New System.Drawing.Point(10, 23)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl55.TabIndex = 461
        '
        'btnExit
        '
        Me.btnExit.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnExit.Appearance.Options.UseFont = true
        Me.btnExit.ImageOptions.Image = CType(resources.GetObject("SimpleButton2.ImageOptions.Image"),System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(417, 99)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(92, 35)
        Me.btnExit.TabIndex = 15
        Me.btnExit.Text = "종료"
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnCancel.Appearance.Options.UseFont = true
        Me.btnCancel.ImageOptions.Image = CType(resources.GetObject("SimpleButton1.ImageOptions.Image"),System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(417, 60)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(92, 35)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.Text = "전체취소"
        '
        'btnSend
        '
        Me.btnSend.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnSend.Appearance.Options.UseFont = true
        Me.btnSend.ImageOptions.Image = CType(resources.GetObject("btnSend.ImageOptions.Image"),System.Drawing.Image)
        Me.btnSend.Location = New System.Drawing.Point(417, 21)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(92, 35)
        Me.btnSend.TabIndex = 13
        Me.btnSend.Text = "선택완료"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl5.Appearance.Options.UseFont = true
        Me.LabelControl5.Location = New System.Drawing.Point(21, 119)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(76, 12)
        Me.LabelControl5.TabIndex = 12
        Me.LabelControl5.Text = "검체 기타 명 :"
        '
        'txtSpcEtc
        '
        Me.txtSpcEtc.Enabled = false
        Me.txtSpcEtc.Location = New System.Drawing.Point(103, 116)
        Me.txtSpcEtc.Name = "txtSpcEtc"
        Me.txtSpcEtc.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSpcEtc.Properties.Appearance.Options.UseFont = true
        Me.txtSpcEtc.Size = New System.Drawing.Size(259, 18)
        Me.txtSpcEtc.TabIndex = 11
        '
        'txtSpcName
        '
        Me.txtSpcName.Location = New System.Drawing.Point(197, 93)
        Me.txtSpcName.Name = "txtSpcName"
        Me.txtSpcName.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtSpcName.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSpcName.Properties.Appearance.Options.UseBackColor = true
        Me.txtSpcName.Properties.Appearance.Options.UseFont = true
        Me.txtSpcName.Properties.ReadOnly = true
        Me.txtSpcName.Size = New System.Drawing.Size(165, 18)
        Me.txtSpcName.TabIndex = 10
        '
        'txtSpcCode
        '
        Me.txtSpcCode.Location = New System.Drawing.Point(103, 93)
        Me.txtSpcCode.Name = "txtSpcCode"
        Me.txtSpcCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtSpcCode.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtSpcCode.Properties.Appearance.Options.UseBackColor = true
        Me.txtSpcCode.Properties.Appearance.Options.UseFont = true
        Me.txtSpcCode.Properties.ReadOnly = true
        Me.txtSpcCode.Size = New System.Drawing.Size(92, 18)
        Me.txtSpcCode.TabIndex = 9
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl4.Appearance.Options.UseFont = true
        Me.LabelControl4.Location = New System.Drawing.Point(21, 96)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(56, 12)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "검체코드 :"
        '
        'txtExmName
        '
        Me.txtExmName.Location = New System.Drawing.Point(197, 45)
        Me.txtExmName.Name = "txtExmName"
        Me.txtExmName.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtExmName.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtExmName.Properties.Appearance.Options.UseBackColor = true
        Me.txtExmName.Properties.Appearance.Options.UseFont = true
        Me.txtExmName.Properties.ReadOnly = true
        Me.txtExmName.Size = New System.Drawing.Size(165, 18)
        Me.txtExmName.TabIndex = 7
        '
        'txtExmCode
        '
        Me.txtExmCode.Location = New System.Drawing.Point(103, 45)
        Me.txtExmCode.Name = "txtExmCode"
        Me.txtExmCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtExmCode.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtExmCode.Properties.Appearance.Options.UseBackColor = true
        Me.txtExmCode.Properties.Appearance.Options.UseFont = true
        Me.txtExmCode.Properties.ReadOnly = true
        Me.txtExmCode.Size = New System.Drawing.Size(92, 18)
        Me.txtExmCode.TabIndex = 6
        '
        'txtPtgName
        '
        Me.txtPtgName.Location = New System.Drawing.Point(197, 21)
        Me.txtPtgName.Name = "txtPtgName"
        Me.txtPtgName.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtPtgName.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtPtgName.Properties.Appearance.Options.UseBackColor = true
        Me.txtPtgName.Properties.Appearance.Options.UseFont = true
        Me.txtPtgName.Properties.ReadOnly = true
        Me.txtPtgName.Size = New System.Drawing.Size(165, 18)
        Me.txtPtgName.TabIndex = 5
        '
        'txtPtgCode
        '
        Me.txtPtgCode.Location = New System.Drawing.Point(103, 21)
        Me.txtPtgCode.Name = "txtPtgCode"
        Me.txtPtgCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtPtgCode.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtPtgCode.Properties.Appearance.Options.UseBackColor = true
        Me.txtPtgCode.Properties.Appearance.Options.UseFont = true
        Me.txtPtgCode.Properties.ReadOnly = true
        Me.txtPtgCode.Size = New System.Drawing.Size(92, 18)
        Me.txtPtgCode.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl3.Appearance.Options.UseFont = true
        Me.LabelControl3.Location = New System.Drawing.Point(21, 72)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(76, 12)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "검사 기타 명 :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl2.Appearance.Options.UseFont = true
        Me.LabelControl2.Location = New System.Drawing.Point(21, 48)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(56, 12)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "검사코드 :"
        '
        'txtExmEtc
        '
        Me.txtExmEtc.Enabled = false
        Me.txtExmEtc.Location = New System.Drawing.Point(103, 69)
        Me.txtExmEtc.Name = "txtExmEtc"
        Me.txtExmEtc.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtExmEtc.Properties.Appearance.Options.UseFont = true
        Me.txtExmEtc.Size = New System.Drawing.Size(259, 18)
        Me.txtExmEtc.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl1.Appearance.Options.UseFont = true
        Me.LabelControl1.Location = New System.Drawing.Point(21, 24)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(72, 12)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "병원체 코드 :"
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.xTab)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 159)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(516, 291)
        Me.PanelControl2.TabIndex = 1
        '
        'xTab
        '
        Me.xTab.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.xTab.Appearance.Options.UseFont = true
        Me.xTab.AppearancePage.Header.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.xTab.AppearancePage.Header.Options.UseFont = true
        Me.xTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xTab.Location = New System.Drawing.Point(0, 0)
        Me.xTab.Name = "xTab"
        Me.xTab.SelectedTabPage = Me.XtraTabPage1
        Me.xTab.Size = New System.Drawing.Size(516, 291)
        Me.xTab.TabIndex = 0
        Me.xTab.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.sprPtg)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(514, 267)
        Me.XtraTabPage1.Text = "병원체코드 검색"
        '
        'sprPtg
        '
        Me.sprPtg.AccessibleDescription = ""
        Me.sprPtg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprPtg.Font = New System.Drawing.Font("맑은 고딕", 11!)
        Me.sprPtg.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprPtg.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer1.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121,Byte),Integer), CType(CType(121,Byte),Integer), CType(CType(121,Byte),Integer))
        FlatScrollBarRenderer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        FlatScrollBarRenderer1.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171,Byte),Integer), CType(CType(171,Byte),Integer), CType(CType(171,Byte),Integer))
        FlatScrollBarRenderer1.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219,Byte),Integer), CType(CType(219,Byte),Integer), CType(CType(219,Byte),Integer))
        Me.sprPtg.HorizontalScrollBar.Renderer = FlatScrollBarRenderer1
        Me.sprPtg.Location = New System.Drawing.Point(0, 0)
        Me.sprPtg.Name = "sprPtg"
        Me.sprPtg.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprPtg_Sheet1})
        Me.sprPtg.Size = New System.Drawing.Size(514, 267)
        Me.sprPtg.TabIndex = 0
        Me.sprPtg.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprPtg.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer2.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121,Byte),Integer), CType(CType(121,Byte),Integer), CType(CType(121,Byte),Integer))
        FlatScrollBarRenderer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        FlatScrollBarRenderer2.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171,Byte),Integer), CType(CType(171,Byte),Integer), CType(CType(171,Byte),Integer))
        FlatScrollBarRenderer2.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219,Byte),Integer), CType(CType(219,Byte),Integer), CType(CType(219,Byte),Integer))
        Me.sprPtg.VerticalScrollBar.Renderer = FlatScrollBarRenderer2
        '
        'sprPtg_Sheet1
        '
        Me.sprPtg_Sheet1.Reset
        Me.sprPtg_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprPtg_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprPtg_Sheet1.ColumnCount = 4
        Me.sprPtg_Sheet1.RowCount = 0
        Me.sprPtg_Sheet1.ActiveColumnIndex = -1
        Me.sprPtg_Sheet1.ActiveRowIndex = -1
        Me.sprPtg_Sheet1.ColumnFooter.Columns.Default.Width = 72!
        Me.sprPtg_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.ColumnFooter.DefaultStyle.Locked = false
        Me.sprPtg_Sheet1.ColumnFooter.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11!)
        Me.sprPtg_Sheet1.ColumnFooter.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprPtg_Sheet1.ColumnFooter.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprPtg_Sheet1.ColumnFooter.Rows.Get(0).Locked = false
        Me.sprPtg_Sheet1.ColumnFooter.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPtg_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.ColumnFooterSheetCornerStyle.Locked = false
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 0).Locked = false
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "구분"
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 1).Locked = false
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "코드"
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 2).Locked = false
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "한글명"
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 3).Locked = false
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "영문명"
        Me.sprPtg_Sheet1.ColumnHeader.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPtg_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.ColumnHeader.DefaultStyle.Locked = false
        Me.sprPtg_Sheet1.ColumnHeader.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11!)
        Me.sprPtg_Sheet1.ColumnHeader.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprPtg_Sheet1.ColumnHeader.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprPtg_Sheet1.ColumnHeader.Rows.Get(0).Locked = false
        Me.sprPtg_Sheet1.ColumnHeader.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPtg_Sheet1.Columns.Default.Width = 72!
        Me.sprPtg_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprPtg_Sheet1.Columns.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprPtg_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprPtg_Sheet1.Columns.Get(0).Label = "구분"
        Me.sprPtg_Sheet1.Columns.Get(0).Locked = false
        Me.sprPtg_Sheet1.Columns.Get(0).Tag = "구분"
        Me.sprPtg_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPtg_Sheet1.Columns.Get(0).Width = 49!
        Me.sprPtg_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprPtg_Sheet1.Columns.Get(1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprPtg_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprPtg_Sheet1.Columns.Get(1).Label = "코드"
        Me.sprPtg_Sheet1.Columns.Get(1).Locked = false
        Me.sprPtg_Sheet1.Columns.Get(1).Tag = "코드"
        Me.sprPtg_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPtg_Sheet1.Columns.Get(1).Width = 107!
        Me.sprPtg_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprPtg_Sheet1.Columns.Get(2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprPtg_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPtg_Sheet1.Columns.Get(2).Label = "한글명"
        Me.sprPtg_Sheet1.Columns.Get(2).Locked = false
        Me.sprPtg_Sheet1.Columns.Get(2).Tag = "한글명"
        Me.sprPtg_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPtg_Sheet1.Columns.Get(2).Width = 177!
        Me.sprPtg_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprPtg_Sheet1.Columns.Get(3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprPtg_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprPtg_Sheet1.Columns.Get(3).Label = "영문명"
        Me.sprPtg_Sheet1.Columns.Get(3).Locked = false
        Me.sprPtg_Sheet1.Columns.Get(3).Tag = "영문명"
        Me.sprPtg_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPtg_Sheet1.Columns.Get(3).Width = 220!
        Me.sprPtg_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.DefaultStyle.Locked = false
        Me.sprPtg_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.FilterBar.DefaultStyle.Locked = false
        Me.sprPtg_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.FilterBarHeaderStyle.Locked = false
        Me.sprPtg_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprPtg_Sheet1.Protect = true
        Me.sprPtg_Sheet1.RowHeader.Columns.Default.Resizable = false
        Me.sprPtg_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.RowHeader.DefaultStyle.Locked = false
        Me.sprPtg_Sheet1.Rows.Default.Height = 26!
        Me.sprPtg_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprPtg_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprPtg_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprPtg_Sheet1.SheetCornerStyle.Locked = false
        Me.sprPtg_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprPtg_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.sprExm)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(514, 272)
        Me.XtraTabPage2.Text = "검사법 코드 검색"
        '
        'sprExm
        '
        Me.sprExm.AccessibleDescription = ""
        Me.sprExm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprExm.Font = New System.Drawing.Font("맑은 고딕", 11!)
        Me.sprExm.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprExm.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer3.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121,Byte),Integer), CType(CType(121,Byte),Integer), CType(CType(121,Byte),Integer))
        FlatScrollBarRenderer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        FlatScrollBarRenderer3.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171,Byte),Integer), CType(CType(171,Byte),Integer), CType(CType(171,Byte),Integer))
        FlatScrollBarRenderer3.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219,Byte),Integer), CType(CType(219,Byte),Integer), CType(CType(219,Byte),Integer))
        Me.sprExm.HorizontalScrollBar.Renderer = FlatScrollBarRenderer3
        Me.sprExm.Location = New System.Drawing.Point(0, 0)
        Me.sprExm.Name = "sprExm"
        Me.sprExm.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprExm_Sheet1})
        Me.sprExm.Size = New System.Drawing.Size(514, 272)
        Me.sprExm.TabIndex = 1
        Me.sprExm.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprExm.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer4.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121,Byte),Integer), CType(CType(121,Byte),Integer), CType(CType(121,Byte),Integer))
        FlatScrollBarRenderer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        FlatScrollBarRenderer4.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171,Byte),Integer), CType(CType(171,Byte),Integer), CType(CType(171,Byte),Integer))
        FlatScrollBarRenderer4.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219,Byte),Integer), CType(CType(219,Byte),Integer), CType(CType(219,Byte),Integer))
        Me.sprExm.VerticalScrollBar.Renderer = FlatScrollBarRenderer4
        '
        'sprExm_Sheet1
        '
        Me.sprExm_Sheet1.Reset
        Me.sprExm_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprExm_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprExm_Sheet1.ColumnCount = 3
        Me.sprExm_Sheet1.RowCount = 0
        Me.sprExm_Sheet1.ActiveColumnIndex = -1
        Me.sprExm_Sheet1.ActiveRowIndex = -1
        Me.sprExm_Sheet1.ColumnFooter.Columns.Default.Width = 72!
        Me.sprExm_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.ColumnFooter.DefaultStyle.Locked = false
        Me.sprExm_Sheet1.ColumnFooter.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11!)
        Me.sprExm_Sheet1.ColumnFooter.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprExm_Sheet1.ColumnFooter.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprExm_Sheet1.ColumnFooter.Rows.Get(0).Locked = false
        Me.sprExm_Sheet1.ColumnFooter.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprExm_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.ColumnFooterSheetCornerStyle.Locked = false
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 0).Locked = false
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "구분"
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 1).Locked = false
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "코드"
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 2).Locked = false
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "검사명"
        Me.sprExm_Sheet1.ColumnHeader.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprExm_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.ColumnHeader.DefaultStyle.Locked = false
        Me.sprExm_Sheet1.ColumnHeader.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11!)
        Me.sprExm_Sheet1.ColumnHeader.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprExm_Sheet1.ColumnHeader.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprExm_Sheet1.ColumnHeader.Rows.Get(0).Locked = false
        Me.sprExm_Sheet1.ColumnHeader.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprExm_Sheet1.Columns.Default.Width = 72!
        Me.sprExm_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprExm_Sheet1.Columns.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprExm_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprExm_Sheet1.Columns.Get(0).Label = "구분"
        Me.sprExm_Sheet1.Columns.Get(0).Locked = false
        Me.sprExm_Sheet1.Columns.Get(0).Tag = "구분"
        Me.sprExm_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprExm_Sheet1.Columns.Get(0).Width = 107!
        Me.sprExm_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprExm_Sheet1.Columns.Get(1).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprExm_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprExm_Sheet1.Columns.Get(1).Label = "코드"
        Me.sprExm_Sheet1.Columns.Get(1).Locked = false
        Me.sprExm_Sheet1.Columns.Get(1).Tag = "코드"
        Me.sprExm_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprExm_Sheet1.Columns.Get(1).Width = 107!
        Me.sprExm_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprExm_Sheet1.Columns.Get(2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprExm_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprExm_Sheet1.Columns.Get(2).Label = "검사명"
        Me.sprExm_Sheet1.Columns.Get(2).Locked = false
        Me.sprExm_Sheet1.Columns.Get(2).Tag = "검사명"
        Me.sprExm_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprExm_Sheet1.Columns.Get(2).Width = 199!
        Me.sprExm_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.DefaultStyle.Locked = false
        Me.sprExm_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.FilterBar.DefaultStyle.Locked = false
        Me.sprExm_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.FilterBarHeaderStyle.Locked = false
        Me.sprExm_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprExm_Sheet1.Protect = true
        Me.sprExm_Sheet1.RowHeader.Columns.Default.Resizable = false
        Me.sprExm_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.RowHeader.DefaultStyle.Locked = false
        Me.sprExm_Sheet1.Rows.Default.Height = 26!
        Me.sprExm_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprExm_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprExm_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprExm_Sheet1.SheetCornerStyle.Locked = false
        Me.sprExm_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprExm_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.sprSpc)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(514, 272)
        Me.XtraTabPage3.Text = "검체 코드 검색"
        '
        'sprSpc
        '
        Me.sprSpc.AccessibleDescription = ""
        Me.sprSpc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprSpc.Font = New System.Drawing.Font("맑은 고딕", 11!)
        Me.sprSpc.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSpc.HorizontalScrollBar.Name = ""
        FlatScrollBarRenderer5.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121,Byte),Integer), CType(CType(121,Byte),Integer), CType(CType(121,Byte),Integer))
        FlatScrollBarRenderer5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        FlatScrollBarRenderer5.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171,Byte),Integer), CType(CType(171,Byte),Integer), CType(CType(171,Byte),Integer))
        FlatScrollBarRenderer5.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219,Byte),Integer), CType(CType(219,Byte),Integer), CType(CType(219,Byte),Integer))
        Me.sprSpc.HorizontalScrollBar.Renderer = FlatScrollBarRenderer5
        Me.sprSpc.Location = New System.Drawing.Point(0, 0)
        Me.sprSpc.Name = "sprSpc"
        Me.sprSpc.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSpc_Sheet1})
        Me.sprSpc.Size = New System.Drawing.Size(514, 272)
        Me.sprSpc.TabIndex = 1
        Me.sprSpc.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSpc.VerticalScrollBar.Name = ""
        FlatScrollBarRenderer6.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(121,Byte),Integer), CType(CType(121,Byte),Integer), CType(CType(121,Byte),Integer))
        FlatScrollBarRenderer6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        FlatScrollBarRenderer6.BorderActiveColor = System.Drawing.Color.FromArgb(CType(CType(171,Byte),Integer), CType(CType(171,Byte),Integer), CType(CType(171,Byte),Integer))
        FlatScrollBarRenderer6.TrackBarBackColor = System.Drawing.Color.FromArgb(CType(CType(219,Byte),Integer), CType(CType(219,Byte),Integer), CType(CType(219,Byte),Integer))
        Me.sprSpc.VerticalScrollBar.Renderer = FlatScrollBarRenderer6
        '
        'sprSpc_Sheet1
        '
        Me.sprSpc_Sheet1.Reset
        Me.sprSpc_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprSpc_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSpc_Sheet1.ColumnCount = 5
        Me.sprSpc_Sheet1.RowCount = 0
        Me.sprSpc_Sheet1.ActiveColumnIndex = -1
        Me.sprSpc_Sheet1.ActiveRowIndex = -1
        Me.sprSpc_Sheet1.ColumnFooter.Columns.Default.Width = 72!
        Me.sprSpc_Sheet1.ColumnFooter.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.ColumnFooter.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.ColumnFooter.DefaultStyle.Locked = false
        Me.sprSpc_Sheet1.ColumnFooter.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11!)
        Me.sprSpc_Sheet1.ColumnFooter.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprSpc_Sheet1.ColumnFooter.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSpc_Sheet1.ColumnFooter.Rows.Get(0).Locked = false
        Me.sprSpc_Sheet1.ColumnFooter.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpc_Sheet1.ColumnFooterSheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.ColumnFooterSheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.ColumnFooterSheetCornerStyle.Locked = false
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 0).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 0).Locked = false
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 0).Value = "구분"
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 1).Font = New System.Drawing.Font("맑은 고딕", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 1).Value = "구분명"
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 2).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 2).Locked = false
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 2).Value = "코드"
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 3).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 3).Locked = false
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 3).Value = "한글명"
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 4).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 4).Locked = false
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 4).Value = "영문명"
        Me.sprSpc_Sheet1.ColumnHeader.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpc_Sheet1.ColumnHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.ColumnHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.ColumnHeader.DefaultStyle.Locked = false
        Me.sprSpc_Sheet1.ColumnHeader.Rows.Get(0).Font = New System.Drawing.Font("맑은 고딕", 11!)
        Me.sprSpc_Sheet1.ColumnHeader.Rows.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprSpc_Sheet1.ColumnHeader.Rows.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.General
        Me.sprSpc_Sheet1.ColumnHeader.Rows.Get(0).Locked = false
        Me.sprSpc_Sheet1.ColumnHeader.Rows.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpc_Sheet1.Columns.Default.Width = 72!
        Me.sprSpc_Sheet1.Columns.Get(0).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprSpc_Sheet1.Columns.Get(0).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprSpc_Sheet1.Columns.Get(0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpc_Sheet1.Columns.Get(0).Label = "구분"
        Me.sprSpc_Sheet1.Columns.Get(0).Locked = false
        Me.sprSpc_Sheet1.Columns.Get(0).Tag = "구분"
        Me.sprSpc_Sheet1.Columns.Get(0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpc_Sheet1.Columns.Get(0).Width = 40!
        Me.sprSpc_Sheet1.Columns.Get(1).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprSpc_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpc_Sheet1.Columns.Get(1).Label = "구분명"
        Me.sprSpc_Sheet1.Columns.Get(1).Tag = "구분명"
        Me.sprSpc_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpc_Sheet1.Columns.Get(2).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprSpc_Sheet1.Columns.Get(2).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprSpc_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSpc_Sheet1.Columns.Get(2).Label = "코드"
        Me.sprSpc_Sheet1.Columns.Get(2).Locked = false
        Me.sprSpc_Sheet1.Columns.Get(2).Tag = "코드"
        Me.sprSpc_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpc_Sheet1.Columns.Get(2).Width = 60!
        Me.sprSpc_Sheet1.Columns.Get(3).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprSpc_Sheet1.Columns.Get(3).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprSpc_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSpc_Sheet1.Columns.Get(3).Label = "한글명"
        Me.sprSpc_Sheet1.Columns.Get(3).Locked = false
        Me.sprSpc_Sheet1.Columns.Get(3).Tag = "한글명"
        Me.sprSpc_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpc_Sheet1.Columns.Get(3).Width = 177!
        Me.sprSpc_Sheet1.Columns.Get(4).Font = New System.Drawing.Font("맑은 고딕", 9!)
        Me.sprSpc_Sheet1.Columns.Get(4).ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.sprSpc_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprSpc_Sheet1.Columns.Get(4).Label = "영문명"
        Me.sprSpc_Sheet1.Columns.Get(4).Locked = false
        Me.sprSpc_Sheet1.Columns.Get(4).Tag = "영문명"
        Me.sprSpc_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpc_Sheet1.Columns.Get(4).Width = 220!
        Me.sprSpc_Sheet1.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.DefaultStyle.Locked = false
        Me.sprSpc_Sheet1.FilterBar.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.FilterBar.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.FilterBar.DefaultStyle.Locked = false
        Me.sprSpc_Sheet1.FilterBarHeaderStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.FilterBarHeaderStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.FilterBarHeaderStyle.Locked = false
        Me.sprSpc_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.ExtendedSelect
        Me.sprSpc_Sheet1.Protect = true
        Me.sprSpc_Sheet1.RowHeader.Columns.Default.Resizable = false
        Me.sprSpc_Sheet1.RowHeader.DefaultStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.RowHeader.DefaultStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.RowHeader.DefaultStyle.Locked = false
        Me.sprSpc_Sheet1.Rows.Default.Height = 26!
        Me.sprSpc_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.MultiRange
        Me.sprSpc_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprSpc_Sheet1.SheetCornerStyle.BackColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.SheetCornerStyle.ForeColor = System.Drawing.Color.Empty
        Me.sprSpc_Sheet1.SheetCornerStyle.Locked = false
        Me.sprSpc_Sheet1.SheetCornerStyle.VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSpc_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'btnCancelPtg
        '
        Me.btnCancelPtg.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnCancelPtg.Appearance.Options.UseFont = true
        Me.btnCancelPtg.Location = New System.Drawing.Point(365, 21)
        Me.btnCancelPtg.Name = "btnCancelPtg"
        Me.btnCancelPtg.Size = New System.Drawing.Size(43, 18)
        Me.btnCancelPtg.TabIndex = 466
        Me.btnCancelPtg.Text = "취소"
        '
        'btnCancelExm
        '
        Me.btnCancelExm.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnCancelExm.Appearance.Options.UseFont = true
        Me.btnCancelExm.Location = New System.Drawing.Point(364, 45)
        Me.btnCancelExm.Name = "btnCancelExm"
        Me.btnCancelExm.Size = New System.Drawing.Size(43, 18)
        Me.btnCancelExm.TabIndex = 467
        Me.btnCancelExm.Text = "취소"
        '
        'btnCancelSpc
        '
        Me.btnCancelSpc.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnCancelSpc.Appearance.Options.UseFont = true
        Me.btnCancelSpc.Location = New System.Drawing.Point(364, 93)
        Me.btnCancelSpc.Name = "btnCancelSpc"
        Me.btnCancelSpc.Size = New System.Drawing.Size(43, 18)
        Me.btnCancelSpc.TabIndex = 469
        Me.btnCancelSpc.Text = "취소"
        '
        'btnCancelExmEtc
        '
        Me.btnCancelExmEtc.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnCancelExmEtc.Appearance.Options.UseFont = true
        Me.btnCancelExmEtc.Location = New System.Drawing.Point(364, 69)
        Me.btnCancelExmEtc.Name = "btnCancelExmEtc"
        Me.btnCancelExmEtc.Size = New System.Drawing.Size(43, 18)
        Me.btnCancelExmEtc.TabIndex = 468
        Me.btnCancelExmEtc.Text = "취소"
        '
        'btnCancelSpcEtc
        '
        Me.btnCancelSpcEtc.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
        Me.btnCancelSpcEtc.Appearance.Options.UseFont = true
        Me.btnCancelSpcEtc.Location = New System.Drawing.Point(364, 116)
        Me.btnCancelSpcEtc.Name = "btnCancelSpcEtc"
        Me.btnCancelSpcEtc.Size = New System.Drawing.Size(43, 18)
        Me.btnCancelSpcEtc.TabIndex = 470
        Me.btnCancelSpcEtc.Text = "취소"
        '
        'chkPtgAll
        '
        Me.chkPtgAll.Location = New System.Drawing.Point(417, 136)
        Me.chkPtgAll.Name = "chkPtgAll"
        Me.chkPtgAll.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.chkPtgAll.Properties.Appearance.Options.UseFont = true
        Me.chkPtgAll.Properties.Caption = "전체검색"
        Me.chkPtgAll.Size = New System.Drawing.Size(75, 20)
        Me.chkPtgAll.TabIndex = 3
        '
        'frmPtgSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(516, 450)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Name = "frmPtgSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "코드조회"
        CType(Me.PanelControl1,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl1.ResumeLayout(false)
        Me.PanelControl1.PerformLayout
        CType(Me.txtSpcEtc.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSpcName.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtSpcCode.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtExmName.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtExmCode.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPtgName.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtPtgCode.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtExmEtc.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PanelControl2,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl2.ResumeLayout(false)
        CType(Me.xTab,System.ComponentModel.ISupportInitialize).EndInit
        Me.xTab.ResumeLayout(false)
        Me.XtraTabPage1.ResumeLayout(false)
        CType(Me.sprPtg,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.sprPtg_Sheet1,System.ComponentModel.ISupportInitialize).EndInit
        Me.XtraTabPage2.ResumeLayout(false)
        CType(Me.sprExm,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.sprExm_Sheet1,System.ComponentModel.ISupportInitialize).EndInit
        Me.XtraTabPage3.ResumeLayout(false)
        CType(Me.sprSpc,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.sprSpc_Sheet1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkPtgAll.Properties,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtExmEtc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSpcEtc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSpcName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSpcCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtExmName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExmCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPtgName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPtgCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents xTab As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents sprPtg As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprPtg_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents sprExm As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprExm_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents sprSpc As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprSpc_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl55 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCancelSpcEtc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelSpc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelExmEtc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelExm As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelPtg As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkPtgAll As DevExpress.XtraEditors.CheckEdit
End Class
