<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 充值金额管理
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraCurrencyEditor金额 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.UltraButton删除 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraButton新建 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton保存退出 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraFormattedTextEditor备注 = New Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor()
        Me.UltraDateTimeEditor终止日期 = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraDateTimeEditor开始日期 = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraComboEditor倍数 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraGrid充值金额 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.UltraCurrencyEditor金额, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraDateTimeEditor终止日期, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraDateTimeEditor开始日期, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor倍数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        CType(Me.UltraGrid充值金额, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.UltraTilePanel2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.UltraTilePanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1062, 712)
        Me.SplitContainer1.SplitterDistance = 312
        Me.SplitContainer1.TabIndex = 1
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(312, 712)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "管理金额"
        Me.UltraTile1.Control = Me.UltraPanel1
        Me.UltraTile1.Controls.Add(Me.UltraPanel1)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraCurrencyEditor金额)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton删除)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton新建)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton保存退出)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraFormattedTextEditor备注)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraDateTimeEditor终止日期)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraDateTimeEditor开始日期)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraComboEditor倍数)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel4)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel3)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 18)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(292, 674)
        Me.UltraPanel1.TabIndex = 0
        '
        'UltraCurrencyEditor金额
        '
        Me.UltraCurrencyEditor金额.Location = New System.Drawing.Point(90, 19)
        Me.UltraCurrencyEditor金额.Name = "UltraCurrencyEditor金额"
        Me.UltraCurrencyEditor金额.Size = New System.Drawing.Size(165, 21)
        Me.UltraCurrencyEditor金额.TabIndex = 18
        '
        'UltraButton删除
        '
        Me.UltraButton删除.Location = New System.Drawing.Point(111, 282)
        Me.UltraButton删除.Name = "UltraButton删除"
        Me.UltraButton删除.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton删除.TabIndex = 16
        Me.UltraButton删除.Text = "删除"
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Location = New System.Drawing.Point(91, 348)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(165, 162)
        Me.UltraLabel6.TabIndex = 15
        Me.UltraLabel6.Text = "F币倍数，是指在在正常购买F币的基础上赠送的数量！"
        '
        'UltraButton新建
        '
        Me.UltraButton新建.Location = New System.Drawing.Point(30, 282)
        Me.UltraButton新建.Name = "UltraButton新建"
        Me.UltraButton新建.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton新建.TabIndex = 14
        Me.UltraButton新建.Text = "新建"
        '
        'UltraButton保存退出
        '
        Me.UltraButton保存退出.Location = New System.Drawing.Point(192, 282)
        Me.UltraButton保存退出.Name = "UltraButton保存退出"
        Me.UltraButton保存退出.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton保存退出.TabIndex = 13
        Me.UltraButton保存退出.Text = "保存退出"
        '
        'UltraLabel5
        '
        Me.UltraLabel5.AutoSize = True
        Me.UltraLabel5.Location = New System.Drawing.Point(49, 131)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel5.TabIndex = 12
        Me.UltraLabel5.Text = "备注:"
        '
        'UltraFormattedTextEditor备注
        '
        Me.UltraFormattedTextEditor备注.Location = New System.Drawing.Point(91, 131)
        Me.UltraFormattedTextEditor备注.Name = "UltraFormattedTextEditor备注"
        Me.UltraFormattedTextEditor备注.Size = New System.Drawing.Size(165, 145)
        Me.UltraFormattedTextEditor备注.TabIndex = 11
        Me.UltraFormattedTextEditor备注.Value = ""
        '
        'UltraDateTimeEditor终止日期
        '
        Me.UltraDateTimeEditor终止日期.DateTime = New Date(2012, 3, 4, 0, 0, 0, 0)
        Me.UltraDateTimeEditor终止日期.Location = New System.Drawing.Point(91, 103)
        Me.UltraDateTimeEditor终止日期.MaskInput = "{LOC}yyyy年mm月dd日"
        Me.UltraDateTimeEditor终止日期.Name = "UltraDateTimeEditor终止日期"
        Me.UltraDateTimeEditor终止日期.Size = New System.Drawing.Size(165, 21)
        Me.UltraDateTimeEditor终止日期.TabIndex = 10
        Me.UltraDateTimeEditor终止日期.Value = New Date(2012, 3, 4, 0, 0, 0, 0)
        '
        'UltraDateTimeEditor开始日期
        '
        Me.UltraDateTimeEditor开始日期.DateTime = New Date(2012, 3, 4, 0, 0, 0, 0)
        Me.UltraDateTimeEditor开始日期.Location = New System.Drawing.Point(91, 75)
        Me.UltraDateTimeEditor开始日期.MaskInput = "{LOC}yyyy年mm月dd日"
        Me.UltraDateTimeEditor开始日期.Name = "UltraDateTimeEditor开始日期"
        Me.UltraDateTimeEditor开始日期.Size = New System.Drawing.Size(165, 21)
        Me.UltraDateTimeEditor开始日期.TabIndex = 9
        Me.UltraDateTimeEditor开始日期.Value = New Date(2012, 3, 4, 0, 0, 0, 0)
        '
        'UltraComboEditor倍数
        '
        Me.UltraComboEditor倍数.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ValueListItem1.DataValue = "1"
        ValueListItem1.DisplayText = "1倍F币"
        ValueListItem2.DataValue = "2"
        ValueListItem2.DisplayText = "2倍F币"
        ValueListItem3.DataValue = "3"
        ValueListItem3.DisplayText = "3倍F币"
        Me.UltraComboEditor倍数.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3})
        Me.UltraComboEditor倍数.Location = New System.Drawing.Point(91, 47)
        Me.UltraComboEditor倍数.Name = "UltraComboEditor倍数"
        Me.UltraComboEditor倍数.Size = New System.Drawing.Size(165, 21)
        Me.UltraComboEditor倍数.TabIndex = 8
        Me.UltraComboEditor倍数.Text = "1倍F币"
        '
        'UltraLabel4
        '
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(24, 106)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel4.TabIndex = 6
        Me.UltraLabel4.Text = "终止日期:"
        '
        'UltraLabel3
        '
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(30, 52)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(54, 16)
        Me.UltraLabel3.TabIndex = 5
        Me.UltraLabel3.Text = "F币倍数:"
        '
        'UltraLabel2
        '
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(24, 79)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel2.TabIndex = 4
        Me.UltraLabel2.Text = "开始日期:"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(49, 24)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel1.TabIndex = 3
        Me.UltraLabel1.Text = "金额:"
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(746, 712)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = "充值金额"
        Me.UltraTile2.Control = Me.UltraGrid充值金额
        Me.UltraTile2.Controls.Add(Me.UltraGrid充值金额)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
        '
        'UltraGrid充值金额
        '
        Me.UltraGrid充值金额.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid充值金额.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid充值金额.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid充值金额.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid充值金额.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid充值金额.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid充值金额.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid充值金额.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid充值金额.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid充值金额.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid充值金额.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid充值金额.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid充值金额.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid充值金额.Name = "UltraGrid充值金额"
        Me.UltraGrid充值金额.Size = New System.Drawing.Size(726, 674)
        Me.UltraGrid充值金额.TabIndex = 1
        '
        '充值金额管理
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1062, 712)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "充值金额管理"
        Me.Text = "Form2"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.UltraCurrencyEditor金额, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraDateTimeEditor终止日期, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraDateTimeEditor开始日期, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor倍数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        CType(Me.UltraGrid充值金额, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraButton删除 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton新建 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton保存退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraFormattedTextEditor备注 As Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor
    Friend WithEvents UltraDateTimeEditor终止日期 As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraDateTimeEditor开始日期 As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraComboEditor倍数 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid充值金额 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraCurrencyEditor金额 As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
End Class
