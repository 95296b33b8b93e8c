<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmAddReport
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field is exposed as a property. Methods marked with Handles on a
    ''' field are detached when a new control is assigned to it and attached to the new one.
    ''' Assigning Nothing leaves those handlers unattached.
    ''' </summary>
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xTab As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents OccTab As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl47 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl51 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl52 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' PtgTab has its own doctor, institution number, patient name, sex and chart fields
    ''' (txtPtgDocNm, txtPtgYoyangNum, txtPtgPtntNm, chkPtgSexM and chkPtgSexF, txtPtgChart). Values
    ''' typed on OccTab do not appear here by themselves.
    ''' </summary>
    Friend WithEvents PtgTab As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' chkPtntGubun01 to chkPtntGubun03 are three independent check boxes. Any rule allowing only
    ''' one of them to be checked has to be enforced apart from these declarations.
    ''' </summary>
    Friend WithEvents chkPtntGubun03 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPtntGubun02 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPtntGubun01 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtIcdSign As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIcdCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkDeath As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' chkLive and chkDeath are two separate CheckEdit controls. The Y and N pairs on this tab
    ''' (chkInDst, chkRrno, chkFrgn, chkUnknown, chkInvr, chkJinGumsa, chkDbt) are declared the same
    ''' way.
    ''' </summary>
    Friend WithEvents chkLive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SeparatorControl27 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl30 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents dtpPtgBirth As DevComponents.Editors.DateTimeAdv.DateTimeInput
    ''' <summary>
    ''' ComboBoxEdit lets the user type text that is not in its item list unless TextEditStyle is
    ''' set to DisableTextEditor. Its value can therefore be a string outside the listed choices.
    ''' </summary>
    Friend WithEvents cmbPtgJin As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnPtgSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlDeath As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dtpDeathYmd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelControl93 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl92 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' This one field is a plain Windows Forms RichTextBox, not a DevExpress editor. Read and clear
    ''' it through Text (or Rtf), not EditValue. DevExpress skins and appearance settings on the
    ''' form do not style it.
    ''' </summary>
    Friend WithEvents txtCauseDeath As RichTextBox
    Friend WithEvents btnNationSearch As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Gubun is Nothing until something assigns it. The VB "=" operator treats Nothing as equal to
    ''' "", but calling a member such as Gubun.Length or Gubun.Trim() on it throws
    ''' NullReferenceException.
    ''' </summary>
    Public Gubun As String
    ''' <summary>
    ''' Cancel and SendTrue start as False and change only when code assigns them. Any code holding
    ''' the form can set them, because they are Public fields rather than properties.
    ''' </summary>
    Public Cancel As Boolean
    Public SendTrue As Boolean
    ''' <summary>
    ''' OccAuto is a Double, so it holds whole numbers exactly only up to 2^53. For example,
    ''' 9007199254740993 is stored as 9007199254740992, so keep any identifier placed here within
    ''' that range.
    ''' </summary>
    Public OccAuto As Double
End Class
