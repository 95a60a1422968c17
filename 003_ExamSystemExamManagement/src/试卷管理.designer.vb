<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 试卷管理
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(试卷管理))
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem33 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem34 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem35 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Label4 As System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile
        Me.UltraTree = New Infragistics.Win.UltraWinTree.UltraTree
        Me.TreeImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraTilePanel3 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile3 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid试卷 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel
        Me.UltraComboEditor是否免费 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraComboEditor价格 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor测试目标 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTextEditor添加人 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTextEditor考试标记 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTextEditor状态 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTextEditor命题人 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraDateTimeEditor出题日期 = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraNumericEditor测试时间 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraNumericEditor试卷题数 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraTextEditor试卷名称 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraCombo年级 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraCombo试卷类别 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraCombo年份 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraButton保存退出 = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabelError = New Infragistics.Win.Misc.UltraLabel
        Me.UltraButton删除试卷 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton重置试卷 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton添加试卷 = New Infragistics.Win.Misc.UltraButton
        Label4 = New System.Windows.Forms.Label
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
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel3.SuspendLayout()
        Me.UltraTile3.SuspendLayout()
        CType(Me.UltraGrid试卷, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.UltraComboEditor是否免费, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor价格, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor测试目标, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor添加人, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor考试标记, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor状态, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor命题人, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraDateTimeEditor出题日期, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor测试时间, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor试卷题数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor试卷名称, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo年级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo试卷类别, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo年份, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(329, 207)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(35, 12)
        Label4.TabIndex = 57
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
        Me.SplitContainer1.Panel2.Controls.Add(Me.UltraTilePanel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1014, 689)
        Me.SplitContainer1.SplitterDistance = 341
        Me.SplitContainer1.TabIndex = 0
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.UltraTilePanel1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraTilePanel3)
        Me.SplitContainer2.Size = New System.Drawing.Size(341, 689)
        Me.SplitContainer2.SplitterDistance = 344
        Me.SplitContainer2.TabIndex = 2
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(341, 344)
        Me.UltraTilePanel1.TabIndex = 1
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "试卷分类"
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
        Me.UltraTree.Size = New System.Drawing.Size(321, 306)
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
        'UltraTilePanel3
        '
        Me.UltraTilePanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel3.Name = "UltraTilePanel3"
        Me.UltraTilePanel3.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel3.Size = New System.Drawing.Size(341, 341)
        Me.UltraTilePanel3.TabIndex = 0
        Me.UltraTilePanel3.Tiles.Add(Me.UltraTile3)
        '
        'UltraTile3
        '
        Me.UltraTile3.Caption = "试卷库"
        Me.UltraTile3.Control = Me.UltraGrid试卷
        Me.UltraTile3.Controls.Add(Me.UltraGrid试卷)
        Me.UltraTile3.Name = "UltraTile3"
        Me.UltraTile3.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile3.TabIndex = 0
        '
        'UltraGrid试卷
        '
        Me.UltraGrid试卷.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraGrid试卷.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid试卷.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid试卷.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid试卷.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid试卷.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid试卷.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid试卷.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid试卷.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraGrid试卷.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid试卷.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid试卷.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid试卷.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid试卷.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid试卷.Name = "UltraGrid试卷"
        Me.UltraGrid试卷.Size = New System.Drawing.Size(321, 303)
        Me.UltraGrid试卷.TabIndex = 0
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(669, 689)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = "添加试卷"
        Me.UltraTile2.Control = Me.UltraPanel1
        Me.UltraTile2.Controls.Add(Me.UltraPanel1)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraComboEditor是否免费)
        Me.UltraPanel1.ClientArea.Controls.Add(Label4)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraComboEditor价格)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel9)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor测试目标)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor添加人)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor考试标记)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor状态)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor命题人)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraDateTimeEditor出题日期)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraNumericEditor测试时间)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraNumericEditor试卷题数)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor试卷名称)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel3)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel8)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel12)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel11)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel4)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraCombo年级)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraCombo试卷类别)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraCombo年份)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton保存退出)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabelError)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton删除试卷)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton重置试卷)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton添加试卷)
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 18)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(649, 651)
        Me.UltraPanel1.TabIndex = 0
        '
        'UltraComboEditor是否免费
        '
        Me.UltraComboEditor是否免费.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ValueListItem31.DataValue = "免费"
        ValueListItem31.DisplayText = "免费"
        ValueListItem32.DataValue = "收费"
        ValueListItem32.DisplayText = "收费"
        Me.UltraComboEditor是否免费.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem31, ValueListItem32})
        Me.UltraComboEditor是否免费.Location = New System.Drawing.Point(109, 202)
        Me.UltraComboEditor是否免费.Name = "UltraComboEditor是否免费"
        Me.UltraComboEditor是否免费.Size = New System.Drawing.Size(133, 21)
        Me.UltraComboEditor是否免费.TabIndex = 60
        Me.UltraComboEditor是否免费.Text = "收费"
        '
        'UltraComboEditor价格
        '
        Me.UltraComboEditor价格.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ValueListItem33.DataValue = "0"
        ValueListItem33.DisplayText = "免费"
        ValueListItem34.DataValue = "1"
        ValueListItem34.DisplayText = "1FAQ币"
        ValueListItem35.DataValue = "2"
        ValueListItem35.DisplayText = "2FAQ币"
        ValueListItem1.DataValue = "3"
        ValueListItem1.DisplayText = "3FAQ币"
        ValueListItem2.DataValue = "4"
        ValueListItem2.DisplayText = "4FAQ币"
        ValueListItem3.DataValue = "5"
        ValueListItem3.DisplayText = "5FAQ币"
        ValueListItem4.DataValue = "6"
        ValueListItem4.DisplayText = "6FAQ币"
        ValueListItem5.DataValue = "7"
        ValueListItem5.DisplayText = "7FAQ币"
        ValueListItem6.DataValue = "8"
        ValueListItem6.DisplayText = "8FAQ币"
        ValueListItem26.DataValue = "9"
        ValueListItem26.DisplayText = "9FAQ币"
        Me.UltraComboEditor价格.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem33, ValueListItem34, ValueListItem35, ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem26})
        Me.UltraComboEditor价格.Location = New System.Drawing.Point(370, 202)
        Me.UltraComboEditor价格.Name = "UltraComboEditor价格"
        Me.UltraComboEditor价格.Size = New System.Drawing.Size(133, 21)
        Me.UltraComboEditor价格.TabIndex = 56
        Me.UltraComboEditor价格.Text = "3FAQ币"
        '
        'UltraLabel9
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance5
        Me.UltraLabel9.Location = New System.Drawing.Point(24, 244)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(79, 23)
        Me.UltraLabel9.TabIndex = 25
        Me.UltraLabel9.Text = "测试目标:"
        '
        'UltraTextEditor测试目标
        '
        Me.UltraTextEditor测试目标.Location = New System.Drawing.Point(109, 244)
        Me.UltraTextEditor测试目标.Multiline = True
        Me.UltraTextEditor测试目标.Name = "UltraTextEditor测试目标"
        Me.UltraTextEditor测试目标.Size = New System.Drawing.Size(394, 118)
        Me.UltraTextEditor测试目标.TabIndex = 24
        Me.UltraTextEditor测试目标.Text = "无"
        '
        'UltraTextEditor添加人
        '
        Me.UltraTextEditor添加人.Location = New System.Drawing.Point(370, 147)
        Me.UltraTextEditor添加人.Name = "UltraTextEditor添加人"
        Me.UltraTextEditor添加人.ReadOnly = True
        Me.UltraTextEditor添加人.Size = New System.Drawing.Size(133, 21)
        Me.UltraTextEditor添加人.TabIndex = 23
        '
        'UltraTextEditor考试标记
        '
        Me.UltraTextEditor考试标记.Location = New System.Drawing.Point(370, 175)
        Me.UltraTextEditor考试标记.Name = "UltraTextEditor考试标记"
        Me.UltraTextEditor考试标记.ReadOnly = True
        Me.UltraTextEditor考试标记.Size = New System.Drawing.Size(133, 21)
        Me.UltraTextEditor考试标记.TabIndex = 23
        Me.UltraTextEditor考试标记.Text = "系统"
        '
        'UltraTextEditor状态
        '
        Me.UltraTextEditor状态.Location = New System.Drawing.Point(109, 174)
        Me.UltraTextEditor状态.Name = "UltraTextEditor状态"
        Me.UltraTextEditor状态.ReadOnly = True
        Me.UltraTextEditor状态.Size = New System.Drawing.Size(133, 21)
        Me.UltraTextEditor状态.TabIndex = 23
        Me.UltraTextEditor状态.Text = "录入"
        '
        'UltraTextEditor命题人
        '
        Me.UltraTextEditor命题人.Location = New System.Drawing.Point(109, 147)
        Me.UltraTextEditor命题人.Name = "UltraTextEditor命题人"
        Me.UltraTextEditor命题人.Size = New System.Drawing.Size(133, 21)
        Me.UltraTextEditor命题人.TabIndex = 23
        Me.UltraTextEditor命题人.Text = "无"
        '
        'UltraDateTimeEditor出题日期
        '
        Me.UltraDateTimeEditor出题日期.Location = New System.Drawing.Point(370, 61)
        Me.UltraDateTimeEditor出题日期.MaskInput = "{LOC}yyyy年mm月dd日"
        Me.UltraDateTimeEditor出题日期.Name = "UltraDateTimeEditor出题日期"
        Me.UltraDateTimeEditor出题日期.Size = New System.Drawing.Size(133, 21)
        Me.UltraDateTimeEditor出题日期.TabIndex = 22
        '
        'UltraNumericEditor测试时间
        '
        Me.UltraNumericEditor测试时间.Location = New System.Drawing.Point(370, 119)
        Me.UltraNumericEditor测试时间.Name = "UltraNumericEditor测试时间"
        Me.UltraNumericEditor测试时间.Size = New System.Drawing.Size(133, 21)
        Me.UltraNumericEditor测试时间.TabIndex = 21
        Me.UltraNumericEditor测试时间.Value = 30
        '
        'UltraNumericEditor试卷题数
        '
        Me.UltraNumericEditor试卷题数.Location = New System.Drawing.Point(370, 90)
        Me.UltraNumericEditor试卷题数.Name = "UltraNumericEditor试卷题数"
        Me.UltraNumericEditor试卷题数.Size = New System.Drawing.Size(133, 21)
        Me.UltraNumericEditor试卷题数.TabIndex = 21
        Me.UltraNumericEditor试卷题数.Value = 30
        '
        'UltraTextEditor试卷名称
        '
        Me.UltraTextEditor试卷名称.Location = New System.Drawing.Point(109, 30)
        Me.UltraTextEditor试卷名称.Name = "UltraTextEditor试卷名称"
        Me.UltraTextEditor试卷名称.Size = New System.Drawing.Size(394, 21)
        Me.UltraTextEditor试卷名称.TabIndex = 20
        '
        'UltraLabel3
        '
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance6
        Me.UltraLabel3.Location = New System.Drawing.Point(24, 29)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(79, 23)
        Me.UltraLabel3.TabIndex = 19
        Me.UltraLabel3.Text = "试卷名称:"
        '
        'UltraLabel8
        '
        Appearance26.TextHAlignAsString = "Right"
        Appearance26.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance26
        Me.UltraLabel8.Location = New System.Drawing.Point(283, 60)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(79, 23)
        Me.UltraLabel8.TabIndex = 19
        Me.UltraLabel8.Text = "出题日期:"
        '
        'UltraLabel7
        '
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance1
        Me.UltraLabel7.Location = New System.Drawing.Point(283, 118)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(79, 23)
        Me.UltraLabel7.TabIndex = 19
        Me.UltraLabel7.Text = "测试时间:"
        '
        'UltraLabel2
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance2
        Me.UltraLabel2.Location = New System.Drawing.Point(22, 89)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(79, 23)
        Me.UltraLabel2.TabIndex = 19
        Me.UltraLabel2.Text = "年级:"
        '
        'UltraLabel12
        '
        Appearance38.TextHAlignAsString = "Right"
        Appearance38.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance38
        Me.UltraLabel12.Location = New System.Drawing.Point(281, 174)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(79, 23)
        Me.UltraLabel12.TabIndex = 19
        Me.UltraLabel12.Text = "考试标记:"
        '
        'UltraLabel10
        '
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance14
        Me.UltraLabel10.Location = New System.Drawing.Point(281, 146)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(79, 23)
        Me.UltraLabel10.TabIndex = 19
        Me.UltraLabel10.Text = "添加人:"
        '
        'UltraLabel11
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance4
        Me.UltraLabel11.Location = New System.Drawing.Point(20, 173)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(79, 23)
        Me.UltraLabel11.TabIndex = 19
        Me.UltraLabel11.Text = "状态:"
        '
        'UltraLabel6
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance3
        Me.UltraLabel6.Location = New System.Drawing.Point(283, 89)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(79, 23)
        Me.UltraLabel6.TabIndex = 19
        Me.UltraLabel6.Text = "试卷题数:"
        '
        'UltraLabel5
        '
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance8
        Me.UltraLabel5.Location = New System.Drawing.Point(20, 146)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(79, 23)
        Me.UltraLabel5.TabIndex = 19
        Me.UltraLabel5.Text = "命题人:"
        '
        'UltraLabel4
        '
        Appearance37.TextHAlignAsString = "Right"
        Appearance37.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance37
        Me.UltraLabel4.Location = New System.Drawing.Point(22, 118)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(79, 23)
        Me.UltraLabel4.TabIndex = 19
        Me.UltraLabel4.Text = "试卷类别:"
        '
        'UltraLabel1
        '
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance9
        Me.UltraLabel1.Location = New System.Drawing.Point(22, 60)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(79, 23)
        Me.UltraLabel1.TabIndex = 19
        Me.UltraLabel1.Text = "年份:"
        '
        'UltraCombo年级
        '
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraCombo年级.DisplayLayout.Appearance = Appearance23
        Me.UltraCombo年级.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo年级.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance16.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo年级.DisplayLayout.GroupByBox.Appearance = Appearance16
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo年级.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.UltraCombo年级.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance13.BackColor2 = System.Drawing.SystemColors.Control
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo年级.DisplayLayout.GroupByBox.PromptAppearance = Appearance13
        Me.UltraCombo年级.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraCombo年级.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraCombo年级.DisplayLayout.Override.ActiveCellAppearance = Appearance15
        Appearance25.BackColor = System.Drawing.SystemColors.Highlight
        Appearance25.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraCombo年级.DisplayLayout.Override.ActiveRowAppearance = Appearance25
        Me.UltraCombo年级.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraCombo年级.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCombo年级.DisplayLayout.Override.CardAreaAppearance = Appearance22
        Appearance29.BorderColor = System.Drawing.Color.Silver
        Appearance29.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraCombo年级.DisplayLayout.Override.CellAppearance = Appearance29
        Me.UltraCombo年级.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraCombo年级.DisplayLayout.Override.CellPadding = 0
        Appearance30.BackColor = System.Drawing.SystemColors.Control
        Appearance30.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance30.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance30.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo年级.DisplayLayout.Override.GroupByRowAppearance = Appearance30
        Appearance31.TextHAlignAsString = "Left"
        Me.UltraCombo年级.DisplayLayout.Override.HeaderAppearance = Appearance31
        Me.UltraCombo年级.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraCombo年级.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Appearance32.BorderColor = System.Drawing.Color.Silver
        Me.UltraCombo年级.DisplayLayout.Override.RowAppearance = Appearance32
        Me.UltraCombo年级.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance33.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraCombo年级.DisplayLayout.Override.TemplateAddRowAppearance = Appearance33
        Me.UltraCombo年级.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraCombo年级.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo年级.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraCombo年级.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UltraCombo年级.Location = New System.Drawing.Point(109, 89)
        Me.UltraCombo年级.Name = "UltraCombo年级"
        Me.UltraCombo年级.Size = New System.Drawing.Size(133, 22)
        Me.UltraCombo年级.TabIndex = 18
        '
        'UltraCombo试卷类别
        '
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Appearance34.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraCombo试卷类别.DisplayLayout.Appearance = Appearance34
        Me.UltraCombo试卷类别.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo试卷类别.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance17.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo试卷类别.DisplayLayout.GroupByBox.Appearance = Appearance17
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo试卷类别.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance18
        Me.UltraCombo试卷类别.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance19.BackColor2 = System.Drawing.SystemColors.Control
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo试卷类别.DisplayLayout.GroupByBox.PromptAppearance = Appearance19
        Me.UltraCombo试卷类别.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraCombo试卷类别.DisplayLayout.MaxRowScrollRegions = 1
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraCombo试卷类别.DisplayLayout.Override.ActiveCellAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.SystemColors.Highlight
        Appearance21.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraCombo试卷类别.DisplayLayout.Override.ActiveRowAppearance = Appearance21
        Me.UltraCombo试卷类别.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraCombo试卷类别.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCombo试卷类别.DisplayLayout.Override.CardAreaAppearance = Appearance24
        Appearance27.BorderColor = System.Drawing.Color.Silver
        Appearance27.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraCombo试卷类别.DisplayLayout.Override.CellAppearance = Appearance27
        Me.UltraCombo试卷类别.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraCombo试卷类别.DisplayLayout.Override.CellPadding = 0
        Appearance28.BackColor = System.Drawing.SystemColors.Control
        Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance28.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo试卷类别.DisplayLayout.Override.GroupByRowAppearance = Appearance28
        Appearance10.TextHAlignAsString = "Left"
        Me.UltraCombo试卷类别.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.UltraCombo试卷类别.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraCombo试卷类别.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.UltraCombo试卷类别.DisplayLayout.Override.RowAppearance = Appearance11
        Me.UltraCombo试卷类别.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraCombo试卷类别.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.UltraCombo试卷类别.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraCombo试卷类别.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo试卷类别.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraCombo试卷类别.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UltraCombo试卷类别.Location = New System.Drawing.Point(109, 118)
        Me.UltraCombo试卷类别.Name = "UltraCombo试卷类别"
        Me.UltraCombo试卷类别.Size = New System.Drawing.Size(133, 22)
        Me.UltraCombo试卷类别.TabIndex = 18
        '
        'UltraCombo年份
        '
        Appearance40.BackColor = System.Drawing.SystemColors.Window
        Appearance40.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraCombo年份.DisplayLayout.Appearance = Appearance40
        Me.UltraCombo年份.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo年份.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance41.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance41.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance41.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo年份.DisplayLayout.GroupByBox.Appearance = Appearance41
        Appearance42.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo年份.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance42
        Me.UltraCombo年份.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance43.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance43.BackColor2 = System.Drawing.SystemColors.Control
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance43.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraCombo年份.DisplayLayout.GroupByBox.PromptAppearance = Appearance43
        Me.UltraCombo年份.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraCombo年份.DisplayLayout.MaxRowScrollRegions = 1
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraCombo年份.DisplayLayout.Override.ActiveCellAppearance = Appearance44
        Appearance45.BackColor = System.Drawing.SystemColors.Highlight
        Appearance45.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraCombo年份.DisplayLayout.Override.ActiveRowAppearance = Appearance45
        Me.UltraCombo年份.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraCombo年份.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance46.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCombo年份.DisplayLayout.Override.CardAreaAppearance = Appearance46
        Appearance47.BorderColor = System.Drawing.Color.Silver
        Appearance47.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraCombo年份.DisplayLayout.Override.CellAppearance = Appearance47
        Me.UltraCombo年份.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraCombo年份.DisplayLayout.Override.CellPadding = 0
        Appearance48.BackColor = System.Drawing.SystemColors.Control
        Appearance48.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance48.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance48.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraCombo年份.DisplayLayout.Override.GroupByRowAppearance = Appearance48
        Appearance49.TextHAlignAsString = "Left"
        Me.UltraCombo年份.DisplayLayout.Override.HeaderAppearance = Appearance49
        Me.UltraCombo年份.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraCombo年份.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Appearance50.BorderColor = System.Drawing.Color.Silver
        Me.UltraCombo年份.DisplayLayout.Override.RowAppearance = Appearance50
        Me.UltraCombo年份.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance51.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraCombo年份.DisplayLayout.Override.TemplateAddRowAppearance = Appearance51
        Me.UltraCombo年份.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraCombo年份.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo年份.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraCombo年份.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UltraCombo年份.Location = New System.Drawing.Point(109, 60)
        Me.UltraCombo年份.Name = "UltraCombo年份"
        Me.UltraCombo年份.Size = New System.Drawing.Size(133, 22)
        Me.UltraCombo年份.TabIndex = 18
        '
        'UltraButton保存退出
        '
        Me.UltraButton保存退出.Location = New System.Drawing.Point(370, 368)
        Me.UltraButton保存退出.Name = "UltraButton保存退出"
        Me.UltraButton保存退出.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton保存退出.TabIndex = 17
        Me.UltraButton保存退出.Text = "保存退出"
        '
        'UltraLabelError
        '
        Appearance36.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabelError.Appearance = Appearance36
        Me.UltraLabelError.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UltraLabelError.Location = New System.Drawing.Point(22, 426)
        Me.UltraLabelError.Name = "UltraLabelError"
        Me.UltraLabelError.Size = New System.Drawing.Size(482, 39)
        Me.UltraLabelError.TabIndex = 16
        '
        'UltraButton删除试卷
        '
        Me.UltraButton删除试卷.Location = New System.Drawing.Point(283, 368)
        Me.UltraButton删除试卷.Name = "UltraButton删除试卷"
        Me.UltraButton删除试卷.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton删除试卷.TabIndex = 15
        Me.UltraButton删除试卷.Text = "删除试卷"
        '
        'UltraButton重置试卷
        '
        Me.UltraButton重置试卷.Location = New System.Drawing.Point(196, 368)
        Me.UltraButton重置试卷.Name = "UltraButton重置试卷"
        Me.UltraButton重置试卷.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton重置试卷.TabIndex = 14
        Me.UltraButton重置试卷.Text = "重置试卷"
        '
        'UltraButton添加试卷
        '
        Me.UltraButton添加试卷.Location = New System.Drawing.Point(109, 368)
        Me.UltraButton添加试卷.Name = "UltraButton添加试卷"
        Me.UltraButton添加试卷.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton添加试卷.TabIndex = 13
        Me.UltraButton添加试卷.Text = "添加试卷"
        '
        '试卷管理
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 689)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "试卷管理"
        Me.Text = "试卷管理"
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
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel3.ResumeLayout(False)
        Me.UltraTile3.ResumeLayout(False)
        CType(Me.UltraGrid试卷, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.UltraComboEditor是否免费, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor价格, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor测试目标, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor添加人, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor考试标记, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor状态, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor命题人, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraDateTimeEditor出题日期, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor测试时间, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor试卷题数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor试卷名称, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo年级, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo试卷类别, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCombo年份, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTree As Infragistics.Win.UltraWinTree.UltraTree
    Friend WithEvents TreeImageList As System.Windows.Forms.ImageList
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraButton保存退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabelError As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton删除试卷 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton重置试卷 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton添加试卷 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraCombo年份 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraCombo年级 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraTextEditor试卷名称 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraCombo试卷类别 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraNumericEditor试卷题数 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraNumericEditor测试时间 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraDateTimeEditor出题日期 As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor命题人 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor测试目标 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor添加人 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor状态 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor考试标记 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel3 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile3 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid试卷 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraComboEditor价格 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraComboEditor是否免费 As Infragistics.Win.UltraWinEditors.UltraComboEditor
End Class
