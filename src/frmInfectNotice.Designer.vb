<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfectNotice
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
        Me.sprNotice = New FarPoint.Win.Spread.FpSpread()
        Me.sprNotice_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.txtMsg = New System.Windows.Forms.RichTextBox()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'sprNotice
        '
        Me.sprNotice.Dock = System.Windows.Forms.DockStyle.Top
        Me.sprNotice.Font = New System.Drawing.Font("맑은 고딕", 9.0!)
        Me.sprNotice.Location = New System.Drawing.Point(0, 46)
        Me.sprNotice.Name = "sprNotice"
        Me.sprNotice.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprNotice_Sheet1})
        Me.sprNotice.Size = New System.Drawing.Size(700, 220)
        Me.sprNotice.TabIndex = 0
        '
        'sprNotice_Sheet1
        '
        Me.sprNotice_Sheet1.ColumnCount = 5
        Me.sprNotice_Sheet1.RowCount = 0
        Me.sprNotice_Sheet1.Columns.Get(0).Label = "번호"
        Me.sprNotice_Sheet1.Columns.Get(0).Visible = False
        Me.sprNotice_Sheet1.Columns.Get(1).Label = "제목"
        Me.sprNotice_Sheet1.Columns.Get(1).Width = 400.0!
        Me.sprNotice_Sheet1.Columns.Get(2).Label = "등록일"
        Me.sprNotice_Sheet1.Columns.Get(2).Width = 90.0!
        Me.sprNotice_Sheet1.Columns.Get(3).Label = "등록자"
        Me.sprNotice_Sheet1.Columns.Get(3).Width = 90.0!
        Me.sprNotice_Sheet1.Columns.Get(4).Label = "확인"
        Me.sprNotice_Sheet1.Columns.Get(4).Width = 60.0!
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.btnExit)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(700, 46)
        Me.PanelControl1.TabIndex = 1
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(615, 8)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(72, 28)
        Me.btnExit.TabIndex = 0
        Me.btnExit.Text = "종료"
        '
        'txtMsg
        '
        Me.txtMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMsg.Font = New System.Drawing.Font("맑은 고딕", 10.0!)
        Me.txtMsg.Location = New System.Drawing.Point(0, 266)
        Me.txtMsg.Name = "txtMsg"
        Me.txtMsg.ReadOnly = True
        Me.txtMsg.Size = New System.Drawing.Size(700, 254)
        Me.txtMsg.TabIndex = 2
        Me.txtMsg.Text = ""
        '
        'frmInfectNotice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 520)
        Me.Controls.Add(Me.txtMsg)
        Me.Controls.Add(Me.sprNotice)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frmInfectNotice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "감염병 자동신고 공지사항"
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents sprNotice As FarPoint.Win.Spread.FpSpread
    Friend WithEvents sprNotice_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtMsg As System.Windows.Forms.RichTextBox
End Class
