<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 用户测试
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(用户测试))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.UltraDateTimeEditor注册日期 = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraTextEditor测试时间 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor试卷题数 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor命题人 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor试卷类别 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor年级 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor年份 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor试卷名称 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel出题日期 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel测试时间 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel试卷题数 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel命题人 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel试卷类别 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel试卷名称 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel年级 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel年份 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor测试目标 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile()
        Me.AxWebBrowser试题内容 = New AxSHDocVw.AxWebBrowser()
        Me.UltraTilePanel3 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile3 = New Infragistics.Win.Misc.UltraTile()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.AxWebBrowser2 = New AxSHDocVw.AxWebBrowser()
        Me.UltraButton解答过程 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton完成测试 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton下一道题 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton开始测试 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton上一道题 = New Infragistics.Win.Misc.UltraButton()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.UltraDateTimeEditor注册日期, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor测试时间, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor试卷题数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor命题人, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor试卷类别, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor年级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor年份, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor试卷名称, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor测试目标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        CType(Me.AxWebBrowser试题内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel3.SuspendLayout()
        Me.UltraTile3.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.AxWebBrowser2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.UltraTilePanel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1132, 734)
        Me.SplitContainer1.SplitterDistance = 245
        Me.SplitContainer1.TabIndex = 0
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(245, 734)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "试卷信息"
        Me.UltraTile1.Control = Me.SplitContainer3
        Me.UltraTile1.Controls.Add(Me.SplitContainer3)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 18)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraDateTimeEditor注册日期)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTextEditor测试时间)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTextEditor试卷题数)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTextEditor命题人)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTextEditor试卷类别)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTextEditor年级)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTextEditor年份)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTextEditor试卷名称)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraLabel出题日期)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraLabel测试时间)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraLabel试卷题数)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraLabel命题人)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraLabel试卷类别)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraLabel试卷名称)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraLabel年级)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraLabel年份)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.UltraTextEditor测试目标)
        Me.SplitContainer3.Size = New System.Drawing.Size(225, 696)
        Me.SplitContainer3.SplitterDistance = 268
        Me.SplitContainer3.TabIndex = 0
        '
        'UltraDateTimeEditor注册日期
        '
        Me.UltraDateTimeEditor注册日期.Location = New System.Drawing.Point(99, 233)
        Me.UltraDateTimeEditor注册日期.MaskInput = "{LOC}yyyy年mm月dd日"
        Me.UltraDateTimeEditor注册日期.Name = "UltraDateTimeEditor注册日期"
        Me.UltraDateTimeEditor注册日期.Size = New System.Drawing.Size(100, 21)
        Me.UltraDateTimeEditor注册日期.TabIndex = 28
        '
        'UltraTextEditor测试时间
        '
        Me.UltraTextEditor测试时间.Location = New System.Drawing.Point(100, 207)
        Me.UltraTextEditor测试时间.Name = "UltraTextEditor测试时间"
        Me.UltraTextEditor测试时间.Size = New System.Drawing.Size(100, 21)
        Me.UltraTextEditor测试时间.TabIndex = 14
        '
        'UltraTextEditor试卷题数
        '
        Me.UltraTextEditor试卷题数.Location = New System.Drawing.Point(99, 181)
        Me.UltraTextEditor试卷题数.Name = "UltraTextEditor试卷题数"
        Me.UltraTextEditor试卷题数.Size = New System.Drawing.Size(100, 21)
        Me.UltraTextEditor试卷题数.TabIndex = 13
        '
        'UltraTextEditor命题人
        '
        Me.UltraTextEditor命题人.Location = New System.Drawing.Point(99, 155)
        Me.UltraTextEditor命题人.Name = "UltraTextEditor命题人"
        Me.UltraTextEditor命题人.Size = New System.Drawing.Size(100, 21)
        Me.UltraTextEditor命题人.TabIndex = 12
        '
        'UltraTextEditor试卷类别
        '
        Me.UltraTextEditor试卷类别.Location = New System.Drawing.Point(99, 129)
        Me.UltraTextEditor试卷类别.Name = "UltraTextEditor试卷类别"
        Me.UltraTextEditor试卷类别.Size = New System.Drawing.Size(100, 21)
        Me.UltraTextEditor试卷类别.TabIndex = 11
        '
        'UltraTextEditor年级
        '
        Me.UltraTextEditor年级.Location = New System.Drawing.Point(99, 103)
        Me.UltraTextEditor年级.Name = "UltraTextEditor年级"
        Me.UltraTextEditor年级.Size = New System.Drawing.Size(100, 21)
        Me.UltraTextEditor年级.TabIndex = 10
        '
        'UltraTextEditor年份
        '
        Me.UltraTextEditor年份.Location = New System.Drawing.Point(100, 77)
        Me.UltraTextEditor年份.Name = "UltraTextEditor年份"
        Me.UltraTextEditor年份.Size = New System.Drawing.Size(100, 21)
        Me.UltraTextEditor年份.TabIndex = 9
        '
        'UltraTextEditor试卷名称
        '
        Me.UltraTextEditor试卷名称.Location = New System.Drawing.Point(99, 20)
        Me.UltraTextEditor试卷名称.Multiline = True
        Me.UltraTextEditor试卷名称.Name = "UltraTextEditor试卷名称"
        Me.UltraTextEditor试卷名称.Size = New System.Drawing.Size(100, 52)
        Me.UltraTextEditor试卷名称.TabIndex = 8
        '
        'UltraLabel出题日期
        '
        Me.UltraLabel出题日期.Location = New System.Drawing.Point(20, 235)
        Me.UltraLabel出题日期.Name = "UltraLabel出题日期"
        Me.UltraLabel出题日期.Size = New System.Drawing.Size(73, 17)
        Me.UltraLabel出题日期.TabIndex = 7
        Me.UltraLabel出题日期.Text = "出题日期:"
        '
        'UltraLabel测试时间
        '
        Me.UltraLabel测试时间.Location = New System.Drawing.Point(20, 209)
        Me.UltraLabel测试时间.Name = "UltraLabel测试时间"
        Me.UltraLabel测试时间.Size = New System.Drawing.Size(73, 17)
        Me.UltraLabel测试时间.TabIndex = 6
        Me.UltraLabel测试时间.Text = "测试时间:"
        '
        'UltraLabel试卷题数
        '
        Me.UltraLabel试卷题数.Location = New System.Drawing.Point(20, 183)
        Me.UltraLabel试卷题数.Name = "UltraLabel试卷题数"
        Me.UltraLabel试卷题数.Size = New System.Drawing.Size(73, 17)
        Me.UltraLabel试卷题数.TabIndex = 5
        Me.UltraLabel试卷题数.Text = "试卷题数:"
        '
        'UltraLabel命题人
        '
        Me.UltraLabel命题人.Location = New System.Drawing.Point(20, 157)
        Me.UltraLabel命题人.Name = "UltraLabel命题人"
        Me.UltraLabel命题人.Size = New System.Drawing.Size(73, 17)
        Me.UltraLabel命题人.TabIndex = 4
        Me.UltraLabel命题人.Text = "命题人:"
        '
        'UltraLabel试卷类别
        '
        Me.UltraLabel试卷类别.Location = New System.Drawing.Point(20, 131)
        Me.UltraLabel试卷类别.Name = "UltraLabel试卷类别"
        Me.UltraLabel试卷类别.Size = New System.Drawing.Size(73, 17)
        Me.UltraLabel试卷类别.TabIndex = 3
        Me.UltraLabel试卷类别.Text = "试卷类别:"
        '
        'UltraLabel试卷名称
        '
        Me.UltraLabel试卷名称.Location = New System.Drawing.Point(20, 20)
        Me.UltraLabel试卷名称.Name = "UltraLabel试卷名称"
        Me.UltraLabel试卷名称.Size = New System.Drawing.Size(73, 19)
        Me.UltraLabel试卷名称.TabIndex = 2
        Me.UltraLabel试卷名称.Text = "试卷名称:"
        '
        'UltraLabel年级
        '
        Me.UltraLabel年级.Location = New System.Drawing.Point(20, 105)
        Me.UltraLabel年级.Name = "UltraLabel年级"
        Me.UltraLabel年级.Size = New System.Drawing.Size(73, 17)
        Me.UltraLabel年级.TabIndex = 1
        Me.UltraLabel年级.Text = "年级:"
        '
        'UltraLabel年份
        '
        Me.UltraLabel年份.Location = New System.Drawing.Point(20, 79)
        Me.UltraLabel年份.Name = "UltraLabel年份"
        Me.UltraLabel年份.Size = New System.Drawing.Size(73, 17)
        Me.UltraLabel年份.TabIndex = 0
        Me.UltraLabel年份.Text = "年份:"
        '
        'UltraTextEditor测试目标
        '
        Me.UltraTextEditor测试目标.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTextEditor测试目标.Location = New System.Drawing.Point(0, 0)
        Me.UltraTextEditor测试目标.Multiline = True
        Me.UltraTextEditor测试目标.Name = "UltraTextEditor测试目标"
        Me.UltraTextEditor测试目标.Size = New System.Drawing.Size(225, 424)
        Me.UltraTextEditor测试目标.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.UltraTilePanel2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraTilePanel3)
        Me.SplitContainer2.Size = New System.Drawing.Size(883, 734)
        Me.SplitContainer2.SplitterDistance = 238
        Me.SplitContainer2.TabIndex = 0
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(883, 238)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = "试题内容"
        Me.UltraTile2.Control = Me.AxWebBrowser试题内容
        Me.UltraTile2.Controls.Add(Me.AxWebBrowser试题内容)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
        '
        'AxWebBrowser试题内容
        '
        Me.AxWebBrowser试题内容.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWebBrowser试题内容.Enabled = True
        Me.AxWebBrowser试题内容.Location = New System.Drawing.Point(0, 18)
        Me.AxWebBrowser试题内容.OcxState = CType(resources.GetObject("AxWebBrowser试题内容.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser试题内容.Size = New System.Drawing.Size(863, 200)
        Me.AxWebBrowser试题内容.TabIndex = 0
        '
        'UltraTilePanel3
        '
        Me.UltraTilePanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel3.Name = "UltraTilePanel3"
        Me.UltraTilePanel3.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel3.Size = New System.Drawing.Size(883, 492)
        Me.UltraTilePanel3.TabIndex = 0
        Me.UltraTilePanel3.Tiles.Add(Me.UltraTile3)
        '
        'UltraTile3
        '
        Me.UltraTile3.Caption = "测试答题"
        Me.UltraTile3.Control = Me.SplitContainer4
        Me.UltraTile3.Controls.Add(Me.SplitContainer4)
        Me.UltraTile3.Name = "UltraTile3"
        Me.UltraTile3.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile3.TabIndex = 0
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 18)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.AxWebBrowser2)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.UltraButton解答过程)
        Me.SplitContainer4.Panel2.Controls.Add(Me.UltraButton完成测试)
        Me.SplitContainer4.Panel2.Controls.Add(Me.UltraButton下一道题)
        Me.SplitContainer4.Panel2.Controls.Add(Me.UltraButton开始测试)
        Me.SplitContainer4.Panel2.Controls.Add(Me.UltraButton上一道题)
        Me.SplitContainer4.Size = New System.Drawing.Size(863, 454)
        Me.SplitContainer4.SplitterDistance = 373
        Me.SplitContainer4.TabIndex = 0
        '
        'AxWebBrowser2
        '
        Me.AxWebBrowser2.Enabled = True
        Me.AxWebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.AxWebBrowser2.OcxState = CType(resources.GetObject("AxWebBrowser2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser2.Size = New System.Drawing.Size(863, 286)
        Me.AxWebBrowser2.TabIndex = 1
        '
        'UltraButton解答过程
        '
        Me.UltraButton解答过程.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton解答过程.Location = New System.Drawing.Point(388, 16)
        Me.UltraButton解答过程.Name = "UltraButton解答过程"
        Me.UltraButton解答过程.Size = New System.Drawing.Size(81, 46)
        Me.UltraButton解答过程.TabIndex = 4
        Me.UltraButton解答过程.Text = "解答过程"
        '
        'UltraButton完成测试
        '
        Me.UltraButton完成测试.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton完成测试.Location = New System.Drawing.Point(574, 16)
        Me.UltraButton完成测试.Name = "UltraButton完成测试"
        Me.UltraButton完成测试.Size = New System.Drawing.Size(81, 46)
        Me.UltraButton完成测试.TabIndex = 3
        Me.UltraButton完成测试.Text = "完成测试"
        '
        'UltraButton下一道题
        '
        Me.UltraButton下一道题.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton下一道题.Location = New System.Drawing.Point(295, 16)
        Me.UltraButton下一道题.Name = "UltraButton下一道题"
        Me.UltraButton下一道题.Size = New System.Drawing.Size(81, 46)
        Me.UltraButton下一道题.TabIndex = 2
        Me.UltraButton下一道题.Text = "下一道题"
        '
        'UltraButton开始测试
        '
        Me.UltraButton开始测试.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton开始测试.Location = New System.Drawing.Point(481, 16)
        Me.UltraButton开始测试.Name = "UltraButton开始测试"
        Me.UltraButton开始测试.Size = New System.Drawing.Size(81, 46)
        Me.UltraButton开始测试.TabIndex = 1
        Me.UltraButton开始测试.Text = "开始测试"
        '
        'UltraButton上一道题
        '
        Me.UltraButton上一道题.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton上一道题.Location = New System.Drawing.Point(202, 16)
        Me.UltraButton上一道题.Name = "UltraButton上一道题"
        Me.UltraButton上一道题.Size = New System.Drawing.Size(81, 46)
        Me.UltraButton上一道题.TabIndex = 0
        Me.UltraButton上一道题.Text = "上一道题"
        '
        '用户测试
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1132, 734)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "用户测试"
        Me.Text = "用户测试"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.UltraDateTimeEditor注册日期, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor测试时间, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor试卷题数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor命题人, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor试卷类别, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor年级, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor年份, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor试卷名称, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor测试目标, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        CType(Me.AxWebBrowser试题内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel3.ResumeLayout(False)
        Me.UltraTile3.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.AxWebBrowser2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTilePanel3 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile3 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraLabel测试时间 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel试卷题数 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel命题人 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel试卷类别 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel试卷名称 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel年级 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel年份 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel出题日期 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents AxWebBrowser试题内容 As AxSHDocVw.AxWebBrowser
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraButton下一道题 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton开始测试 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton上一道题 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton完成测试 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTextEditor试卷名称 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor测试时间 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor试卷题数 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor命题人 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor试卷类别 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor年级 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor年份 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor测试目标 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraDateTimeEditor注册日期 As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraButton解答过程 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents AxWebBrowser2 As AxSHDocVw.AxWebBrowser
End Class
