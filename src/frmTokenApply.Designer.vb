<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTokenApply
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLoginId = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtYoyangNum = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtApplicant = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHospital = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPhone = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFax = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.btnApply = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 19)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(90, 14)
        Me.LabelControl1.Text = "로그인 ID"
        '
        'txtLoginId
        '
        Me.txtLoginId.Location = New System.Drawing.Point(112, 16)
        Me.txtLoginId.Name = "txtLoginId"
        Me.txtLoginId.Size = New System.Drawing.Size(240, 20)
        Me.txtLoginId.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 51)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(90, 14)
        Me.LabelControl2.Text = "요양기관번호"
        '
        'txtYoyangNum
        '
        Me.txtYoyangNum.Location = New System.Drawing.Point(112, 48)
        Me.txtYoyangNum.Name = "txtYoyangNum"
        Me.txtYoyangNum.Size = New System.Drawing.Size(240, 20)
        Me.txtYoyangNum.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(16, 83)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(90, 14)
        Me.LabelControl3.Text = "신청자"
        '
        'txtApplicant
        '
        Me.txtApplicant.Location = New System.Drawing.Point(112, 80)
        Me.txtApplicant.Name = "txtApplicant"
        Me.txtApplicant.Size = New System.Drawing.Size(240, 20)
        Me.txtApplicant.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(16, 115)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(90, 14)
        Me.LabelControl4.Text = "요양기관명"
        '
        'txtHospital
        '
        Me.txtHospital.Location = New System.Drawing.Point(112, 112)
        Me.txtHospital.Name = "txtHospital"
        Me.txtHospital.Size = New System.Drawing.Size(240, 20)
        Me.txtHospital.TabIndex = 3
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(16, 147)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(90, 14)
        Me.LabelControl5.Text = "전화번호"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(112, 144)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(240, 20)
        Me.txtPhone.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(16, 179)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(90, 14)
        Me.LabelControl6.Text = "팩스번호"
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(112, 176)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(240, 20)
        Me.txtFax.TabIndex = 5
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(16, 211)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(90, 14)
        Me.LabelControl7.Text = "이메일"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(112, 208)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(240, 20)
        Me.txtEmail.TabIndex = 6
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(196, 248)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 30)
        Me.btnApply.TabIndex = 7
        Me.btnApply.Text = "신청"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(277, 248)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 30)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Text = "종료"
        '
        'frmTokenApply
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(370, 292)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtLoginId)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtYoyangNum)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtApplicant)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtHospital)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtFax)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmTokenApply"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "감염병 자동신고 업체등록 및 토큰신청"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLoginId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtYoyangNum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtApplicant As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHospital As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPhone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnApply As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
End Class
