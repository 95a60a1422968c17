<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 分类维护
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(分类维护))
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.UltraTree = New Infragistics.Win.UltraWinTree.UltraTree()
        Me.TreeImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraGroupBox分类 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraComboEditor试题资料 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraComboEditor状态 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraButton退出 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabelError = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraButton册除分类 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton新建下级 = New Infragistics.Win.Misc.UltraButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UltraNumericEditor排序 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraTextEditor备注 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor名称 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton新建同级 = New Infragistics.Win.Misc.UltraButton()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.UltraTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox分类, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox分类.SuspendLayout()
        CType(Me.UltraComboEditor试题资料, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor状态, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor排序, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor备注, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor名称, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(883, 624)
        Me.UltraTilePanel1.TabIndex = 0
        '
        '
        '
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "分类维护"
        Me.UltraTile1.Control = Me.SplitContainer1
        '
        '
        '
        Me.UltraTile1.Controls.Add(Me.SplitContainer1)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 18)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.UltraTree)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.UltraGroupBox分类)
        Me.SplitContainer1.Size = New System.Drawing.Size(863, 586)
        Me.SplitContainer1.SplitterDistance = 228
        Me.SplitContainer1.TabIndex = 1
        '
        'UltraTree
        '
        Me.UltraTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTree.ImageList = Me.TreeImageList
        Me.UltraTree.Location = New System.Drawing.Point(0, 0)
        Me.UltraTree.Name = "UltraTree"
        Me.UltraTree.Size = New System.Drawing.Size(228, 586)
        Me.UltraTree.TabIndex = 3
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
        'UltraGroupBox分类
        '
        Me.UltraGroupBox分类.Controls.Add(Me.UltraComboEditor试题资料)
        Me.UltraGroupBox分类.Controls.Add(Me.UltraLabel1)
        Me.UltraGroupBox分类.Controls.Add(Me.UltraComboEditor状态)
        Me.UltraGroupBox分类.Controls.Add(Me.UltraButton退出)
        Me.UltraGroupBox分类.Controls.Add(Me.UltraLabelError)
        Me.UltraGroupBox分类.Controls.Add(Me.UltraButton册除分类)
        Me.UltraGroupBox分类.Controls.Add(Me.UltraButton新建下级)
        Me.UltraGroupBox分类.Controls.Add(Me.Label5)
        Me.UltraGroupBox分类.Controls.Add(Me.Label4)
        Me.UltraGroupBox分类.Controls.Add(Me.Label3)
        Me.UltraGroupBox分类.Controls.Add(Me.UltraNumericEditor排序)
        Me.UltraGroupBox分类.Controls.Add(Me.UltraTextEditor备注)
        Me.UltraGroupBox分类.Controls.Add(Me.UltraTextEditor名称)
        Me.UltraGroupBox分类.Controls.Add(Me.UltraButton新建同级)
        Me.UltraGroupBox分类.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox分类.Location = New System.Drawing.Point(0, 0)
        Me.UltraGroupBox分类.Name = "UltraGroupBox分类"
        Me.UltraGroupBox分类.Size = New System.Drawing.Size(631, 586)
        Me.UltraGroupBox分类.TabIndex = 0
        Me.UltraGroupBox分类.Text = "试题分类:"
        '
        'UltraComboEditor试题资料
        '
        Me.UltraComboEditor试题资料.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.UltraComboEditor试题资料.Location = New System.Drawing.Point(72, 114)
        Me.UltraComboEditor试题资料.Name = "UltraComboEditor试题资料"
        Me.UltraComboEditor试题资料.Size = New System.Drawing.Size(408, 21)
        Me.UltraComboEditor试题资料.TabIndex = 14
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(496, 59)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel1.TabIndex = 13
        Me.UltraLabel1.Text = "注：只能为汉字"
        '
        'UltraComboEditor状态
        '
        Me.UltraComboEditor状态.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.UltraComboEditor状态.Location = New System.Drawing.Point(72, 83)
        Me.UltraComboEditor状态.Name = "UltraComboEditor状态"
        Me.UltraComboEditor状态.Size = New System.Drawing.Size(408, 21)
        Me.UltraComboEditor状态.TabIndex = 12
        '
        'UltraButton退出
        '
        Me.UltraButton退出.Location = New System.Drawing.Point(343, 250)
        Me.UltraButton退出.Name = "UltraButton退出"
        Me.UltraButton退出.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton退出.TabIndex = 11
        Me.UltraButton退出.Text = "保存退出"
        '
        'UltraLabelError
        '
        Me.UltraLabelError.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UltraLabelError.Location = New System.Drawing.Point(19, 333)
        Me.UltraLabelError.Name = "UltraLabelError"
        Me.UltraLabelError.Size = New System.Drawing.Size(482, 39)
        Me.UltraLabelError.TabIndex = 10
        '
        'UltraButton册除分类
        '
        Me.UltraButton册除分类.Location = New System.Drawing.Point(260, 250)
        Me.UltraButton册除分类.Name = "UltraButton册除分类"
        Me.UltraButton册除分类.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton册除分类.TabIndex = 8
        Me.UltraButton册除分类.Text = "册除分类"
        '
        'UltraButton新建下级
        '
        Me.UltraButton新建下级.Location = New System.Drawing.Point(94, 250)
        Me.UltraButton新建下级.Name = "UltraButton新建下级"
        Me.UltraButton新建下级.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton新建下级.TabIndex = 6
        Me.UltraButton新建下级.Text = "新建下级"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(30, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 12)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "排序:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(30, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 12)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "备注:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(30, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "名称:"
        '
        'UltraNumericEditor排序
        '
        Me.UltraNumericEditor排序.Location = New System.Drawing.Point(72, 141)
        Me.UltraNumericEditor排序.Name = "UltraNumericEditor排序"
        Me.UltraNumericEditor排序.Size = New System.Drawing.Size(408, 21)
        Me.UltraNumericEditor排序.TabIndex = 4
        Me.UltraNumericEditor排序.Value = 1
        '
        'UltraTextEditor备注
        '
        Me.UltraTextEditor备注.Location = New System.Drawing.Point(72, 168)
        Me.UltraTextEditor备注.Multiline = True
        Me.UltraTextEditor备注.Name = "UltraTextEditor备注"
        Me.UltraTextEditor备注.Size = New System.Drawing.Size(408, 73)
        Me.UltraTextEditor备注.TabIndex = 3
        Me.UltraTextEditor备注.Text = "无"
        '
        'UltraTextEditor名称
        '
        Me.UltraTextEditor名称.Location = New System.Drawing.Point(72, 55)
        Me.UltraTextEditor名称.Name = "UltraTextEditor名称"
        Me.UltraTextEditor名称.Size = New System.Drawing.Size(408, 21)
        Me.UltraTextEditor名称.TabIndex = 2
        '
        'UltraButton新建同级
        '
        Me.UltraButton新建同级.Location = New System.Drawing.Point(177, 250)
        Me.UltraButton新建同级.Name = "UltraButton新建同级"
        Me.UltraButton新建同级.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton新建同级.TabIndex = 1
        Me.UltraButton新建同级.Text = "新建同级"
        '
        '分类维护
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(883, 624)
        Me.Controls.Add(Me.UltraTilePanel1)
        Me.Name = "分类维护"
        Me.Text = "分类维护"
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.UltraTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox分类, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox分类.ResumeLayout(False)
        Me.UltraGroupBox分类.PerformLayout()
        CType(Me.UltraComboEditor试题资料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor状态, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraNumericEditor排序, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor备注, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor名称, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTree As Infragistics.Win.UltraWinTree.UltraTree
    Friend WithEvents UltraGroupBox分类 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraButton册除分类 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton新建下级 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UltraNumericEditor排序 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraTextEditor备注 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor名称 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraButton新建同级 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabelError As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton退出 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TreeImageList As System.Windows.Forms.ImageList
    Friend WithEvents UltraComboEditor试题资料 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraComboEditor状态 As Infragistics.Win.UltraWinEditors.UltraComboEditor
End Class
