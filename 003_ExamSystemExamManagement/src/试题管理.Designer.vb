<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 试题管理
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
        Dim Label1 As System.Windows.Forms.Label
        Dim 题型Label As System.Windows.Forms.Label
        Dim 推荐程度Label As System.Windows.Forms.Label
        Dim 难度Label As System.Windows.Forms.Label
        Dim 适用级别Label As System.Windows.Forms.Label
        Dim 标题Label As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(试题管理))
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraTree = New Infragistics.Win.UltraWinTree.UltraTree()
        Me.TreeImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraTilePanel试题 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile试题 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraGrid试题 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile7 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraComboEditor价格 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraNumericEditor分数 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraCheckEditor是否免费 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraComboEditor试题资料 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraTextEditor知识点OneselfID = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton退出 = New Infragistics.Win.Misc.UltraButton()
        Me.题型UltraCombo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.难度UltraCombo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.适用级别UltraCombo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.推荐程度UltraComboEditor = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraButton添加修改 = New Infragistics.Win.Misc.UltraButton()
        Me.标题UltraTextEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.ultraTilePanel = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile()
        Me.AxWebBrowser试题内容 = New AxSHDocVw.AxWebBrowser()
        Me.UltraOptionSet文档 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraOptionSet文理 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Label1 = New System.Windows.Forms.Label()
        题型Label = New System.Windows.Forms.Label()
        推荐程度Label = New System.Windows.Forms.Label()
        难度Label = New System.Windows.Forms.Label()
        适用级别Label = New System.Windows.Forms.Label()
        标题Label = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        CType(Me.UltraTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel试题, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel试题.SuspendLayout()
        Me.UltraTile试题.SuspendLayout()
        CType(Me.UltraGrid试题, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile7.SuspendLayout()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        CType(Me.UltraComboEditor价格, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor分数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCheckEditor是否免费, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor试题资料, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor知识点OneselfID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.题型UltraCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.难度UltraCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.适用级别UltraCombo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.推荐程度UltraComboEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.标题UltraTextEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ultraTilePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ultraTilePanel.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        CType(Me.AxWebBrowser试题内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraOptionSet文档, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraOptionSet文理, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(10, 93)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(47, 12)
        Label1.TabIndex = 46
        Label1.Text = "知识点:"
        '
        '题型Label
        '
        题型Label.AutoSize = True
        题型Label.Location = New System.Drawing.Point(22, 41)
        题型Label.Name = "题型Label"
        题型Label.Size = New System.Drawing.Size(35, 12)
        题型Label.TabIndex = 18
        题型Label.Text = "题型:"
        '
        '推荐程度Label
        '
        推荐程度Label.AutoSize = True
        推荐程度Label.Location = New System.Drawing.Point(155, 41)
        推荐程度Label.Name = "推荐程度Label"
        推荐程度Label.Size = New System.Drawing.Size(35, 12)
        推荐程度Label.TabIndex = 30
        推荐程度Label.Text = "推荐:"
        '
        '难度Label
        '
        难度Label.AutoSize = True
        难度Label.Location = New System.Drawing.Point(22, 66)
        难度Label.Name = "难度Label"
        难度Label.Size = New System.Drawing.Size(35, 12)
        难度Label.TabIndex = 20
        难度Label.Text = "难度:"
        '
        '适用级别Label
        '
        适用级别Label.AutoSize = True
        适用级别Label.Location = New System.Drawing.Point(155, 66)
        适用级别Label.Name = "适用级别Label"
        适用级别Label.Size = New System.Drawing.Size(35, 12)
        适用级别Label.TabIndex = 22
        适用级别Label.Text = "级别:"
        '
        '标题Label
        '
        标题Label.AutoSize = True
        标题Label.Location = New System.Drawing.Point(22, 13)
        标题Label.Name = "标题Label"
        标题Label.Size = New System.Drawing.Size(35, 12)
        标题Label.TabIndex = 24
        标题Label.Text = "标题:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(289, 41)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(35, 12)
        Label2.TabIndex = 50
        Label2.Text = "标志:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(431, 41)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(35, 12)
        Label3.TabIndex = 54
        Label3.Text = "分数:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(431, 66)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(35, 12)
        Label4.TabIndex = 55
        Label4.Text = "价格:"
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer1.Size = New System.Drawing.Size(1005, 684)
        Me.SplitContainer1.SplitterDistance = 238
        Me.SplitContainer1.TabIndex = 1
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.UltraTilePanel1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraTilePanel试题)
        Me.SplitContainer2.Size = New System.Drawing.Size(238, 684)
        Me.SplitContainer2.SplitterDistance = 389
        Me.SplitContainer2.TabIndex = 0
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(238, 389)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "试卷库"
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
        Me.UltraTree.Size = New System.Drawing.Size(218, 351)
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
        Me.UltraTilePanel试题.Size = New System.Drawing.Size(238, 291)
        Me.UltraTilePanel试题.TabIndex = 0
        Me.UltraTilePanel试题.Tiles.Add(Me.UltraTile试题)
        '
        'UltraTile试题
        '
        Me.UltraTile试题.Caption = "试题"
        Me.UltraTile试题.Control = Me.UltraGrid试题
        Me.UltraTile试题.Controls.Add(Me.UltraGrid试题)
        Me.UltraTile试题.Name = "UltraTile试题"
        Me.UltraTile试题.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile试题.TabIndex = 0
        '
        'UltraGrid试题
        '
        Me.UltraGrid试题.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraGrid试题.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid试题.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid试题.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid试题.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid试题.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid试题.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid试题.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid试题.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid试题.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid试题.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid试题.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid试题.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid试题.Name = "UltraGrid试题"
        Me.UltraGrid试题.Size = New System.Drawing.Size(218, 253)
        Me.UltraGrid试题.TabIndex = 1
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
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTilePanel2)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.ultraTilePanel)
        Me.SplitContainer3.Size = New System.Drawing.Size(763, 684)
        Me.SplitContainer3.SplitterDistance = 158
        Me.SplitContainer3.TabIndex = 9
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(763, 158)
        Me.UltraTilePanel2.TabIndex = 8
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile7)
        '
        'UltraTile7
        '
        Me.UltraTile7.Caption = "试题基本信息"
        Me.UltraTile7.Control = Me.UltraGroupBox3
        Me.UltraTile7.Controls.Add(Me.UltraGroupBox3)
        Me.UltraTile7.Name = "UltraTile7"
        Me.UltraTile7.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile7.TabIndex = 2
        '
        'UltraGroupBox3
        '
        Me.UltraGroupBox3.Controls.Add(Me.UltraOptionSet文理)
        Me.UltraGroupBox3.Controls.Add(Me.UltraOptionSet文档)
        Me.UltraGroupBox3.Controls.Add(Label4)
        Me.UltraGroupBox3.Controls.Add(Label3)
        Me.UltraGroupBox3.Controls.Add(Me.UltraComboEditor价格)
        Me.UltraGroupBox3.Controls.Add(Me.UltraNumericEditor分数)
        Me.UltraGroupBox3.Controls.Add(Me.UltraCheckEditor是否免费)
        Me.UltraGroupBox3.Controls.Add(Label2)
        Me.UltraGroupBox3.Controls.Add(Me.UltraComboEditor试题资料)
        Me.UltraGroupBox3.Controls.Add(Label1)
        Me.UltraGroupBox3.Controls.Add(Me.UltraTextEditor知识点OneselfID)
        Me.UltraGroupBox3.Controls.Add(Me.UltraButton退出)
        Me.UltraGroupBox3.Controls.Add(Me.题型UltraCombo)
        Me.UltraGroupBox3.Controls.Add(Me.难度UltraCombo)
        Me.UltraGroupBox3.Controls.Add(Me.适用级别UltraCombo)
        Me.UltraGroupBox3.Controls.Add(Me.推荐程度UltraComboEditor)
        Me.UltraGroupBox3.Controls.Add(Me.UltraButton添加修改)
        Me.UltraGroupBox3.Controls.Add(题型Label)
        Me.UltraGroupBox3.Controls.Add(推荐程度Label)
        Me.UltraGroupBox3.Controls.Add(难度Label)
        Me.UltraGroupBox3.Controls.Add(适用级别Label)
        Me.UltraGroupBox3.Controls.Add(Me.标题UltraTextEditor)
        Me.UltraGroupBox3.Controls.Add(标题Label)
        Me.UltraGroupBox3.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        Me.UltraGroupBox3.Size = New System.Drawing.Size(743, 120)
        Me.UltraGroupBox3.TabIndex = 0
        '
        'UltraComboEditor价格
        '
        Me.UltraComboEditor价格.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem26.DataValue = "0"
        ValueListItem26.DisplayText = "免费"
        ValueListItem27.DataValue = "1"
        ValueListItem27.DisplayText = "1FAQ币"
        ValueListItem1.DataValue = "2"
        ValueListItem1.DisplayText = "2FAQ币"
        ValueListItem2.DataValue = "3"
        ValueListItem2.DisplayText = "3FAQ币"
        ValueListItem3.DataValue = "4"
        ValueListItem3.DisplayText = "4FAQ币"
        ValueListItem4.DataValue = "5"
        ValueListItem4.DisplayText = "5FAQ币"
        ValueListItem5.DataValue = "6"
        ValueListItem5.DisplayText = "6FAQ币"
        ValueListItem6.DataValue = "7"
        ValueListItem6.DisplayText = "7FAQ币"
        ValueListItem7.DataValue = "8"
        ValueListItem7.DisplayText = "8FAQ币"
        ValueListItem8.DataValue = "9"
        ValueListItem8.DisplayText = "9FAQ币"
        Me.UltraComboEditor价格.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem26, ValueListItem27, ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8})
        Me.UltraComboEditor价格.Location = New System.Drawing.Point(472, 61)
        Me.UltraComboEditor价格.Name = "UltraComboEditor价格"
        Me.UltraComboEditor价格.Size = New System.Drawing.Size(86, 21)
        Me.UltraComboEditor价格.TabIndex = 53
        Me.UltraComboEditor价格.Text = "3FAQ币"
        '
        'UltraNumericEditor分数
        '
        Me.UltraNumericEditor分数.Location = New System.Drawing.Point(472, 36)
        Me.UltraNumericEditor分数.Name = "UltraNumericEditor分数"
        Me.UltraNumericEditor分数.Size = New System.Drawing.Size(86, 21)
        Me.UltraNumericEditor分数.TabIndex = 52
        Me.UltraNumericEditor分数.Value = 1
        '
        'UltraCheckEditor是否免费
        '
        Me.UltraCheckEditor是否免费.Checked = True
        Me.UltraCheckEditor是否免费.CheckState = System.Windows.Forms.CheckState.Checked
        Me.UltraCheckEditor是否免费.Location = New System.Drawing.Point(330, 62)
        Me.UltraCheckEditor是否免费.Name = "UltraCheckEditor是否免费"
        Me.UltraCheckEditor是否免费.Size = New System.Drawing.Size(86, 20)
        Me.UltraCheckEditor是否免费.TabIndex = 51
        Me.UltraCheckEditor是否免费.Text = "是否免费"
        '
        'UltraComboEditor试题资料
        '
        Me.UltraComboEditor试题资料.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem19.DataValue = "试题"
        ValueListItem19.DisplayText = "试题"
        ValueListItem20.DataValue = "试卷"
        ValueListItem20.DisplayText = "试卷"
        Me.UltraComboEditor试题资料.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem19, ValueListItem20})
        Me.UltraComboEditor试题资料.Location = New System.Drawing.Point(330, 37)
        Me.UltraComboEditor试题资料.Name = "UltraComboEditor试题资料"
        Me.UltraComboEditor试题资料.Size = New System.Drawing.Size(86, 21)
        Me.UltraComboEditor试题资料.TabIndex = 49
        Me.UltraComboEditor试题资料.Text = "试卷"
        '
        'UltraTextEditor知识点OneselfID
        '
        Me.UltraTextEditor知识点OneselfID.Location = New System.Drawing.Point(63, 89)
        Me.UltraTextEditor知识点OneselfID.Name = "UltraTextEditor知识点OneselfID"
        Me.UltraTextEditor知识点OneselfID.ReadOnly = True
        Me.UltraTextEditor知识点OneselfID.Size = New System.Drawing.Size(495, 21)
        Me.UltraTextEditor知识点OneselfID.TabIndex = 45
        Me.UltraTextEditor知识点OneselfID.Text = "无"
        '
        'UltraButton退出
        '
        Me.UltraButton退出.Location = New System.Drawing.Point(661, 41)
        Me.UltraButton退出.Name = "UltraButton退出"
        Me.UltraButton退出.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton退出.TabIndex = 44
        Me.UltraButton退出.Text = "退出"
        '
        '题型UltraCombo
        '
        Me.题型UltraCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.题型UltraCombo.Location = New System.Drawing.Point(63, 36)
        Me.题型UltraCombo.Name = "题型UltraCombo"
        Me.题型UltraCombo.Size = New System.Drawing.Size(86, 22)
        Me.题型UltraCombo.TabIndex = 41
        '
        '难度UltraCombo
        '
        Me.难度UltraCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.难度UltraCombo.Location = New System.Drawing.Point(63, 61)
        Me.难度UltraCombo.Name = "难度UltraCombo"
        Me.难度UltraCombo.Size = New System.Drawing.Size(86, 22)
        Me.难度UltraCombo.TabIndex = 40
        '
        '适用级别UltraCombo
        '
        Me.适用级别UltraCombo.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.适用级别UltraCombo.Location = New System.Drawing.Point(196, 61)
        Me.适用级别UltraCombo.Name = "适用级别UltraCombo"
        Me.适用级别UltraCombo.Size = New System.Drawing.Size(86, 22)
        Me.适用级别UltraCombo.TabIndex = 39
        '
        '推荐程度UltraComboEditor
        '
        Me.推荐程度UltraComboEditor.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem23.DataValue = "1"
        ValueListItem23.DisplayText = "1"
        ValueListItem29.DataValue = "2"
        ValueListItem29.DisplayText = "2"
        ValueListItem10.DataValue = "3"
        ValueListItem10.DisplayText = "3"
        ValueListItem11.DataValue = "4"
        ValueListItem11.DisplayText = "4"
        ValueListItem12.DataValue = "5"
        ValueListItem12.DisplayText = "5"
        ValueListItem28.DataValue = "6"
        ValueListItem28.DisplayText = "6"
        Me.推荐程度UltraComboEditor.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem23, ValueListItem29, ValueListItem10, ValueListItem11, ValueListItem12, ValueListItem28})
        Me.推荐程度UltraComboEditor.Location = New System.Drawing.Point(196, 37)
        Me.推荐程度UltraComboEditor.Name = "推荐程度UltraComboEditor"
        Me.推荐程度UltraComboEditor.Size = New System.Drawing.Size(86, 21)
        Me.推荐程度UltraComboEditor.TabIndex = 37
        Me.推荐程度UltraComboEditor.Text = "3"
        '
        'UltraButton添加修改
        '
        Me.UltraButton添加修改.Location = New System.Drawing.Point(661, 3)
        Me.UltraButton添加修改.Name = "UltraButton添加修改"
        Me.UltraButton添加修改.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton添加修改.TabIndex = 1
        Me.UltraButton添加修改.Text = "添加修改"
        '
        '标题UltraTextEditor
        '
        Me.标题UltraTextEditor.Location = New System.Drawing.Point(63, 9)
        Me.标题UltraTextEditor.Name = "标题UltraTextEditor"
        Me.标题UltraTextEditor.Size = New System.Drawing.Size(495, 21)
        Me.标题UltraTextEditor.TabIndex = 25
        '
        'ultraTilePanel
        '
        Me.ultraTilePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ultraTilePanel.Location = New System.Drawing.Point(0, 0)
        Me.ultraTilePanel.Name = "ultraTilePanel"
        Me.ultraTilePanel.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.ultraTilePanel.Size = New System.Drawing.Size(763, 522)
        Me.ultraTilePanel.TabIndex = 7
        Me.ultraTilePanel.Tiles.Add(Me.UltraTile2)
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
        Me.AxWebBrowser试题内容.Enabled = True
        Me.AxWebBrowser试题内容.Location = New System.Drawing.Point(0, 18)
        Me.AxWebBrowser试题内容.OcxState = CType(resources.GetObject("AxWebBrowser试题内容.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser试题内容.Size = New System.Drawing.Size(743, 484)
        Me.AxWebBrowser试题内容.TabIndex = 0
        '
        'UltraOptionSet文档
        '
        Me.UltraOptionSet文档.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraOptionSet文档.CheckedIndex = 0
        ValueListItem21.DataValue = "DOC文档"
        ValueListItem21.DisplayText = "DOC文档"
        ValueListItem22.DataValue = "PPT文档"
        ValueListItem22.DisplayText = "PPT文档"
        Me.UltraOptionSet文档.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem21, ValueListItem22})
        Me.UltraOptionSet文档.Location = New System.Drawing.Point(562, 9)
        Me.UltraOptionSet文档.Name = "UltraOptionSet文档"
        Me.UltraOptionSet文档.Size = New System.Drawing.Size(96, 42)
        Me.UltraOptionSet文档.TabIndex = 56
        Me.UltraOptionSet文档.Text = "DOC文档"
        '
        'UltraOptionSet文理
        '
        Me.UltraOptionSet文理.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraOptionSet文理.CheckedIndex = 0
        ValueListItem9.DataValue = "无"
        ValueListItem9.DisplayText = "无"
        ValueListItem24.DataValue = "文"
        ValueListItem24.DisplayText = "文"
        ValueListItem25.DataValue = "理"
        ValueListItem25.DisplayText = "理"
        Me.UltraOptionSet文理.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem9, ValueListItem24, ValueListItem25})
        Me.UltraOptionSet文理.Location = New System.Drawing.Point(564, 54)
        Me.UltraOptionSet文理.Name = "UltraOptionSet文理"
        Me.UltraOptionSet文理.Size = New System.Drawing.Size(96, 60)
        Me.UltraOptionSet文理.TabIndex = 57
        Me.UltraOptionSet文理.Text = "无"
        '
        '试题管理
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1005, 684)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "试题管理"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                            "
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        CType(Me.UltraTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel试题, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel试题.ResumeLayout(False)
        Me.UltraTile试题.ResumeLayout(False)
        CType(Me.UltraGrid试题, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile7.ResumeLayout(False)
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox3.ResumeLayout(False)
        Me.UltraGroupBox3.PerformLayout()
        CType(Me.UltraComboEditor价格, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor分数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCheckEditor是否免费, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor试题资料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor知识点OneselfID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.题型UltraCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.难度UltraCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.适用级别UltraCombo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.推荐程度UltraComboEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.标题UltraTextEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ultraTilePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ultraTilePanel.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        CType(Me.AxWebBrowser试题内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSet文档, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraOptionSet文理, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTree As Infragistics.Win.UltraWinTree.UltraTree
    Friend WithEvents UltraTilePanel试题 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile试题 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid试题 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Private WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile7 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGroupBox3 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents 题型UltraCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents 难度UltraCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents 适用级别UltraCombo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents 推荐程度UltraComboEditor As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraButton添加修改 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents 标题UltraTextEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Private WithEvents ultraTilePanel As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents AxWebBrowser试题内容 As AxSHDocVw.AxWebBrowser
    Friend WithEvents TreeImageList As System.Windows.Forms.ImageList
    Friend WithEvents UltraComboEditor试题资料 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraCheckEditor是否免费 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraNumericEditor分数 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraComboEditor价格 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Public WithEvents UltraTextEditor知识点OneselfID As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraOptionSet文档 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraOptionSet文理 As Infragistics.Win.UltraWinEditors.UltraOptionSet
End Class
