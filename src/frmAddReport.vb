<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmAddReport
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field here is declared Friend WithEvents. Any code in the same assembly can
    ''' reach it, and a method in this partial class can bind to its events with a Handles clause.
    ''' Because a WithEvents field acts as a property, assigning a different control to it detaches
    ''' those handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' These three buttons have no behaviour in this declaration. A Handles clause refers to a
    ''' field by name, so renaming btnSend, btnReset or btnExit means renaming every clause that
    ''' names it.
    ''' </summary>
    Friend WithEvents btnSend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xTab As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents OccTab As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' The label fields are not declared in numeric order. Declaration order has no effect on
    ''' layout, z-order or tab order, which come from the order controls are added to their parents
    ''' and from their properties.
    ''' </summary>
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
    Friend WithEvents PtgTab As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' The three numbered check boxes are separate CheckEdit fields with no grouping in this
    ''' declaration, so checking one does not by itself clear the others.
    ''' </summary>
    Friend WithEvents chkPtntGubun03 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPtntGubun02 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPtntGubun01 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtIcdSign As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtIcdCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkDeath As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkLive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SeparatorControl27 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl30 As DevExpress.XtraEditors.SeparatorControl
    ''' <summary>
    ''' dtpPtgBirth is a DevComponents DateTimeInput, while the other editors are DevExpress
    ''' controls. Code that reads or sets its date must use that library's members rather than the
    ''' EditValue style of the DevExpress editors.
    ''' </summary>
    Friend WithEvents dtpPtgBirth As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents cmbPtgJin As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnPtgSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlDeath As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' dtpDeathYmd has the same DevComponents type as dtpPtgBirth, so the same API rule applies to
    ''' it.
    ''' </summary>
    Friend WithEvents dtpDeathYmd As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelControl93 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl92 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' txtCauseDeath is the standard Windows Forms RichTextBox, not a DevExpress editor. Its
    ''' contents are read through Text or Rtf, and its type name is unqualified, so it resolves only
    ''' where System.Windows.Forms is imported.
    ''' </summary>
    Friend WithEvents txtCauseDeath As RichTextBox
    Friend WithEvents btnNationSearch As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' The four public fields below are plain fields, not controls, and any code holding the form
    ''' instance can read or write them. Until they are assigned, Gubun is Nothing rather than an
    ''' empty string.
    ''' </summary>
    Public Gubun As String
    ''' <summary>
    ''' Cancel starts as False when the form is created.
    ''' </summary>
    Public Cancel As Boolean
    ''' <summary>
    ''' SendTrue also starts as False when the form is created.
    ''' </summary>
    Public SendTrue As Boolean
    ''' <summary>
    ''' OccAuto is a Double that starts at 0.0, so reading it before assignment gives zero rather
    ''' than an error.
    ''' </summary>
    Public OccAuto As Double
End Class
