<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfectManagement
    Inherits DevComponents.DotNetBar.OfficeForm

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

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfectManagement))
        Me.pnlBack = New DevComponents.DotNetBar.PanelEx
        Me.wbinfect = New System.Windows.Forms.WebBrowser
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line
        Me.pnlBack.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBack
        '
        Me.pnlBack.CanvasColor = System.Drawing.SystemColors.Control
        Me.pnlBack.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.pnlBack.Controls.Add(Me.wbinfect)
        Me.pnlBack.Controls.Add(Me.Line1)
        Me.pnlBack.DisabledBackColor = System.Drawing.Color.Empty
        Me.pnlBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBack.Location = New System.Drawing.Point(0, 0)
        Me.pnlBack.Name = "pnlBack"
        Me.pnlBack.Size = New System.Drawing.Size(1184, 707)
        Me.pnlBack.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.pnlBack.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.pnlBack.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlBack.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.pnlBack.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.pnlBack.Style.GradientAngle = 90
        Me.pnlBack.TabIndex = 4
        '
        'wbinfect
        '
        Me.wbinfect.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbinfect.Location = New System.Drawing.Point(0, 0)
        Me.wbinfect.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbinfect.Name = "wbinfect"
        Me.wbinfect.Size = New System.Drawing.Size(1183, 707)
        Me.wbinfect.TabIndex = 445
        '
        'Line1
        '
        Me.Line1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Line1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line1.Location = New System.Drawing.Point(1183, 0)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1, 707)
        Me.Line1.TabIndex = 444
        Me.Line1.Text = "Line1"
        Me.Line1.VerticalLine = True
        '
        'frmInfectManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 707)
        Me.Controls.Add(Me.pnlBack)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInfectManagement"
        Me.Text = "감염병 자동신고"
        Me.pnlBack.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBack As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Line1 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents wbinfect As WebBrowser
End Class
