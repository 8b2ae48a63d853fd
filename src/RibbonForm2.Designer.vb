<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RibbonForm2
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RibbonForm2))
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl
        Me.tz = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.置顶 = New System.Windows.Forms.Timer(Me.components)
        Me.淡入 = New System.Windows.Forms.Timer(Me.components)
        Me.淡出 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ClientPanel
        '
        Me.ClientPanel.Appearance.BackColor = System.Drawing.Color.White
        Me.ClientPanel.Appearance.Options.UseBackColor = True
        Me.ClientPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ClientPanel.ContentImage = CType(resources.GetObject("ClientPanel.ContentImage"), System.Drawing.Image)
        Me.ClientPanel.Controls.Add(Me.tz)
        Me.ClientPanel.Controls.Add(Me.LabelControl2)
        Me.ClientPanel.Controls.Add(Me.LabelControl1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Location = New System.Drawing.Point(0, 0)
        Me.ClientPanel.Name = "ClientPanel"
        Me.ClientPanel.Size = New System.Drawing.Size(310, 209)
        Me.ClientPanel.TabIndex = 2
        '
        'tz
        '
        Me.tz.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tz.Appearance.ForeColor = System.Drawing.Color.White
        Me.tz.Appearance.Options.UseFont = True
        Me.tz.Appearance.Options.UseForeColor = True
        Me.tz.Location = New System.Drawing.Point(15, 35)
        Me.tz.Name = "tz"
        Me.tz.Size = New System.Drawing.Size(0, 21)
        Me.tz.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl2.Location = New System.Drawing.Point(129, 181)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "             "
        '
        'LabelControl1
        '
        Me.LabelControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelControl1.Location = New System.Drawing.Point(284, 9)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(12, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "   "
        '
        '置顶
        '
        Me.置顶.Enabled = True
        Me.置顶.Interval = 2000
        '
        '淡入
        '
        Me.淡入.Enabled = True
        Me.淡入.Interval = 10
        '
        '淡出
        '
        Me.淡出.Interval = 10
        '
        'RibbonForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(310, 209)
        Me.Controls.Add(Me.ClientPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "RibbonForm2"
        Me.Opacity = 0.0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RibbonForm2"
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientPanel.ResumeLayout(False)
        Me.ClientPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tz As DevExpress.XtraEditors.LabelControl
    Friend WithEvents 置顶 As System.Windows.Forms.Timer
    Friend WithEvents 淡入 As System.Windows.Forms.Timer
    Friend WithEvents 淡出 As System.Windows.Forms.Timer
End Class
