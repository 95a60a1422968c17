<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 设置数据库地址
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(设置数据库地址))
        Me.UltraTextEditor数据库地址 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton创建数据库 = New Infragistics.Win.Misc.UltraButton()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.UltraMessageBoxManager = New Infragistics.Win.UltraMessageBox.UltraMessageBoxManager(Me.components)
        Me.ImageListMessageBox = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraButton浏览地址 = New Infragistics.Win.Misc.UltraButton()
        Me.OpenFileDialog浏览数据库 = New System.Windows.Forms.OpenFileDialog()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RichTextBoxInfor = New System.Windows.Forms.RichTextBox()
        CType(Me.UltraTextEditor数据库地址, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTextEditor数据库地址
        '
        Me.UltraTextEditor数据库地址.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTextEditor数据库地址.Location = New System.Drawing.Point(3, 3)
        Me.UltraTextEditor数据库地址.Multiline = True
        Me.UltraTextEditor数据库地址.Name = "UltraTextEditor数据库地址"
        Me.UltraTextEditor数据库地址.ReadOnly = True
        Me.UltraTextEditor数据库地址.Size = New System.Drawing.Size(1012, 54)
        Me.UltraTextEditor数据库地址.TabIndex = 0
        Me.UltraTextEditor数据库地址.Text = "d:\ExamSystemdatabase"
        '
        'UltraButton创建数据库
        '
        Me.UltraButton创建数据库.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton创建数据库.Location = New System.Drawing.Point(520, 9)
        Me.UltraButton创建数据库.Name = "UltraButton创建数据库"
        Me.UltraButton创建数据库.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton创建数据库.TabIndex = 1
        Me.UltraButton创建数据库.Text = "创建数据库"
        '
        'UltraMessageBoxManager
        '
        Me.UltraMessageBoxManager.ContainingControl = Me
        '
        'ImageListMessageBox
        '
        Me.ImageListMessageBox.ImageStream = CType(resources.GetObject("ImageListMessageBox.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListMessageBox.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListMessageBox.Images.SetKeyName(0, "info.png")
        '
        'UltraButton浏览地址
        '
        Me.UltraButton浏览地址.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UltraButton浏览地址.Location = New System.Drawing.Point(433, 9)
        Me.UltraButton浏览地址.Name = "UltraButton浏览地址"
        Me.UltraButton浏览地址.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton浏览地址.TabIndex = 3
        Me.UltraButton浏览地址.Text = "浏览地址"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.UltraTextEditor数据库地址, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RichTextBoxInfor, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1018, 626)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UltraButton浏览地址)
        Me.Panel1.Controls.Add(Me.UltraButton创建数据库)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 569)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1012, 54)
        Me.Panel1.TabIndex = 5
        '
        'RichTextBoxInfor
        '
        Me.RichTextBoxInfor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBoxInfor.Location = New System.Drawing.Point(3, 63)
        Me.RichTextBoxInfor.Name = "RichTextBoxInfor"
        Me.RichTextBoxInfor.Size = New System.Drawing.Size(1012, 500)
        Me.RichTextBoxInfor.TabIndex = 6
        Me.RichTextBoxInfor.Text = ""
        '
        '设置数据库地址
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 626)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "设置数据库地址"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "创建数据库"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.UltraTextEditor数据库地址, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraTextEditor数据库地址 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraButton创建数据库 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents UltraMessageBoxManager As Infragistics.Win.UltraMessageBox.UltraMessageBoxManager
    Friend WithEvents ImageListMessageBox As System.Windows.Forms.ImageList
    Friend WithEvents UltraButton浏览地址 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents OpenFileDialog浏览数据库 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBoxInfor As System.Windows.Forms.RichTextBox
End Class
