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
    ''' This form instance is created with each list form, before the constructor body runs, even if
    ''' it is never shown.
    ''' </summary>
    Private frmInfectManagement As New frmInfectManagement

    Private oilR As infectListRecord

    ''' <summary>
    ''' Being WithEvents, its Handles-clause handlers follow whatever instance this field holds; a
    ''' new instance starts unwired until assigned here.
    ''' </summary>
    Private WithEvents _clsAutoInfectListReport As New clsAutoInfectListReport

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because every WithEvents
    ''' control stays Nothing until it runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' On the finalizer path disposing is False, so the container is left alone there.
            ' Components is Nothing when the designer created none that need it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base form release its handle and controls even when disposing the
            ' components container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
