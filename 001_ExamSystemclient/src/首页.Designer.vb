<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 首页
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
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(首页))
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.UltraTilePanel3 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile3 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraGrid最新试卷 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraGroupBox常用工具 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.PictureBox2复习重点 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5帮助 = New System.Windows.Forms.PictureBox()
        Me.PictureBox0我要测试 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3我的信箱 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3我的测评 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4更新数据 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1我的排名 = New System.Windows.Forms.PictureBox()
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraGrid最新成绩 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraTilePanel4 = New Infragistics.Win.Misc.UltraTilePanel()
        Me.UltraTile4 = New Infragistics.Win.Misc.UltraTile()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.AxWebBrowser最新信息 = New AxSHDocVw.AxWebBrowser()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraTextEditor更新状态 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor执行时间 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor下载失败 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor上传失败 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor下载成功 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor上传成功 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.Timer更新数据 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UltraTile5 = New Infragistics.Win.Misc.UltraTile()
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel3.SuspendLayout()
        Me.UltraTile3.SuspendLayout()
        CType(Me.UltraGrid最新试卷, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        CType(Me.UltraGroupBox常用工具, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox常用工具.SuspendLayout()
        CType(Me.PictureBox2复习重点, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5帮助, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox0我要测试, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3我的信箱, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3我的测评, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4更新数据, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1我的排名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        CType(Me.UltraGrid最新成绩, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel4.SuspendLayout()
        Me.UltraTile4.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.AxWebBrowser最新信息, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.UltraTextEditor更新状态, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor执行时间, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor下载失败, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor上传失败, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor下载成功, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor上传成功, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.UltraTilePanel4)
        Me.SplitContainer1.Size = New System.Drawing.Size(981, 640)
        Me.SplitContainer1.SplitterDistance = 718
        Me.SplitContainer1.TabIndex = 0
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraTilePanel1)
        Me.SplitContainer2.Size = New System.Drawing.Size(718, 640)
        Me.SplitContainer2.SplitterDistance = 350
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTilePanel3)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.UltraTilePanel2)
        Me.SplitContainer3.Size = New System.Drawing.Size(718, 350)
        Me.SplitContainer3.SplitterDistance = 208
        Me.SplitContainer3.TabIndex = 0
        '
        'UltraTilePanel3
        '
        Me.UltraTilePanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel3.Name = "UltraTilePanel3"
        Me.UltraTilePanel3.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel3.Size = New System.Drawing.Size(718, 208)
        Me.UltraTilePanel3.TabIndex = 0
        Me.UltraTilePanel3.Tiles.Add(Me.UltraTile3)
        '
        'UltraTile3
        '
        Me.UltraTile3.Caption = "最新试卷"
        Me.UltraTile3.Control = Me.UltraGrid最新试卷
        Me.UltraTile3.Controls.Add(Me.UltraGrid最新试卷)
        Me.UltraTile3.Name = "UltraTile3"
        Me.UltraTile3.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile3.TabIndex = 0
        '
        'UltraGrid最新试卷
        '
        Me.UltraGrid最新试卷.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid最新试卷.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid最新试卷.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid最新试卷.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid最新试卷.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid最新试卷.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid最新试卷.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid最新试卷.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid最新试卷.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid最新试卷.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid最新试卷.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid最新试卷.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid最新试卷.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid最新试卷.Name = "UltraGrid最新试卷"
        Me.UltraGrid最新试卷.Size = New System.Drawing.Size(698, 170)
        Me.UltraGrid最新试卷.TabIndex = 2
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(718, 138)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile2)
        '
        'UltraTile2
        '
        Me.UltraTile2.Caption = "常用工具"
        Me.UltraTile2.Control = Me.UltraGroupBox常用工具
        Me.UltraTile2.Controls.Add(Me.UltraGroupBox常用工具)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
        '
        'UltraGroupBox常用工具
        '
        Me.UltraGroupBox常用工具.Controls.Add(Me.PictureBox2复习重点)
        Me.UltraGroupBox常用工具.Controls.Add(Me.PictureBox5帮助)
        Me.UltraGroupBox常用工具.Controls.Add(Me.PictureBox0我要测试)
        Me.UltraGroupBox常用工具.Controls.Add(Me.PictureBox3我的信箱)
        Me.UltraGroupBox常用工具.Controls.Add(Me.PictureBox3我的测评)
        Me.UltraGroupBox常用工具.Controls.Add(Me.PictureBox4更新数据)
        Me.UltraGroupBox常用工具.Controls.Add(Me.PictureBox1我的排名)
        Me.UltraGroupBox常用工具.Location = New System.Drawing.Point(0, 18)
        Me.UltraGroupBox常用工具.Name = "UltraGroupBox常用工具"
        Me.UltraGroupBox常用工具.Size = New System.Drawing.Size(698, 100)
        Me.UltraGroupBox常用工具.TabIndex = 0
        Me.UltraGroupBox常用工具.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'PictureBox2复习重点
        '
        Me.PictureBox2复习重点.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2复习重点.Image = Global.ExamSystem.client.My.Resources.Resources.我的排名Leave
        Me.PictureBox2复习重点.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox2复习重点.Location = New System.Drawing.Point(172, 8)
        Me.PictureBox2复习重点.Name = "PictureBox2复习重点"
        Me.PictureBox2复习重点.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox2复习重点.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2复习重点.TabIndex = 17
        Me.PictureBox2复习重点.TabStop = False
        UltraToolTipInfo1.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-size:+10pt;"">复习重点</span>"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox2复习重点, UltraToolTipInfo1)
        '
        'PictureBox5帮助
        '
        Me.PictureBox5帮助.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5帮助.Image = Global.ExamSystem.client.My.Resources.Resources.help
        Me.PictureBox5帮助.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox5帮助.Location = New System.Drawing.Point(516, 8)
        Me.PictureBox5帮助.Name = "PictureBox5帮助"
        Me.PictureBox5帮助.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox5帮助.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5帮助.TabIndex = 16
        Me.PictureBox5帮助.TabStop = False
        UltraToolTipInfo2.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-size:+10pt;"">系统帮助</span>"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox5帮助, UltraToolTipInfo2)
        '
        'PictureBox0我要测试
        '
        Me.PictureBox0我要测试.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox0我要测试.Image = Global.ExamSystem.client.My.Resources.Resources.我要测试Leave
        Me.PictureBox0我要测试.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox0我要测试.Location = New System.Drawing.Point(0, 8)
        Me.PictureBox0我要测试.Name = "PictureBox0我要测试"
        Me.PictureBox0我要测试.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox0我要测试.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox0我要测试.TabIndex = 14
        Me.PictureBox0我要测试.TabStop = False
        UltraToolTipInfo3.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-size:+10pt;"">我要测试</span>"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox0我要测试, UltraToolTipInfo3)
        '
        'PictureBox3我的信箱
        '
        Me.PictureBox3我的信箱.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3我的信箱.Image = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox3我的信箱.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox3我的信箱.Location = New System.Drawing.Point(344, 8)
        Me.PictureBox3我的信箱.Name = "PictureBox3我的信箱"
        Me.PictureBox3我的信箱.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox3我的信箱.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3我的信箱.TabIndex = 10
        Me.PictureBox3我的信箱.TabStop = False
        UltraToolTipInfo4.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-size:+10pt;"">我的信箱</span>"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox3我的信箱, UltraToolTipInfo4)
        '
        'PictureBox3我的测评
        '
        Me.PictureBox3我的测评.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3我的测评.Image = Global.ExamSystem.client.My.Resources.Resources.我的排名Leave
        Me.PictureBox3我的测评.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox3我的测评.Location = New System.Drawing.Point(258, 8)
        Me.PictureBox3我的测评.Name = "PictureBox3我的测评"
        Me.PictureBox3我的测评.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox3我的测评.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3我的测评.TabIndex = 13
        Me.PictureBox3我的测评.TabStop = False
        UltraToolTipInfo5.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-size:+10pt;"">我的测评</span>"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox3我的测评, UltraToolTipInfo5)
        '
        'PictureBox4更新数据
        '
        Me.PictureBox4更新数据.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4更新数据.Image = Global.ExamSystem.client.My.Resources.Resources.更新数据leare
        Me.PictureBox4更新数据.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox4更新数据.Location = New System.Drawing.Point(430, 8)
        Me.PictureBox4更新数据.Name = "PictureBox4更新数据"
        Me.PictureBox4更新数据.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox4更新数据.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4更新数据.TabIndex = 11
        Me.PictureBox4更新数据.TabStop = False
        UltraToolTipInfo6.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-size:+10pt;"">更新数据</span>"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox4更新数据, UltraToolTipInfo6)
        '
        'PictureBox1我的排名
        '
        Me.PictureBox1我的排名.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1我的排名.Image = Global.ExamSystem.client.My.Resources.Resources.历史排名leave
        Me.PictureBox1我的排名.InitialImage = Global.ExamSystem.client.My.Resources.Resources.个人信息leave
        Me.PictureBox1我的排名.Location = New System.Drawing.Point(86, 8)
        Me.PictureBox1我的排名.Name = "PictureBox1我的排名"
        Me.PictureBox1我的排名.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox1我的排名.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1我的排名.TabIndex = 12
        Me.PictureBox1我的排名.TabStop = False
        UltraToolTipInfo7.ToolTipTextFormatted = "<span style=""font-family:华文行楷; font-size:+10pt;"">我的排名</span>"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.PictureBox1我的排名, UltraToolTipInfo7)
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(718, 286)
        Me.UltraTilePanel1.TabIndex = 1
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "最新成绩"
        Me.UltraTile1.Control = Me.UltraGrid最新成绩
        Me.UltraTile1.Controls.Add(Me.UltraGrid最新成绩)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'UltraGrid最新成绩
        '
        Me.UltraGrid最新成绩.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid最新成绩.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid最新成绩.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid最新成绩.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid最新成绩.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid最新成绩.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid最新成绩.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid最新成绩.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid最新成绩.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid最新成绩.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid最新成绩.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid最新成绩.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid最新成绩.Location = New System.Drawing.Point(0, 18)
        Me.UltraGrid最新成绩.Name = "UltraGrid最新成绩"
        Me.UltraGrid最新成绩.Size = New System.Drawing.Size(698, 248)
        Me.UltraGrid最新成绩.TabIndex = 1
        '
        'UltraTilePanel4
        '
        Me.UltraTilePanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel4.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel4.Name = "UltraTilePanel4"
        Me.UltraTilePanel4.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel4.Size = New System.Drawing.Size(259, 640)
        Me.UltraTilePanel4.TabIndex = 0
        Me.UltraTilePanel4.Tiles.Add(Me.UltraTile4)
        '
        'UltraTile4
        '
        Me.UltraTile4.Caption = "最新信息"
        Me.UltraTile4.Control = Me.SplitContainer4
        Me.UltraTile4.Controls.Add(Me.SplitContainer4)
        Me.UltraTile4.Name = "UltraTile4"
        Me.UltraTile4.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile4.TabIndex = 0
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 18)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraGroupBox2)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.UltraGroupBox1)
        Me.SplitContainer4.Size = New System.Drawing.Size(239, 602)
        Me.SplitContainer4.SplitterDistance = 437
        Me.SplitContainer4.TabIndex = 0
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.AxWebBrowser最新信息)
        Me.UltraGroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(239, 437)
        Me.UltraGroupBox2.TabIndex = 0
        Me.UltraGroupBox2.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'AxWebBrowser最新信息
        '
        Me.AxWebBrowser最新信息.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWebBrowser最新信息.Enabled = True
        Me.AxWebBrowser最新信息.Location = New System.Drawing.Point(3, 0)
        Me.AxWebBrowser最新信息.OcxState = CType(resources.GetObject("AxWebBrowser最新信息.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser最新信息.Size = New System.Drawing.Size(233, 434)
        Me.AxWebBrowser最新信息.TabIndex = 1
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.UltraTextEditor更新状态)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel3)
        Me.UltraGroupBox1.Controls.Add(Me.UltraTextEditor执行时间)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel10)
        Me.UltraGroupBox1.Controls.Add(Me.UltraTextEditor下载失败)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel7)
        Me.UltraGroupBox1.Controls.Add(Me.UltraTextEditor上传失败)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel8)
        Me.UltraGroupBox1.Controls.Add(Me.UltraTextEditor下载成功)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox1.Controls.Add(Me.UltraTextEditor上传成功)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel1)
        Me.UltraGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(239, 161)
        Me.UltraGroupBox1.TabIndex = 3
        Me.UltraGroupBox1.Text = "更新信息"
        Me.UltraGroupBox1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'UltraTextEditor更新状态
        '
        Me.UltraTextEditor更新状态.Location = New System.Drawing.Point(85, 132)
        Me.UltraTextEditor更新状态.Name = "UltraTextEditor更新状态"
        Me.UltraTextEditor更新状态.Size = New System.Drawing.Size(135, 21)
        Me.UltraTextEditor更新状态.TabIndex = 15
        '
        'UltraLabel3
        '
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance9
        Me.UltraLabel3.Location = New System.Drawing.Point(9, 132)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(70, 23)
        Me.UltraLabel3.TabIndex = 14
        Me.UltraLabel3.Text = "更新状态:"
        '
        'UltraTextEditor执行时间
        '
        Me.UltraTextEditor执行时间.Location = New System.Drawing.Point(85, 109)
        Me.UltraTextEditor执行时间.Name = "UltraTextEditor执行时间"
        Me.UltraTextEditor执行时间.Size = New System.Drawing.Size(135, 21)
        Me.UltraTextEditor执行时间.TabIndex = 13
        '
        'UltraLabel10
        '
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance8
        Me.UltraLabel10.Location = New System.Drawing.Point(9, 109)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(70, 23)
        Me.UltraLabel10.TabIndex = 12
        Me.UltraLabel10.Text = "执行时间:"
        '
        'UltraTextEditor下载失败
        '
        Me.UltraTextEditor下载失败.Location = New System.Drawing.Point(85, 86)
        Me.UltraTextEditor下载失败.Name = "UltraTextEditor下载失败"
        Me.UltraTextEditor下载失败.Size = New System.Drawing.Size(135, 21)
        Me.UltraTextEditor下载失败.TabIndex = 9
        '
        'UltraLabel7
        '
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance7
        Me.UltraLabel7.Location = New System.Drawing.Point(9, 86)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(70, 23)
        Me.UltraLabel7.TabIndex = 8
        Me.UltraLabel7.Text = "下载失败:"
        '
        'UltraTextEditor上传失败
        '
        Me.UltraTextEditor上传失败.Location = New System.Drawing.Point(85, 63)
        Me.UltraTextEditor上传失败.Name = "UltraTextEditor上传失败"
        Me.UltraTextEditor上传失败.Size = New System.Drawing.Size(135, 21)
        Me.UltraTextEditor上传失败.TabIndex = 7
        '
        'UltraLabel8
        '
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance6
        Me.UltraLabel8.Location = New System.Drawing.Point(9, 63)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(70, 23)
        Me.UltraLabel8.TabIndex = 6
        Me.UltraLabel8.Text = " 上传失败:"
        '
        'UltraTextEditor下载成功
        '
        Me.UltraTextEditor下载成功.Location = New System.Drawing.Point(85, 40)
        Me.UltraTextEditor下载成功.Name = "UltraTextEditor下载成功"
        Me.UltraTextEditor下载成功.Size = New System.Drawing.Size(135, 21)
        Me.UltraTextEditor下载成功.TabIndex = 3
        '
        'UltraLabel2
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance5
        Me.UltraLabel2.Location = New System.Drawing.Point(9, 40)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(70, 23)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "下载成功:"
        '
        'UltraTextEditor上传成功
        '
        Me.UltraTextEditor上传成功.Location = New System.Drawing.Point(85, 18)
        Me.UltraTextEditor上传成功.Name = "UltraTextEditor上传成功"
        Me.UltraTextEditor上传成功.Size = New System.Drawing.Size(135, 21)
        Me.UltraTextEditor上传成功.TabIndex = 1
        '
        'UltraLabel1
        '
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance10
        Me.UltraLabel1.Location = New System.Drawing.Point(9, 18)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(70, 23)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = " 上传成功:"
        '
        'Timer更新数据
        '
        Me.Timer更新数据.Interval = 320000
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000000
        '
        'UltraTile5
        '
        Me.UltraTile5.Name = "UltraTile5"
        Me.UltraTile5.TabIndex = 0
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.ContainingControl = Me
        '
        '首页
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(981, 640)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "首页"
        Me.Text = "首页"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel3.ResumeLayout(False)
        Me.UltraTile3.ResumeLayout(False)
        CType(Me.UltraGrid最新试卷, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel2.ResumeLayout(False)
        Me.UltraTile2.ResumeLayout(False)
        CType(Me.UltraGroupBox常用工具, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox常用工具.ResumeLayout(False)
        CType(Me.PictureBox2复习重点, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5帮助, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox0我要测试, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3我的信箱, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3我的测评, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4更新数据, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1我的排名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        CType(Me.UltraGrid最新成绩, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel4.ResumeLayout(False)
        Me.UltraTile4.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        CType(Me.AxWebBrowser最新信息, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.UltraTextEditor更新状态, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor执行时间, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor下载失败, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor上传失败, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor下载成功, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor上传成功, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraGrid最新成绩 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTilePanel2 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile2 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraTilePanel3 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile3 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid最新试卷 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents PictureBox4更新数据 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1我的排名 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3我的测评 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox0我要测试 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3我的信箱 As System.Windows.Forms.PictureBox
    Friend WithEvents UltraTilePanel4 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile4 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents PictureBox5帮助 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer更新数据 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox2复习重点 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraTextEditor更新状态 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor执行时间 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor下载失败 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor上传失败 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor下载成功 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor上传成功 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents AxWebBrowser最新信息 As AxSHDocVw.AxWebBrowser
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents UltraTile5 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGroupBox常用工具 As Infragistics.Win.Misc.UltraGroupBox

End Class
