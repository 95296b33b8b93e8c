Imports DevComponents.DotNetBar
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports ConvenientLib.Convert
Imports ConvenientLib.Message

Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports GrapeCity.Spreadsheet
Imports garmeTro.modInfectManagement
Imports System.Web
Imports DevExpress.XtraEditors
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmInfectList
    Inherits DevComponents.DotNetBar.OfficeForm

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents 삭제ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Public tUsrR As cspVarSetup.clsVarSetup.userRecord

    ''' <summary>
    ''' Created with the form, so each frmInfectList instance holds its own frmInfectManagement from
    ''' construction onward.
    ''' </summary>
    Private frmInfectManagement As New frmInfectManagement

    Private oilR As infectListRecord

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to its events; the field initializer creates it before
    ''' the constructor body runs.
    ''' </summary>
    Private WithEvents _clsAutoInfectListReport As New clsAutoInfectListReport

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call; when disposing is False,
            ' as from the finalizer, they are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still cleaned up if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
