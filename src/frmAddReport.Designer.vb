Partial Class frmAddReport
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form Designer에 필요합니다.
    '수정하려면 Windows Form Designer를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddReport))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.chkOccModify = New DevExpress.XtraEditors.CheckEdit()
        Me.btnReset = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSend = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.xTab = New DevExpress.XtraTab.XtraTabControl()
        Me.PtgTab = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.btnPtgSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbPtgJin = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.dtpPtgBirth = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.txtInisPicNm = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl90 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl91 = New DevExpress.XtraEditors.LabelControl()
        Me.txtInisCd = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl88 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl89 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpDgnsYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelControl86 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl87 = New DevExpress.XtraEditors.LabelControl()
        Me.dptRqstYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelControl84 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl85 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPtgCode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl82 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl83 = New DevExpress.XtraEditors.LabelControl()
        Me.txtExmEtcNm = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl80 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl81 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDtlExmCdListNm = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl78 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl79 = New DevExpress.XtraEditors.LabelControl()
        Me.txtExmCdListNm = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSpcmnEtcNm = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl74 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl75 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSpcmnCdListNm = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl72 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl73 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl70 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl71 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPtgChart = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl69 = New DevExpress.XtraEditors.LabelControl()
        Me.chkPtgSexF = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPtgSexM = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl66 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl67 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl64 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl65 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPtgPtntNm = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPtgDocNm = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPtgYoyangNum = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl28 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl29 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl31 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl32 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl33 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl34 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl35 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl36 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl37 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl38 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl39 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl40 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl41 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl42 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl43 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl44 = New DevExpress.XtraEditors.SeparatorControl()
        Me.txtPtgTokenPw = New DevExpress.XtraEditors.TextEdit()
        Me.txtPtgToken = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl27 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl30 = New DevExpress.XtraEditors.SeparatorControl()
        Me.OccTab = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnNationSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlDeath = New DevExpress.XtraEditors.PanelControl()
        Me.txtCauseDeath = New System.Windows.Forms.RichTextBox()
        Me.dtpDeathYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelControl93 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl92 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAddressSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDocNm = New DevExpress.XtraEditors.TextEdit()
        Me.txtYoyangNum = New DevExpress.XtraEditors.TextEdit()
        Me.chkInvrN = New DevExpress.XtraEditors.CheckEdit()
        Me.chkInvrY = New DevExpress.XtraEditors.CheckEdit()
        Me.chkJinGumsaY = New DevExpress.XtraEditors.CheckEdit()
        Me.chkJinGumsaN = New DevExpress.XtraEditors.CheckEdit()
        Me.dtpBalYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.chkDbtN = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDbtY = New DevExpress.XtraEditors.CheckEdit()
        Me.dtpJinYmd = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.chkPtntGubun03 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPtntGubun02 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPtntGubun01 = New DevExpress.XtraEditors.CheckEdit()
        Me.txtIcdSign = New DevExpress.XtraEditors.TextEdit()
        Me.txtIcdCode = New DevExpress.XtraEditors.TextEdit()
        Me.chkDeath = New DevExpress.XtraEditors.CheckEdit()
        Me.chkLive = New DevExpress.XtraEditors.CheckEdit()
        Me.chkInDstN = New DevExpress.XtraEditors.CheckEdit()
        Me.chkInDstY = New DevExpress.XtraEditors.CheckEdit()
        Me.txtAddress = New DevExpress.XtraEditors.TextEdit()
        Me.txtPost = New DevExpress.XtraEditors.TextEdit()
        Me.txtAge = New DevExpress.XtraEditors.TextEdit()
        Me.chkSexF = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSexM = New DevExpress.XtraEditors.CheckEdit()
        Me.txtPassPort = New DevExpress.XtraEditors.TextEdit()
        Me.txtRrNo = New DevExpress.XtraEditors.TextEdit()
        Me.chkRrnoN = New DevExpress.XtraEditors.CheckEdit()
        Me.chkRrnoY = New DevExpress.XtraEditors.CheckEdit()
        Me.txtNationCode = New DevExpress.XtraEditors.TextEdit()
        Me.chkFrgnN = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFrgnY = New DevExpress.XtraEditors.CheckEdit()
        Me.txtPhone03 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPhone02 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPhone01 = New DevExpress.XtraEditors.TextEdit()
        Me.chkUnknownN = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUnknownY = New DevExpress.XtraEditors.CheckEdit()
        Me.txtPtntName = New DevExpress.XtraEditors.TextEdit()
        Me.txtTokenPw = New DevExpress.XtraEditors.TextEdit()
        Me.txtToken = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl3 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl4 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl5 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl6 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl7 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl8 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl9 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl10 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl11 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl12 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl13 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl14 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl15 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl17 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl18 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl19 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl20 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl21 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl22 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl23 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl24 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl25 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl16 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl26 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.chkOccModify.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.xTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTab.SuspendLayout()
        Me.PtgTab.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.cmbPtgJin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpPtgBirth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInisPicNm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInisCd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDgnsYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dptRqstYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPtgCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExmEtcNm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDtlExmCdListNm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExmCdListNm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpcmnEtcNm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpcmnCdListNm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPtgChart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPtgSexF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPtgSexM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPtgPtntNm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPtgDocNm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPtgYoyangNum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPtgTokenPw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPtgToken.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OccTab.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.pnlDeath, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDeath.SuspendLayout()
        CType(Me.dtpDeathYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocNm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYoyangNum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkInvrN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkInvrY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJinGumsaY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJinGumsaN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpBalYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDbtN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDbtY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpJinYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPtntGubun03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPtntGubun02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPtntGubun01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIcdSign.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIcdCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDeath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkInDstN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkInDstY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSexF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSexM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRrNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRrnoN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRrnoY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNationCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFrgnN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFrgnY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhone03.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhone02.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhone01.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUnknownN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUnknownY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPtntName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokenPw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToken.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl53)
        Me.PanelControl1.Controls.Add(Me.chkOccModify)
        Me.PanelControl1.Controls.Add(Me.btnReset)
        Me.PanelControl1.Controls.Add(Me.btnExit)
        Me.PanelControl1.Controls.Add(Me.btnSend)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(716, 51)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.Appearance.Options.UseTextOptions = True
        Me.LabelControl53.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl53.Location = New System.Drawing.Point(20, 12)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(329, 32)
        Me.LabelControl53.TabIndex = 4
        Me.LabelControl53.Text = "※ 노란색으로 표시된 부분은 필수 입력해야 하는 값입니다."
        '
        'chkOccModify
        '
        Me.chkOccModify.Location = New System.Drawing.Point(376, 17)
        Me.chkOccModify.Name = "chkOccModify"
        Me.chkOccModify.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkOccModify.Properties.Appearance.Options.UseFont = True
        Me.chkOccModify.Properties.Caption = "수정"
        Me.chkOccModify.Size = New System.Drawing.Size(75, 20)
        Me.chkOccModify.TabIndex = 3
        '
        'btnReset
        '
        Me.btnReset.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnReset.Appearance.Options.UseFont = True
        Me.btnReset.ImageOptions.Image = CType(resources.GetObject("btnReset.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReset.Location = New System.Drawing.Point(542, 8)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(79, 35)
        Me.btnReset.TabIndex = 2
        Me.btnReset.Text = "취소"
        '
        'btnExit
        '
        Me.btnExit.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnExit.Appearance.Options.UseFont = True
        Me.btnExit.ImageOptions.Image = CType(resources.GetObject("btnExit.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExit.Location = New System.Drawing.Point(627, 8)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(79, 35)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "종료"
        '
        'btnSend
        '
        Me.btnSend.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnSend.Appearance.Options.UseFont = True
        Me.btnSend.ImageOptions.Image = CType(resources.GetObject("btnSend.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSend.Location = New System.Drawing.Point(457, 8)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(79, 35)
        Me.btnSend.TabIndex = 0
        Me.btnSend.Text = "전송"
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.xTab)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 51)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(716, 660)
        Me.PanelControl2.TabIndex = 1
        '
        'xTab
        '
        Me.xTab.AppearancePage.Header.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xTab.AppearancePage.Header.Options.UseFont = True
        Me.xTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xTab.Location = New System.Drawing.Point(0, 0)
        Me.xTab.Name = "xTab"
        Me.xTab.SelectedTabPage = Me.PtgTab
        Me.xTab.Size = New System.Drawing.Size(716, 660)
        Me.xTab.TabIndex = 10
        Me.xTab.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.OccTab, Me.PtgTab})
        '
        'PtgTab
        '
        Me.PtgTab.Controls.Add(Me.PanelControl4)
        Me.PtgTab.Name = "PtgTab"
        Me.PtgTab.Size = New System.Drawing.Size(714, 633)
        Me.PtgTab.Text = "병원체신고"
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.btnPtgSearch)
        Me.PanelControl4.Controls.Add(Me.cmbPtgJin)
        Me.PanelControl4.Controls.Add(Me.dtpPtgBirth)
        Me.PanelControl4.Controls.Add(Me.txtInisPicNm)
        Me.PanelControl4.Controls.Add(Me.LabelControl90)
        Me.PanelControl4.Controls.Add(Me.LabelControl91)
        Me.PanelControl4.Controls.Add(Me.txtInisCd)
        Me.PanelControl4.Controls.Add(Me.LabelControl88)
        Me.PanelControl4.Controls.Add(Me.LabelControl89)
        Me.PanelControl4.Controls.Add(Me.dtpDgnsYmd)
        Me.PanelControl4.Controls.Add(Me.LabelControl86)
        Me.PanelControl4.Controls.Add(Me.LabelControl87)
        Me.PanelControl4.Controls.Add(Me.dptRqstYmd)
        Me.PanelControl4.Controls.Add(Me.LabelControl84)
        Me.PanelControl4.Controls.Add(Me.LabelControl85)
        Me.PanelControl4.Controls.Add(Me.txtPtgCode)
        Me.PanelControl4.Controls.Add(Me.LabelControl82)
        Me.PanelControl4.Controls.Add(Me.LabelControl83)
        Me.PanelControl4.Controls.Add(Me.txtExmEtcNm)
        Me.PanelControl4.Controls.Add(Me.LabelControl80)
        Me.PanelControl4.Controls.Add(Me.LabelControl81)
        Me.PanelControl4.Controls.Add(Me.txtDtlExmCdListNm)
        Me.PanelControl4.Controls.Add(Me.LabelControl78)
        Me.PanelControl4.Controls.Add(Me.LabelControl79)
        Me.PanelControl4.Controls.Add(Me.txtExmCdListNm)
        Me.PanelControl4.Controls.Add(Me.LabelControl76)
        Me.PanelControl4.Controls.Add(Me.LabelControl77)
        Me.PanelControl4.Controls.Add(Me.txtSpcmnEtcNm)
        Me.PanelControl4.Controls.Add(Me.LabelControl74)
        Me.PanelControl4.Controls.Add(Me.LabelControl75)
        Me.PanelControl4.Controls.Add(Me.txtSpcmnCdListNm)
        Me.PanelControl4.Controls.Add(Me.LabelControl72)
        Me.PanelControl4.Controls.Add(Me.LabelControl73)
        Me.PanelControl4.Controls.Add(Me.LabelControl70)
        Me.PanelControl4.Controls.Add(Me.LabelControl71)
        Me.PanelControl4.Controls.Add(Me.txtPtgChart)
        Me.PanelControl4.Controls.Add(Me.LabelControl68)
        Me.PanelControl4.Controls.Add(Me.LabelControl69)
        Me.PanelControl4.Controls.Add(Me.chkPtgSexF)
        Me.PanelControl4.Controls.Add(Me.chkPtgSexM)
        Me.PanelControl4.Controls.Add(Me.LabelControl66)
        Me.PanelControl4.Controls.Add(Me.LabelControl67)
        Me.PanelControl4.Controls.Add(Me.LabelControl64)
        Me.PanelControl4.Controls.Add(Me.LabelControl65)
        Me.PanelControl4.Controls.Add(Me.txtPtgPtntNm)
        Me.PanelControl4.Controls.Add(Me.LabelControl62)
        Me.PanelControl4.Controls.Add(Me.LabelControl63)
        Me.PanelControl4.Controls.Add(Me.txtPtgDocNm)
        Me.PanelControl4.Controls.Add(Me.LabelControl60)
        Me.PanelControl4.Controls.Add(Me.LabelControl61)
        Me.PanelControl4.Controls.Add(Me.txtPtgYoyangNum)
        Me.PanelControl4.Controls.Add(Me.LabelControl57)
        Me.PanelControl4.Controls.Add(Me.LabelControl59)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl28)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl29)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl31)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl32)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl33)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl34)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl35)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl36)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl37)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl38)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl39)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl40)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl41)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl42)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl43)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl44)
        Me.PanelControl4.Controls.Add(Me.txtPtgTokenPw)
        Me.PanelControl4.Controls.Add(Me.txtPtgToken)
        Me.PanelControl4.Controls.Add(Me.LabelControl54)
        Me.PanelControl4.Controls.Add(Me.LabelControl55)
        Me.PanelControl4.Controls.Add(Me.LabelControl56)
        Me.PanelControl4.Controls.Add(Me.LabelControl58)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl27)
        Me.PanelControl4.Controls.Add(Me.SeparatorControl30)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(714, 633)
        Me.PanelControl4.TabIndex = 1
        '
        'btnPtgSearch
        '
        Me.btnPtgSearch.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnPtgSearch.Appearance.Options.UseFont = True
        Me.btnPtgSearch.ImageOptions.Image = CType(resources.GetObject("btnPtgSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPtgSearch.Location = New System.Drawing.Point(343, 227)
        Me.btnPtgSearch.Name = "btnPtgSearch"
        Me.btnPtgSearch.Size = New System.Drawing.Size(143, 132)
        Me.btnPtgSearch.TabIndex = 550
        Me.btnPtgSearch.Text = "코드 조회 및 선택"
        '
        'cmbPtgJin
        '
        Me.cmbPtgJin.Location = New System.Drawing.Point(225, 204)
        Me.cmbPtgJin.Name = "cmbPtgJin"
        Me.cmbPtgJin.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmbPtgJin.Properties.Appearance.Options.UseFont = True
        Me.cmbPtgJin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPtgJin.Size = New System.Drawing.Size(108, 18)
        Me.cmbPtgJin.TabIndex = 548
        '
        'dtpPtgBirth
        '
        '
        '
        '
        Me.dtpPtgBirth.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpPtgBirth.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpPtgBirth.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpPtgBirth.ButtonDropDown.Visible = True
        Me.dtpPtgBirth.IsPopupCalendarOpen = False
        Me.dtpPtgBirth.Location = New System.Drawing.Point(225, 133)
        '
        '
        '
        Me.dtpPtgBirth.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpPtgBirth.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpPtgBirth.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtpPtgBirth.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpPtgBirth.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpPtgBirth.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpPtgBirth.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpPtgBirth.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dtpPtgBirth.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpPtgBirth.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtpPtgBirth.MonthCalendar.DisplayMonth = New Date(2018, 10, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpPtgBirth.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground
        Me.dtpPtgBirth.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpPtgBirth.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground2
        Me.dtpPtgBirth.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpPtgBirth.MonthCalendar.TodayButtonVisible = True
        Me.dtpPtgBirth.Name = "dtpPtgBirth"
        Me.dtpPtgBirth.Size = New System.Drawing.Size(125, 22)
        Me.dtpPtgBirth.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpPtgBirth.TabIndex = 547
        '
        'txtInisPicNm
        '
        Me.txtInisPicNm.Location = New System.Drawing.Point(225, 435)
        Me.txtInisPicNm.Name = "txtInisPicNm"
        Me.txtInisPicNm.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtInisPicNm.Properties.Appearance.Options.UseFont = True
        Me.txtInisPicNm.Size = New System.Drawing.Size(108, 18)
        Me.txtInisPicNm.TabIndex = 546
        '
        'LabelControl90
        '
        Me.LabelControl90.ImageOptions.Image = CType(resources.GetObject("LabelControl90.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl90.Location = New System.Drawing.Point(28, 438)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl90.TabIndex = 544
        '
        'LabelControl91
        '
        Me.LabelControl91.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl91.Appearance.Options.UseFont = True
        Me.LabelControl91.Location = New System.Drawing.Point(40, 438)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(130, 12)
        Me.LabelControl91.TabIndex = 545
        Me.LabelControl91.Text = "진단의사(검사자) 성명 :"
        '
        'txtInisCd
        '
        Me.txtInisCd.Location = New System.Drawing.Point(225, 412)
        Me.txtInisCd.Name = "txtInisCd"
        Me.txtInisCd.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtInisCd.Properties.Appearance.Options.UseFont = True
        Me.txtInisCd.Size = New System.Drawing.Size(108, 18)
        Me.txtInisCd.TabIndex = 543
        '
        'LabelControl88
        '
        Me.LabelControl88.ImageOptions.Image = CType(resources.GetObject("LabelControl88.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl88.Location = New System.Drawing.Point(28, 415)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl88.TabIndex = 541
        '
        'LabelControl89
        '
        Me.LabelControl89.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl89.Appearance.Options.UseFont = True
        Me.LabelControl89.Location = New System.Drawing.Point(40, 415)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(108, 12)
        Me.LabelControl89.TabIndex = 542
        Me.LabelControl89.Text = "검사기관 기관번호 :"
        '
        'dtpDgnsYmd
        '
        '
        '
        '
        Me.dtpDgnsYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpDgnsYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpDgnsYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpDgnsYmd.ButtonDropDown.Visible = True
        Me.dtpDgnsYmd.IsPopupCalendarOpen = False
        Me.dtpDgnsYmd.Location = New System.Drawing.Point(225, 387)
        '
        '
        '
        Me.dtpDgnsYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpDgnsYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpDgnsYmd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtpDgnsYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpDgnsYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpDgnsYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpDgnsYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpDgnsYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dtpDgnsYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpDgnsYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtpDgnsYmd.MonthCalendar.DisplayMonth = New Date(2018, 10, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpDgnsYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground
        Me.dtpDgnsYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpDgnsYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground2
        Me.dtpDgnsYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpDgnsYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtpDgnsYmd.Name = "dtpDgnsYmd"
        Me.dtpDgnsYmd.Size = New System.Drawing.Size(125, 22)
        Me.dtpDgnsYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpDgnsYmd.TabIndex = 540
        '
        'LabelControl86
        '
        Me.LabelControl86.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl86.Appearance.Options.UseFont = True
        Me.LabelControl86.Location = New System.Drawing.Point(40, 392)
        Me.LabelControl86.Name = "LabelControl86"
        Me.LabelControl86.Size = New System.Drawing.Size(80, 12)
        Me.LabelControl86.TabIndex = 539
        Me.LabelControl86.Text = "병원체진단일 :"
        '
        'LabelControl87
        '
        Me.LabelControl87.ImageOptions.Image = CType(resources.GetObject("LabelControl87.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl87.Location = New System.Drawing.Point(28, 392)
        Me.LabelControl87.Name = "LabelControl87"
        Me.LabelControl87.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl87.TabIndex = 538
        '
        'dptRqstYmd
        '
        '
        '
        '
        Me.dptRqstYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dptRqstYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dptRqstYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dptRqstYmd.ButtonDropDown.Visible = True
        Me.dptRqstYmd.IsPopupCalendarOpen = False
        Me.dptRqstYmd.Location = New System.Drawing.Point(225, 363)
        '
        '
        '
        Me.dptRqstYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dptRqstYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dptRqstYmd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dptRqstYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dptRqstYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dptRqstYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dptRqstYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dptRqstYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dptRqstYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dptRqstYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dptRqstYmd.MonthCalendar.DisplayMonth = New Date(2018, 10, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dptRqstYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground
        Me.dptRqstYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dptRqstYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground2
        Me.dptRqstYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dptRqstYmd.MonthCalendar.TodayButtonVisible = True
        Me.dptRqstYmd.Name = "dptRqstYmd"
        Me.dptRqstYmd.Size = New System.Drawing.Size(125, 22)
        Me.dptRqstYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dptRqstYmd.TabIndex = 537
        '
        'LabelControl84
        '
        Me.LabelControl84.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl84.Appearance.Options.UseFont = True
        Me.LabelControl84.Location = New System.Drawing.Point(40, 368)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(68, 12)
        Me.LabelControl84.TabIndex = 536
        Me.LabelControl84.Text = "검체의뢰일 :"
        '
        'LabelControl85
        '
        Me.LabelControl85.ImageOptions.Image = CType(resources.GetObject("LabelControl85.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl85.Location = New System.Drawing.Point(28, 368)
        Me.LabelControl85.Name = "LabelControl85"
        Me.LabelControl85.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl85.TabIndex = 535
        '
        'txtPtgCode
        '
        Me.txtPtgCode.Enabled = False
        Me.txtPtgCode.Location = New System.Drawing.Point(225, 341)
        Me.txtPtgCode.Name = "txtPtgCode"
        Me.txtPtgCode.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPtgCode.Properties.Appearance.Options.UseFont = True
        Me.txtPtgCode.Size = New System.Drawing.Size(108, 18)
        Me.txtPtgCode.TabIndex = 534
        '
        'LabelControl82
        '
        Me.LabelControl82.ImageOptions.Image = CType(resources.GetObject("LabelControl82.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl82.Location = New System.Drawing.Point(27, 344)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl82.TabIndex = 532
        '
        'LabelControl83
        '
        Me.LabelControl83.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl83.Appearance.Options.UseFont = True
        Me.LabelControl83.Location = New System.Drawing.Point(39, 344)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(140, 12)
        Me.LabelControl83.TabIndex = 533
        Me.LabelControl83.Text = "감염병 원인 병원체 코드 :"
        '
        'txtExmEtcNm
        '
        Me.txtExmEtcNm.Enabled = False
        Me.txtExmEtcNm.Location = New System.Drawing.Point(225, 318)
        Me.txtExmEtcNm.Name = "txtExmEtcNm"
        Me.txtExmEtcNm.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtExmEtcNm.Properties.Appearance.Options.UseFont = True
        Me.txtExmEtcNm.Size = New System.Drawing.Size(108, 18)
        Me.txtExmEtcNm.TabIndex = 531
        '
        'LabelControl80
        '
        Me.LabelControl80.ImageOptions.Image = CType(resources.GetObject("LabelControl80.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl80.Location = New System.Drawing.Point(27, 321)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl80.TabIndex = 529
        '
        'LabelControl81
        '
        Me.LabelControl81.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl81.Appearance.Options.UseFont = True
        Me.LabelControl81.Location = New System.Drawing.Point(39, 321)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(84, 12)
        Me.LabelControl81.TabIndex = 530
        Me.LabelControl81.Text = "검사법 기타명 :"
        '
        'txtDtlExmCdListNm
        '
        Me.txtDtlExmCdListNm.Enabled = False
        Me.txtDtlExmCdListNm.Location = New System.Drawing.Point(225, 295)
        Me.txtDtlExmCdListNm.Name = "txtDtlExmCdListNm"
        Me.txtDtlExmCdListNm.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtDtlExmCdListNm.Properties.Appearance.Options.UseFont = True
        Me.txtDtlExmCdListNm.Size = New System.Drawing.Size(108, 18)
        Me.txtDtlExmCdListNm.TabIndex = 528
        '
        'LabelControl78
        '
        Me.LabelControl78.ImageOptions.Image = CType(resources.GetObject("LabelControl78.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl78.Location = New System.Drawing.Point(27, 298)
        Me.LabelControl78.Name = "LabelControl78"
        Me.LabelControl78.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl78.TabIndex = 526
        '
        'LabelControl79
        '
        Me.LabelControl79.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl79.Appearance.Options.UseFont = True
        Me.LabelControl79.Location = New System.Drawing.Point(39, 298)
        Me.LabelControl79.Name = "LabelControl79"
        Me.LabelControl79.Size = New System.Drawing.Size(136, 12)
        Me.LabelControl79.TabIndex = 527
        Me.LabelControl79.Text = "세부검사법 코드 목록명 :"
        '
        'txtExmCdListNm
        '
        Me.txtExmCdListNm.Enabled = False
        Me.txtExmCdListNm.Location = New System.Drawing.Point(225, 273)
        Me.txtExmCdListNm.Name = "txtExmCdListNm"
        Me.txtExmCdListNm.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtExmCdListNm.Properties.Appearance.Options.UseFont = True
        Me.txtExmCdListNm.Size = New System.Drawing.Size(108, 18)
        Me.txtExmCdListNm.TabIndex = 525
        '
        'LabelControl76
        '
        Me.LabelControl76.ImageOptions.Image = CType(resources.GetObject("LabelControl76.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl76.Location = New System.Drawing.Point(27, 276)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl76.TabIndex = 523
        '
        'LabelControl77
        '
        Me.LabelControl77.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl77.Appearance.Options.UseFont = True
        Me.LabelControl77.Location = New System.Drawing.Point(39, 276)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(112, 12)
        Me.LabelControl77.TabIndex = 524
        Me.LabelControl77.Text = "검사법 코드 목록명 :"
        '
        'txtSpcmnEtcNm
        '
        Me.txtSpcmnEtcNm.Enabled = False
        Me.txtSpcmnEtcNm.Location = New System.Drawing.Point(225, 250)
        Me.txtSpcmnEtcNm.Name = "txtSpcmnEtcNm"
        Me.txtSpcmnEtcNm.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSpcmnEtcNm.Properties.Appearance.Options.UseFont = True
        Me.txtSpcmnEtcNm.Size = New System.Drawing.Size(108, 18)
        Me.txtSpcmnEtcNm.TabIndex = 522
        '
        'LabelControl74
        '
        Me.LabelControl74.ImageOptions.Image = CType(resources.GetObject("LabelControl74.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl74.Location = New System.Drawing.Point(27, 253)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl74.TabIndex = 520
        '
        'LabelControl75
        '
        Me.LabelControl75.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl75.Appearance.Options.UseFont = True
        Me.LabelControl75.Location = New System.Drawing.Point(39, 253)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(72, 12)
        Me.LabelControl75.TabIndex = 521
        Me.LabelControl75.Text = "검체 기타명 :"
        '
        'txtSpcmnCdListNm
        '
        Me.txtSpcmnCdListNm.Enabled = False
        Me.txtSpcmnCdListNm.Location = New System.Drawing.Point(225, 227)
        Me.txtSpcmnCdListNm.Name = "txtSpcmnCdListNm"
        Me.txtSpcmnCdListNm.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSpcmnCdListNm.Properties.Appearance.Options.UseFont = True
        Me.txtSpcmnCdListNm.Size = New System.Drawing.Size(108, 18)
        Me.txtSpcmnCdListNm.TabIndex = 519
        '
        'LabelControl72
        '
        Me.LabelControl72.ImageOptions.Image = CType(resources.GetObject("LabelControl72.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl72.Location = New System.Drawing.Point(27, 230)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl72.TabIndex = 517
        '
        'LabelControl73
        '
        Me.LabelControl73.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl73.Appearance.Options.UseFont = True
        Me.LabelControl73.Location = New System.Drawing.Point(39, 230)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(96, 12)
        Me.LabelControl73.TabIndex = 518
        Me.LabelControl73.Text = "검체코드 목록명 :"
        '
        'LabelControl70
        '
        Me.LabelControl70.ImageOptions.Image = CType(resources.GetObject("LabelControl70.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl70.Location = New System.Drawing.Point(27, 207)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl70.TabIndex = 514
        '
        'LabelControl71
        '
        Me.LabelControl71.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl71.Appearance.Options.UseFont = True
        Me.LabelControl71.Location = New System.Drawing.Point(39, 207)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(60, 12)
        Me.LabelControl71.TabIndex = 515
        Me.LabelControl71.Text = "진료과 명 :"
        '
        'txtPtgChart
        '
        Me.txtPtgChart.Enabled = False
        Me.txtPtgChart.Location = New System.Drawing.Point(225, 181)
        Me.txtPtgChart.Name = "txtPtgChart"
        Me.txtPtgChart.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPtgChart.Properties.Appearance.Options.UseFont = True
        Me.txtPtgChart.Size = New System.Drawing.Size(108, 18)
        Me.txtPtgChart.TabIndex = 513
        '
        'LabelControl68
        '
        Me.LabelControl68.ImageOptions.Image = CType(resources.GetObject("LabelControl68.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl68.Location = New System.Drawing.Point(27, 184)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl68.TabIndex = 511
        '
        'LabelControl69
        '
        Me.LabelControl69.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl69.Appearance.Options.UseFont = True
        Me.LabelControl69.Location = New System.Drawing.Point(39, 184)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(84, 12)
        Me.LabelControl69.TabIndex = 512
        Me.LabelControl69.Text = "환자 차트번호 :"
        '
        'chkPtgSexF
        '
        Me.chkPtgSexF.Location = New System.Drawing.Point(334, 157)
        Me.chkPtgSexF.Name = "chkPtgSexF"
        Me.chkPtgSexF.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkPtgSexF.Properties.Appearance.Options.UseFont = True
        Me.chkPtgSexF.Properties.Caption = "여성"
        Me.chkPtgSexF.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkPtgSexF.Properties.RadioGroupIndex = 11
        Me.chkPtgSexF.Size = New System.Drawing.Size(79, 20)
        Me.chkPtgSexF.TabIndex = 510
        Me.chkPtgSexF.TabStop = False
        '
        'chkPtgSexM
        '
        Me.chkPtgSexM.Location = New System.Drawing.Point(223, 157)
        Me.chkPtgSexM.Name = "chkPtgSexM"
        Me.chkPtgSexM.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkPtgSexM.Properties.Appearance.Options.UseFont = True
        Me.chkPtgSexM.Properties.Caption = "남성"
        Me.chkPtgSexM.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkPtgSexM.Properties.RadioGroupIndex = 11
        Me.chkPtgSexM.Size = New System.Drawing.Size(95, 20)
        Me.chkPtgSexM.TabIndex = 509
        Me.chkPtgSexM.TabStop = False
        '
        'LabelControl66
        '
        Me.LabelControl66.ImageOptions.Image = CType(resources.GetObject("LabelControl66.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl66.Location = New System.Drawing.Point(27, 161)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl66.TabIndex = 507
        '
        'LabelControl67
        '
        Me.LabelControl67.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl67.Appearance.Options.UseFont = True
        Me.LabelControl67.Location = New System.Drawing.Point(39, 161)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(56, 12)
        Me.LabelControl67.TabIndex = 508
        Me.LabelControl67.Text = "성별코드 :"
        '
        'LabelControl64
        '
        Me.LabelControl64.ImageOptions.Image = CType(resources.GetObject("LabelControl64.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl64.Location = New System.Drawing.Point(27, 137)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl64.TabIndex = 504
        '
        'LabelControl65
        '
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl65.Appearance.Options.UseFont = True
        Me.LabelControl65.Location = New System.Drawing.Point(39, 137)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(80, 12)
        Me.LabelControl65.TabIndex = 505
        Me.LabelControl65.Text = "환자생년월일 :"
        '
        'txtPtgPtntNm
        '
        Me.txtPtgPtntNm.Enabled = False
        Me.txtPtgPtntNm.Location = New System.Drawing.Point(225, 111)
        Me.txtPtgPtntNm.Name = "txtPtgPtntNm"
        Me.txtPtgPtntNm.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPtgPtntNm.Properties.Appearance.Options.UseFont = True
        Me.txtPtgPtntNm.Size = New System.Drawing.Size(108, 18)
        Me.txtPtgPtntNm.TabIndex = 503
        '
        'LabelControl62
        '
        Me.LabelControl62.ImageOptions.Image = CType(resources.GetObject("LabelControl62.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl62.Location = New System.Drawing.Point(27, 114)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl62.TabIndex = 501
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl63.Appearance.Options.UseFont = True
        Me.LabelControl63.Location = New System.Drawing.Point(39, 114)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(56, 12)
        Me.LabelControl63.TabIndex = 502
        Me.LabelControl63.Text = "환자성명 :"
        '
        'txtPtgDocNm
        '
        Me.txtPtgDocNm.Location = New System.Drawing.Point(225, 88)
        Me.txtPtgDocNm.Name = "txtPtgDocNm"
        Me.txtPtgDocNm.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPtgDocNm.Properties.Appearance.Options.UseFont = True
        Me.txtPtgDocNm.Size = New System.Drawing.Size(108, 18)
        Me.txtPtgDocNm.TabIndex = 500
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl60.Appearance.Options.UseFont = True
        Me.LabelControl60.Location = New System.Drawing.Point(39, 91)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(146, 12)
        Me.LabelControl60.TabIndex = 499
        Me.LabelControl60.Text = "담당자(또는 주치의) 성명 :"
        '
        'LabelControl61
        '
        Me.LabelControl61.ImageOptions.Image = CType(resources.GetObject("LabelControl61.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl61.Location = New System.Drawing.Point(27, 91)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl61.TabIndex = 498
        '
        'txtPtgYoyangNum
        '
        Me.txtPtgYoyangNum.Enabled = False
        Me.txtPtgYoyangNum.Location = New System.Drawing.Point(225, 65)
        Me.txtPtgYoyangNum.Name = "txtPtgYoyangNum"
        Me.txtPtgYoyangNum.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPtgYoyangNum.Properties.Appearance.Options.UseFont = True
        Me.txtPtgYoyangNum.Size = New System.Drawing.Size(108, 18)
        Me.txtPtgYoyangNum.TabIndex = 497
        '
        'LabelControl57
        '
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl57.Appearance.Options.UseFont = True
        Me.LabelControl57.Location = New System.Drawing.Point(39, 68)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(80, 12)
        Me.LabelControl57.TabIndex = 496
        Me.LabelControl57.Text = "신고기관번호 :"
        '
        'LabelControl59
        '
        Me.LabelControl59.ImageOptions.Image = CType(resources.GetObject("LabelControl59.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl59.Location = New System.Drawing.Point(27, 68)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl59.TabIndex = 495
        '
        'SeparatorControl28
        '
        Me.SeparatorControl28.Location = New System.Drawing.Point(19, 70)
        Me.SeparatorControl28.Name = "SeparatorControl28"
        Me.SeparatorControl28.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl28.TabIndex = 477
        '
        'SeparatorControl29
        '
        Me.SeparatorControl29.Location = New System.Drawing.Point(19, 93)
        Me.SeparatorControl29.Name = "SeparatorControl29"
        Me.SeparatorControl29.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl29.TabIndex = 478
        '
        'SeparatorControl31
        '
        Me.SeparatorControl31.Location = New System.Drawing.Point(19, 116)
        Me.SeparatorControl31.Name = "SeparatorControl31"
        Me.SeparatorControl31.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl31.TabIndex = 479
        '
        'SeparatorControl32
        '
        Me.SeparatorControl32.Location = New System.Drawing.Point(19, 140)
        Me.SeparatorControl32.Name = "SeparatorControl32"
        Me.SeparatorControl32.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl32.TabIndex = 480
        '
        'SeparatorControl33
        '
        Me.SeparatorControl33.Location = New System.Drawing.Point(19, 163)
        Me.SeparatorControl33.Name = "SeparatorControl33"
        Me.SeparatorControl33.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl33.TabIndex = 481
        '
        'SeparatorControl34
        '
        Me.SeparatorControl34.Location = New System.Drawing.Point(19, 186)
        Me.SeparatorControl34.Name = "SeparatorControl34"
        Me.SeparatorControl34.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl34.TabIndex = 482
        '
        'SeparatorControl35
        '
        Me.SeparatorControl35.Location = New System.Drawing.Point(19, 209)
        Me.SeparatorControl35.Name = "SeparatorControl35"
        Me.SeparatorControl35.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl35.TabIndex = 483
        '
        'SeparatorControl36
        '
        Me.SeparatorControl36.Location = New System.Drawing.Point(19, 232)
        Me.SeparatorControl36.Name = "SeparatorControl36"
        Me.SeparatorControl36.Size = New System.Drawing.Size(200, 30)
        Me.SeparatorControl36.TabIndex = 484
        '
        'SeparatorControl37
        '
        Me.SeparatorControl37.Location = New System.Drawing.Point(19, 255)
        Me.SeparatorControl37.Name = "SeparatorControl37"
        Me.SeparatorControl37.Size = New System.Drawing.Size(323, 30)
        Me.SeparatorControl37.TabIndex = 485
        '
        'SeparatorControl38
        '
        Me.SeparatorControl38.Location = New System.Drawing.Point(19, 278)
        Me.SeparatorControl38.Name = "SeparatorControl38"
        Me.SeparatorControl38.Size = New System.Drawing.Size(200, 30)
        Me.SeparatorControl38.TabIndex = 486
        '
        'SeparatorControl39
        '
        Me.SeparatorControl39.Location = New System.Drawing.Point(19, 300)
        Me.SeparatorControl39.Name = "SeparatorControl39"
        Me.SeparatorControl39.Size = New System.Drawing.Size(200, 30)
        Me.SeparatorControl39.TabIndex = 487
        '
        'SeparatorControl40
        '
        Me.SeparatorControl40.Location = New System.Drawing.Point(19, 323)
        Me.SeparatorControl40.Name = "SeparatorControl40"
        Me.SeparatorControl40.Size = New System.Drawing.Size(323, 30)
        Me.SeparatorControl40.TabIndex = 488
        '
        'SeparatorControl41
        '
        Me.SeparatorControl41.Location = New System.Drawing.Point(19, 346)
        Me.SeparatorControl41.Name = "SeparatorControl41"
        Me.SeparatorControl41.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl41.TabIndex = 489
        '
        'SeparatorControl42
        '
        Me.SeparatorControl42.Location = New System.Drawing.Point(19, 370)
        Me.SeparatorControl42.Name = "SeparatorControl42"
        Me.SeparatorControl42.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl42.TabIndex = 490
        '
        'SeparatorControl43
        '
        Me.SeparatorControl43.Location = New System.Drawing.Point(19, 394)
        Me.SeparatorControl43.Name = "SeparatorControl43"
        Me.SeparatorControl43.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl43.TabIndex = 491
        '
        'SeparatorControl44
        '
        Me.SeparatorControl44.Location = New System.Drawing.Point(19, 417)
        Me.SeparatorControl44.Name = "SeparatorControl44"
        Me.SeparatorControl44.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl44.TabIndex = 492
        '
        'txtPtgTokenPw
        '
        Me.txtPtgTokenPw.Enabled = False
        Me.txtPtgTokenPw.Location = New System.Drawing.Point(225, 42)
        Me.txtPtgTokenPw.Name = "txtPtgTokenPw"
        Me.txtPtgTokenPw.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPtgTokenPw.Properties.Appearance.Options.UseFont = True
        Me.txtPtgTokenPw.Size = New System.Drawing.Size(447, 18)
        Me.txtPtgTokenPw.TabIndex = 469
        '
        'txtPtgToken
        '
        Me.txtPtgToken.Enabled = False
        Me.txtPtgToken.Location = New System.Drawing.Point(225, 19)
        Me.txtPtgToken.Name = "txtPtgToken"
        Me.txtPtgToken.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPtgToken.Properties.Appearance.Options.UseFont = True
        Me.txtPtgToken.Size = New System.Drawing.Size(447, 18)
        Me.txtPtgToken.TabIndex = 468
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl54.Appearance.Options.UseFont = True
        Me.LabelControl54.Location = New System.Drawing.Point(39, 22)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(44, 12)
        Me.LabelControl54.TabIndex = 461
        Me.LabelControl54.Text = "토큰키 :"
        '
        'LabelControl55
        '
        Me.LabelControl55.ImageOptions.Image = CType(resources.GetObject("LabelControl55.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl55.Location = New System.Drawing.Point(27, 22)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl55.TabIndex = 460
        '
        'LabelControl56
        '
        Me.LabelControl56.ImageOptions.Image = CType(resources.GetObject("LabelControl56.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl56.Location = New System.Drawing.Point(27, 45)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl56.TabIndex = 462
        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl58.Appearance.Options.UseFont = True
        Me.LabelControl58.Location = New System.Drawing.Point(39, 45)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(56, 12)
        Me.LabelControl58.TabIndex = 463
        Me.LabelControl58.Text = "토큰암호 :"
        '
        'SeparatorControl27
        '
        Me.SeparatorControl27.Location = New System.Drawing.Point(19, 47)
        Me.SeparatorControl27.Name = "SeparatorControl27"
        Me.SeparatorControl27.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl27.TabIndex = 474
        '
        'SeparatorControl30
        '
        Me.SeparatorControl30.Location = New System.Drawing.Point(19, 24)
        Me.SeparatorControl30.Name = "SeparatorControl30"
        Me.SeparatorControl30.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl30.TabIndex = 473
        '
        'OccTab
        '
        Me.OccTab.Controls.Add(Me.PanelControl3)
        Me.OccTab.Name = "OccTab"
        Me.OccTab.Size = New System.Drawing.Size(714, 633)
        Me.OccTab.Text = "발생신고"
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.btnNationSearch)
        Me.PanelControl3.Controls.Add(Me.pnlDeath)
        Me.PanelControl3.Controls.Add(Me.btnAddressSearch)
        Me.PanelControl3.Controls.Add(Me.txtDocNm)
        Me.PanelControl3.Controls.Add(Me.txtYoyangNum)
        Me.PanelControl3.Controls.Add(Me.chkInvrN)
        Me.PanelControl3.Controls.Add(Me.chkInvrY)
        Me.PanelControl3.Controls.Add(Me.chkJinGumsaY)
        Me.PanelControl3.Controls.Add(Me.chkJinGumsaN)
        Me.PanelControl3.Controls.Add(Me.dtpBalYmd)
        Me.PanelControl3.Controls.Add(Me.chkDbtN)
        Me.PanelControl3.Controls.Add(Me.chkDbtY)
        Me.PanelControl3.Controls.Add(Me.dtpJinYmd)
        Me.PanelControl3.Controls.Add(Me.chkPtntGubun03)
        Me.PanelControl3.Controls.Add(Me.chkPtntGubun02)
        Me.PanelControl3.Controls.Add(Me.chkPtntGubun01)
        Me.PanelControl3.Controls.Add(Me.txtIcdSign)
        Me.PanelControl3.Controls.Add(Me.txtIcdCode)
        Me.PanelControl3.Controls.Add(Me.chkDeath)
        Me.PanelControl3.Controls.Add(Me.chkLive)
        Me.PanelControl3.Controls.Add(Me.chkInDstN)
        Me.PanelControl3.Controls.Add(Me.chkInDstY)
        Me.PanelControl3.Controls.Add(Me.txtAddress)
        Me.PanelControl3.Controls.Add(Me.txtPost)
        Me.PanelControl3.Controls.Add(Me.txtAge)
        Me.PanelControl3.Controls.Add(Me.chkSexF)
        Me.PanelControl3.Controls.Add(Me.chkSexM)
        Me.PanelControl3.Controls.Add(Me.txtPassPort)
        Me.PanelControl3.Controls.Add(Me.txtRrNo)
        Me.PanelControl3.Controls.Add(Me.chkRrnoN)
        Me.PanelControl3.Controls.Add(Me.chkRrnoY)
        Me.PanelControl3.Controls.Add(Me.txtNationCode)
        Me.PanelControl3.Controls.Add(Me.chkFrgnN)
        Me.PanelControl3.Controls.Add(Me.chkFrgnY)
        Me.PanelControl3.Controls.Add(Me.txtPhone03)
        Me.PanelControl3.Controls.Add(Me.txtPhone02)
        Me.PanelControl3.Controls.Add(Me.txtPhone01)
        Me.PanelControl3.Controls.Add(Me.chkUnknownN)
        Me.PanelControl3.Controls.Add(Me.chkUnknownY)
        Me.PanelControl3.Controls.Add(Me.txtPtntName)
        Me.PanelControl3.Controls.Add(Me.txtTokenPw)
        Me.PanelControl3.Controls.Add(Me.txtToken)
        Me.PanelControl3.Controls.Add(Me.LabelControl37)
        Me.PanelControl3.Controls.Add(Me.LabelControl38)
        Me.PanelControl3.Controls.Add(Me.LabelControl39)
        Me.PanelControl3.Controls.Add(Me.LabelControl40)
        Me.PanelControl3.Controls.Add(Me.LabelControl41)
        Me.PanelControl3.Controls.Add(Me.LabelControl42)
        Me.PanelControl3.Controls.Add(Me.LabelControl43)
        Me.PanelControl3.Controls.Add(Me.LabelControl44)
        Me.PanelControl3.Controls.Add(Me.LabelControl45)
        Me.PanelControl3.Controls.Add(Me.LabelControl46)
        Me.PanelControl3.Controls.Add(Me.LabelControl47)
        Me.PanelControl3.Controls.Add(Me.LabelControl48)
        Me.PanelControl3.Controls.Add(Me.LabelControl49)
        Me.PanelControl3.Controls.Add(Me.LabelControl50)
        Me.PanelControl3.Controls.Add(Me.LabelControl51)
        Me.PanelControl3.Controls.Add(Me.LabelControl52)
        Me.PanelControl3.Controls.Add(Me.LabelControl21)
        Me.PanelControl3.Controls.Add(Me.LabelControl22)
        Me.PanelControl3.Controls.Add(Me.LabelControl23)
        Me.PanelControl3.Controls.Add(Me.LabelControl24)
        Me.PanelControl3.Controls.Add(Me.LabelControl25)
        Me.PanelControl3.Controls.Add(Me.LabelControl26)
        Me.PanelControl3.Controls.Add(Me.LabelControl27)
        Me.PanelControl3.Controls.Add(Me.LabelControl28)
        Me.PanelControl3.Controls.Add(Me.LabelControl29)
        Me.PanelControl3.Controls.Add(Me.LabelControl30)
        Me.PanelControl3.Controls.Add(Me.LabelControl31)
        Me.PanelControl3.Controls.Add(Me.LabelControl32)
        Me.PanelControl3.Controls.Add(Me.LabelControl33)
        Me.PanelControl3.Controls.Add(Me.LabelControl34)
        Me.PanelControl3.Controls.Add(Me.LabelControl35)
        Me.PanelControl3.Controls.Add(Me.LabelControl36)
        Me.PanelControl3.Controls.Add(Me.LabelControl11)
        Me.PanelControl3.Controls.Add(Me.LabelControl12)
        Me.PanelControl3.Controls.Add(Me.LabelControl13)
        Me.PanelControl3.Controls.Add(Me.LabelControl14)
        Me.PanelControl3.Controls.Add(Me.LabelControl15)
        Me.PanelControl3.Controls.Add(Me.LabelControl16)
        Me.PanelControl3.Controls.Add(Me.LabelControl17)
        Me.PanelControl3.Controls.Add(Me.LabelControl18)
        Me.PanelControl3.Controls.Add(Me.LabelControl19)
        Me.PanelControl3.Controls.Add(Me.LabelControl20)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.LabelControl9)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.LabelControl10)
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Controls.Add(Me.LabelControl7)
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.LabelControl6)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl2)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl3)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl4)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl5)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl6)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl7)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl8)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl9)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl10)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl11)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl12)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl13)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl14)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl15)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl17)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl18)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl19)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl20)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl21)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl22)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl23)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl24)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl25)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl16)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl26)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(714, 633)
        Me.PanelControl3.TabIndex = 0
        '
        'btnNationSearch
        '
        Me.btnNationSearch.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnNationSearch.Appearance.Options.UseFont = True
        Me.btnNationSearch.Enabled = False
        Me.btnNationSearch.ImageOptions.Image = CType(resources.GetObject("btnNationSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNationSearch.Location = New System.Drawing.Point(268, 156)
        Me.btnNationSearch.Name = "btnNationSearch"
        Me.btnNationSearch.Size = New System.Drawing.Size(75, 18)
        Me.btnNationSearch.TabIndex = 484
        Me.btnNationSearch.Text = "국가검색"
        '
        'pnlDeath
        '
        Me.pnlDeath.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlDeath.Appearance.Options.UseBackColor = True
        Me.pnlDeath.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.pnlDeath.Controls.Add(Me.txtCauseDeath)
        Me.pnlDeath.Controls.Add(Me.dtpDeathYmd)
        Me.pnlDeath.Controls.Add(Me.LabelControl93)
        Me.pnlDeath.Controls.Add(Me.LabelControl92)
        Me.pnlDeath.Location = New System.Drawing.Point(412, 336)
        Me.pnlDeath.Name = "pnlDeath"
        Me.pnlDeath.Size = New System.Drawing.Size(285, 71)
        Me.pnlDeath.TabIndex = 483
        Me.pnlDeath.Visible = False
        '
        'txtCauseDeath
        '
        Me.txtCauseDeath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCauseDeath.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCauseDeath.Location = New System.Drawing.Point(68, 4)
        Me.txtCauseDeath.Name = "txtCauseDeath"
        Me.txtCauseDeath.Size = New System.Drawing.Size(212, 39)
        Me.txtCauseDeath.TabIndex = 131
        Me.txtCauseDeath.Text = ""
        '
        'dtpDeathYmd
        '
        '
        '
        '
        Me.dtpDeathYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpDeathYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpDeathYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpDeathYmd.ButtonDropDown.Visible = True
        Me.dtpDeathYmd.IsPopupCalendarOpen = False
        Me.dtpDeathYmd.Location = New System.Drawing.Point(68, 47)
        '
        '
        '
        Me.dtpDeathYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpDeathYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpDeathYmd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtpDeathYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpDeathYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpDeathYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpDeathYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpDeathYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dtpDeathYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpDeathYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtpDeathYmd.MonthCalendar.DisplayMonth = New Date(2018, 10, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpDeathYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground
        Me.dtpDeathYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpDeathYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground2
        Me.dtpDeathYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpDeathYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtpDeathYmd.Name = "dtpDeathYmd"
        Me.dtpDeathYmd.Size = New System.Drawing.Size(125, 22)
        Me.dtpDeathYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpDeathYmd.TabIndex = 130
        '
        'LabelControl93
        '
        Me.LabelControl93.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl93.Appearance.Options.UseFont = True
        Me.LabelControl93.Location = New System.Drawing.Point(20, 50)
        Me.LabelControl93.Name = "LabelControl93"
        Me.LabelControl93.Size = New System.Drawing.Size(44, 12)
        Me.LabelControl93.TabIndex = 36
        Me.LabelControl93.Text = "사망일 :"
        '
        'LabelControl92
        '
        Me.LabelControl92.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl92.Appearance.Options.UseFont = True
        Me.LabelControl92.Location = New System.Drawing.Point(8, 7)
        Me.LabelControl92.Name = "LabelControl92"
        Me.LabelControl92.Size = New System.Drawing.Size(56, 12)
        Me.LabelControl92.TabIndex = 34
        Me.LabelControl92.Text = "직접사인 :"
        '
        'btnAddressSearch
        '
        Me.btnAddressSearch.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btnAddressSearch.Appearance.Options.UseFont = True
        Me.btnAddressSearch.ImageOptions.Image = CType(resources.GetObject("btnAddressSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAddressSearch.Location = New System.Drawing.Point(293, 294)
        Me.btnAddressSearch.Name = "btnAddressSearch"
        Me.btnAddressSearch.Size = New System.Drawing.Size(75, 18)
        Me.btnAddressSearch.TabIndex = 482
        Me.btnAddressSearch.Text = "주소검색"
        '
        'txtDocNm
        '
        Me.txtDocNm.Location = New System.Drawing.Point(223, 595)
        Me.txtDocNm.Name = "txtDocNm"
        Me.txtDocNm.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtDocNm.Properties.Appearance.Options.UseFont = True
        Me.txtDocNm.Size = New System.Drawing.Size(108, 18)
        Me.txtDocNm.TabIndex = 138
        '
        'txtYoyangNum
        '
        Me.txtYoyangNum.Enabled = False
        Me.txtYoyangNum.Location = New System.Drawing.Point(223, 571)
        Me.txtYoyangNum.Name = "txtYoyangNum"
        Me.txtYoyangNum.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtYoyangNum.Properties.Appearance.Options.UseFont = True
        Me.txtYoyangNum.Size = New System.Drawing.Size(108, 18)
        Me.txtYoyangNum.TabIndex = 137
        '
        'chkInvrN
        '
        Me.chkInvrN.Location = New System.Drawing.Point(334, 546)
        Me.chkInvrN.Name = "chkInvrN"
        Me.chkInvrN.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkInvrN.Properties.Appearance.Options.UseFont = True
        Me.chkInvrN.Properties.Caption = "N"
        Me.chkInvrN.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkInvrN.Properties.RadioGroupIndex = 10
        Me.chkInvrN.Size = New System.Drawing.Size(79, 20)
        Me.chkInvrN.TabIndex = 136
        Me.chkInvrN.TabStop = False
        '
        'chkInvrY
        '
        Me.chkInvrY.Location = New System.Drawing.Point(223, 546)
        Me.chkInvrY.Name = "chkInvrY"
        Me.chkInvrY.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkInvrY.Properties.Appearance.Options.UseFont = True
        Me.chkInvrY.Properties.Caption = "Y"
        Me.chkInvrY.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkInvrY.Properties.RadioGroupIndex = 10
        Me.chkInvrY.Size = New System.Drawing.Size(108, 20)
        Me.chkInvrY.TabIndex = 135
        Me.chkInvrY.TabStop = False
        '
        'chkJinGumsaY
        '
        Me.chkJinGumsaY.Location = New System.Drawing.Point(334, 523)
        Me.chkJinGumsaY.Name = "chkJinGumsaY"
        Me.chkJinGumsaY.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkJinGumsaY.Properties.Appearance.Options.UseFont = True
        Me.chkJinGumsaY.Properties.Caption = "실시"
        Me.chkJinGumsaY.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkJinGumsaY.Properties.RadioGroupIndex = 9
        Me.chkJinGumsaY.Size = New System.Drawing.Size(79, 20)
        Me.chkJinGumsaY.TabIndex = 134
        Me.chkJinGumsaY.TabStop = False
        '
        'chkJinGumsaN
        '
        Me.chkJinGumsaN.Location = New System.Drawing.Point(223, 523)
        Me.chkJinGumsaN.Name = "chkJinGumsaN"
        Me.chkJinGumsaN.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkJinGumsaN.Properties.Appearance.Options.UseFont = True
        Me.chkJinGumsaN.Properties.Caption = "미실시"
        Me.chkJinGumsaN.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkJinGumsaN.Properties.RadioGroupIndex = 9
        Me.chkJinGumsaN.Size = New System.Drawing.Size(108, 20)
        Me.chkJinGumsaN.TabIndex = 133
        Me.chkJinGumsaN.TabStop = False
        '
        'dtpBalYmd
        '
        '
        '
        '
        Me.dtpBalYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpBalYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpBalYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpBalYmd.ButtonDropDown.Visible = True
        Me.dtpBalYmd.IsPopupCalendarOpen = False
        Me.dtpBalYmd.Location = New System.Drawing.Point(223, 500)
        '
        '
        '
        Me.dtpBalYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpBalYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpBalYmd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtpBalYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpBalYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpBalYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpBalYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpBalYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dtpBalYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpBalYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtpBalYmd.MonthCalendar.DisplayMonth = New Date(2018, 10, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpBalYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground
        Me.dtpBalYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpBalYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground2
        Me.dtpBalYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpBalYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtpBalYmd.Name = "dtpBalYmd"
        Me.dtpBalYmd.Size = New System.Drawing.Size(125, 22)
        Me.dtpBalYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpBalYmd.TabIndex = 132
        '
        'chkDbtN
        '
        Me.chkDbtN.Location = New System.Drawing.Point(334, 478)
        Me.chkDbtN.Name = "chkDbtN"
        Me.chkDbtN.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkDbtN.Properties.Appearance.Options.UseFont = True
        Me.chkDbtN.Properties.Caption = "없음"
        Me.chkDbtN.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkDbtN.Properties.RadioGroupIndex = 8
        Me.chkDbtN.Size = New System.Drawing.Size(79, 20)
        Me.chkDbtN.TabIndex = 131
        Me.chkDbtN.TabStop = False
        '
        'chkDbtY
        '
        Me.chkDbtY.Location = New System.Drawing.Point(223, 478)
        Me.chkDbtY.Name = "chkDbtY"
        Me.chkDbtY.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkDbtY.Properties.Appearance.Options.UseFont = True
        Me.chkDbtY.Properties.Caption = "있음"
        Me.chkDbtY.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkDbtY.Properties.RadioGroupIndex = 8
        Me.chkDbtY.Size = New System.Drawing.Size(108, 20)
        Me.chkDbtY.TabIndex = 130
        Me.chkDbtY.TabStop = False
        '
        'dtpJinYmd
        '
        '
        '
        '
        Me.dtpJinYmd.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpJinYmd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpJinYmd.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpJinYmd.ButtonDropDown.Visible = True
        Me.dtpJinYmd.IsPopupCalendarOpen = False
        Me.dtpJinYmd.Location = New System.Drawing.Point(223, 454)
        '
        '
        '
        Me.dtpJinYmd.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpJinYmd.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpJinYmd.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtpJinYmd.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpJinYmd.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpJinYmd.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpJinYmd.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpJinYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.dtpJinYmd.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpJinYmd.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtpJinYmd.MonthCalendar.DisplayMonth = New Date(2018, 10, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpJinYmd.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground
        Me.dtpJinYmd.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpJinYmd.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBackground2
        Me.dtpJinYmd.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpJinYmd.MonthCalendar.TodayButtonVisible = True
        Me.dtpJinYmd.Name = "dtpJinYmd"
        Me.dtpJinYmd.Size = New System.Drawing.Size(125, 22)
        Me.dtpJinYmd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpJinYmd.TabIndex = 129
        '
        'chkPtntGubun03
        '
        Me.chkPtntGubun03.Location = New System.Drawing.Point(446, 432)
        Me.chkPtntGubun03.Name = "chkPtntGubun03"
        Me.chkPtntGubun03.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkPtntGubun03.Properties.Appearance.Options.UseFont = True
        Me.chkPtntGubun03.Properties.Caption = "병원체보유자"
        Me.chkPtntGubun03.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkPtntGubun03.Properties.RadioGroupIndex = 7
        Me.chkPtntGubun03.Size = New System.Drawing.Size(99, 20)
        Me.chkPtntGubun03.TabIndex = 128
        Me.chkPtntGubun03.TabStop = False
        '
        'chkPtntGubun02
        '
        Me.chkPtntGubun02.Location = New System.Drawing.Point(334, 432)
        Me.chkPtntGubun02.Name = "chkPtntGubun02"
        Me.chkPtntGubun02.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkPtntGubun02.Properties.Appearance.Options.UseFont = True
        Me.chkPtntGubun02.Properties.Caption = "의사환자"
        Me.chkPtntGubun02.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkPtntGubun02.Properties.RadioGroupIndex = 7
        Me.chkPtntGubun02.Size = New System.Drawing.Size(79, 20)
        Me.chkPtntGubun02.TabIndex = 127
        Me.chkPtntGubun02.TabStop = False
        '
        'chkPtntGubun01
        '
        Me.chkPtntGubun01.Location = New System.Drawing.Point(223, 432)
        Me.chkPtntGubun01.Name = "chkPtntGubun01"
        Me.chkPtntGubun01.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkPtntGubun01.Properties.Appearance.Options.UseFont = True
        Me.chkPtntGubun01.Properties.Caption = "환자"
        Me.chkPtntGubun01.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkPtntGubun01.Properties.RadioGroupIndex = 7
        Me.chkPtntGubun01.Size = New System.Drawing.Size(108, 20)
        Me.chkPtntGubun01.TabIndex = 126
        Me.chkPtntGubun01.TabStop = False
        '
        'txtIcdSign
        '
        Me.txtIcdSign.Location = New System.Drawing.Point(223, 409)
        Me.txtIcdSign.Name = "txtIcdSign"
        Me.txtIcdSign.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtIcdSign.Properties.Appearance.Options.UseFont = True
        Me.txtIcdSign.Size = New System.Drawing.Size(447, 18)
        Me.txtIcdSign.TabIndex = 125
        '
        'txtIcdCode
        '
        Me.txtIcdCode.Enabled = False
        Me.txtIcdCode.Location = New System.Drawing.Point(223, 386)
        Me.txtIcdCode.Name = "txtIcdCode"
        Me.txtIcdCode.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtIcdCode.Properties.Appearance.Options.UseFont = True
        Me.txtIcdCode.Size = New System.Drawing.Size(108, 18)
        Me.txtIcdCode.TabIndex = 124
        '
        'chkDeath
        '
        Me.chkDeath.Location = New System.Drawing.Point(334, 362)
        Me.chkDeath.Name = "chkDeath"
        Me.chkDeath.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkDeath.Properties.Appearance.Options.UseFont = True
        Me.chkDeath.Properties.Caption = "사망"
        Me.chkDeath.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkDeath.Properties.RadioGroupIndex = 6
        Me.chkDeath.Size = New System.Drawing.Size(54, 20)
        Me.chkDeath.TabIndex = 123
        Me.chkDeath.TabStop = False
        '
        'chkLive
        '
        Me.chkLive.Location = New System.Drawing.Point(223, 362)
        Me.chkLive.Name = "chkLive"
        Me.chkLive.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkLive.Properties.Appearance.Options.UseFont = True
        Me.chkLive.Properties.Caption = "생존"
        Me.chkLive.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkLive.Properties.RadioGroupIndex = 6
        Me.chkLive.Size = New System.Drawing.Size(108, 20)
        Me.chkLive.TabIndex = 122
        Me.chkLive.TabStop = False
        '
        'chkInDstN
        '
        Me.chkInDstN.Location = New System.Drawing.Point(334, 338)
        Me.chkInDstN.Name = "chkInDstN"
        Me.chkInDstN.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkInDstN.Properties.Appearance.Options.UseFont = True
        Me.chkInDstN.Properties.Caption = "N (아님)"
        Me.chkInDstN.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkInDstN.Properties.RadioGroupIndex = 5
        Me.chkInDstN.Size = New System.Drawing.Size(79, 20)
        Me.chkInDstN.TabIndex = 121
        Me.chkInDstN.TabStop = False
        '
        'chkInDstY
        '
        Me.chkInDstY.Location = New System.Drawing.Point(223, 338)
        Me.chkInDstY.Name = "chkInDstY"
        Me.chkInDstY.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkInDstY.Properties.Appearance.Options.UseFont = True
        Me.chkInDstY.Properties.Caption = "Y (거주지불명)"
        Me.chkInDstY.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkInDstY.Properties.RadioGroupIndex = 5
        Me.chkInDstY.Size = New System.Drawing.Size(108, 20)
        Me.chkInDstY.TabIndex = 120
        Me.chkInDstY.TabStop = False
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(223, 316)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAddress.Properties.Appearance.Options.UseFont = True
        Me.txtAddress.Size = New System.Drawing.Size(447, 18)
        Me.txtAddress.TabIndex = 119
        '
        'txtPost
        '
        Me.txtPost.Location = New System.Drawing.Point(223, 294)
        Me.txtPost.Name = "txtPost"
        Me.txtPost.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPost.Properties.Appearance.Options.UseFont = True
        Me.txtPost.Size = New System.Drawing.Size(65, 18)
        Me.txtPost.TabIndex = 118
        '
        'txtAge
        '
        Me.txtAge.Location = New System.Drawing.Point(223, 271)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtAge.Properties.Appearance.Options.UseFont = True
        Me.txtAge.Size = New System.Drawing.Size(40, 18)
        Me.txtAge.TabIndex = 117
        '
        'chkSexF
        '
        Me.chkSexF.Location = New System.Drawing.Point(334, 248)
        Me.chkSexF.Name = "chkSexF"
        Me.chkSexF.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkSexF.Properties.Appearance.Options.UseFont = True
        Me.chkSexF.Properties.Caption = "여성"
        Me.chkSexF.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkSexF.Properties.RadioGroupIndex = 4
        Me.chkSexF.Size = New System.Drawing.Size(79, 20)
        Me.chkSexF.TabIndex = 116
        Me.chkSexF.TabStop = False
        '
        'chkSexM
        '
        Me.chkSexM.Location = New System.Drawing.Point(223, 248)
        Me.chkSexM.Name = "chkSexM"
        Me.chkSexM.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkSexM.Properties.Appearance.Options.UseFont = True
        Me.chkSexM.Properties.Caption = "남성"
        Me.chkSexM.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkSexM.Properties.RadioGroupIndex = 4
        Me.chkSexM.Size = New System.Drawing.Size(95, 20)
        Me.chkSexM.TabIndex = 115
        Me.chkSexM.TabStop = False
        '
        'txtPassPort
        '
        Me.txtPassPort.Location = New System.Drawing.Point(223, 225)
        Me.txtPassPort.Name = "txtPassPort"
        Me.txtPassPort.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPassPort.Properties.Appearance.Options.UseFont = True
        Me.txtPassPort.Size = New System.Drawing.Size(165, 18)
        Me.txtPassPort.TabIndex = 114
        '
        'txtRrNo
        '
        Me.txtRrNo.Enabled = False
        Me.txtRrNo.Location = New System.Drawing.Point(223, 202)
        Me.txtRrNo.Name = "txtRrNo"
        Me.txtRrNo.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtRrNo.Properties.Appearance.Options.UseFont = True
        Me.txtRrNo.Size = New System.Drawing.Size(165, 18)
        Me.txtRrNo.TabIndex = 113
        '
        'chkRrnoN
        '
        Me.chkRrnoN.Location = New System.Drawing.Point(334, 179)
        Me.chkRrnoN.Name = "chkRrnoN"
        Me.chkRrnoN.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkRrnoN.Properties.Appearance.Options.UseFont = True
        Me.chkRrnoN.Properties.Caption = "N (여권번호만 있는 경우)"
        Me.chkRrnoN.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkRrnoN.Properties.RadioGroupIndex = 3
        Me.chkRrnoN.Size = New System.Drawing.Size(164, 20)
        Me.chkRrnoN.TabIndex = 112
        Me.chkRrnoN.TabStop = False
        '
        'chkRrnoY
        '
        Me.chkRrnoY.Location = New System.Drawing.Point(223, 179)
        Me.chkRrnoY.Name = "chkRrnoY"
        Me.chkRrnoY.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkRrnoY.Properties.Appearance.Options.UseFont = True
        Me.chkRrnoY.Properties.Caption = "Y (존재함)"
        Me.chkRrnoY.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkRrnoY.Properties.RadioGroupIndex = 3
        Me.chkRrnoY.Size = New System.Drawing.Size(95, 20)
        Me.chkRrnoY.TabIndex = 111
        Me.chkRrnoY.TabStop = False
        '
        'txtNationCode
        '
        Me.txtNationCode.Location = New System.Drawing.Point(223, 156)
        Me.txtNationCode.Name = "txtNationCode"
        Me.txtNationCode.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtNationCode.Properties.Appearance.Options.UseFont = True
        Me.txtNationCode.Size = New System.Drawing.Size(40, 18)
        Me.txtNationCode.TabIndex = 110
        '
        'chkFrgnN
        '
        Me.chkFrgnN.Enabled = False
        Me.chkFrgnN.Location = New System.Drawing.Point(334, 133)
        Me.chkFrgnN.Name = "chkFrgnN"
        Me.chkFrgnN.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkFrgnN.Properties.Appearance.Options.UseFont = True
        Me.chkFrgnN.Properties.Caption = "N (내국인)"
        Me.chkFrgnN.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkFrgnN.Properties.RadioGroupIndex = 2
        Me.chkFrgnN.Size = New System.Drawing.Size(95, 20)
        Me.chkFrgnN.TabIndex = 109
        Me.chkFrgnN.TabStop = False
        '
        'chkFrgnY
        '
        Me.chkFrgnY.Enabled = False
        Me.chkFrgnY.Location = New System.Drawing.Point(223, 133)
        Me.chkFrgnY.Name = "chkFrgnY"
        Me.chkFrgnY.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkFrgnY.Properties.Appearance.Options.UseFont = True
        Me.chkFrgnY.Properties.Caption = "Y (외국인)"
        Me.chkFrgnY.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkFrgnY.Properties.RadioGroupIndex = 2
        Me.chkFrgnY.Size = New System.Drawing.Size(95, 20)
        Me.chkFrgnY.TabIndex = 108
        Me.chkFrgnY.TabStop = False
        '
        'txtPhone03
        '
        Me.txtPhone03.Location = New System.Drawing.Point(316, 111)
        Me.txtPhone03.Name = "txtPhone03"
        Me.txtPhone03.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPhone03.Properties.Appearance.Options.UseFont = True
        Me.txtPhone03.Size = New System.Drawing.Size(40, 18)
        Me.txtPhone03.TabIndex = 107
        '
        'txtPhone02
        '
        Me.txtPhone02.EditValue = ""
        Me.txtPhone02.Location = New System.Drawing.Point(270, 111)
        Me.txtPhone02.Name = "txtPhone02"
        Me.txtPhone02.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPhone02.Properties.Appearance.Options.UseFont = True
        Me.txtPhone02.Size = New System.Drawing.Size(40, 18)
        Me.txtPhone02.TabIndex = 106
        '
        'txtPhone01
        '
        Me.txtPhone01.Location = New System.Drawing.Point(224, 111)
        Me.txtPhone01.Name = "txtPhone01"
        Me.txtPhone01.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPhone01.Properties.Appearance.Options.UseFont = True
        Me.txtPhone01.Size = New System.Drawing.Size(40, 18)
        Me.txtPhone01.TabIndex = 105
        '
        'chkUnknownN
        '
        Me.chkUnknownN.Enabled = False
        Me.chkUnknownN.Location = New System.Drawing.Point(335, 87)
        Me.chkUnknownN.Name = "chkUnknownN"
        Me.chkUnknownN.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUnknownN.Properties.Appearance.Options.UseFont = True
        Me.chkUnknownN.Properties.Caption = "N (아님)"
        Me.chkUnknownN.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkUnknownN.Properties.RadioGroupIndex = 1
        Me.chkUnknownN.Size = New System.Drawing.Size(95, 20)
        Me.chkUnknownN.TabIndex = 104
        Me.chkUnknownN.TabStop = False
        '
        'chkUnknownY
        '
        Me.chkUnknownY.Enabled = False
        Me.chkUnknownY.Location = New System.Drawing.Point(224, 87)
        Me.chkUnknownY.Name = "chkUnknownY"
        Me.chkUnknownY.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.chkUnknownY.Properties.Appearance.Options.UseFont = True
        Me.chkUnknownY.Properties.Caption = "Y (신원미상)"
        Me.chkUnknownY.Properties.CheckBoxOptions.Style = DevExpress.XtraEditors.Controls.CheckBoxStyle.SvgRadio2
        Me.chkUnknownY.Properties.RadioGroupIndex = 1
        Me.chkUnknownY.Size = New System.Drawing.Size(95, 20)
        Me.chkUnknownY.TabIndex = 103
        Me.chkUnknownY.TabStop = False
        '
        'txtPtntName
        '
        Me.txtPtntName.Enabled = False
        Me.txtPtntName.Location = New System.Drawing.Point(225, 65)
        Me.txtPtntName.Name = "txtPtntName"
        Me.txtPtntName.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtPtntName.Properties.Appearance.Options.UseFont = True
        Me.txtPtntName.Size = New System.Drawing.Size(165, 18)
        Me.txtPtntName.TabIndex = 102
        '
        'txtTokenPw
        '
        Me.txtTokenPw.Enabled = False
        Me.txtTokenPw.Location = New System.Drawing.Point(225, 42)
        Me.txtTokenPw.Name = "txtTokenPw"
        Me.txtTokenPw.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtTokenPw.Properties.Appearance.Options.UseFont = True
        Me.txtTokenPw.Size = New System.Drawing.Size(447, 18)
        Me.txtTokenPw.TabIndex = 101
        '
        'txtToken
        '
        Me.txtToken.Enabled = False
        Me.txtToken.Location = New System.Drawing.Point(225, 19)
        Me.txtToken.Name = "txtToken"
        Me.txtToken.Properties.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtToken.Properties.Appearance.Options.UseFont = True
        Me.txtToken.Size = New System.Drawing.Size(447, 18)
        Me.txtToken.TabIndex = 100
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Location = New System.Drawing.Point(39, 505)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(44, 12)
        Me.LabelControl37.TabIndex = 43
        Me.LabelControl37.Text = "발병일 :"
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Location = New System.Drawing.Point(39, 597)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(88, 12)
        Me.LabelControl38.TabIndex = 51
        Me.LabelControl38.Text = "진단 의사 성명 :"
        '
        'LabelControl39
        '
        Me.LabelControl39.ImageOptions.Image = CType(resources.GetObject("LabelControl39.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl39.Location = New System.Drawing.Point(27, 505)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl39.TabIndex = 42
        '
        'LabelControl40
        '
        Me.LabelControl40.ImageOptions.Image = CType(resources.GetObject("LabelControl40.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl40.Location = New System.Drawing.Point(27, 597)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl40.TabIndex = 50
        '
        'LabelControl41
        '
        Me.LabelControl41.ImageOptions.Image = CType(resources.GetObject("LabelControl41.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl41.Location = New System.Drawing.Point(27, 528)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl41.TabIndex = 44
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Location = New System.Drawing.Point(39, 574)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(80, 12)
        Me.LabelControl42.TabIndex = 49
        Me.LabelControl42.Text = "신고기관번호 :"
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Location = New System.Drawing.Point(39, 528)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(84, 12)
        Me.LabelControl43.TabIndex = 45
        Me.LabelControl43.Text = "진단검사 여부 :"
        '
        'LabelControl44
        '
        Me.LabelControl44.ImageOptions.Image = CType(resources.GetObject("LabelControl44.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl44.Location = New System.Drawing.Point(27, 574)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl44.TabIndex = 48
        '
        'LabelControl45
        '
        Me.LabelControl45.ImageOptions.Image = CType(resources.GetObject("LabelControl45.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl45.Location = New System.Drawing.Point(27, 551)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl45.TabIndex = 46
        '
        'LabelControl46
        '
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl46.Appearance.Options.UseFont = True
        Me.LabelControl46.Location = New System.Drawing.Point(39, 551)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(100, 12)
        Me.LabelControl46.TabIndex = 47
        Me.LabelControl46.Text = "검사 거부자 여부 :"
        '
        'LabelControl47
        '
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.Location = New System.Drawing.Point(39, 482)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(84, 12)
        Me.LabelControl47.TabIndex = 41
        Me.LabelControl47.Text = "의심증상 여부 :"
        '
        'LabelControl48
        '
        Me.LabelControl48.ImageOptions.Image = CType(resources.GetObject("LabelControl48.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl48.Location = New System.Drawing.Point(27, 482)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl48.TabIndex = 40
        '
        'LabelControl49
        '
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Location = New System.Drawing.Point(39, 459)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(44, 12)
        Me.LabelControl49.TabIndex = 39
        Me.LabelControl49.Text = "진단일 :"
        '
        'LabelControl50
        '
        Me.LabelControl50.ImageOptions.Image = CType(resources.GetObject("LabelControl50.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl50.Location = New System.Drawing.Point(27, 459)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl50.TabIndex = 38
        '
        'LabelControl51
        '
        Me.LabelControl51.ImageOptions.Image = CType(resources.GetObject("LabelControl51.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl51.Location = New System.Drawing.Point(27, 436)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl51.TabIndex = 36
        '
        'LabelControl52
        '
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl52.Appearance.Options.UseFont = True
        Me.LabelControl52.Location = New System.Drawing.Point(39, 436)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(88, 12)
        Me.LabelControl52.TabIndex = 37
        Me.LabelControl52.Text = "환자 분류 코드 :"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(39, 321)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(80, 12)
        Me.LabelControl21.TabIndex = 27
        Me.LabelControl21.Text = "주민등록주소 :"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Location = New System.Drawing.Point(39, 413)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(76, 12)
        Me.LabelControl22.TabIndex = 35
        Me.LabelControl22.Text = "증상 및 증후 :"
        '
        'LabelControl23
        '
        Me.LabelControl23.ImageOptions.Image = CType(resources.GetObject("LabelControl23.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl23.Location = New System.Drawing.Point(27, 321)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl23.TabIndex = 26
        '
        'LabelControl24
        '
        Me.LabelControl24.ImageOptions.Image = CType(resources.GetObject("LabelControl24.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl24.Location = New System.Drawing.Point(27, 413)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl24.TabIndex = 34
        '
        'LabelControl25
        '
        Me.LabelControl25.ImageOptions.Image = CType(resources.GetObject("LabelControl25.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl25.Location = New System.Drawing.Point(27, 344)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl25.TabIndex = 28
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(39, 390)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(72, 12)
        Me.LabelControl26.TabIndex = 33
        Me.LabelControl26.Text = "감염병 코드 :"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(39, 344)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(100, 12)
        Me.LabelControl27.TabIndex = 29
        Me.LabelControl27.Text = "거주지 불명 여부 :"
        '
        'LabelControl28
        '
        Me.LabelControl28.ImageOptions.Image = CType(resources.GetObject("LabelControl28.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl28.Location = New System.Drawing.Point(27, 390)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl28.TabIndex = 32
        '
        'LabelControl29
        '
        Me.LabelControl29.ImageOptions.Image = CType(resources.GetObject("LabelControl29.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl29.Location = New System.Drawing.Point(27, 367)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl29.TabIndex = 30
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Location = New System.Drawing.Point(39, 367)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(148, 12)
        Me.LabelControl30.TabIndex = 31
        Me.LabelControl30.Text = "감염병환자등의 상태 코드 :"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Location = New System.Drawing.Point(39, 298)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(132, 12)
        Me.LabelControl31.TabIndex = 25
        Me.LabelControl31.Text = "주민등록주소 우편번호 :"
        '
        'LabelControl32
        '
        Me.LabelControl32.ImageOptions.Image = CType(resources.GetObject("LabelControl32.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl32.Location = New System.Drawing.Point(27, 298)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl32.TabIndex = 24
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Location = New System.Drawing.Point(39, 275)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(56, 12)
        Me.LabelControl33.TabIndex = 23
        Me.LabelControl33.Text = "환자연령 :"
        '
        'LabelControl34
        '
        Me.LabelControl34.ImageOptions.Image = CType(resources.GetObject("LabelControl34.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl34.Location = New System.Drawing.Point(27, 275)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl34.TabIndex = 22
        '
        'LabelControl35
        '
        Me.LabelControl35.ImageOptions.Image = CType(resources.GetObject("LabelControl35.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl35.Location = New System.Drawing.Point(27, 252)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl35.TabIndex = 20
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Location = New System.Drawing.Point(39, 252)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(56, 12)
        Me.LabelControl36.TabIndex = 21
        Me.LabelControl36.Text = "성별코드 :"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(39, 137)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(100, 12)
        Me.LabelControl11.TabIndex = 11
        Me.LabelControl11.Text = "환자 외국인 여부 :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(39, 229)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(56, 12)
        Me.LabelControl12.TabIndex = 19
        Me.LabelControl12.Text = "여권번호 :"
        '
        'LabelControl13
        '
        Me.LabelControl13.ImageOptions.Image = CType(resources.GetObject("LabelControl13.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl13.Location = New System.Drawing.Point(27, 137)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl13.TabIndex = 10
        '
        'LabelControl14
        '
        Me.LabelControl14.ImageOptions.Image = CType(resources.GetObject("LabelControl14.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl14.Location = New System.Drawing.Point(27, 229)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl14.TabIndex = 18
        '
        'LabelControl15
        '
        Me.LabelControl15.ImageOptions.Image = CType(resources.GetObject("LabelControl15.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl15.Location = New System.Drawing.Point(27, 160)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl15.TabIndex = 12
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(39, 206)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(130, 12)
        Me.LabelControl16.TabIndex = 17
        Me.LabelControl16.Text = "주민(외국인) 등록번호 :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(39, 160)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(72, 12)
        Me.LabelControl17.TabIndex = 13
        Me.LabelControl17.Text = "국가명 코드 :"
        '
        'LabelControl18
        '
        Me.LabelControl18.ImageOptions.Image = CType(resources.GetObject("LabelControl18.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl18.Location = New System.Drawing.Point(27, 206)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl18.TabIndex = 16
        '
        'LabelControl19
        '
        Me.LabelControl19.ImageOptions.Image = CType(resources.GetObject("LabelControl19.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl19.Location = New System.Drawing.Point(27, 183)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl19.TabIndex = 14
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(39, 183)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(154, 12)
        Me.LabelControl20.TabIndex = 15
        Me.LabelControl20.Text = "주민(외국인)번호 존재여부 :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(39, 22)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 12)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "토큰키 :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(39, 114)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(44, 12)
        Me.LabelControl9.TabIndex = 9
        Me.LabelControl9.Text = "연락처 :"
        '
        'LabelControl1
        '
        Me.LabelControl1.ImageOptions.Image = CType(resources.GetObject("LabelControl1.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl1.Location = New System.Drawing.Point(27, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl1.TabIndex = 0
        '
        'LabelControl10
        '
        Me.LabelControl10.ImageOptions.Image = CType(resources.GetObject("LabelControl10.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl10.Location = New System.Drawing.Point(27, 114)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl10.TabIndex = 8
        '
        'LabelControl4
        '
        Me.LabelControl4.ImageOptions.Image = CType(resources.GetObject("LabelControl4.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl4.Location = New System.Drawing.Point(27, 45)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl4.TabIndex = 2
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(39, 91)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(80, 12)
        Me.LabelControl7.TabIndex = 7
        Me.LabelControl7.Text = "신원미상여부 :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(39, 45)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(56, 12)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "토큰암호 :"
        '
        'LabelControl8
        '
        Me.LabelControl8.ImageOptions.Image = CType(resources.GetObject("LabelControl8.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl8.Location = New System.Drawing.Point(27, 91)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl8.TabIndex = 6
        '
        'LabelControl6
        '
        Me.LabelControl6.ImageOptions.Image = CType(resources.GetObject("LabelControl6.ImageOptions.Image"), System.Drawing.Image)
        Me.LabelControl6.Location = New System.Drawing.Point(27, 68)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(5, 14)
        Me.LabelControl6.TabIndex = 4
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(39, 68)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(56, 12)
        Me.LabelControl5.TabIndex = 5
        Me.LabelControl5.Text = "환자성명 :"
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Location = New System.Drawing.Point(19, 47)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl2.TabIndex = 457
        '
        'SeparatorControl3
        '
        Me.SeparatorControl3.Location = New System.Drawing.Point(19, 70)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl3.TabIndex = 458
        '
        'SeparatorControl4
        '
        Me.SeparatorControl4.Location = New System.Drawing.Point(19, 93)
        Me.SeparatorControl4.Name = "SeparatorControl4"
        Me.SeparatorControl4.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl4.TabIndex = 459
        '
        'SeparatorControl5
        '
        Me.SeparatorControl5.Location = New System.Drawing.Point(19, 115)
        Me.SeparatorControl5.Name = "SeparatorControl5"
        Me.SeparatorControl5.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl5.TabIndex = 460
        '
        'SeparatorControl6
        '
        Me.SeparatorControl6.Location = New System.Drawing.Point(19, 138)
        Me.SeparatorControl6.Name = "SeparatorControl6"
        Me.SeparatorControl6.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl6.TabIndex = 461
        '
        'SeparatorControl7
        '
        Me.SeparatorControl7.Location = New System.Drawing.Point(19, 161)
        Me.SeparatorControl7.Name = "SeparatorControl7"
        Me.SeparatorControl7.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl7.TabIndex = 462
        '
        'SeparatorControl8
        '
        Me.SeparatorControl8.Location = New System.Drawing.Point(19, 184)
        Me.SeparatorControl8.Name = "SeparatorControl8"
        Me.SeparatorControl8.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl8.TabIndex = 463
        '
        'SeparatorControl9
        '
        Me.SeparatorControl9.Location = New System.Drawing.Point(19, 207)
        Me.SeparatorControl9.Name = "SeparatorControl9"
        Me.SeparatorControl9.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl9.TabIndex = 464
        '
        'SeparatorControl10
        '
        Me.SeparatorControl10.Location = New System.Drawing.Point(19, 230)
        Me.SeparatorControl10.Name = "SeparatorControl10"
        Me.SeparatorControl10.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl10.TabIndex = 465
        '
        'SeparatorControl11
        '
        Me.SeparatorControl11.Location = New System.Drawing.Point(19, 253)
        Me.SeparatorControl11.Name = "SeparatorControl11"
        Me.SeparatorControl11.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl11.TabIndex = 466
        '
        'SeparatorControl12
        '
        Me.SeparatorControl12.Location = New System.Drawing.Point(19, 276)
        Me.SeparatorControl12.Name = "SeparatorControl12"
        Me.SeparatorControl12.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl12.TabIndex = 467
        '
        'SeparatorControl13
        '
        Me.SeparatorControl13.Location = New System.Drawing.Point(19, 298)
        Me.SeparatorControl13.Name = "SeparatorControl13"
        Me.SeparatorControl13.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl13.TabIndex = 468
        '
        'SeparatorControl14
        '
        Me.SeparatorControl14.Location = New System.Drawing.Point(19, 321)
        Me.SeparatorControl14.Name = "SeparatorControl14"
        Me.SeparatorControl14.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl14.TabIndex = 469
        '
        'SeparatorControl15
        '
        Me.SeparatorControl15.Location = New System.Drawing.Point(19, 344)
        Me.SeparatorControl15.Name = "SeparatorControl15"
        Me.SeparatorControl15.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl15.TabIndex = 470
        '
        'SeparatorControl17
        '
        Me.SeparatorControl17.Location = New System.Drawing.Point(19, 368)
        Me.SeparatorControl17.Name = "SeparatorControl17"
        Me.SeparatorControl17.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl17.TabIndex = 472
        '
        'SeparatorControl18
        '
        Me.SeparatorControl18.Location = New System.Drawing.Point(19, 391)
        Me.SeparatorControl18.Name = "SeparatorControl18"
        Me.SeparatorControl18.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl18.TabIndex = 473
        '
        'SeparatorControl19
        '
        Me.SeparatorControl19.Location = New System.Drawing.Point(19, 414)
        Me.SeparatorControl19.Name = "SeparatorControl19"
        Me.SeparatorControl19.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl19.TabIndex = 474
        '
        'SeparatorControl20
        '
        Me.SeparatorControl20.Location = New System.Drawing.Point(19, 437)
        Me.SeparatorControl20.Name = "SeparatorControl20"
        Me.SeparatorControl20.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl20.TabIndex = 475
        '
        'SeparatorControl21
        '
        Me.SeparatorControl21.Location = New System.Drawing.Point(19, 461)
        Me.SeparatorControl21.Name = "SeparatorControl21"
        Me.SeparatorControl21.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl21.TabIndex = 476
        '
        'SeparatorControl22
        '
        Me.SeparatorControl22.Location = New System.Drawing.Point(19, 483)
        Me.SeparatorControl22.Name = "SeparatorControl22"
        Me.SeparatorControl22.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl22.TabIndex = 477
        '
        'SeparatorControl23
        '
        Me.SeparatorControl23.Location = New System.Drawing.Point(19, 507)
        Me.SeparatorControl23.Name = "SeparatorControl23"
        Me.SeparatorControl23.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl23.TabIndex = 478
        '
        'SeparatorControl24
        '
        Me.SeparatorControl24.Location = New System.Drawing.Point(19, 528)
        Me.SeparatorControl24.Name = "SeparatorControl24"
        Me.SeparatorControl24.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl24.TabIndex = 479
        '
        'SeparatorControl25
        '
        Me.SeparatorControl25.Location = New System.Drawing.Point(19, 551)
        Me.SeparatorControl25.Name = "SeparatorControl25"
        Me.SeparatorControl25.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl25.TabIndex = 480
        '
        'SeparatorControl16
        '
        Me.SeparatorControl16.Location = New System.Drawing.Point(16, 361)
        Me.SeparatorControl16.Name = "SeparatorControl16"
        Me.SeparatorControl16.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl16.TabIndex = 471
        '
        'SeparatorControl26
        '
        Me.SeparatorControl26.Location = New System.Drawing.Point(19, 577)
        Me.SeparatorControl26.Name = "SeparatorControl26"
        Me.SeparatorControl26.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl26.TabIndex = 481
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(19, 24)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(683, 30)
        Me.SeparatorControl1.TabIndex = 456
        '
        'frmAddReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(716, 711)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAddReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "추가작성항목"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.chkOccModify.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.xTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTab.ResumeLayout(False)
        Me.PtgTab.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.cmbPtgJin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpPtgBirth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInisPicNm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInisCd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDgnsYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dptRqstYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPtgCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExmEtcNm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDtlExmCdListNm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExmCdListNm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpcmnEtcNm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpcmnCdListNm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPtgChart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPtgSexF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPtgSexM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPtgPtntNm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPtgDocNm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPtgYoyangNum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPtgTokenPw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPtgToken.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OccTab.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.pnlDeath, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDeath.ResumeLayout(False)
        Me.pnlDeath.PerformLayout()
        CType(Me.dtpDeathYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocNm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYoyangNum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkInvrN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkInvrY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJinGumsaY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJinGumsaN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpBalYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDbtN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDbtY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpJinYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPtntGubun03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPtntGubun02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPtntGubun01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIcdSign.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIcdCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDeath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkInDstN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkInDstY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSexF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSexM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRrNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRrnoN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRrnoY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNationCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFrgnN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFrgnY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhone03.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhone02.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhone01.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUnknownN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUnknownY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPtntName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokenPw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToken.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
