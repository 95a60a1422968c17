<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 试卷信息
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(试卷信息))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraTree = New Infragistics.Win.UltraWinTree.UltraTree()
        Me.TreeImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile用户试卷 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraGrid用户试卷 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraTilePanel4 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile3 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor测试目标 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton我的测评 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton退出 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraDateTimeEditor出题日期 = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UltraButton我的排名 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTextEditor年份 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton我要测试 = New Infragistics.Win.Misc.UltraButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UltraTextEditor年级 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.UltraTextEditor测试时间 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor试卷名称 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UltraTextEditor考试标记 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor试卷类别 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UltraTextEditor试卷题数 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor命题人 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.UltraTilePanel3 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraGrid测试排名 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        CType(Me.UltraTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile用户试卷.SuspendLayout()
        CType(Me.UltraGrid用户试卷, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel4.SuspendLayout()
        Me.UltraTile3.SuspendLayout()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.UltraTextEditor测试目标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraDateTimeEditor出题日期, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor年份, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor年级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor测试时间, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor试卷名称, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor考试标记, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor试卷类别, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor试卷题数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor命题人, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel3.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        CType(Me.UltraGrid测试排名, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Size = New System.Drawing.Size(1055, 678)
        Me.SplitContainer1.SplitterDistance = 205
        Me.SplitContainer1.TabIndex = 0
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(205, 678)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "试题分类"
        Me.UltraTile1.Control = Me.UltraTree
        Me.UltraTile1.Controls.Add(Me.UltraTree)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'UltraTree
        '
        Me.UltraTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTree.ImageList = Me.TreeImageList
        Me.UltraTree.Location = New System.Drawing.Point(0, 18)
        Me.UltraTree.Name = "UltraTree"
        Me.UltraTree.Size = New System.Drawing.Size(185, 640)
        Me.UltraTree.TabIndex = 4
        '
        'TreeImageList
        '
        Me.TreeImageList.ImageStream = CType(resources.GetObject("TreeImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.TreeImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.TreeImageList.Images.SetKeyName(0, "Home.png")
        Me.TreeImageList.Images.SetKeyName(1, "Safari.PNG")
        Me.TreeImageList.Images.SetKeyName(2, "Sketchbook-01.png")
        Me.TreeImageList.Images.SetKeyName(3, "Illustrator.png")
        Me.TreeImageList.Images.SetKeyName(4, "Calculator.PNG")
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraTilePanel3)
        Me.SplitContainer2.Size = New System.Drawing.Size(846, 678)
        Me.SplitContainer2.SplitterDistance = 408
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTilePanel2)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.UltraTilePanel4)
        Me.SplitContainer3.Size = New System.Drawing.Size(846, 408)
        Me.SplitContainer3.SplitterDistance = 174
        Me.SplitContainer3.TabIndex = 0
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(846, 174)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile用户试卷)
        '
        'UltraTile用户试卷
        '
        Me.UltraTile用户试卷.Caption = "用户试卷"
        Me.UltraTile用户试卷.Control = Me.UltraGrid用户试卷
        Me.UltraTile用户试卷.Controls.Add(Me.UltraGrid用户试卷)
        Me.UltraTile用户试卷.Name = "UltraTile用户试卷"
        Me.UltraTile用户试卷.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile用户试卷.TabIndex = 0
        '
        'UltraGrid用户试卷
        '
        Me.UltraGrid用户试卷.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid用户试卷.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid用户试卷.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid用户试卷.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid用户试卷.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid用户试卷.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid用户试卷.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid用户试卷.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid用户试卷.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraGrid用户试卷.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid用户试卷.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid用户试卷.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid用户试卷.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid用户试卷.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid用户试卷.Name = "UltraGrid用户试卷"
        Me.UltraGrid用户试卷.Size = New System.Drawing.Size(826, 136)
        Me.UltraGrid用户试卷.TabIndex = 1
        '
        'UltraTilePanel4
        '
        Me.UltraTilePanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel4.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel4.Name = "UltraTilePanel4"
        Me.UltraTilePanel4.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel4.Size = New System.Drawing.Size(846, 230)
        Me.UltraTilePanel4.TabIndex = 10
        Me.UltraTilePanel4.Tiles.Add(Me.UltraTile3)
        '
        'UltraTile3
        '
        Me.UltraTile3.Caption = "试卷详情"
        Me.UltraTile3.Control = Me.UltraPanel1
        Me.UltraTile3.Controls.Add(Me.UltraPanel1)
        Me.UltraTile3.Name = "UltraTile3"
        Me.UltraTile3.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile3.TabIndex = 0
        '
        'UltraPanel1
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.BackColor2 = System.Drawing.Color.Transparent
        Me.UltraPanel1.Appearance = Appearance1
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel9)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor测试目标)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton我的测评)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton退出)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraDateTimeEditor出题日期)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Label1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton我的排名)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor年份)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton我要测试)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Label2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor年级)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Label9)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Label4)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor测试时间)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor试卷名称)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Label8)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Label3)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor考试标记)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor试卷类别)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Label7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Label5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor试卷题数)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor命题人)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Label6)
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 18)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(826, 192)
        Me.UltraPanel1.TabIndex = 0
        '
        'UltraLabel9
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance2
        Me.UltraLabel9.AutoSize = True
        Me.UltraLabel9.Location = New System.Drawing.Point(11, 95)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel9.TabIndex = 27
        Me.UltraLabel9.Text = "测试目标:"
        '
        'UltraTextEditor测试目标
        '
        Me.UltraTextEditor测试目标.Location = New System.Drawing.Point(77, 92)
        Me.UltraTextEditor测试目标.Multiline = True
        Me.UltraTextEditor测试目标.Name = "UltraTextEditor测试目标"
        Me.UltraTextEditor测试目标.Size = New System.Drawing.Size(491, 92)
        Me.UltraTextEditor测试目标.TabIndex = 26
        Me.UltraTextEditor测试目标.Text = "无"
        '
        'UltraButton我的测评
        '
        Me.UltraButton我的测评.Location = New System.Drawing.Point(675, 139)
        Me.UltraButton我的测评.Name = "UltraButton我的测评"
        Me.UltraButton我的测评.Size = New System.Drawing.Size(81, 46)
        Me.UltraButton我的测评.TabIndex = 13
        Me.UltraButton我的测评.Text = "我的测评"
        '
        'UltraButton退出
        '
        Me.UltraButton退出.Location = New System.Drawing.Point(675, 93)
        Me.UltraButton退出.Name = "UltraButton退出"
        Me.UltraButton退出.Size = New System.Drawing.Size(81, 46)
        Me.UltraButton退出.TabIndex = 12
        Me.UltraButton退出.Text = "退出"
        '
        'UltraDateTimeEditor出题日期
        '
        Me.UltraDateTimeEditor出题日期.Location = New System.Drawing.Point(77, 65)
        Me.UltraDateTimeEditor出题日期.MaskInput = "{LOC}yyyy年mm月dd日"
        Me.UltraDateTimeEditor出题日期.Name = "UltraDateTimeEditor出题日期"
        Me.UltraDateTimeEditor出题日期.Size = New System.Drawing.Size(124, 21)
        Me.UltraDateTimeEditor出题日期.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(36, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "年份:"
        '
        'UltraButton我的排名
        '
        Me.UltraButton我的排名.Location = New System.Drawing.Point(588, 139)
        Me.UltraButton我的排名.Name = "UltraButton我的排名"
        Me.UltraButton我的排名.Size = New System.Drawing.Size(81, 46)
        Me.UltraButton我的排名.TabIndex = 9
        Me.UltraButton我的排名.Text = "我的排名"
        '
        'UltraTextEditor年份
        '
        Me.UltraTextEditor年份.Location = New System.Drawing.Point(77, 38)
        Me.UltraTextEditor年份.Name = "UltraTextEditor年份"
        Me.UltraTextEditor年份.Size = New System.Drawing.Size(124, 21)
        Me.UltraTextEditor年份.TabIndex = 1
        '
        'UltraButton我要测试
        '
        Me.UltraButton我要测试.Location = New System.Drawing.Point(588, 93)
        Me.UltraButton我要测试.Name = "UltraButton我要测试"
        Me.UltraButton我要测试.Size = New System.Drawing.Size(81, 46)
        Me.UltraButton我要测试.TabIndex = 8
        Me.UltraButton我要测试.Text = "我要测试"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(223, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "年级:"
        '
        'UltraTextEditor年级
        '
        Me.UltraTextEditor年级.Location = New System.Drawing.Point(259, 38)
        Me.UltraTextEditor年级.Name = "UltraTextEditor年级"
        Me.UltraTextEditor年级.Size = New System.Drawing.Size(124, 21)
        Me.UltraTextEditor年级.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 12)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "出题日期:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 12)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "试卷名称:"
        '
        'UltraTextEditor测试时间
        '
        Me.UltraTextEditor测试时间.Location = New System.Drawing.Point(444, 38)
        Me.UltraTextEditor测试时间.Name = "UltraTextEditor测试时间"
        Me.UltraTextEditor测试时间.Size = New System.Drawing.Size(124, 21)
        Me.UltraTextEditor测试时间.TabIndex = 7
        '
        'UltraTextEditor试卷名称
        '
        Me.UltraTextEditor试卷名称.Location = New System.Drawing.Point(77, 11)
        Me.UltraTextEditor试卷名称.Name = "UltraTextEditor试卷名称"
        Me.UltraTextEditor试卷名称.Size = New System.Drawing.Size(679, 21)
        Me.UltraTextEditor试卷名称.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(389, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 12)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "测试时间:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(574, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "试卷类别:"
        '
        'UltraTextEditor考试标记
        '
        Me.UltraTextEditor考试标记.Location = New System.Drawing.Point(444, 65)
        Me.UltraTextEditor考试标记.Name = "UltraTextEditor考试标记"
        Me.UltraTextEditor考试标记.Size = New System.Drawing.Size(124, 21)
        Me.UltraTextEditor考试标记.TabIndex = 7
        '
        'UltraTextEditor试卷类别
        '
        Me.UltraTextEditor试卷类别.Location = New System.Drawing.Point(632, 39)
        Me.UltraTextEditor试卷类别.Name = "UltraTextEditor试卷类别"
        Me.UltraTextEditor试卷类别.Size = New System.Drawing.Size(124, 21)
        Me.UltraTextEditor试卷类别.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(389, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 12)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "考试标记:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(211, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 12)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "命题人:"
        '
        'UltraTextEditor试卷题数
        '
        Me.UltraTextEditor试卷题数.Location = New System.Drawing.Point(632, 66)
        Me.UltraTextEditor试卷题数.Name = "UltraTextEditor试卷题数"
        Me.UltraTextEditor试卷题数.Size = New System.Drawing.Size(124, 21)
        Me.UltraTextEditor试卷题数.TabIndex = 7
        '
        'UltraTextEditor命题人
        '
        Me.UltraTextEditor命题人.Location = New System.Drawing.Point(259, 65)
        Me.UltraTextEditor命题人.Name = "UltraTextEditor命题人"
        Me.UltraTextEditor命题人.Size = New System.Drawing.Size(124, 21)
        Me.UltraTextEditor命题人.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(574, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 12)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "试卷题数:"
        '
        'UltraTilePanel3
        '
        Me.UltraTilePanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel3.Name = "UltraTilePanel3"
        Me.UltraTilePanel3.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel3.Size = New System.Drawing.Size(846, 266)
        Me.UltraTilePanel3.TabIndex = 0
        Me.UltraTilePanel3.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = "测试排名"
        Me.UltraTile2.Control = Me.UltraGrid测试排名
        Me.UltraTile2.Controls.Add(Me.UltraGrid测试排名)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
        '
        'UltraGrid测试排名
        '
        Me.UltraGrid测试排名.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid测试排名.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid测试排名.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid测试排名.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid测试排名.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid测试排名.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid测试排名.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid测试排名.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid测试排名.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraGrid测试排名.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraGrid测试排名.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid测试排名.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid测试排名.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid测试排名.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid测试排名.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid测试排名.Name = "UltraGrid测试排名"
        Me.UltraGrid测试排名.Size = New System.Drawing.Size(826, 228)
        Me.UltraGrid测试排名.TabIndex = 2
        '
        '试卷信息
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1055, 678)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "试卷信息"
        Me.Text = "试卷信息"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        CType(Me.UltraTree, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile用户试卷.ResumeLayout(False)
        CType(Me.UltraGrid用户试卷, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel4.ResumeLayout(False)
        Me.UltraTile3.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.UltraTextEditor测试目标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraDateTimeEditor出题日期, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor年份, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor年级, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor测试时间, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor试卷名称, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor考试标记, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor试卷类别, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor试卷题数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor命题人, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel3.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        CType(Me.UltraGrid测试排名, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTree As Infragistics.Win.UltraWinTree.UltraTree
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTextEditor年份 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UltraTextEditor命题人 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UltraTextEditor试卷类别 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UltraTextEditor试卷名称 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents UltraTextEditor年级 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents UltraTextEditor测试时间 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents UltraTextEditor考试标记 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents UltraTextEditor试卷题数 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile用户试卷 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid用户试卷 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTilePanel3 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid测试排名 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraButton我的排名 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton我要测试 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTilePanel4 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile3 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraDateTimeEditor出题日期 As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton我的测评 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents TreeImageList As System.Windows.Forms.ImageList
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor测试目标 As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
