<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 个人信息箱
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.UltraTree = New Infragistics.Win.UltraWinTree.UltraTree()
        Me.UltraGrid个人收发信息 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor内容 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor标题 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor发件人 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTilePanel3 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile3 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraPanel2 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraButton删除信息接收 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton收信 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton退出 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel4 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile4 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraGrid已发信息 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel5 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile5 = New Infragistics.Win.Misc.UltraTile()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor发件内容 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor发件标题 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor收件人 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTilePanel6 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile6 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraButton删除信息发送 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton新建信息 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton发信 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton退出2 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl1.SuspendLayout()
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
        CType(Me.UltraTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid个人收发信息, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.UltraTextEditor内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor标题, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor发件人, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel3.SuspendLayout()
        Me.UltraTile3.SuspendLayout()
        Me.UltraPanel2.ClientArea.SuspendLayout()
        Me.UltraPanel2.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.UltraTilePanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel4.SuspendLayout()
        Me.UltraTile4.SuspendLayout()
        CType(Me.UltraGrid已发信息, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        CType(Me.UltraTilePanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel5.SuspendLayout()
        Me.UltraTile5.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.UltraTextEditor发件内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor发件标题, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor收件人, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel6.SuspendLayout()
        Me.UltraTile6.SuspendLayout()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.SplitContainer1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(1006, 713)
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
        Me.SplitContainer1.Size = New System.Drawing.Size(1006, 713)
        Me.SplitContainer1.SplitterDistance = 258
        Me.SplitContainer1.TabIndex = 0
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(258, 713)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "我的信息"
        Me.UltraTile1.Control = Me.SplitContainer3
        Me.UltraTile1.Controls.Add(Me.SplitContainer3)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 18)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTree)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.UltraGrid个人收发信息)
        Me.SplitContainer3.Size = New System.Drawing.Size(238, 675)
        Me.SplitContainer3.SplitterDistance = 219
        Me.SplitContainer3.TabIndex = 0
        '
        'UltraTree
        '
        Me.UltraTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTree.Location = New System.Drawing.Point(0, 0)
        Me.UltraTree.Name = "UltraTree"
        Me.UltraTree.Size = New System.Drawing.Size(238, 219)
        Me.UltraTree.TabIndex = 6
        '
        'UltraGrid个人收发信息
        '
        Me.UltraGrid个人收发信息.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid个人收发信息.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid个人收发信息.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid个人收发信息.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid个人收发信息.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid个人收发信息.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid个人收发信息.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid个人收发信息.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid个人收发信息.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraGrid个人收发信息.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid个人收发信息.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid个人收发信息.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid个人收发信息.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid个人收发信息.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid个人收发信息.Location = New System.Drawing.Point(0, 0)
        Me.UltraGrid个人收发信息.Name = "UltraGrid个人收发信息"
        Me.UltraGrid个人收发信息.Size = New System.Drawing.Size(238, 452)
        Me.UltraGrid个人收发信息.TabIndex = 5
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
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
        Me.SplitContainer2.Size = New System.Drawing.Size(744, 713)
        Me.SplitContainer2.SplitterDistance = 581
        Me.SplitContainer2.TabIndex = 0
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(744, 581)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = "信息内容"
        Me.UltraTile2.Control = Me.TableLayoutPanel1
        Me.UltraTile2.Controls.Add(Me.TableLayoutPanel1)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.UltraLabel3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.UltraLabel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.UltraLabel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.UltraTextEditor内容, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.UltraTextEditor标题, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.UltraTextEditor发件人, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 18)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(724, 543)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance1
        Me.UltraLabel3.Location = New System.Drawing.Point(11, 63)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(66, 15)
        Me.UltraLabel3.TabIndex = 5
        Me.UltraLabel3.Text = "内容："
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance3
        Me.UltraLabel1.Location = New System.Drawing.Point(11, 7)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(66, 15)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "标题："
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance4
        Me.UltraLabel2.Location = New System.Drawing.Point(11, 34)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(66, 21)
        Me.UltraLabel2.TabIndex = 1
        Me.UltraLabel2.Text = "发件人："
        '
        'UltraTextEditor内容
        '
        Me.UltraTextEditor内容.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTextEditor内容.Location = New System.Drawing.Point(83, 63)
        Me.UltraTextEditor内容.Multiline = True
        Me.UltraTextEditor内容.Name = "UltraTextEditor内容"
        Me.UltraTextEditor内容.Size = New System.Drawing.Size(638, 477)
        Me.UltraTextEditor内容.TabIndex = 4
        '
        'UltraTextEditor标题
        '
        Me.UltraTextEditor标题.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTextEditor标题.Location = New System.Drawing.Point(83, 3)
        Me.UltraTextEditor标题.Name = "UltraTextEditor标题"
        Me.UltraTextEditor标题.Size = New System.Drawing.Size(638, 21)
        Me.UltraTextEditor标题.TabIndex = 6
        '
        'UltraTextEditor发件人
        '
        Me.UltraTextEditor发件人.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTextEditor发件人.Location = New System.Drawing.Point(83, 33)
        Me.UltraTextEditor发件人.Name = "UltraTextEditor发件人"
        Me.UltraTextEditor发件人.Size = New System.Drawing.Size(638, 21)
        Me.UltraTextEditor发件人.TabIndex = 7
        '
        'UltraTilePanel3
        '
        Me.UltraTilePanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel3.Name = "UltraTilePanel3"
        Me.UltraTilePanel3.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel3.Size = New System.Drawing.Size(744, 128)
        Me.UltraTilePanel3.TabIndex = 0
        Me.UltraTilePanel3.Tiles.Add(Me.UltraTile3)
        '
        'UltraTile3
        '
        Me.UltraTile3.Caption = "操作"
        Me.UltraTile3.Control = Me.UltraPanel2
        Me.UltraTile3.Controls.Add(Me.UltraPanel2)
        Me.UltraTile3.Name = "UltraTile3"
        Me.UltraTile3.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile3.TabIndex = 0
        '
        'UltraPanel2
        '
        '
        'UltraPanel2.ClientArea
        '
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraButton删除信息接收)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraButton收信)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraButton退出)
        Me.UltraPanel2.Location = New System.Drawing.Point(0, 18)
        Me.UltraPanel2.Name = "UltraPanel2"
        Me.UltraPanel2.Size = New System.Drawing.Size(724, 90)
        Me.UltraPanel2.TabIndex = 0
        '
        'UltraButton删除信息接收
        '
        Me.UltraButton删除信息接收.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton删除信息接收.Location = New System.Drawing.Point(290, 25)
        Me.UltraButton删除信息接收.Name = "UltraButton删除信息接收"
        Me.UltraButton删除信息接收.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton删除信息接收.TabIndex = 5
        Me.UltraButton删除信息接收.Text = "删除信息"
        '
        'UltraButton收信
        '
        Me.UltraButton收信.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton收信.Location = New System.Drawing.Point(203, 25)
        Me.UltraButton收信.Name = "UltraButton收信"
        Me.UltraButton收信.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton收信.TabIndex = 2
        Me.UltraButton收信.Text = "收信"
        '
        'UltraButton退出
        '
        Me.UltraButton退出.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton退出.Location = New System.Drawing.Point(377, 25)
        Me.UltraButton退出.Name = "UltraButton退出"
        Me.UltraButton退出.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton退出.TabIndex = 4
        Me.UltraButton退出.Text = "退出"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.SplitContainer4)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(1006, 713)
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTilePanel4)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer6)
        Me.SplitContainer4.Size = New System.Drawing.Size(1006, 713)
        Me.SplitContainer4.SplitterDistance = 258
        Me.SplitContainer4.TabIndex = 1
        '
        'UltraTilePanel4
        '
        Me.UltraTilePanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel4.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel4.Name = "UltraTilePanel4"
        Me.UltraTilePanel4.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel4.Size = New System.Drawing.Size(258, 713)
        Me.UltraTilePanel4.TabIndex = 0
        Me.UltraTilePanel4.Tiles.Add(Me.UltraTile4)
        '
        'UltraTile4
        '
        Me.UltraTile4.Caption = "我的信息"
        Me.UltraTile4.Control = Me.UltraGrid已发信息
        Me.UltraTile4.Controls.Add(Me.UltraGrid已发信息)
        Me.UltraTile4.Name = "UltraTile4"
        Me.UltraTile4.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile4.TabIndex = 0
        '
        'UltraGrid已发信息
        '
        Me.UltraGrid已发信息.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid已发信息.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid已发信息.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid已发信息.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid已发信息.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid已发信息.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid已发信息.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid已发信息.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid已发信息.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraGrid已发信息.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid已发信息.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid已发信息.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid已发信息.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid已发信息.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid已发信息.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid已发信息.Name = "UltraGrid已发信息"
        Me.UltraGrid已发信息.Size = New System.Drawing.Size(238, 675)
        Me.UltraGrid已发信息.TabIndex = 6
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.UltraTilePanel5)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.UltraTilePanel6)
        Me.SplitContainer6.Size = New System.Drawing.Size(744, 713)
        Me.SplitContainer6.SplitterDistance = 581
        Me.SplitContainer6.TabIndex = 0
        '
        'UltraTilePanel5
        '
        Me.UltraTilePanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel5.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel5.Name = "UltraTilePanel5"
        Me.UltraTilePanel5.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel5.Size = New System.Drawing.Size(744, 581)
        Me.UltraTilePanel5.TabIndex = 0
        Me.UltraTilePanel5.Tiles.Add(Me.UltraTile5)
        '
        'UltraTile5
        '
        Me.UltraTile5.Caption = "信息内容"
        Me.UltraTile5.Control = Me.TableLayoutPanel2
        Me.UltraTile5.Controls.Add(Me.TableLayoutPanel2)
        Me.UltraTile5.Name = "UltraTile5"
        Me.UltraTile5.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile5.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.UltraLabel4, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.UltraLabel5, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.UltraLabel6, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.UltraTextEditor发件内容, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.UltraTextEditor发件标题, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.UltraTextEditor收件人, 1, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 18)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(724, 543)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance6
        Me.UltraLabel4.Location = New System.Drawing.Point(11, 63)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(66, 15)
        Me.UltraLabel4.TabIndex = 5
        Me.UltraLabel4.Text = "内容："
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance7
        Me.UltraLabel5.Location = New System.Drawing.Point(11, 7)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(66, 15)
        Me.UltraLabel5.TabIndex = 0
        Me.UltraLabel5.Text = "标题："
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance5
        Me.UltraLabel6.Location = New System.Drawing.Point(11, 34)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(66, 21)
        Me.UltraLabel6.TabIndex = 1
        Me.UltraLabel6.Text = "收件人："
        '
        'UltraTextEditor发件内容
        '
        Me.UltraTextEditor发件内容.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTextEditor发件内容.Location = New System.Drawing.Point(83, 63)
        Me.UltraTextEditor发件内容.Multiline = True
        Me.UltraTextEditor发件内容.Name = "UltraTextEditor发件内容"
        Me.UltraTextEditor发件内容.Size = New System.Drawing.Size(638, 477)
        Me.UltraTextEditor发件内容.TabIndex = 4
        '
        'UltraTextEditor发件标题
        '
        Me.UltraTextEditor发件标题.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTextEditor发件标题.Location = New System.Drawing.Point(83, 3)
        Me.UltraTextEditor发件标题.Name = "UltraTextEditor发件标题"
        Me.UltraTextEditor发件标题.Size = New System.Drawing.Size(638, 21)
        Me.UltraTextEditor发件标题.TabIndex = 6
        '
        'UltraTextEditor收件人
        '
        Me.UltraTextEditor收件人.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTextEditor收件人.Location = New System.Drawing.Point(83, 33)
        Me.UltraTextEditor收件人.Name = "UltraTextEditor收件人"
        Me.UltraTextEditor收件人.Size = New System.Drawing.Size(638, 21)
        Me.UltraTextEditor收件人.TabIndex = 7
        '
        'UltraTilePanel6
        '
        Me.UltraTilePanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel6.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel6.Name = "UltraTilePanel6"
        Me.UltraTilePanel6.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel6.Size = New System.Drawing.Size(744, 128)
        Me.UltraTilePanel6.TabIndex = 0
        Me.UltraTilePanel6.Tiles.Add(Me.UltraTile6)
        '
        'UltraTile6
        '
        Me.UltraTile6.Caption = "操作"
        Me.UltraTile6.Control = Me.UltraPanel1
        Me.UltraTile6.Controls.Add(Me.UltraPanel1)
        Me.UltraTile6.Name = "UltraTile6"
        Me.UltraTile6.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile6.TabIndex = 0
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton删除信息发送)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton新建信息)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton发信)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton退出2)
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 18)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(724, 90)
        Me.UltraPanel1.TabIndex = 0
        '
        'UltraButton删除信息发送
        '
        Me.UltraButton删除信息发送.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton删除信息发送.Location = New System.Drawing.Point(278, 25)
        Me.UltraButton删除信息发送.Name = "UltraButton删除信息发送"
        Me.UltraButton删除信息发送.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton删除信息发送.TabIndex = 6
        Me.UltraButton删除信息发送.Text = "删除信息"
        '
        'UltraButton新建信息
        '
        Me.UltraButton新建信息.Location = New System.Drawing.Point(185, 25)
        Me.UltraButton新建信息.Name = "UltraButton新建信息"
        Me.UltraButton新建信息.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton新建信息.TabIndex = 5
        Me.UltraButton新建信息.Text = "新建信息"
        '
        'UltraButton发信
        '
        Me.UltraButton发信.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton发信.Location = New System.Drawing.Point(371, 25)
        Me.UltraButton发信.Name = "UltraButton发信"
        Me.UltraButton发信.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton发信.TabIndex = 2
        Me.UltraButton发信.Text = "发信"
        '
        'UltraButton退出2
        '
        Me.UltraButton退出2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton退出2.Location = New System.Drawing.Point(464, 25)
        Me.UltraButton退出2.Name = "UltraButton退出2"
        Me.UltraButton退出2.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton退出2.TabIndex = 4
        Me.UltraButton退出2.Text = "退出"
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(1010, 739)
        Me.UltraTabControl1.TabIndex = 1
        UltraTab1.Key = "我的信息"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "我的信息"
        UltraTab2.Key = "发送信息"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "发送信息"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(1006, 713)
        '
        '个人信息箱
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 739)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Name = "个人信息箱"
        Me.Text = "个人信息箱"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.UltraTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid个人收发信息, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.UltraTextEditor内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor标题, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor发件人, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel3.ResumeLayout(False)
        Me.UltraTile3.ResumeLayout(False)
        Me.UltraPanel2.ClientArea.ResumeLayout(False)
        Me.UltraPanel2.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.UltraTilePanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel4.ResumeLayout(False)
        Me.UltraTile4.ResumeLayout(False)
        CType(Me.UltraGrid已发信息, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer6.ResumeLayout(False)
        CType(Me.UltraTilePanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel5.ResumeLayout(False)
        Me.UltraTile5.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.UltraTextEditor发件内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor发件标题, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor收件人, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel6.ResumeLayout(False)
        Me.UltraTile6.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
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
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor内容 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor标题 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor发件人 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraPanel2 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraButton收信 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraGrid个人收发信息 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTree As Infragistics.Win.UltraWinTree.UltraTree
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel4 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile4 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel5 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile5 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor发件内容 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor发件标题 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor收件人 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTilePanel6 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile6 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraButton发信 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton退出2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGrid已发信息 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraButton新建信息 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton删除信息接收 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton删除信息发送 As Infragistics.Win.Misc.UltraButton
End Class
