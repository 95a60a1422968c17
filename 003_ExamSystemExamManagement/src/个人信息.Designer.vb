<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 个人信息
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
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraGroupBox6 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraTextEditor用户积份 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor用户性质 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor推广代码 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor班级 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraDateTimeEditor注册日期 = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraGrid购买模块 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor缴费方式 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor缴费代码 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditorEmail = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditorQQ = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor手机 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor电话 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor机器码 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor用户名 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor身份证号 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor性别 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor姓名 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor校名 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton修改密码 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton完善信息 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel注册日期 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel缴费方式 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel缴费代码 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabelEmail = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabelQQ = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel手机 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel电话 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel机器码 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel用户名 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel身份证号 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel性别 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel姓名 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel校名 = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.UltraGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox6.SuspendLayout()
        CType(Me.UltraTextEditor用户积份, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor用户性质, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor推广代码, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor班级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraDateTimeEditor注册日期, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid购买模块, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor缴费方式, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor缴费代码, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditorEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditorQQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor手机, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor电话, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor机器码, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor用户名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor身份证号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor性别, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor姓名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor校名, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraGroupBox6
        '
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditor用户积份)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditor用户性质)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel6)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditor推广代码)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel4)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditor班级)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel7)
        Me.UltraGroupBox6.Controls.Add(Me.UltraDateTimeEditor注册日期)
        Me.UltraGroupBox6.Controls.Add(Me.UltraGrid购买模块)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel1)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditor缴费方式)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditor缴费代码)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditorEmail)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditorQQ)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditor手机)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditor电话)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditor机器码)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditor用户名)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditor身份证号)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditor性别)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditor姓名)
        Me.UltraGroupBox6.Controls.Add(Me.UltraTextEditor校名)
        Me.UltraGroupBox6.Controls.Add(Me.UltraButton修改密码)
        Me.UltraGroupBox6.Controls.Add(Me.UltraButton完善信息)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel注册日期)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel缴费方式)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel缴费代码)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabelEmail)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabelQQ)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel手机)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel电话)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel机器码)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel用户名)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel身份证号)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel性别)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel姓名)
        Me.UltraGroupBox6.Controls.Add(Me.UltraLabel校名)
        Me.UltraGroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox6.Location = New System.Drawing.Point(0, 0)
        Me.UltraGroupBox6.Name = "UltraGroupBox6"
        Me.UltraGroupBox6.Size = New System.Drawing.Size(1008, 678)
        Me.UltraGroupBox6.TabIndex = 1
        '
        'UltraTextEditor用户积份
        '
        Me.UltraTextEditor用户积份.Location = New System.Drawing.Point(123, 261)
        Me.UltraTextEditor用户积份.Name = "UltraTextEditor用户积份"
        Me.UltraTextEditor用户积份.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor用户积份.TabIndex = 50
        '
        'UltraLabel5
        '
        Appearance42.TextHAlignAsString = "Left"
        Appearance42.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance42
        Me.UltraLabel5.AutoSize = True
        Me.UltraLabel5.Location = New System.Drawing.Point(57, 263)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel5.TabIndex = 49
        Me.UltraLabel5.Text = "用户积份:"
        '
        'UltraTextEditor用户性质
        '
        Me.UltraTextEditor用户性质.Location = New System.Drawing.Point(437, 261)
        Me.UltraTextEditor用户性质.Name = "UltraTextEditor用户性质"
        Me.UltraTextEditor用户性质.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor用户性质.TabIndex = 47
        '
        'UltraLabel6
        '
        Appearance51.TextHAlignAsString = "Left"
        Appearance51.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance51
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Location = New System.Drawing.Point(371, 263)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel6.TabIndex = 46
        Me.UltraLabel6.Text = "用户性质:"
        '
        'UltraTextEditor推广代码
        '
        Me.UltraTextEditor推广代码.Location = New System.Drawing.Point(437, 234)
        Me.UltraTextEditor推广代码.Name = "UltraTextEditor推广代码"
        Me.UltraTextEditor推广代码.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor推广代码.TabIndex = 48
        '
        'UltraLabel4
        '
        Appearance48.TextHAlignAsString = "Left"
        Appearance48.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance48
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(371, 236)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel4.TabIndex = 45
        Me.UltraLabel4.Text = "推广代码:"
        '
        'UltraTextEditor班级
        '
        Me.UltraTextEditor班级.Location = New System.Drawing.Point(123, 62)
        Me.UltraTextEditor班级.Name = "UltraTextEditor班级"
        Me.UltraTextEditor班级.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor班级.TabIndex = 40
        '
        'UltraLabel7
        '
        Appearance43.TextHAlignAsString = "Left"
        Appearance43.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance43
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.Location = New System.Drawing.Point(82, 64)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel7.TabIndex = 39
        Me.UltraLabel7.Text = "班级:"
        '
        'UltraDateTimeEditor注册日期
        '
        Me.UltraDateTimeEditor注册日期.Location = New System.Drawing.Point(437, 207)
        Me.UltraDateTimeEditor注册日期.MaskInput = "{LOC}yyyy年mm月dd日"
        Me.UltraDateTimeEditor注册日期.Name = "UltraDateTimeEditor注册日期"
        Me.UltraDateTimeEditor注册日期.Size = New System.Drawing.Size(190, 21)
        Me.UltraDateTimeEditor注册日期.TabIndex = 27
        '
        'UltraGrid购买模块
        '
        Me.UltraGrid购买模块.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid购买模块.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid购买模块.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid购买模块.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid购买模块.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid购买模块.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid购买模块.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid购买模块.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid购买模块.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraGrid购买模块.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraGrid购买模块.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid购买模块.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid购买模块.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid购买模块.Location = New System.Drawing.Point(123, 318)
        Me.UltraGrid购买模块.Name = "UltraGrid购买模块"
        Me.UltraGrid购买模块.Size = New System.Drawing.Size(738, 167)
        Me.UltraGrid购买模块.TabIndex = 26
        '
        'UltraLabel1
        '
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(57, 318)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel1.TabIndex = 23
        Me.UltraLabel1.Text = "购买模块:"
        '
        'UltraTextEditor缴费方式
        '
        Me.UltraTextEditor缴费方式.Location = New System.Drawing.Point(437, 178)
        Me.UltraTextEditor缴费方式.Name = "UltraTextEditor缴费方式"
        Me.UltraTextEditor缴费方式.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor缴费方式.TabIndex = 17
        '
        'UltraTextEditor缴费代码
        '
        Me.UltraTextEditor缴费代码.Location = New System.Drawing.Point(437, 149)
        Me.UltraTextEditor缴费代码.Name = "UltraTextEditor缴费代码"
        Me.UltraTextEditor缴费代码.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor缴费代码.TabIndex = 16
        '
        'UltraTextEditorEmail
        '
        Me.UltraTextEditorEmail.Location = New System.Drawing.Point(437, 120)
        Me.UltraTextEditorEmail.Name = "UltraTextEditorEmail"
        Me.UltraTextEditorEmail.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditorEmail.TabIndex = 15
        '
        'UltraTextEditorQQ
        '
        Me.UltraTextEditorQQ.Location = New System.Drawing.Point(437, 91)
        Me.UltraTextEditorQQ.Name = "UltraTextEditorQQ"
        Me.UltraTextEditorQQ.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditorQQ.TabIndex = 14
        '
        'UltraTextEditor手机
        '
        Me.UltraTextEditor手机.Location = New System.Drawing.Point(437, 62)
        Me.UltraTextEditor手机.Name = "UltraTextEditor手机"
        Me.UltraTextEditor手机.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor手机.TabIndex = 11
        '
        'UltraTextEditor电话
        '
        Me.UltraTextEditor电话.Location = New System.Drawing.Point(123, 231)
        Me.UltraTextEditor电话.Name = "UltraTextEditor电话"
        Me.UltraTextEditor电话.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor电话.TabIndex = 10
        '
        'UltraTextEditor机器码
        '
        Me.UltraTextEditor机器码.Location = New System.Drawing.Point(123, 203)
        Me.UltraTextEditor机器码.Name = "UltraTextEditor机器码"
        Me.UltraTextEditor机器码.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor机器码.TabIndex = 9
        '
        'UltraTextEditor用户名
        '
        Me.UltraTextEditor用户名.Location = New System.Drawing.Point(123, 174)
        Me.UltraTextEditor用户名.Name = "UltraTextEditor用户名"
        Me.UltraTextEditor用户名.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor用户名.TabIndex = 8
        '
        'UltraTextEditor身份证号
        '
        Me.UltraTextEditor身份证号.Location = New System.Drawing.Point(123, 145)
        Me.UltraTextEditor身份证号.Name = "UltraTextEditor身份证号"
        Me.UltraTextEditor身份证号.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor身份证号.TabIndex = 7
        '
        'UltraTextEditor性别
        '
        Me.UltraTextEditor性别.Location = New System.Drawing.Point(123, 116)
        Me.UltraTextEditor性别.Name = "UltraTextEditor性别"
        Me.UltraTextEditor性别.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor性别.TabIndex = 6
        '
        'UltraTextEditor姓名
        '
        Me.UltraTextEditor姓名.Location = New System.Drawing.Point(123, 87)
        Me.UltraTextEditor姓名.Name = "UltraTextEditor姓名"
        Me.UltraTextEditor姓名.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor姓名.TabIndex = 5
        '
        'UltraTextEditor校名
        '
        Me.UltraTextEditor校名.Location = New System.Drawing.Point(123, 35)
        Me.UltraTextEditor校名.Name = "UltraTextEditor校名"
        Me.UltraTextEditor校名.Size = New System.Drawing.Size(504, 21)
        Me.UltraTextEditor校名.TabIndex = 4
        '
        'UltraButton修改密码
        '
        Me.UltraButton修改密码.Location = New System.Drawing.Point(642, 92)
        Me.UltraButton修改密码.Name = "UltraButton修改密码"
        Me.UltraButton修改密码.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton修改密码.TabIndex = 2
        Me.UltraButton修改密码.Text = "修改密码"
        '
        'UltraButton完善信息
        '
        Me.UltraButton完善信息.Location = New System.Drawing.Point(642, 35)
        Me.UltraButton完善信息.Name = "UltraButton完善信息"
        Me.UltraButton完善信息.Size = New System.Drawing.Size(81, 38)
        Me.UltraButton完善信息.TabIndex = 1
        Me.UltraButton完善信息.Text = "完善信息"
        '
        'UltraLabel注册日期
        '
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel注册日期.Appearance = Appearance2
        Me.UltraLabel注册日期.AutoSize = True
        Me.UltraLabel注册日期.Location = New System.Drawing.Point(371, 209)
        Me.UltraLabel注册日期.Name = "UltraLabel注册日期"
        Me.UltraLabel注册日期.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel注册日期.TabIndex = 0
        Me.UltraLabel注册日期.Text = "注册日期:"
        '
        'UltraLabel缴费方式
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel缴费方式.Appearance = Appearance3
        Me.UltraLabel缴费方式.AutoSize = True
        Me.UltraLabel缴费方式.Location = New System.Drawing.Point(371, 180)
        Me.UltraLabel缴费方式.Name = "UltraLabel缴费方式"
        Me.UltraLabel缴费方式.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel缴费方式.TabIndex = 0
        Me.UltraLabel缴费方式.Text = "缴费方式:"
        '
        'UltraLabel缴费代码
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel缴费代码.Appearance = Appearance4
        Me.UltraLabel缴费代码.AutoSize = True
        Me.UltraLabel缴费代码.Location = New System.Drawing.Point(371, 151)
        Me.UltraLabel缴费代码.Name = "UltraLabel缴费代码"
        Me.UltraLabel缴费代码.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel缴费代码.TabIndex = 0
        Me.UltraLabel缴费代码.Text = "缴费代码:"
        '
        'UltraLabelEmail
        '
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabelEmail.Appearance = Appearance5
        Me.UltraLabelEmail.AutoSize = True
        Me.UltraLabelEmail.Location = New System.Drawing.Point(389, 123)
        Me.UltraLabelEmail.Name = "UltraLabelEmail"
        Me.UltraLabelEmail.Size = New System.Drawing.Size(42, 14)
        Me.UltraLabelEmail.TabIndex = 0
        Me.UltraLabelEmail.Text = "Email:"
        '
        'UltraLabelQQ
        '
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabelQQ.Appearance = Appearance6
        Me.UltraLabelQQ.AutoSize = True
        Me.UltraLabelQQ.Location = New System.Drawing.Point(408, 94)
        Me.UltraLabelQQ.Name = "UltraLabelQQ"
        Me.UltraLabelQQ.Size = New System.Drawing.Size(23, 14)
        Me.UltraLabelQQ.TabIndex = 0
        Me.UltraLabelQQ.Text = "QQ:"
        '
        'UltraLabel手机
        '
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel手机.Appearance = Appearance7
        Me.UltraLabel手机.AutoSize = True
        Me.UltraLabel手机.Location = New System.Drawing.Point(396, 64)
        Me.UltraLabel手机.Name = "UltraLabel手机"
        Me.UltraLabel手机.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel手机.TabIndex = 0
        Me.UltraLabel手机.Text = "手机:"
        '
        'UltraLabel电话
        '
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel电话.Appearance = Appearance8
        Me.UltraLabel电话.AutoSize = True
        Me.UltraLabel电话.Location = New System.Drawing.Point(82, 234)
        Me.UltraLabel电话.Name = "UltraLabel电话"
        Me.UltraLabel电话.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel电话.TabIndex = 0
        Me.UltraLabel电话.Text = "电话:"
        '
        'UltraLabel机器码
        '
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel机器码.Appearance = Appearance9
        Me.UltraLabel机器码.AutoSize = True
        Me.UltraLabel机器码.Location = New System.Drawing.Point(69, 205)
        Me.UltraLabel机器码.Name = "UltraLabel机器码"
        Me.UltraLabel机器码.Size = New System.Drawing.Size(48, 16)
        Me.UltraLabel机器码.TabIndex = 0
        Me.UltraLabel机器码.Text = "机器码:"
        '
        'UltraLabel用户名
        '
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel用户名.Appearance = Appearance10
        Me.UltraLabel用户名.AutoSize = True
        Me.UltraLabel用户名.Location = New System.Drawing.Point(69, 176)
        Me.UltraLabel用户名.Name = "UltraLabel用户名"
        Me.UltraLabel用户名.Size = New System.Drawing.Size(48, 16)
        Me.UltraLabel用户名.TabIndex = 0
        Me.UltraLabel用户名.Text = "用户名:"
        '
        'UltraLabel身份证号
        '
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel身份证号.Appearance = Appearance11
        Me.UltraLabel身份证号.AutoSize = True
        Me.UltraLabel身份证号.Location = New System.Drawing.Point(57, 147)
        Me.UltraLabel身份证号.Name = "UltraLabel身份证号"
        Me.UltraLabel身份证号.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel身份证号.TabIndex = 0
        Me.UltraLabel身份证号.Text = "身份证号:"
        '
        'UltraLabel性别
        '
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel性别.Appearance = Appearance12
        Me.UltraLabel性别.AutoSize = True
        Me.UltraLabel性别.Location = New System.Drawing.Point(82, 118)
        Me.UltraLabel性别.Name = "UltraLabel性别"
        Me.UltraLabel性别.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel性别.TabIndex = 0
        Me.UltraLabel性别.Text = "性别:"
        '
        'UltraLabel姓名
        '
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel姓名.Appearance = Appearance13
        Me.UltraLabel姓名.AutoSize = True
        Me.UltraLabel姓名.Location = New System.Drawing.Point(82, 89)
        Me.UltraLabel姓名.Name = "UltraLabel姓名"
        Me.UltraLabel姓名.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel姓名.TabIndex = 0
        Me.UltraLabel姓名.Text = "姓名:"
        '
        'UltraLabel校名
        '
        Appearance28.TextHAlignAsString = "Right"
        Appearance28.TextVAlignAsString = "Middle"
        Me.UltraLabel校名.Appearance = Appearance28
        Me.UltraLabel校名.AutoSize = True
        Me.UltraLabel校名.Location = New System.Drawing.Point(82, 37)
        Me.UltraLabel校名.Name = "UltraLabel校名"
        Me.UltraLabel校名.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel校名.TabIndex = 0
        Me.UltraLabel校名.Text = "校名:"
        '
        '个人信息
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 678)
        Me.Controls.Add(Me.UltraGroupBox6)
        Me.Name = "个人信息"
        Me.Text = "个人信息"
        CType(Me.UltraGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox6.ResumeLayout(False)
        Me.UltraGroupBox6.PerformLayout()
        CType(Me.UltraTextEditor用户积份, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor用户性质, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor推广代码, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor班级, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraDateTimeEditor注册日期, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid购买模块, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor缴费方式, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor缴费代码, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditorEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditorQQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor手机, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor电话, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor机器码, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor用户名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor身份证号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor性别, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor姓名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor校名, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraGroupBox6 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraTextEditor用户积份 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor用户性质 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor推广代码 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor班级 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraDateTimeEditor注册日期 As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraGrid购买模块 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor缴费方式 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor缴费代码 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditorEmail As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditorQQ As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor手机 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor电话 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor机器码 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor用户名 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor身份证号 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor性别 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor姓名 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor校名 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraButton修改密码 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton完善信息 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel注册日期 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel缴费方式 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel缴费代码 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabelEmail As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabelQQ As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel手机 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel电话 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel机器码 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel用户名 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel身份证号 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel性别 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel姓名 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel校名 As Infragistics.Win.Misc.UltraLabel
End Class
