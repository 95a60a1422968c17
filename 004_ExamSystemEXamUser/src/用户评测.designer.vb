<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 用户评测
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(用户评测))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraGrid我的评测 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor试卷名称 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor评测内容 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTilePanel3 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile3 = New Infragistics.Win.Misc.UltraTile()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.AxWebBrowser1 = New AxSHDocVw.AxWebBrowser()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.UltraButton上一条 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton退出 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton下一条 = New Infragistics.Win.Misc.UltraButton()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        CType(Me.UltraGrid我的评测, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.UltraTextEditor试卷名称, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor评测内容, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel3.SuspendLayout()
        Me.UltraTile3.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.AxWebBrowser1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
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
        Me.SplitContainer1.Size = New System.Drawing.Size(950, 642)
        Me.SplitContainer1.SplitterDistance = 309
        Me.SplitContainer1.TabIndex = 0
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(309, 642)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "我的评测"
        Me.UltraTile1.Control = Me.UltraGrid我的评测
        Me.UltraTile1.Controls.Add(Me.UltraGrid我的评测)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'UltraGrid我的评测
        '
        Me.UltraGrid我的评测.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid我的评测.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid我的评测.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid我的评测.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid我的评测.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid我的评测.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid我的评测.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid我的评测.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid我的评测.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraGrid我的评测.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraGrid我的评测.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid我的评测.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid我的评测.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid我的评测.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid我的评测.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid我的评测.Name = "UltraGrid我的评测"
        Me.UltraGrid我的评测.Size = New System.Drawing.Size(289, 604)
        Me.UltraGrid我的评测.TabIndex = 4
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.UltraTilePanel2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraTilePanel3)
        Me.SplitContainer2.Size = New System.Drawing.Size(637, 642)
        Me.SplitContainer2.SplitterDistance = 182
        Me.SplitContainer2.TabIndex = 0
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(637, 182)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = "评测内容"
        Me.UltraTile2.Control = Me.TableLayoutPanel1
        Me.UltraTile2.Controls.Add(Me.TableLayoutPanel1)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.05848!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.94152!))
        Me.TableLayoutPanel1.Controls.Add(Me.UltraLabel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.UltraLabel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.UltraTextEditor试卷名称, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.UltraTextEditor评测内容, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 18)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 22.91667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 77.08334!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(617, 144)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(3, 3)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(86, 18)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "试卷名称："
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(3, 35)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(86, 23)
        Me.UltraLabel2.TabIndex = 1
        Me.UltraLabel2.Text = "评测内容："
        '
        'UltraTextEditor试卷名称
        '
        Me.UltraTextEditor试卷名称.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTextEditor试卷名称.Location = New System.Drawing.Point(95, 3)
        Me.UltraTextEditor试卷名称.Name = "UltraTextEditor试卷名称"
        Me.UltraTextEditor试卷名称.Size = New System.Drawing.Size(519, 21)
        Me.UltraTextEditor试卷名称.TabIndex = 2
        '
        'UltraTextEditor评测内容
        '
        Me.UltraTextEditor评测内容.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTextEditor评测内容.Location = New System.Drawing.Point(95, 35)
        Me.UltraTextEditor评测内容.Multiline = True
        Me.UltraTextEditor评测内容.Name = "UltraTextEditor评测内容"
        Me.UltraTextEditor评测内容.Size = New System.Drawing.Size(519, 106)
        Me.UltraTextEditor评测内容.TabIndex = 3
        '
        'UltraTilePanel3
        '
        Me.UltraTilePanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel3.Name = "UltraTilePanel3"
        Me.UltraTilePanel3.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel3.Size = New System.Drawing.Size(637, 456)
        Me.UltraTilePanel3.TabIndex = 0
        Me.UltraTilePanel3.Tiles.Add(Me.UltraTile3)
        '
        'UltraTile3
        '
        Me.UltraTile3.Caption = "高效复习"
        Me.UltraTile3.Control = Me.SplitContainer3
        Me.UltraTile3.Controls.Add(Me.SplitContainer3)
        Me.UltraTile3.Name = "UltraTile3"
        Me.UltraTile3.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile3.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 18)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.AxWebBrowser1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.SplitContainer3.Size = New System.Drawing.Size(617, 418)
        Me.SplitContainer3.SplitterDistance = 362
        Me.SplitContainer3.TabIndex = 0
        '
        'AxWebBrowser1
        '
        Me.AxWebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWebBrowser1.Enabled = True
        Me.AxWebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.AxWebBrowser1.OcxState = CType(resources.GetObject("AxWebBrowser1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser1.Size = New System.Drawing.Size(617, 362)
        Me.AxWebBrowser1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 149.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.UltraButton上一条, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.UltraButton退出, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.UltraButton下一条, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(617, 52)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'UltraButton上一条
        '
        Me.UltraButton上一条.Location = New System.Drawing.Point(175, 3)
        Me.UltraButton上一条.Name = "UltraButton上一条"
        Me.UltraButton上一条.Size = New System.Drawing.Size(92, 46)
        Me.UltraButton上一条.TabIndex = 0
        Me.UltraButton上一条.Text = "上一条"
        '
        'UltraButton退出
        '
        Me.UltraButton退出.Location = New System.Drawing.Point(273, 3)
        Me.UltraButton退出.Name = "UltraButton退出"
        Me.UltraButton退出.Size = New System.Drawing.Size(92, 46)
        Me.UltraButton退出.TabIndex = 0
        Me.UltraButton退出.Text = "退出"
        '
        'UltraButton下一条
        '
        Me.UltraButton下一条.Location = New System.Drawing.Point(371, 3)
        Me.UltraButton下一条.Name = "UltraButton下一条"
        Me.UltraButton下一条.Size = New System.Drawing.Size(93, 46)
        Me.UltraButton下一条.TabIndex = 1
        Me.UltraButton下一条.Text = "下一条"
        '
        '用户评测
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(950, 642)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "用户评测"
        Me.Text = "用户评测"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        CType(Me.UltraGrid我的评测, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.UltraTextEditor试卷名称, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor评测内容, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel3.ResumeLayout(False)
        Me.UltraTile3.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.AxWebBrowser1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid我的评测 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor试卷名称 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor评测内容 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTilePanel3 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile3 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton上一条 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton下一条 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents AxWebBrowser1 As AxSHDocVw.AxWebBrowser
End Class
