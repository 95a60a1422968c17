<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 数据库管理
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(数据库管理))
        Me.UltraGroupBox7 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor导入数据库地址 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton导入数据库 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton浏览数据库 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton重置数据库 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTextEditor数据库大小 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor数据库路径 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.ImageListMessageBox = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraMessageBoxManager = New Infragistics.Win.UltraMessageBox.UltraMessageBoxManager(Me.components)
        CType(Me.UltraGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox7.SuspendLayout()
        CType(Me.UltraTextEditor导入数据库地址, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor数据库大小, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor数据库路径, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraGroupBox7
        '
        Me.UltraGroupBox7.Controls.Add(Me.UltraLabel8)
        Me.UltraGroupBox7.Controls.Add(Me.UltraTextEditor导入数据库地址)
        Me.UltraGroupBox7.Controls.Add(Me.UltraButton导入数据库)
        Me.UltraGroupBox7.Controls.Add(Me.UltraButton浏览数据库)
        Me.UltraGroupBox7.Controls.Add(Me.UltraButton重置数据库)
        Me.UltraGroupBox7.Controls.Add(Me.UltraTextEditor数据库大小)
        Me.UltraGroupBox7.Controls.Add(Me.UltraLabel3)
        Me.UltraGroupBox7.Controls.Add(Me.UltraTextEditor数据库路径)
        Me.UltraGroupBox7.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox7.Location = New System.Drawing.Point(0, 0)
        Me.UltraGroupBox7.Name = "UltraGroupBox7"
        Me.UltraGroupBox7.Size = New System.Drawing.Size(650, 509)
        Me.UltraGroupBox7.TabIndex = 1
        '
        'UltraLabel8
        '
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance1
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(33, 111)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(72, 16)
        Me.UltraLabel8.TabIndex = 32
        Me.UltraLabel8.Text = "源数据地址:"
        '
        'UltraTextEditor导入数据库地址
        '
        Me.UltraTextEditor导入数据库地址.Location = New System.Drawing.Point(111, 109)
        Me.UltraTextEditor导入数据库地址.Multiline = True
        Me.UltraTextEditor导入数据库地址.Name = "UltraTextEditor导入数据库地址"
        Me.UltraTextEditor导入数据库地址.ReadOnly = True
        Me.UltraTextEditor导入数据库地址.Size = New System.Drawing.Size(504, 60)
        Me.UltraTextEditor导入数据库地址.TabIndex = 30
        '
        'UltraButton导入数据库
        '
        Me.UltraButton导入数据库.Location = New System.Drawing.Point(534, 193)
        Me.UltraButton导入数据库.Name = "UltraButton导入数据库"
        Me.UltraButton导入数据库.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton导入数据库.TabIndex = 29
        Me.UltraButton导入数据库.Text = "导入数据库"
        '
        'UltraButton浏览数据库
        '
        Me.UltraButton浏览数据库.Location = New System.Drawing.Point(447, 193)
        Me.UltraButton浏览数据库.Name = "UltraButton浏览数据库"
        Me.UltraButton浏览数据库.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton浏览数据库.TabIndex = 31
        Me.UltraButton浏览数据库.Text = "浏览数据库"
        '
        'UltraButton重置数据库
        '
        Me.UltraButton重置数据库.Location = New System.Drawing.Point(360, 193)
        Me.UltraButton重置数据库.Name = "UltraButton重置数据库"
        Me.UltraButton重置数据库.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton重置数据库.TabIndex = 28
        Me.UltraButton重置数据库.Text = "重置数据库"
        '
        'UltraTextEditor数据库大小
        '
        Me.UltraTextEditor数据库大小.Location = New System.Drawing.Point(111, 82)
        Me.UltraTextEditor数据库大小.Name = "UltraTextEditor数据库大小"
        Me.UltraTextEditor数据库大小.Size = New System.Drawing.Size(504, 21)
        Me.UltraTextEditor数据库大小.TabIndex = 26
        '
        'UltraLabel3
        '
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance2
        Me.UltraLabel3.AutoSize = True
        Me.UltraLabel3.Location = New System.Drawing.Point(33, 84)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(72, 16)
        Me.UltraLabel3.TabIndex = 25
        Me.UltraLabel3.Text = "数据库大小:"
        '
        'UltraTextEditor数据库路径
        '
        Me.UltraTextEditor数据库路径.Location = New System.Drawing.Point(111, 55)
        Me.UltraTextEditor数据库路径.Name = "UltraTextEditor数据库路径"
        Me.UltraTextEditor数据库路径.Size = New System.Drawing.Size(504, 21)
        Me.UltraTextEditor数据库路径.TabIndex = 24
        '
        'UltraLabel2
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance3
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(33, 57)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(72, 16)
        Me.UltraLabel2.TabIndex = 23
        Me.UltraLabel2.Text = "数据库路径:"
        '
        'ImageListMessageBox
        '
        Me.ImageListMessageBox.ImageStream = CType(resources.GetObject("ImageListMessageBox.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListMessageBox.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListMessageBox.Images.SetKeyName(0, "info.png")
        '
        'UltraMessageBoxManager
        '
        Me.UltraMessageBoxManager.ContainingControl = Me
        '
        '数据库管理
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 509)
        Me.Controls.Add(Me.UltraGroupBox7)
        Me.Name = "数据库管理"
        Me.Text = "数据库管理"
        CType(Me.UltraGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox7.ResumeLayout(False)
        Me.UltraGroupBox7.PerformLayout()
        CType(Me.UltraTextEditor导入数据库地址, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor数据库大小, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor数据库路径, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraGroupBox7 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor导入数据库地址 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraButton导入数据库 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton浏览数据库 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton重置数据库 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTextEditor数据库大小 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor数据库路径 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ImageListMessageBox As System.Windows.Forms.ImageList
    Friend WithEvents UltraMessageBoxManager As Infragistics.Win.UltraMessageBox.UltraMessageBoxManager
End Class
