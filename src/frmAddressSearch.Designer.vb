<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddressSearch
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.sprAddress = New FarPoint.Win.Spread.FpSpread()
        Me.sprAddress_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.txtSearch = New DevExpress.XtraEditors.TextEdit()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1.SuspendLayout()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'sprAddress
        '
        Me.sprAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sprAddress.Font = New System.Drawing.Font("맑은 고딕", 11.0!)
        Me.sprAddress.Location = New System.Drawing.Point(0, 0)
        Me.sprAddress.Name = "sprAddress"
        Me.sprAddress.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprAddress_Sheet1})
        Me.sprAddress.Size = New System.Drawing.Size(600, 426)
        Me.sprAddress.TabIndex = 0
        '
        'sprAddress_Sheet1
        '
        Me.sprAddress_Sheet1.ColumnCount = 2
        Me.sprAddress_Sheet1.RowCount = 0
        Me.sprAddress_Sheet1.Columns.Get(0).Label = "우편번호"
        Me.sprAddress_Sheet1.Columns.Get(0).Width = 80.0!
        Me.sprAddress_Sheet1.Columns.Get(1).Label = "주소"
        Me.sprAddress_Sheet1.Columns.Get(1).Width = 480.0!
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.btnExit)
        Me.PanelControl1.Controls.Add(Me.btnSearch)
        Me.PanelControl1.Controls.Add(Me.txtSearch)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(600, 46)
        Me.PanelControl1.TabIndex = 1
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.sprAddress)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 46)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(600, 426)
        Me.PanelControl2.TabIndex = 2
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(12, 12)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(350, 20)
        Me.txtSearch.TabIndex = 0
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(368, 8)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(72, 28)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.Text = "조회"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(515, 8)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(72, 28)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "종료"
        '
        'frmAddressSearch
        '
        Me.AcceptButton = Me.btnSearch
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 472)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frmAddressSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "도로명주소 검색"
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents sprAddress As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprAddress_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
End Class
