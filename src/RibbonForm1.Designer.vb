<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RibbonForm1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'RibbonForm 重写 Dispose，以清理组件列表。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RibbonForm1))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl
        Me.tz = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.时间 = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemTextEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.小学一年级 = New DevExpress.XtraBars.BarButtonItem
        Me.小学二年级 = New DevExpress.XtraBars.BarButtonItem
        Me.小学三年级 = New DevExpress.XtraBars.BarButtonItem
        Me.小学四年级 = New DevExpress.XtraBars.BarButtonItem
        Me.小学五年级 = New DevExpress.XtraBars.BarButtonItem
        Me.小学六年级 = New DevExpress.XtraBars.BarButtonItem
        Me.初中一年级 = New DevExpress.XtraBars.BarButtonItem
        Me.初中二年级 = New DevExpress.XtraBars.BarButtonItem
        Me.初中三年级 = New DevExpress.XtraBars.BarButtonItem
        Me.大学一年级 = New DevExpress.XtraBars.BarButtonItem
        Me.大学二年级 = New DevExpress.XtraBars.BarButtonItem
        Me.大学三年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a小学一年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a小学二年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a小学三年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a小学四年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a小学五年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a小学六年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a初中一年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a初中二年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a初中三年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a大学一年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a大学二年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a大学三年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s小学一年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s小学二年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s小学三年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s小学四年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s小学五年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s小学六年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s初中一年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s初中二年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s初中三年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s大学一年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s大学二年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s大学三年级 = New DevExpress.XtraBars.BarButtonItem
        Me.大学四年级 = New DevExpress.XtraBars.BarButtonItem
        Me.大学毕业 = New DevExpress.XtraBars.BarButtonItem
        Me.a大学四年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a大学毕业 = New DevExpress.XtraBars.BarButtonItem
        Me.s大学四年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s大学毕业 = New DevExpress.XtraBars.BarButtonItem
        Me.高中一年级 = New DevExpress.XtraBars.BarButtonItem
        Me.高中二年级 = New DevExpress.XtraBars.BarButtonItem
        Me.高中三年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a高中一年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a高中二年级 = New DevExpress.XtraBars.BarButtonItem
        Me.a高中三年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s高中一年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s高中二年级 = New DevExpress.XtraBars.BarButtonItem
        Me.s高中三年级 = New DevExpress.XtraBars.BarButtonItem
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.w1 = New System.Windows.Forms.WebBrowser
        Me.ts = New DevExpress.XtraEditors.LabelControl
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tou = New System.Windows.Forms.TextBox
        Me.置顶 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.淡出 = New System.Windows.Forms.Timer(Me.components)
        Me.淡入 = New System.Windows.Forms.Timer(Me.components)
        Me.统计代码 = New System.Windows.Forms.WebBrowser
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientPanel.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.AllowMinimizeRibbon = False
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.ApplicationIcon = CType(resources.GetObject("RibbonControl.ApplicationIcon"), System.Drawing.Bitmap)
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tz, Me.时间, Me.小学一年级, Me.小学二年级, Me.小学三年级, Me.小学四年级, Me.小学五年级, Me.小学六年级, Me.初中一年级, Me.初中二年级, Me.初中三年级, Me.大学一年级, Me.大学二年级, Me.大学三年级, Me.a小学一年级, Me.a小学二年级, Me.a小学三年级, Me.a小学四年级, Me.a小学五年级, Me.a小学六年级, Me.a初中一年级, Me.a初中二年级, Me.a初中三年级, Me.a大学一年级, Me.a大学二年级, Me.a大学三年级, Me.s小学一年级, Me.s小学二年级, Me.s小学三年级, Me.s小学四年级, Me.s小学五年级, Me.s小学六年级, Me.s初中一年级, Me.s初中二年级, Me.s初中三年级, Me.s大学一年级, Me.s大学二年级, Me.s大学三年级, Me.大学四年级, Me.大学毕业, Me.a大学四年级, Me.a大学毕业, Me.s大学四年级, Me.s大学毕业, Me.高中一年级, Me.高中二年级, Me.高中三年级, Me.a高中一年级, Me.a高中二年级, Me.a高中三年级, Me.s高中一年级, Me.s高中二年级, Me.s高中三年级})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 70
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit3, Me.RepositoryItemTextEdit4, Me.RepositoryItemTextEdit5, Me.RepositoryItemTextEdit6})
        Me.RibbonControl.SelectedPage = Me.RibbonPage2
        Me.RibbonControl.Size = New System.Drawing.Size(542, 152)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'tz
        '
        Me.tz.Edit = Me.RepositoryItemTextEdit5
        Me.tz.Id = 6
        Me.tz.Name = "tz"
        Me.tz.Width = 0
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        '
        '时间
        '
        Me.时间.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.时间.Edit = Me.RepositoryItemTextEdit6
        Me.时间.Id = 7
        Me.时间.Name = "时间"
        Me.时间.Width = 0
        '
        'RepositoryItemTextEdit6
        '
        Me.RepositoryItemTextEdit6.AutoHeight = False
        Me.RepositoryItemTextEdit6.Name = "RepositoryItemTextEdit6"
        '
        '小学一年级
        '
        Me.小学一年级.Caption = "小学一年级"
        Me.小学一年级.Enabled = False
        Me.小学一年级.Glyph = CType(resources.GetObject("小学一年级.Glyph"), System.Drawing.Image)
        Me.小学一年级.Id = 8
        Me.小学一年级.Name = "小学一年级"
        '
        '小学二年级
        '
        Me.小学二年级.Caption = "小学二年级"
        Me.小学二年级.Enabled = False
        Me.小学二年级.Glyph = CType(resources.GetObject("小学二年级.Glyph"), System.Drawing.Image)
        Me.小学二年级.Id = 9
        Me.小学二年级.Name = "小学二年级"
        '
        '小学三年级
        '
        Me.小学三年级.Caption = "小学三年级"
        Me.小学三年级.Enabled = False
        Me.小学三年级.Glyph = CType(resources.GetObject("小学三年级.Glyph"), System.Drawing.Image)
        Me.小学三年级.Id = 10
        Me.小学三年级.Name = "小学三年级"
        '
        '小学四年级
        '
        Me.小学四年级.Caption = "小学四年级"
        Me.小学四年级.Enabled = False
        Me.小学四年级.Glyph = CType(resources.GetObject("小学四年级.Glyph"), System.Drawing.Image)
        Me.小学四年级.Id = 11
        Me.小学四年级.Name = "小学四年级"
        '
        '小学五年级
        '
        Me.小学五年级.Caption = "小学五年级"
        Me.小学五年级.Enabled = False
        Me.小学五年级.Glyph = CType(resources.GetObject("小学五年级.Glyph"), System.Drawing.Image)
        Me.小学五年级.Id = 12
        Me.小学五年级.Name = "小学五年级"
        '
        '小学六年级
        '
        Me.小学六年级.Caption = "小学六年级"
        Me.小学六年级.Enabled = False
        Me.小学六年级.Glyph = CType(resources.GetObject("小学六年级.Glyph"), System.Drawing.Image)
        Me.小学六年级.Id = 13
        Me.小学六年级.Name = "小学六年级"
        '
        '初中一年级
        '
        Me.初中一年级.Caption = "初中一年级"
        Me.初中一年级.Enabled = False
        Me.初中一年级.Glyph = CType(resources.GetObject("初中一年级.Glyph"), System.Drawing.Image)
        Me.初中一年级.Id = 14
        Me.初中一年级.Name = "初中一年级"
        '
        '初中二年级
        '
        Me.初中二年级.Caption = "初中二年级"
        Me.初中二年级.Enabled = False
        Me.初中二年级.Glyph = CType(resources.GetObject("初中二年级.Glyph"), System.Drawing.Image)
        Me.初中二年级.Id = 15
        Me.初中二年级.Name = "初中二年级"
        '
        '初中三年级
        '
        Me.初中三年级.Caption = "初中三年级"
        Me.初中三年级.Enabled = False
        Me.初中三年级.Glyph = CType(resources.GetObject("初中三年级.Glyph"), System.Drawing.Image)
        Me.初中三年级.Id = 16
        Me.初中三年级.Name = "初中三年级"
        '
        '大学一年级
        '
        Me.大学一年级.Caption = "大学一年级"
        Me.大学一年级.Enabled = False
        Me.大学一年级.Glyph = CType(resources.GetObject("大学一年级.Glyph"), System.Drawing.Image)
        Me.大学一年级.Id = 17
        Me.大学一年级.Name = "大学一年级"
        '
        '大学二年级
        '
        Me.大学二年级.Caption = "大学二年级"
        Me.大学二年级.Enabled = False
        Me.大学二年级.Glyph = CType(resources.GetObject("大学二年级.Glyph"), System.Drawing.Image)
        Me.大学二年级.Id = 18
        Me.大学二年级.Name = "大学二年级"
        '
        '大学三年级
        '
        Me.大学三年级.Caption = "大学三年级"
        Me.大学三年级.Enabled = False
        Me.大学三年级.Glyph = CType(resources.GetObject("大学三年级.Glyph"), System.Drawing.Image)
        Me.大学三年级.Id = 19
        Me.大学三年级.Name = "大学三年级"
        '
        'a小学一年级
        '
        Me.a小学一年级.Caption = "小学一年级"
        Me.a小学一年级.Glyph = CType(resources.GetObject("a小学一年级.Glyph"), System.Drawing.Image)
        Me.a小学一年级.Id = 22
        Me.a小学一年级.Name = "a小学一年级"
        '
        'a小学二年级
        '
        Me.a小学二年级.Caption = "小学二年级"
        Me.a小学二年级.Glyph = CType(resources.GetObject("a小学二年级.Glyph"), System.Drawing.Image)
        Me.a小学二年级.Id = 23
        Me.a小学二年级.Name = "a小学二年级"
        '
        'a小学三年级
        '
        Me.a小学三年级.Caption = "小学三年级"
        Me.a小学三年级.Glyph = CType(resources.GetObject("a小学三年级.Glyph"), System.Drawing.Image)
        Me.a小学三年级.Id = 24
        Me.a小学三年级.Name = "a小学三年级"
        '
        'a小学四年级
        '
        Me.a小学四年级.Caption = "小学四年级"
        Me.a小学四年级.Glyph = CType(resources.GetObject("a小学四年级.Glyph"), System.Drawing.Image)
        Me.a小学四年级.Id = 25
        Me.a小学四年级.Name = "a小学四年级"
        '
        'a小学五年级
        '
        Me.a小学五年级.Caption = "小学五年级"
        Me.a小学五年级.Glyph = CType(resources.GetObject("a小学五年级.Glyph"), System.Drawing.Image)
        Me.a小学五年级.Id = 26
        Me.a小学五年级.Name = "a小学五年级"
        '
        'a小学六年级
        '
        Me.a小学六年级.Caption = "小学六年级"
        Me.a小学六年级.Glyph = CType(resources.GetObject("a小学六年级.Glyph"), System.Drawing.Image)
        Me.a小学六年级.Id = 27
        Me.a小学六年级.Name = "a小学六年级"
        '
        'a初中一年级
        '
        Me.a初中一年级.Caption = "初中一年级"
        Me.a初中一年级.Glyph = CType(resources.GetObject("a初中一年级.Glyph"), System.Drawing.Image)
        Me.a初中一年级.Id = 28
        Me.a初中一年级.Name = "a初中一年级"
        '
        'a初中二年级
        '
        Me.a初中二年级.Caption = "初中二年级"
        Me.a初中二年级.Glyph = CType(resources.GetObject("a初中二年级.Glyph"), System.Drawing.Image)
        Me.a初中二年级.Id = 29
        Me.a初中二年级.Name = "a初中二年级"
        '
        'a初中三年级
        '
        Me.a初中三年级.Caption = "初中三年级"
        Me.a初中三年级.Glyph = CType(resources.GetObject("a初中三年级.Glyph"), System.Drawing.Image)
        Me.a初中三年级.Id = 30
        Me.a初中三年级.Name = "a初中三年级"
        '
        'a大学一年级
        '
        Me.a大学一年级.Caption = "大学一年级"
        Me.a大学一年级.Glyph = CType(resources.GetObject("a大学一年级.Glyph"), System.Drawing.Image)
        Me.a大学一年级.Id = 33
        Me.a大学一年级.Name = "a大学一年级"
        '
        'a大学二年级
        '
        Me.a大学二年级.Caption = "大学二年级"
        Me.a大学二年级.Glyph = CType(resources.GetObject("a大学二年级.Glyph"), System.Drawing.Image)
        Me.a大学二年级.Id = 34
        Me.a大学二年级.Name = "a大学二年级"
        '
        'a大学三年级
        '
        Me.a大学三年级.Caption = "大学三年级"
        Me.a大学三年级.Glyph = CType(resources.GetObject("a大学三年级.Glyph"), System.Drawing.Image)
        Me.a大学三年级.Id = 35
        Me.a大学三年级.Name = "a大学三年级"
        '
        's小学一年级
        '
        Me.s小学一年级.Caption = "小学一年级"
        Me.s小学一年级.Glyph = CType(resources.GetObject("s小学一年级.Glyph"), System.Drawing.Image)
        Me.s小学一年级.Id = 36
        Me.s小学一年级.Name = "s小学一年级"
        '
        's小学二年级
        '
        Me.s小学二年级.Caption = "小学二年级"
        Me.s小学二年级.Glyph = CType(resources.GetObject("s小学二年级.Glyph"), System.Drawing.Image)
        Me.s小学二年级.Id = 37
        Me.s小学二年级.Name = "s小学二年级"
        '
        's小学三年级
        '
        Me.s小学三年级.Caption = "小学三年级"
        Me.s小学三年级.Glyph = CType(resources.GetObject("s小学三年级.Glyph"), System.Drawing.Image)
        Me.s小学三年级.Id = 38
        Me.s小学三年级.Name = "s小学三年级"
        '
        's小学四年级
        '
        Me.s小学四年级.Caption = "小学四年级"
        Me.s小学四年级.Glyph = CType(resources.GetObject("s小学四年级.Glyph"), System.Drawing.Image)
        Me.s小学四年级.Id = 39
        Me.s小学四年级.Name = "s小学四年级"
        '
        's小学五年级
        '
        Me.s小学五年级.Caption = "小学五年级"
        Me.s小学五年级.Glyph = CType(resources.GetObject("s小学五年级.Glyph"), System.Drawing.Image)
        Me.s小学五年级.Id = 40
        Me.s小学五年级.Name = "s小学五年级"
        '
        's小学六年级
        '
        Me.s小学六年级.Caption = "小学六年级"
        Me.s小学六年级.Glyph = CType(resources.GetObject("s小学六年级.Glyph"), System.Drawing.Image)
        Me.s小学六年级.Id = 41
        Me.s小学六年级.Name = "s小学六年级"
        '
        's初中一年级
        '
        Me.s初中一年级.Caption = "初中一年级"
        Me.s初中一年级.Glyph = CType(resources.GetObject("s初中一年级.Glyph"), System.Drawing.Image)
        Me.s初中一年级.Id = 42
        Me.s初中一年级.Name = "s初中一年级"
        '
        's初中二年级
        '
        Me.s初中二年级.Caption = "初中二年级"
        Me.s初中二年级.Glyph = CType(resources.GetObject("s初中二年级.Glyph"), System.Drawing.Image)
        Me.s初中二年级.Id = 43
        Me.s初中二年级.Name = "s初中二年级"
        '
        's初中三年级
        '
        Me.s初中三年级.Caption = "初中三年级"
        Me.s初中三年级.Glyph = CType(resources.GetObject("s初中三年级.Glyph"), System.Drawing.Image)
        Me.s初中三年级.Id = 44
        Me.s初中三年级.Name = "s初中三年级"
        '
        's大学一年级
        '
        Me.s大学一年级.Caption = "大学一年级"
        Me.s大学一年级.Glyph = CType(resources.GetObject("s大学一年级.Glyph"), System.Drawing.Image)
        Me.s大学一年级.Id = 45
        Me.s大学一年级.Name = "s大学一年级"
        '
        's大学二年级
        '
        Me.s大学二年级.Caption = "大学二年级"
        Me.s大学二年级.Glyph = CType(resources.GetObject("s大学二年级.Glyph"), System.Drawing.Image)
        Me.s大学二年级.Id = 46
        Me.s大学二年级.Name = "s大学二年级"
        '
        's大学三年级
        '
        Me.s大学三年级.Caption = "大学三年级"
        Me.s大学三年级.Glyph = CType(resources.GetObject("s大学三年级.Glyph"), System.Drawing.Image)
        Me.s大学三年级.Id = 47
        Me.s大学三年级.Name = "s大学三年级"
        '
        '大学四年级
        '
        Me.大学四年级.Caption = "大学四年级"
        Me.大学四年级.Glyph = CType(resources.GetObject("大学四年级.Glyph"), System.Drawing.Image)
        Me.大学四年级.Id = 48
        Me.大学四年级.Name = "大学四年级"
        '
        '大学毕业
        '
        Me.大学毕业.Caption = "  大学毕业 "
        Me.大学毕业.Glyph = CType(resources.GetObject("大学毕业.Glyph"), System.Drawing.Image)
        Me.大学毕业.Id = 49
        Me.大学毕业.Name = "大学毕业"
        '
        'a大学四年级
        '
        Me.a大学四年级.Caption = "大学四年级"
        Me.a大学四年级.Glyph = CType(resources.GetObject("a大学四年级.Glyph"), System.Drawing.Image)
        Me.a大学四年级.Id = 51
        Me.a大学四年级.Name = "a大学四年级"
        '
        'a大学毕业
        '
        Me.a大学毕业.Caption = "  大学毕业 "
        Me.a大学毕业.Glyph = CType(resources.GetObject("a大学毕业.Glyph"), System.Drawing.Image)
        Me.a大学毕业.Id = 52
        Me.a大学毕业.Name = "a大学毕业"
        '
        's大学四年级
        '
        Me.s大学四年级.Caption = "大学四年级"
        Me.s大学四年级.Glyph = CType(resources.GetObject("s大学四年级.Glyph"), System.Drawing.Image)
        Me.s大学四年级.Id = 53
        Me.s大学四年级.Name = "s大学四年级"
        '
        's大学毕业
        '
        Me.s大学毕业.Caption = "  大学毕业 "
        Me.s大学毕业.Glyph = CType(resources.GetObject("s大学毕业.Glyph"), System.Drawing.Image)
        Me.s大学毕业.Id = 54
        Me.s大学毕业.Name = "s大学毕业"
        '
        '高中一年级
        '
        Me.高中一年级.Caption = "高中一年级"
        Me.高中一年级.Glyph = CType(resources.GetObject("高中一年级.Glyph"), System.Drawing.Image)
        Me.高中一年级.Id = 55
        Me.高中一年级.Name = "高中一年级"
        '
        '高中二年级
        '
        Me.高中二年级.Caption = "高中二年级"
        Me.高中二年级.Glyph = CType(resources.GetObject("高中二年级.Glyph"), System.Drawing.Image)
        Me.高中二年级.Id = 56
        Me.高中二年级.Name = "高中二年级"
        '
        '高中三年级
        '
        Me.高中三年级.Caption = "高中三年级"
        Me.高中三年级.Glyph = CType(resources.GetObject("高中三年级.Glyph"), System.Drawing.Image)
        Me.高中三年级.Id = 57
        Me.高中三年级.Name = "高中三年级"
        '
        'a高中一年级
        '
        Me.a高中一年级.Caption = "高中一年级"
        Me.a高中一年级.Glyph = CType(resources.GetObject("a高中一年级.Glyph"), System.Drawing.Image)
        Me.a高中一年级.Id = 58
        Me.a高中一年级.Name = "a高中一年级"
        '
        'a高中二年级
        '
        Me.a高中二年级.Caption = "高中二年级"
        Me.a高中二年级.Glyph = CType(resources.GetObject("a高中二年级.Glyph"), System.Drawing.Image)
        Me.a高中二年级.Id = 59
        Me.a高中二年级.Name = "a高中二年级"
        '
        'a高中三年级
        '
        Me.a高中三年级.Caption = "高中三年级"
        Me.a高中三年级.Glyph = CType(resources.GetObject("a高中三年级.Glyph"), System.Drawing.Image)
        Me.a高中三年级.Id = 60
        Me.a高中三年级.Name = "a高中三年级"
        '
        's高中一年级
        '
        Me.s高中一年级.Caption = "高中一年级"
        Me.s高中一年级.Glyph = CType(resources.GetObject("s高中一年级.Glyph"), System.Drawing.Image)
        Me.s高中一年级.Id = 61
        Me.s高中一年级.Name = "s高中一年级"
        '
        's高中二年级
        '
        Me.s高中二年级.Caption = "高中二年级"
        Me.s高中二年级.Glyph = CType(resources.GetObject("s高中二年级.Glyph"), System.Drawing.Image)
        Me.s高中二年级.Id = 62
        Me.s高中二年级.Name = "s高中二年级"
        '
        's高中三年级
        '
        Me.s高中三年级.Caption = "高中三年级"
        Me.s高中三年级.Glyph = CType(resources.GetObject("s高中三年级.Glyph"), System.Drawing.Image)
        Me.s高中三年级.Id = 63
        Me.s高中三年级.Name = "s高中三年级"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "13:00~14:00"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.小学一年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.小学二年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.小学三年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.小学四年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.小学五年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.小学六年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.初中一年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.初中二年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.初中三年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.高中一年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.高中二年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.高中三年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.大学一年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.大学二年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.大学三年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.大学四年级)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.大学毕业)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "19:30~20:30"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a小学一年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a小学二年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a小学三年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a小学四年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a小学五年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a小学六年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a初中一年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a初中二年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a初中三年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a高中一年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a高中二年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a高中三年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a大学一年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a大学二年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a大学三年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a大学四年级)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.a大学毕业)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "21:00~22:00"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s小学一年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s小学二年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s小学三年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s小学四年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s小学五年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s小学六年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s初中一年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s初中二年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s初中三年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s高中一年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s高中二年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s高中三年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s大学一年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s大学二年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s大学三年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s大学四年级)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.s大学毕业)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.AutoHeight = False
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.tz)
        Me.RibbonStatusBar.ItemLinks.Add(Me.时间)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 653)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(542, 24)
        '
        'ClientPanel
        '
        Me.ClientPanel.Appearance.BackColor = System.Drawing.Color.White
        Me.ClientPanel.Appearance.Options.UseBackColor = True
        Me.ClientPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ClientPanel.Controls.Add(Me.TextBox1)
        Me.ClientPanel.Controls.Add(Me.w1)
        Me.ClientPanel.Controls.Add(Me.ts)
        Me.ClientPanel.Controls.Add(Me.WebBrowser1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Location = New System.Drawing.Point(0, 152)
        Me.ClientPanel.Name = "ClientPanel"
        Me.ClientPanel.Size = New System.Drawing.Size(542, 501)
        Me.ClientPanel.TabIndex = 2
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(107, 42)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(426, 257)
        Me.TextBox1.TabIndex = 7
        Me.TextBox1.Visible = False
        '
        'w1
        '
        Me.w1.IsWebBrowserContextMenuEnabled = False
        Me.w1.Location = New System.Drawing.Point(237, 222)
        Me.w1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.w1.Name = "w1"
        Me.w1.ScriptErrorsSuppressed = True
        Me.w1.ScrollBarsEnabled = False
        Me.w1.Size = New System.Drawing.Size(20, 20)
        Me.w1.TabIndex = 6
        Me.w1.Visible = False
        '
        'ts
        '
        Me.ts.Appearance.BackColor = System.Drawing.Color.White
        Me.ts.Appearance.ForeColor = System.Drawing.Color.Red
        Me.ts.Appearance.Options.UseBackColor = True
        Me.ts.Appearance.Options.UseForeColor = True
        Me.ts.LineColor = System.Drawing.Color.White
        Me.ts.Location = New System.Drawing.Point(5, 438)
        Me.ts.Name = "ts"
        Me.ts.Size = New System.Drawing.Size(0, 14)
        Me.ts.TabIndex = 5
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(542, 501)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Visible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Enabled = False
        Me.SimpleButton1.Location = New System.Drawing.Point(457, 122)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(76, 23)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.TabStop = False
        Me.SimpleButton1.Text = "重新获取(&A)"
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Black"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'tou
        '
        Me.tou.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.tou.Location = New System.Drawing.Point(183, 81)
        Me.tou.Multiline = True
        Me.tou.Name = "tou"
        Me.tou.Size = New System.Drawing.Size(100, 21)
        Me.tou.TabIndex = 0
        Me.tou.Text = resources.GetString("tou.Text")
        Me.tou.Visible = False
        '
        '置顶
        '
        Me.置顶.Enabled = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipText = "初始化中,请稍等......初始化速度与网速有莫大关系......"
        Me.NotifyIcon1.BalloonTipTitle = "小C炫舞答案精灵初始化中..."
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "小C炫舞答案精灵"
        Me.NotifyIcon1.Visible = True
        '
        '淡出
        '
        Me.淡出.Interval = 10
        '
        '淡入
        '
        Me.淡入.Enabled = True
        Me.淡入.Interval = 10
        '
        '统计代码
        '
        Me.统计代码.Location = New System.Drawing.Point(358, -24)
        Me.统计代码.MinimumSize = New System.Drawing.Size(20, 20)
        Me.统计代码.Name = "统计代码"
        Me.统计代码.Size = New System.Drawing.Size(113, 20)
        Me.统计代码.TabIndex = 44
        Me.统计代码.Url = New System.Uri("http://www.soft.example/soft/html/qqxw.html", System.UriKind.Absolute)
        Me.统计代码.Visible = False
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(4, 56)
        Me.PictureEdit1.MenuManager = Me.RibbonControl
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(298, 93)
        Me.PictureEdit1.TabIndex = 7
        Me.PictureEdit1.Visible = False
        '
        'RibbonForm1
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(542, 677)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.统计代码)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Controls.Add(Me.tou)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "RibbonForm1"
        Me.Opacity = 0
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "小C答案精灵 2.2beta内测版"
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientPanel.ResumeLayout(False)
        Me.ClientPanel.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents tz As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents tou As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents 时间 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents 小学一年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 小学二年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 小学三年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 小学四年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 小学五年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 小学六年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 初中一年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 初中二年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 初中三年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 大学一年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 大学二年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 大学三年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents a小学一年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a小学二年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a小学三年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a小学四年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a小学五年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a小学六年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a初中一年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a初中二年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a初中三年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a大学一年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a大学二年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a大学三年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 置顶 As System.Windows.Forms.Timer
    Friend WithEvents s小学一年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s小学二年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s小学三年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s小学四年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s小学五年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s小学六年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s初中一年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s初中二年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s初中三年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s大学一年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s大学二年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s大学三年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 大学四年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 大学毕业 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents a大学四年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a大学毕业 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s大学四年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s大学毕业 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 高中一年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 高中二年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents 高中三年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a高中一年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a高中二年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents a高中三年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s高中一年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s高中二年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents s高中三年级 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ts As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents 淡出 As System.Windows.Forms.Timer
    Friend WithEvents 淡入 As System.Windows.Forms.Timer
    Friend WithEvents w1 As System.Windows.Forms.WebBrowser
    Friend WithEvents 统计代码 As System.Windows.Forms.WebBrowser
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
