Partial Class 权限管理
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem33 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem34 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTextEditor缴费方式.TabIndex = 42
        Me.UltraTextEditor缴费代码.Location = New System.Drawing.Point(410, 157)
        Me.UltraTextEditor缴费代码.Name = "UltraTextEditor缴费代码"
        Me.UltraTextEditor缴费代码.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor缴费代码.TabIndex = 41
        Me.UltraTextEditorEmail.Location = New System.Drawing.Point(410, 128)
        Me.UltraTextEditorEmail.Name = "UltraTextEditorEmail"
        Me.UltraTextEditorEmail.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditorEmail.TabIndex = 40
        Me.UltraTextEditorQQ.Location = New System.Drawing.Point(410, 99)
        Me.UltraTextEditorQQ.Name = "UltraTextEditorQQ"
        Me.UltraTextEditorQQ.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditorQQ.TabIndex = 39
        Me.UltraTextEditor班级.Location = New System.Drawing.Point(410, 45)
        Me.UltraTextEditor班级.Name = "UltraTextEditor班级"
        Me.UltraTextEditor班级.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor班级.TabIndex = 38
        Me.UltraTextEditor手机.Location = New System.Drawing.Point(410, 70)
        Me.UltraTextEditor手机.Name = "UltraTextEditor手机"
        Me.UltraTextEditor手机.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor手机.TabIndex = 38
        Me.UltraTextEditor电话.Location = New System.Drawing.Point(96, 188)
        Me.UltraTextEditor电话.Name = "UltraTextEditor电话"
        Me.UltraTextEditor电话.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor电话.TabIndex = 37
        Me.UltraTextEditor机器码.Location = New System.Drawing.Point(96, 159)
        Me.UltraTextEditor机器码.Name = "UltraTextEditor机器码"
        Me.UltraTextEditor机器码.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor机器码.TabIndex = 36
        Me.UltraTextEditor用户名.Location = New System.Drawing.Point(96, 130)
        Me.UltraTextEditor用户名.Name = "UltraTextEditor用户名"
        Me.UltraTextEditor用户名.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor用户名.TabIndex = 35
        Me.UltraTextEditor身份证号.Location = New System.Drawing.Point(96, 101)
        Me.UltraTextEditor身份证号.Name = "UltraTextEditor身份证号"
        Me.UltraTextEditor身份证号.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor身份证号.TabIndex = 34
        Me.UltraTextEditor性别.Location = New System.Drawing.Point(96, 72)
        Me.UltraTextEditor性别.Name = "UltraTextEditor性别"
        Me.UltraTextEditor性别.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor性别.TabIndex = 33
        Me.UltraTextEditor姓名.Location = New System.Drawing.Point(96, 43)
        Me.UltraTextEditor姓名.Name = "UltraTextEditor姓名"
        Me.UltraTextEditor姓名.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor姓名.TabIndex = 32
        Me.UltraTextEditor校名.Location = New System.Drawing.Point(96, 16)
        Me.UltraTextEditor校名.Name = "UltraTextEditor校名"
        Me.UltraTextEditor校名.Size = New System.Drawing.Size(504, 21)
        Me.UltraTextEditor校名.TabIndex = 31
        Appearance38.TextHAlignAsString = "Left"
        Appearance38.TextVAlignAsString = "Middle"
        Me.UltraLabel注册日期.Appearance = Appearance38
        Me.UltraLabel注册日期.AutoSize = True
        Me.UltraLabel注册日期.Location = New System.Drawing.Point(344, 217)
        Me.UltraLabel注册日期.Name = "UltraLabel注册日期"
        Me.UltraLabel注册日期.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel注册日期.TabIndex = 30
        Me.UltraLabel注册日期.Text = "注册日期:"
        Appearance39.TextHAlignAsString = "Left"
        Appearance39.TextVAlignAsString = "Middle"
        Me.UltraLabel缴费方式.Appearance = Appearance39
        Me.UltraLabel缴费方式.AutoSize = True
        Me.UltraLabel缴费方式.Location = New System.Drawing.Point(344, 188)
        Me.UltraLabel缴费方式.Name = "UltraLabel缴费方式"
        Me.UltraLabel缴费方式.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel缴费方式.TabIndex = 22
        Me.UltraLabel缴费方式.Text = "缴费方式:"
        Appearance40.TextHAlignAsString = "Left"
        Appearance40.TextVAlignAsString = "Middle"
        Me.UltraLabel缴费代码.Appearance = Appearance40
        Me.UltraLabel缴费代码.AutoSize = True
        Me.UltraLabel缴费代码.Location = New System.Drawing.Point(344, 159)
        Me.UltraLabel缴费代码.Name = "UltraLabel缴费代码"
        Me.UltraLabel缴费代码.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel缴费代码.TabIndex = 23
        Me.UltraLabel缴费代码.Text = "缴费代码:"
        Appearance41.TextHAlignAsString = "Left"
        Appearance41.TextVAlignAsString = "Middle"
        Me.UltraLabelEmail.Appearance = Appearance41
        Me.UltraLabelEmail.AutoSize = True
        Me.UltraLabelEmail.Location = New System.Drawing.Point(362, 131)
        Me.UltraLabelEmail.Name = "UltraLabelEmail"
        Me.UltraLabelEmail.Size = New System.Drawing.Size(42, 14)
        Me.UltraLabelEmail.TabIndex = 18
        Me.UltraLabelEmail.Text = "Email:"
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance6
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.Location = New System.Drawing.Point(369, 47)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel7.TabIndex = 20
        Me.UltraLabel7.Text = "班级:"
        Appearance42.TextHAlignAsString = "Left"
        Appearance42.TextVAlignAsString = "Middle"
        Me.UltraLabelQQ.Appearance = Appearance42
        Me.UltraLabelQQ.AutoSize = True
        Me.UltraLabelQQ.Location = New System.Drawing.Point(381, 102)
        Me.UltraLabelQQ.Name = "UltraLabelQQ"
        Me.UltraLabelQQ.Size = New System.Drawing.Size(23, 14)
        Me.UltraLabelQQ.TabIndex = 19
        Me.UltraLabelQQ.Text = "QQ:"
        Appearance46.TextHAlignAsString = "Left"
        Appearance46.TextVAlignAsString = "Middle"
        Me.UltraLabel手机.Appearance = Appearance46
        Me.UltraLabel手机.AutoSize = True
        Me.UltraLabel手机.Location = New System.Drawing.Point(369, 72)
        Me.UltraLabel手机.Name = "UltraLabel手机"
        Me.UltraLabel手机.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel手机.TabIndex = 20
        Me.UltraLabel手机.Text = "手机:"
        Appearance43.TextHAlignAsString = "Left"
        Appearance43.TextVAlignAsString = "Middle"
        Me.UltraLabel电话.Appearance = Appearance43
        Me.UltraLabel电话.AutoSize = True
        Me.UltraLabel电话.Location = New System.Drawing.Point(55, 190)
        Me.UltraLabel电话.Name = "UltraLabel电话"
        Me.UltraLabel电话.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel电话.TabIndex = 27
        Me.UltraLabel电话.Text = "电话:"
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel机器码.Appearance = Appearance1
        Me.UltraLabel机器码.AutoSize = True
        Me.UltraLabel机器码.Location = New System.Drawing.Point(42, 161)
        Me.UltraLabel机器码.Name = "UltraLabel机器码"
        Me.UltraLabel机器码.Size = New System.Drawing.Size(48, 16)
        Me.UltraLabel机器码.TabIndex = 28
        Me.UltraLabel机器码.Text = "机器码:"
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel用户名.Appearance = Appearance2
        Me.UltraLabel用户名.AutoSize = True
        Me.UltraLabel用户名.Location = New System.Drawing.Point(42, 132)
        Me.UltraLabel用户名.Name = "UltraLabel用户名"
        Me.UltraLabel用户名.Size = New System.Drawing.Size(48, 16)
        Me.UltraLabel用户名.TabIndex = 29
        Me.UltraLabel用户名.Text = "用户名:"
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel身份证号.Appearance = Appearance3
        Me.UltraLabel身份证号.AutoSize = True
        Me.UltraLabel身份证号.Location = New System.Drawing.Point(30, 103)
        Me.UltraLabel身份证号.Name = "UltraLabel身份证号"
        Me.UltraLabel身份证号.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel身份证号.TabIndex = 24
        Me.UltraLabel身份证号.Text = "身份证号:"
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel性别.Appearance = Appearance15
        Me.UltraLabel性别.AutoSize = True
        Me.UltraLabel性别.Location = New System.Drawing.Point(55, 74)
        Me.UltraLabel性别.Name = "UltraLabel性别"
        Me.UltraLabel性别.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel性别.TabIndex = 25
        Me.UltraLabel性别.Text = "性别:"
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel姓名.Appearance = Appearance16
        Me.UltraLabel姓名.AutoSize = True
        Me.UltraLabel姓名.Location = New System.Drawing.Point(55, 45)
        Me.UltraLabel姓名.Name = "UltraLabel姓名"
        Me.UltraLabel姓名.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel姓名.TabIndex = 26
        Me.UltraLabel姓名.Text = "姓名:"
        Appearance47.TextHAlignAsString = "Right"
        Appearance47.TextVAlignAsString = "Middle"
        Me.UltraLabel校名.Appearance = Appearance47
        Me.UltraLabel校名.AutoSize = True
        Me.UltraLabel校名.Location = New System.Drawing.Point(55, 18)
        Me.UltraLabel校名.Name = "UltraLabel校名"
        Me.UltraLabel校名.Size = New System.Drawing.Size(35, 16)
        Me.UltraLabel校名.TabIndex = 21
        Me.UltraLabel校名.Text = "校名:"
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.UltraLabel1)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.UltraGrid购买模块)
        Me.SplitContainer5.Size = New System.Drawing.Size(726, 333)
        Me.SplitContainer5.SplitterDistance = 92
        Me.SplitContainer5.TabIndex = 0
        Appearance18.TextHAlignAsString = "Left"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance18
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(13, 3)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel1.TabIndex = 23
        Me.UltraLabel1.Text = "购买模块:"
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
        Me.UltraGrid购买模块.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid购买模块.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid购买模块.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid购买模块.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid购买模块.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid购买模块.Location = New System.Drawing.Point(0, 0)
        Me.UltraGrid购买模块.Name = "UltraGrid购买模块"
        Me.UltraGrid购买模块.Size = New System.Drawing.Size(630, 333)
        Me.UltraGrid购买模块.TabIndex = 26
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(732, 608)
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel10)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel9)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel8)
        Me.UltraGroupBox1.Controls.Add(Me.UltraOptionSet知识点管理)
        Me.UltraGroupBox1.Controls.Add(Me.UltraOptionSet自动更新)
        Me.UltraGroupBox1.Controls.Add(Me.UltraCheckEditor购买模块管理)
        Me.UltraGroupBox1.Controls.Add(Me.UltraOptionSet管理员管理)
        Me.UltraGroupBox1.Controls.Add(Me.UltraCheckEditor试题管理)
        Me.UltraGroupBox1.Controls.Add(Me.UltraCheckEditor类别管理)
        Me.UltraGroupBox1.Controls.Add(Me.UltraCheckEditor超级管理员)
        Me.UltraGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(732, 608)
        Me.UltraGroupBox1.TabIndex = 0
        '
        'UltraLabel10
        '
        Me.UltraLabel10.Location = New System.Drawing.Point(398, 235)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel10.TabIndex = 13
        Me.UltraLabel10.Text = "知识点管理"
        '
        'UltraLabel9
        '
        Me.UltraLabel9.Location = New System.Drawing.Point(235, 235)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel9.TabIndex = 13
        Me.UltraLabel9.Text = "注册用户"
        '
        'UltraLabel8
        '
        Me.UltraLabel8.Location = New System.Drawing.Point(84, 235)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel8.TabIndex = 13
        Me.UltraLabel8.Text = "系统更新"
        '
        'UltraOptionSet知识点管理
        '
        ValueListItem5.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem5.DataValue = "0"
        ValueListItem5.DisplayText = "无权限"
        ValueListItem6.DataValue = "1"
        ValueListItem6.DisplayText = "超级管理员"
        ValueListItem7.DataValue = "2"
        ValueListItem7.DisplayText = "年级管理员"
        ValueListItem8.DataValue = "3"
        ValueListItem8.DisplayText = "科目管理员"
        ValueListItem9.DataValue = "4"
        ValueListItem9.DisplayText = "教材版本管理员"
        ValueListItem10.DataValue = "5"
        ValueListItem10.DisplayText = "知料试题试卷管理员"
        Me.UltraOptionSet知识点管理.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10})
        Me.UltraOptionSet知识点管理.Location = New System.Drawing.Point(398, 264)
        Me.UltraOptionSet知识点管理.Name = "UltraOptionSet知识点管理"
        Me.UltraOptionSet知识点管理.Size = New System.Drawing.Size(146, 165)
        Me.UltraOptionSet知识点管理.TabIndex = 12
        '
        'UltraOptionSet自动更新
        '
        ValueListItem22.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem22.DataValue = "0"
        ValueListItem22.DisplayText = "手动更新"
        ValueListItem23.DataValue = "1"
        ValueListItem23.DisplayText = "10分钟更新一次"
        ValueListItem24.DataValue = "2"
        ValueListItem24.DisplayText = "20分钟更新一次"
        ValueListItem25.DataValue = "3"
        ValueListItem25.DisplayText = "30分钟更新一次"
        ValueListItem26.DataValue = "4"
        ValueListItem26.DisplayText = "40分钟更新一次"
        ValueListItem27.DataValue = "5"
        ValueListItem27.DisplayText = "50分钟更新一次"
        ValueListItem28.DataValue = "6"
        ValueListItem28.DisplayText = "60分钟更新一次"
        ValueListItem11.DataValue = "7"
        ValueListItem11.DisplayText = "70分钟更新一次"
        ValueListItem12.DataValue = "8"
        ValueListItem12.DisplayText = "80分钟更新一次"
        ValueListItem13.DataValue = "9"
        ValueListItem13.DisplayText = "90分钟更新一次"
        Me.UltraOptionSet自动更新.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem22, ValueListItem23, ValueListItem24, ValueListItem25, ValueListItem26, ValueListItem27, ValueListItem28, ValueListItem11, ValueListItem12, ValueListItem13})
        Me.UltraOptionSet自动更新.Location = New System.Drawing.Point(84, 264)
        Me.UltraOptionSet自动更新.Name = "UltraOptionSet自动更新"
        Me.UltraOptionSet自动更新.Size = New System.Drawing.Size(137, 165)
        Me.UltraOptionSet自动更新.TabIndex = 11
        '
        'UltraCheckEditor购买模块管理
        '
        Me.UltraCheckEditor购买模块管理.Location = New System.Drawing.Point(84, 139)
        Me.UltraCheckEditor购买模块管理.Name = "UltraCheckEditor购买模块管理"
        Me.UltraCheckEditor购买模块管理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor购买模块管理.TabIndex = 10
        Me.UltraCheckEditor购买模块管理.Text = "购买模块管理"
        '
        'UltraOptionSet管理员管理
        '
        ValueListItem29.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem29.DataValue = "0"
        ValueListItem29.DisplayText = "学生"
        ValueListItem30.DataValue = "1"
        ValueListItem30.DisplayText = "录入管理员"
        ValueListItem31.DataValue = "2"
        ValueListItem31.DisplayText = "省份管理员"
        ValueListItem32.DataValue = "3"
        ValueListItem32.DisplayText = "市级管理员"
        ValueListItem33.DataValue = "4"
        ValueListItem33.DisplayText = "城区县份管理员"
        ValueListItem34.DataValue = "5"
        ValueListItem34.DisplayText = "学校管理员"
        ValueListItem4.DataValue = "6"
        ValueListItem4.DisplayText = "老师"
        Me.UltraOptionSet管理员管理.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem29, ValueListItem30, ValueListItem31, ValueListItem32, ValueListItem33, ValueListItem34, ValueListItem4})
        Me.UltraOptionSet管理员管理.Location = New System.Drawing.Point(235, 264)
        Me.UltraOptionSet管理员管理.Name = "UltraOptionSet管理员管理"
        Me.UltraOptionSet管理员管理.Size = New System.Drawing.Size(135, 165)
        Me.UltraOptionSet管理员管理.TabIndex = 9
        '
        'UltraCheckEditor试题管理
        '
        Me.UltraCheckEditor试题管理.Location = New System.Drawing.Point(84, 100)
        Me.UltraCheckEditor试题管理.Name = "UltraCheckEditor试题管理"
        Me.UltraCheckEditor试题管理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor试题管理.TabIndex = 3
        Me.UltraCheckEditor试题管理.Text = "试题管理"
        '
        'UltraCheckEditor类别管理
        '
        Me.UltraCheckEditor类别管理.Location = New System.Drawing.Point(84, 63)
        Me.UltraCheckEditor类别管理.Name = "UltraCheckEditor类别管理"
        Me.UltraCheckEditor类别管理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor类别管理.TabIndex = 2
        Me.UltraCheckEditor类别管理.Text = "类别管理"
        '
        'UltraCheckEditor超级管理员
        '
        Me.UltraCheckEditor超级管理员.Location = New System.Drawing.Point(84, 26)
        Me.UltraCheckEditor超级管理员.Name = "UltraCheckEditor超级管理员"
        Me.UltraCheckEditor超级管理员.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor超级管理员.TabIndex = 0
        Me.UltraCheckEditor超级管理员.Text = "超级管理员"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.UltraTabControl2)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(732, 608)
        '
        'UltraTabControl2
        '
        Me.UltraTabControl2.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl5)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl2.Name = "UltraTabControl2"
        Me.UltraTabControl2.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.UltraTabControl2.Size = New System.Drawing.Size(732, 608)
        Me.UltraTabControl2.TabIndex = 0
        Me.UltraTabControl2.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.LeftTop
        UltraTab2.Key = "小学权限"
        UltraTab2.TabPage = Me.UltraTabPageControl4
        UltraTab2.Text = "小学权限"
        UltraTab3.Key = "初中权限"
        UltraTab3.TabPage = Me.UltraTabPageControl5
        UltraTab3.Text = "初中权限"
        UltraTab4.Key = "高中权限"
        UltraTab4.TabPage = Me.UltraTabPageControl6
        UltraTab4.Text = "高中权限"
        Me.UltraTabControl2.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2, UltraTab3, UltraTab4})
        Me.UltraTabControl2.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.VerticalLeftFacing
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(666, 604)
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
        Me.SplitContainer1.Size = New System.Drawing.Size(984, 762)
        Me.SplitContainer1.SplitterDistance = 224
        Me.SplitContainer1.TabIndex = 0
        '
        'UltraTilePanel2
        '
        Me.UltraTilePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel2.Name = "UltraTilePanel2"
        Me.UltraTilePanel2.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel2.Size = New System.Drawing.Size(224, 762)
        Me.UltraTilePanel2.TabIndex = 0
        Me.UltraTilePanel2.Tiles.Add(Me.UltraTile1)
        Me.UltraTile1.Caption = "用户"
        Me.UltraTile1.Control = Me.SplitContainer2
        Me.UltraTile1.Controls.Add(Me.SplitContainer2)
        Me.UltraTile1.Name = "UltraTile1"
        Me.UltraTile1.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 18)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.UltraGroupBox3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.UltraGrid用户信息)
        Me.SplitContainer2.Size = New System.Drawing.Size(204, 724)
        Me.SplitContainer2.SplitterDistance = 128
        Me.SplitContainer2.TabIndex = 0
        '
        'UltraGroupBox3
        '
        Me.UltraGroupBox3.Controls.Add(Me.UltraComboEditor条件)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel3)
        Me.UltraGroupBox3.Controls.Add(Me.UltraButton查询)
        Me.UltraGroupBox3.Controls.Add(Me.UltraTextEditor关键字)
        Me.UltraGroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        Me.UltraGroupBox3.Size = New System.Drawing.Size(204, 128)
        Me.UltraGroupBox3.TabIndex = 28
        '
        'UltraComboEditor条件
        '
        Me.UltraComboEditor条件.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ValueListItem14.DataValue = "用户名"
        ValueListItem14.DisplayText = "用户名"
        ValueListItem1.DataValue = "姓名"
        ValueListItem1.DisplayText = "姓名"
        Me.UltraComboEditor条件.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem14, ValueListItem1})
        Me.UltraComboEditor条件.Location = New System.Drawing.Point(63, 48)
        Me.UltraComboEditor条件.Name = "UltraComboEditor条件"
        Me.UltraComboEditor条件.Size = New System.Drawing.Size(121, 21)
        Me.UltraComboEditor条件.TabIndex = 4
        Me.UltraComboEditor条件.Text = "用户名"
        '
        'UltraLabel2
        '
        Appearance44.TextHAlignAsString = "Right"
        Appearance44.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance44
        Me.UltraLabel2.Location = New System.Drawing.Point(6, 19)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(54, 23)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "关键字:"
        '
        'UltraLabel3
        '
        Appearance45.TextHAlignAsString = "Right"
        Appearance45.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance45
        Me.UltraLabel3.Location = New System.Drawing.Point(6, 46)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(54, 23)
        Me.UltraLabel3.TabIndex = 3
        Me.UltraLabel3.Text = "条件:"
        '
        'UltraButton查询
        '
        Me.UltraButton查询.Location = New System.Drawing.Point(62, 75)
        Me.UltraButton查询.Name = "UltraButton查询"
        Me.UltraButton查询.Size = New System.Drawing.Size(122, 38)
        Me.UltraButton查询.TabIndex = 0
        Me.UltraButton查询.Text = "查询"
        '
        'UltraTextEditor关键字
        '
        Me.UltraTextEditor关键字.Location = New System.Drawing.Point(62, 19)
        Me.UltraTextEditor关键字.Name = "UltraTextEditor关键字"
        Me.UltraTextEditor关键字.Size = New System.Drawing.Size(122, 21)
        Me.UltraTextEditor关键字.TabIndex = 1
        '
        'UltraGrid用户信息
        '
        Me.UltraGrid用户信息.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid用户信息.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid用户信息.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.UltraGrid用户信息.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid用户信息.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.UltraGrid用户信息.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid用户信息.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid用户信息.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraGrid用户信息.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraGrid用户信息.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid用户信息.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid用户信息.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraGrid用户信息.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraGrid用户信息.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGrid用户信息.Location = New System.Drawing.Point(0, 0)
        Me.UltraGrid用户信息.Name = "UltraGrid用户信息"
        Me.UltraGrid用户信息.Size = New System.Drawing.Size(204, 592)
        Me.UltraGrid用户信息.TabIndex = 28
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(756, 762)
        Me.UltraTilePanel1.TabIndex = 0
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile2)
        Me.UltraTile2.Caption = "权限管理"
        Me.UltraTile2.Control = Me.SplitContainer3
        Me.UltraTile2.Controls.Add(Me.SplitContainer3)
        Me.UltraTile2.Name = "UltraTile2"
        Me.UltraTile2.PositionInNormalMode = New System.Drawing.Point(0, 0)
        Me.UltraTile2.TabIndex = 0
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
        Me.SplitContainer3.Panel1.Controls.Add(Me.UltraTabControl1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.UltraButton解锁)
        Me.SplitContainer3.Panel2.Controls.Add(Me.UltraButton退出)
        Me.SplitContainer3.Panel2.Controls.Add(Me.UltraButton保存)
        Me.SplitContainer3.Size = New System.Drawing.Size(736, 724)
        Me.SplitContainer3.SplitterDistance = 634
        Me.SplitContainer3.TabIndex = 0
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(736, 634)
        Me.UltraTabControl1.TabIndex = 1
    End Sub

End Class
