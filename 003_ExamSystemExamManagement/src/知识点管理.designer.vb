<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 知识点管理
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(知识点管理))
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel4 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraTree = New Infragistics.Win.UltraWinTree.UltraTree()
        Me.TreeImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraTilePanel试题 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile知识点 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraGrid试题 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraPanel2 = New Infragistics.Win.Misc.UltraPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.UltraTextEditor试题内容预览 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor标题 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTilePanel3 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile3 = New Infragistics.Win.Misc.UltraTile()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraButton册除 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraOptionSet文档 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraOptionSet文理 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraButton添加试题 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton退出 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton保存知识点 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton新建知识点 = New Infragistics.Win.Misc.UltraButton()
        Me.AxWebBrowser知识点 = New AxSHDocVw.AxWebBrowser()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.UltraTilePanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel4.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        CType(Me.UltraTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel试题, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel试题.SuspendLayout()
        Me.UltraTile知识点.SuspendLayout()
        CType(Me.UltraGrid试题, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        Me.UltraPanel2.ClientArea.SuspendLayout()
        Me.UltraPanel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.UltraTextEditor试题内容预览, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor标题, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel3.SuspendLayout()
        Me.UltraTile3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.UltraOptionSet文档, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraOptionSet文理, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWebBrowser知识点, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1078, 711)
        Me.SplitContainer1.SplitterDistance = 323
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTilePanel4)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.UltraTilePanel试题)
        Me.SplitContainer3.Size = New System.Drawing.Size(323, 711)
        Me.SplitContainer3.SplitterDistance = 389
        Me.SplitContainer3.TabIndex = 2
        '
        'UltraTilePanel4
        '
        Me.UltraTilePanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel4.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel4.Name = "UltraTilePanel4"
        Me.UltraTilePanel4.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel4.Size = New System.Drawing.Size(323, 389)
        Me.UltraTilePanel4.TabIndex = 0
        Me.UltraTilePanel4.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "知识库"
        Me.UltraTile1.Control = Me.UltraTree
        Me.UltraTile1.Controls.Add(Me.UltraTree)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'UltraTree
        '
        Me.UltraTree.Dock = System.Windows.Forms.DockStyle.Left
        Me.UltraTree.ImageList = Me.TreeImageList
        Me.UltraTree.Location = New System.Drawing.Point(0, 18)
        Me.UltraTree.Name = "UltraTree"
        Me.UltraTree.Size = New System.Drawing.Size(303, 351)
        Me.UltraTree.TabIndex = 2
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
        'UltraTilePanel试题
        '
        Me.UltraTilePanel试题.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel试题.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel试题.Name = "UltraTilePanel试题"
        Me.UltraTilePanel试题.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel试题.Size = New System.Drawing.Size(323, 318)
        Me.UltraTilePanel试题.TabIndex = 0
        Me.UltraTilePanel试题.Tiles.Add(Me.UltraTile知识点)
        '
        'UltraTile知识点
        '
        Me.UltraTile知识点.Caption = "知识点"
        Me.UltraTile知识点.Control = Me.UltraGrid试题
        Me.UltraTile知识点.Controls.Add(Me.UltraGrid试题)
        Me.UltraTile知识点.Name = "UltraTile知识点"
        Me.UltraTile知识点.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile知识点.TabIndex = 0
        '
        'UltraGrid试题
        '
        Me.UltraGrid试题.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid试题.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid试题.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid试题.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid试题.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid试题.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid试题.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid试题.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid试题.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraGrid试题.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid试题.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid试题.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid试题.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid试题.Name = "UltraGrid试题"
        Me.UltraGrid试题.Size = New System.Drawing.Size(303, 280)
        Me.UltraGrid试题.TabIndex = 1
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
        Me.SplitContainer2.Size = New System.Drawing.Size(751, 711)
        Me.SplitContainer2.SplitterDistance = 170
        Me.SplitContainer2.TabIndex = 0
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(751, 170)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = "知识点分类:"
        Me.UltraTile2.Control = Me.UltraPanel2
        Me.UltraTile2.Controls.Add(Me.UltraPanel2)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
        '
        'UltraPanel2
        '
        '
        'UltraPanel2.ClientArea
        '
        Me.UltraPanel2.ClientArea.Controls.Add(Me.TableLayoutPanel2)
        Me.UltraPanel2.Location = New System.Drawing.Point(0, 18)
        Me.UltraPanel2.Name = "UltraPanel2"
        Me.UltraPanel2.Size = New System.Drawing.Size(731, 132)
        Me.UltraPanel2.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.UltraTextEditor试题内容预览, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.UltraTextEditor标题, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.UltraLabel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.UltraLabel2, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(731, 132)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'UltraTextEditor试题内容预览
        '
        Me.UltraTextEditor试题内容预览.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTextEditor试题内容预览.Location = New System.Drawing.Point(76, 33)
        Me.UltraTextEditor试题内容预览.Multiline = True
        Me.UltraTextEditor试题内容预览.Name = "UltraTextEditor试题内容预览"
        Me.UltraTextEditor试题内容预览.Size = New System.Drawing.Size(652, 96)
        Me.UltraTextEditor试题内容预览.TabIndex = 5
        '
        'UltraTextEditor标题
        '
        Me.UltraTextEditor标题.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTextEditor标题.Location = New System.Drawing.Point(76, 3)
        Me.UltraTextEditor标题.Name = "UltraTextEditor标题"
        Me.UltraTextEditor标题.Size = New System.Drawing.Size(652, 21)
        Me.UltraTextEditor标题.TabIndex = 3
        '
        'UltraLabel1
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance5
        Me.UltraLabel1.Location = New System.Drawing.Point(3, 3)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(67, 23)
        Me.UltraLabel1.TabIndex = 2
        Me.UltraLabel1.Text = "标题:"
        '
        'UltraLabel2
        '
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance18
        Me.UltraLabel2.Location = New System.Drawing.Point(3, 33)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(67, 23)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "内容预览:"
        '
        'UltraTilePanel3
        '
        Me.UltraTilePanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel3.Name = "UltraTilePanel3"
        Me.UltraTilePanel3.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel3.Size = New System.Drawing.Size(751, 537)
        Me.UltraTilePanel3.TabIndex = 0
        Me.UltraTilePanel3.Tiles.Add(Me.UltraTile3)
        '
        'UltraTile3
        '
        Me.UltraTile3.Caption = "知识点"
        Me.UltraTile3.Control = Me.TableLayoutPanel1
        Me.UltraTile3.Controls.Add(Me.TableLayoutPanel1)
        Me.UltraTile3.Name = "UltraTile3"
        Me.UltraTile3.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile3.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.UltraPanel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.AxWebBrowser知识点, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 18)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 87.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(731, 499)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton册除)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraOptionSet文档)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraOptionSet文理)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton添加试题)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton退出)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton保存知识点)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton新建知识点)
        Me.UltraPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraPanel1.Location = New System.Drawing.Point(3, 415)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(725, 81)
        Me.UltraPanel1.TabIndex = 1
        '
        'UltraButton册除
        '
        Me.UltraButton册除.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton册除.Location = New System.Drawing.Point(492, 24)
        Me.UltraButton册除.Name = "UltraButton册除"
        Me.UltraButton册除.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton册除.TabIndex = 52
        Me.UltraButton册除.Text = "册除"
        '
        'UltraOptionSet文档
        '
        Me.UltraOptionSet文档.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraOptionSet文档.CheckedIndex = 0
        ValueListItem1.DataValue = "DOC文档"
        ValueListItem1.DisplayText = "DOC文档"
        ValueListItem2.DataValue = "PPT文档"
        ValueListItem2.DisplayText = "PPT文档"
        Me.UltraOptionSet文档.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.UltraOptionSet文档.Location = New System.Drawing.Point(61, 10)
        Me.UltraOptionSet文档.Name = "UltraOptionSet文档"
        Me.UltraOptionSet文档.Size = New System.Drawing.Size(76, 42)
        Me.UltraOptionSet文档.TabIndex = 51
        Me.UltraOptionSet文档.Text = "DOC文档"
        '
        'UltraOptionSet文理
        '
        Me.UltraOptionSet文理.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraOptionSet文理.CheckedIndex = 0
        ValueListItem3.DataValue = "无"
        ValueListItem3.DisplayText = "无"
        ValueListItem4.DataValue = "文"
        ValueListItem4.DisplayText = "文"
        ValueListItem5.DataValue = "理"
        ValueListItem5.DisplayText = "理"
        Me.UltraOptionSet文理.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4, ValueListItem5})
        Me.UltraOptionSet文理.Location = New System.Drawing.Point(155, 10)
        Me.UltraOptionSet文理.Name = "UltraOptionSet文理"
        Me.UltraOptionSet文理.Size = New System.Drawing.Size(76, 60)
        Me.UltraOptionSet文理.TabIndex = 50
        Me.UltraOptionSet文理.Text = "无"
        '
        'UltraButton添加试题
        '
        Me.UltraButton添加试题.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton添加试题.Location = New System.Drawing.Point(410, 24)
        Me.UltraButton添加试题.Name = "UltraButton添加试题"
        Me.UltraButton添加试题.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton添加试题.TabIndex = 47
        Me.UltraButton添加试题.Text = "添加试题"
        '
        'UltraButton退出
        '
        Me.UltraButton退出.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton退出.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.UltraButton退出.Location = New System.Drawing.Point(574, 24)
        Me.UltraButton退出.Name = "UltraButton退出"
        Me.UltraButton退出.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton退出.TabIndex = 49
        Me.UltraButton退出.Text = "退出"
        '
        'UltraButton保存知识点
        '
        Me.UltraButton保存知识点.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton保存知识点.Location = New System.Drawing.Point(328, 24)
        Me.UltraButton保存知识点.Name = "UltraButton保存知识点"
        Me.UltraButton保存知识点.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton保存知识点.TabIndex = 45
        Me.UltraButton保存知识点.Text = "保存知识点"
        '
        'UltraButton新建知识点
        '
        Me.UltraButton新建知识点.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton新建知识点.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.UltraButton新建知识点.Location = New System.Drawing.Point(246, 24)
        Me.UltraButton新建知识点.Name = "UltraButton新建知识点"
        Me.UltraButton新建知识点.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton新建知识点.TabIndex = 46
        Me.UltraButton新建知识点.Text = "新建知识点"
        '
        'AxWebBrowser知识点
        '
        Me.AxWebBrowser知识点.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWebBrowser知识点.Enabled = True
        Me.AxWebBrowser知识点.Location = New System.Drawing.Point(3, 3)
        Me.AxWebBrowser知识点.OcxState = CType(resources.GetObject("AxWebBrowser知识点.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser知识点.Size = New System.Drawing.Size(725, 406)
        Me.AxWebBrowser知识点.TabIndex = 2
        '
        '知识点管理
        '
        Me.AcceptButton = Me.UltraButton保存知识点
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.UltraButton退出
        Me.ClientSize = New System.Drawing.Size(1078, 711)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "知识点管理"
        Me.Text = "知识点管理"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.UltraTilePanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel4.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        CType(Me.UltraTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel试题, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel试题.ResumeLayout(False)
        Me.UltraTile知识点.ResumeLayout(False)
        CType(Me.UltraGrid试题, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        Me.UltraPanel2.ClientArea.ResumeLayout(False)
        Me.UltraPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.UltraTextEditor试题内容预览, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor标题, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel3.ResumeLayout(False)
        Me.UltraTile3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.UltraOptionSet文档, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSet文理, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWebBrowser知识点, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTilePanel3 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTile3 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton保存知识点 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton新建知识点 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraPanel2 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents UltraTextEditor标题 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TreeImageList As System.Windows.Forms.ImageList
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel4 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTree As Infragistics.Win.UltraWinTree.UltraTree
    Friend WithEvents UltraTilePanel试题 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile知识点 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid试题 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTextEditor试题内容预览 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton添加试题 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraOptionSet文理 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraOptionSet文档 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraButton册除 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents AxWebBrowser知识点 As AxSHDocVw.AxWebBrowser
End Class
