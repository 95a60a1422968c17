Partial Class 权限管理
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'UltraCheckEditor三年级语文
        '
        Me.UltraCheckEditor三年级语文.Name = "UltraCheckEditor三年级语文"
        Me.UltraCheckEditor三年级语文.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor三年级语文.TabIndex = 10
        Me.UltraCheckEditor三年级语文.Text = "三年级语文"
        '
        'UltraCheckEditor四年级物理
        '
        Me.UltraCheckEditor四年级物理.Location = New System.Drawing.Point(27, 176)
        Me.UltraCheckEditor四年级物理.Name = "UltraCheckEditor四年级物理"
        Me.UltraCheckEditor四年级物理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor四年级物理.TabIndex = 9
        Me.UltraCheckEditor四年级物理.Text = "四年级物理"
        '
        'UltraCheckEditor二年级英语
        '
        Me.UltraCheckEditor二年级英语.Location = New System.Drawing.Point(197, 72)
        Me.UltraCheckEditor二年级英语.Name = "UltraCheckEditor二年级英语"
        Me.UltraCheckEditor二年级英语.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor二年级英语.TabIndex = 8
        Me.UltraCheckEditor二年级英语.Text = "二年级英语"
        '
        'UltraCheckEditor四年级数学
        '
        Me.UltraCheckEditor四年级数学.Location = New System.Drawing.Point(27, 151)
        Me.UltraCheckEditor四年级数学.Name = "UltraCheckEditor四年级数学"
        Me.UltraCheckEditor四年级数学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor四年级数学.TabIndex = 7
        Me.UltraCheckEditor四年级数学.Text = "四年级数学"
        '
        'UltraCheckEditor二年级数学
        '
        Me.UltraCheckEditor二年级数学.Location = New System.Drawing.Point(197, 47)
        Me.UltraCheckEditor二年级数学.Name = "UltraCheckEditor二年级数学"
        Me.UltraCheckEditor二年级数学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor二年级数学.TabIndex = 6
        Me.UltraCheckEditor二年级数学.Text = "二年级数学"
        '
        'UltraCheckEditor四年级语文
        '
        Me.UltraCheckEditor四年级语文.Location = New System.Drawing.Point(27, 126)
        Me.UltraCheckEditor四年级语文.Name = "UltraCheckEditor四年级语文"
        Me.UltraCheckEditor四年级语文.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor四年级语文.TabIndex = 5
        Me.UltraCheckEditor四年级语文.Text = "四年级语文"
        '
        'UltraCheckEditor二年级语文
        '
        Me.UltraCheckEditor二年级语文.Location = New System.Drawing.Point(197, 22)
        Me.UltraCheckEditor二年级语文.Name = "UltraCheckEditor二年级语文"
        Me.UltraCheckEditor二年级语文.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor二年级语文.TabIndex = 4
        Me.UltraCheckEditor二年级语文.Text = "二年级语文"
        '
        'UltraCheckEditor三年级数学
        '
        Me.UltraCheckEditor三年级数学.Location = New System.Drawing.Point(367, 47)
        Me.UltraCheckEditor三年级数学.Name = "UltraCheckEditor三年级数学"
        Me.UltraCheckEditor三年级数学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor三年级数学.TabIndex = 3
        Me.UltraCheckEditor三年级数学.Text = "三年级数学 "
        '
        'UltraCheckEditor一年级英语
        '
        Me.UltraCheckEditor一年级英语.Location = New System.Drawing.Point(27, 72)
        Me.UltraCheckEditor一年级英语.Name = "UltraCheckEditor一年级英语"
        Me.UltraCheckEditor一年级英语.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor一年级英语.TabIndex = 2
        Me.UltraCheckEditor一年级英语.Text = "一年级英语"
        '
        'UltraCheckEditor一年级数学
        '
        Me.UltraCheckEditor一年级数学.Location = New System.Drawing.Point(27, 47)
        Me.UltraCheckEditor一年级数学.Name = "UltraCheckEditor一年级数学"
        Me.UltraCheckEditor一年级数学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor一年级数学.TabIndex = 1
        Me.UltraCheckEditor一年级数学.Text = "一年级数学"
        '
        'UltraCheckEditor一年级语文
        '
        Me.UltraCheckEditor一年级语文.Location = New System.Drawing.Point(27, 22)
        Me.UltraCheckEditor一年级语文.Name = "UltraCheckEditor一年级语文"
        Me.UltraCheckEditor一年级语文.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor一年级语文.TabIndex = 0
        Me.UltraCheckEditor一年级语文.Text = "一年级语文"
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.UltraGroupBox5)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(666, 604)
        '
        'UltraGroupBox5
        '
        Me.UltraGroupBox5.Controls.Add(Me.UltraGroupBox中考试卷)
        Me.UltraGroupBox5.Controls.Add(Me.UltraGroupBox中考测试)
        Me.UltraGroupBox5.Controls.Add(Me.UltraGroupBox中考复习)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor中考试卷数据更新)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor中考测试数据更新)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor中考复习数据更新)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor九年级数据更新)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor八年级数据更新)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor七年级数据更新)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor九年级地理)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor九年级历史)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor九年级政治)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor九年级生物)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor九年级英语)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor九年级物理)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor九年级数学)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor九年级语文)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor九年级化学)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor八年级地理)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor八年级历史)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor八年级政治)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor八年级生物)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor八年级英语)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor八年级物理)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor八年级数学)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor八年级语文)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor八年级化学)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor七年级地理)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor七年级历史)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor七年级政治)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor七年级生物)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor七年级英语)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor七年级物理)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor七年级数学)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor七年级语文)
        Me.UltraGroupBox5.Controls.Add(Me.UltraCheckEditor七年级化学)
        Me.UltraGroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox5.Location = New System.Drawing.Point(0, 0)
        Me.UltraGroupBox5.Name = "UltraGroupBox5"
        Me.UltraGroupBox5.Size = New System.Drawing.Size(666, 604)
        Me.UltraGroupBox5.TabIndex = 0
        '
        'UltraGroupBox中考试卷
        '
        Me.UltraGroupBox中考试卷.Controls.Add(Me.UltraCheckEditor中考试卷语文)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.UltraCheckEditor中考试卷化学)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.UltraCheckEditor中考试卷数学)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.UltraCheckEditor中考试卷物理)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.UltraCheckEditor中考试卷英语)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.UltraCheckEditor中考试卷生物)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.UltraCheckEditor中考试卷政治)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.UltraCheckEditor中考试卷地理)
        Me.UltraGroupBox中考试卷.Controls.Add(Me.UltraCheckEditor中考试卷历史)
        Me.UltraGroupBox中考试卷.Location = New System.Drawing.Point(367, 250)
        Me.UltraGroupBox中考试卷.Name = "UltraGroupBox中考试卷"
        Me.UltraGroupBox中考试卷.Size = New System.Drawing.Size(140, 249)
        Me.UltraGroupBox中考试卷.TabIndex = 86
        Me.UltraGroupBox中考试卷.Text = "中考试卷"
        '
        'UltraCheckEditor中考试卷语文
        '
        Me.UltraCheckEditor中考试卷语文.Location = New System.Drawing.Point(10, 19)
        Me.UltraCheckEditor中考试卷语文.Name = "UltraCheckEditor中考试卷语文"
        Me.UltraCheckEditor中考试卷语文.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考试卷语文.TabIndex = 69
        Me.UltraCheckEditor中考试卷语文.Text = "中考语文"
        '
        'UltraCheckEditor中考试卷化学
        '
        Me.UltraCheckEditor中考试卷化学.Location = New System.Drawing.Point(10, 94)
        Me.UltraCheckEditor中考试卷化学.Name = "UltraCheckEditor中考试卷化学"
        Me.UltraCheckEditor中考试卷化学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考试卷化学.TabIndex = 68
        Me.UltraCheckEditor中考试卷化学.Text = "中考化学 "
        '
        'UltraCheckEditor中考试卷数学
        '
        Me.UltraCheckEditor中考试卷数学.Location = New System.Drawing.Point(10, 44)
        Me.UltraCheckEditor中考试卷数学.Name = "UltraCheckEditor中考试卷数学"
        Me.UltraCheckEditor中考试卷数学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考试卷数学.TabIndex = 70
        Me.UltraCheckEditor中考试卷数学.Text = "中考数学"
        '
        'UltraCheckEditor中考试卷物理
        '
        Me.UltraCheckEditor中考试卷物理.Location = New System.Drawing.Point(10, 69)
        Me.UltraCheckEditor中考试卷物理.Name = "UltraCheckEditor中考试卷物理"
        Me.UltraCheckEditor中考试卷物理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考试卷物理.TabIndex = 71
        Me.UltraCheckEditor中考试卷物理.Text = "中考物理"
        '
        'UltraCheckEditor中考试卷英语
        '
        Me.UltraCheckEditor中考试卷英语.Location = New System.Drawing.Point(10, 120)
        Me.UltraCheckEditor中考试卷英语.Name = "UltraCheckEditor中考试卷英语"
        Me.UltraCheckEditor中考试卷英语.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考试卷英语.TabIndex = 72
        Me.UltraCheckEditor中考试卷英语.Text = "中考英语"
        '
        'UltraCheckEditor中考试卷生物
        '
        Me.UltraCheckEditor中考试卷生物.Location = New System.Drawing.Point(10, 221)
        Me.UltraCheckEditor中考试卷生物.Name = "UltraCheckEditor中考试卷生物"
        Me.UltraCheckEditor中考试卷生物.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考试卷生物.TabIndex = 73
        Me.UltraCheckEditor中考试卷生物.Text = "中考生物"
        '
        'UltraCheckEditor中考试卷政治
        '
        Me.UltraCheckEditor中考试卷政治.Location = New System.Drawing.Point(10, 146)
        Me.UltraCheckEditor中考试卷政治.Name = "UltraCheckEditor中考试卷政治"
        Me.UltraCheckEditor中考试卷政治.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考试卷政治.TabIndex = 74
        Me.UltraCheckEditor中考试卷政治.Text = "中考政治"
        '
        'UltraCheckEditor中考试卷地理
        '
        Me.UltraCheckEditor中考试卷地理.Location = New System.Drawing.Point(10, 196)
        Me.UltraCheckEditor中考试卷地理.Name = "UltraCheckEditor中考试卷地理"
        Me.UltraCheckEditor中考试卷地理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考试卷地理.TabIndex = 76
        Me.UltraCheckEditor中考试卷地理.Text = "中考地理"
        '
        'UltraCheckEditor中考试卷历史
        '
        Me.UltraCheckEditor中考试卷历史.Location = New System.Drawing.Point(10, 171)
        Me.UltraCheckEditor中考试卷历史.Name = "UltraCheckEditor中考试卷历史"
        Me.UltraCheckEditor中考试卷历史.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考试卷历史.TabIndex = 75
        Me.UltraCheckEditor中考试卷历史.Text = "中考历史"
        '
        'UltraGroupBox中考测试
        '
        Me.UltraGroupBox中考测试.Controls.Add(Me.UltraCheckEditor中考测试语文)
        Me.UltraGroupBox中考测试.Controls.Add(Me.UltraCheckEditor中考测试化学)
        Me.UltraGroupBox中考测试.Controls.Add(Me.UltraCheckEditor中考测试数学)
        Me.UltraGroupBox中考测试.Controls.Add(Me.UltraCheckEditor中考测试物理)
        Me.UltraGroupBox中考测试.Controls.Add(Me.UltraCheckEditor中考测试英语)
        Me.UltraGroupBox中考测试.Controls.Add(Me.UltraCheckEditor中考测试生物)
        Me.UltraGroupBox中考测试.Controls.Add(Me.UltraCheckEditor中考测试政治)
        Me.UltraGroupBox中考测试.Controls.Add(Me.UltraCheckEditor中考测试地理)
        Me.UltraGroupBox中考测试.Controls.Add(Me.UltraCheckEditor中考测试历史)
        Me.UltraGroupBox中考测试.Location = New System.Drawing.Point(200, 250)
        Me.UltraGroupBox中考测试.Name = "UltraGroupBox中考测试"
        Me.UltraGroupBox中考测试.Size = New System.Drawing.Size(140, 249)
        Me.UltraGroupBox中考测试.TabIndex = 85
        Me.UltraGroupBox中考测试.Text = "中考测试"
        '
        'UltraCheckEditor中考测试语文
        '
        Me.UltraCheckEditor中考测试语文.Location = New System.Drawing.Point(10, 19)
        Me.UltraCheckEditor中考测试语文.Name = "UltraCheckEditor中考测试语文"
        Me.UltraCheckEditor中考测试语文.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考测试语文.TabIndex = 69
        Me.UltraCheckEditor中考测试语文.Text = "中考语文"
        '
        'UltraCheckEditor中考测试化学
        '
        Me.UltraCheckEditor中考测试化学.Location = New System.Drawing.Point(10, 94)
        Me.UltraCheckEditor中考测试化学.Name = "UltraCheckEditor中考测试化学"
        Me.UltraCheckEditor中考测试化学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考测试化学.TabIndex = 68
        Me.UltraCheckEditor中考测试化学.Text = "中考化学 "
        '
        'UltraCheckEditor中考测试数学
        '
        Me.UltraCheckEditor中考测试数学.Location = New System.Drawing.Point(10, 44)
        Me.UltraCheckEditor中考测试数学.Name = "UltraCheckEditor中考测试数学"
        Me.UltraCheckEditor中考测试数学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考测试数学.TabIndex = 70
        Me.UltraCheckEditor中考测试数学.Text = "中考数学"
        '
        'UltraCheckEditor中考测试物理
        '
        Me.UltraCheckEditor中考测试物理.Location = New System.Drawing.Point(10, 69)
        Me.UltraCheckEditor中考测试物理.Name = "UltraCheckEditor中考测试物理"
        Me.UltraCheckEditor中考测试物理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考测试物理.TabIndex = 71
        Me.UltraCheckEditor中考测试物理.Text = "中考物理"
        '
        'UltraCheckEditor中考测试英语
        '
        Me.UltraCheckEditor中考测试英语.Location = New System.Drawing.Point(10, 120)
        Me.UltraCheckEditor中考测试英语.Name = "UltraCheckEditor中考测试英语"
        Me.UltraCheckEditor中考测试英语.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考测试英语.TabIndex = 72
        Me.UltraCheckEditor中考测试英语.Text = "中考英语"
        '
        'UltraCheckEditor中考测试生物
        '
        Me.UltraCheckEditor中考测试生物.Location = New System.Drawing.Point(10, 221)
        Me.UltraCheckEditor中考测试生物.Name = "UltraCheckEditor中考测试生物"
        Me.UltraCheckEditor中考测试生物.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考测试生物.TabIndex = 73
        Me.UltraCheckEditor中考测试生物.Text = "中考生物"
        '
        'UltraCheckEditor中考测试政治
        '
        Me.UltraCheckEditor中考测试政治.Location = New System.Drawing.Point(10, 146)
        Me.UltraCheckEditor中考测试政治.Name = "UltraCheckEditor中考测试政治"
        Me.UltraCheckEditor中考测试政治.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考测试政治.TabIndex = 74
        Me.UltraCheckEditor中考测试政治.Text = "中考政治"
        '
        'UltraCheckEditor中考测试地理
        '
        Me.UltraCheckEditor中考测试地理.Location = New System.Drawing.Point(10, 196)
        Me.UltraCheckEditor中考测试地理.Name = "UltraCheckEditor中考测试地理"
        Me.UltraCheckEditor中考测试地理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考测试地理.TabIndex = 76
        Me.UltraCheckEditor中考测试地理.Text = "中考地理"
        '
        'UltraCheckEditor中考测试历史
        '
        Me.UltraCheckEditor中考测试历史.Location = New System.Drawing.Point(10, 171)
        Me.UltraCheckEditor中考测试历史.Name = "UltraCheckEditor中考测试历史"
        Me.UltraCheckEditor中考测试历史.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考测试历史.TabIndex = 75
        Me.UltraCheckEditor中考测试历史.Text = "中考历史"
        '
        'UltraGroupBox中考复习
        '
        Me.UltraGroupBox中考复习.Controls.Add(Me.UltraCheckEditor中考复习语文)
        Me.UltraGroupBox中考复习.Controls.Add(Me.UltraCheckEditor中考复习化学)
        Me.UltraGroupBox中考复习.Controls.Add(Me.UltraCheckEditor中考复习数学)
        Me.UltraGroupBox中考复习.Controls.Add(Me.UltraCheckEditor中考复习物理)
        Me.UltraGroupBox中考复习.Controls.Add(Me.UltraCheckEditor中考复习英语)
        Me.UltraGroupBox中考复习.Controls.Add(Me.UltraCheckEditor中考复习生物)
        Me.UltraGroupBox中考复习.Controls.Add(Me.UltraCheckEditor中考复习政治)
        Me.UltraGroupBox中考复习.Controls.Add(Me.UltraCheckEditor中考复习地理)
        Me.UltraGroupBox中考复习.Controls.Add(Me.UltraCheckEditor中考复习历史)
        Me.UltraGroupBox中考复习.Location = New System.Drawing.Point(27, 250)
        Me.UltraGroupBox中考复习.Name = "UltraGroupBox中考复习"
        Me.UltraGroupBox中考复习.Size = New System.Drawing.Size(140, 249)
        Me.UltraGroupBox中考复习.TabIndex = 83
        Me.UltraGroupBox中考复习.Text = "中考复习"
        '
        'UltraCheckEditor中考复习语文
        '
        Me.UltraCheckEditor中考复习语文.Location = New System.Drawing.Point(10, 19)
        Me.UltraCheckEditor中考复习语文.Name = "UltraCheckEditor中考复习语文"
        Me.UltraCheckEditor中考复习语文.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考复习语文.TabIndex = 69
        Me.UltraCheckEditor中考复习语文.Text = "中考语文"
        '
        'UltraCheckEditor中考复习化学
        '
        Me.UltraCheckEditor中考复习化学.Location = New System.Drawing.Point(10, 94)
        Me.UltraCheckEditor中考复习化学.Name = "UltraCheckEditor中考复习化学"
        Me.UltraCheckEditor中考复习化学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考复习化学.TabIndex = 68
        Me.UltraCheckEditor中考复习化学.Text = "中考化学 "
        '
        'UltraCheckEditor中考复习数学
        '
        Me.UltraCheckEditor中考复习数学.Location = New System.Drawing.Point(10, 44)
        Me.UltraCheckEditor中考复习数学.Name = "UltraCheckEditor中考复习数学"
        Me.UltraCheckEditor中考复习数学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考复习数学.TabIndex = 70
        Me.UltraCheckEditor中考复习数学.Text = "中考数学"
        '
        'UltraCheckEditor中考复习物理
        '
        Me.UltraCheckEditor中考复习物理.Location = New System.Drawing.Point(10, 69)
        Me.UltraCheckEditor中考复习物理.Name = "UltraCheckEditor中考复习物理"
        Me.UltraCheckEditor中考复习物理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考复习物理.TabIndex = 71
        Me.UltraCheckEditor中考复习物理.Text = "中考物理"
        '
        'UltraCheckEditor中考复习英语
        '
        Me.UltraCheckEditor中考复习英语.Location = New System.Drawing.Point(10, 120)
        Me.UltraCheckEditor中考复习英语.Name = "UltraCheckEditor中考复习英语"
        Me.UltraCheckEditor中考复习英语.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考复习英语.TabIndex = 72
        Me.UltraCheckEditor中考复习英语.Text = "中考英语"
        '
        'UltraCheckEditor中考复习生物
        '
        Me.UltraCheckEditor中考复习生物.Location = New System.Drawing.Point(10, 221)
        Me.UltraCheckEditor中考复习生物.Name = "UltraCheckEditor中考复习生物"
        Me.UltraCheckEditor中考复习生物.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考复习生物.TabIndex = 73
        Me.UltraCheckEditor中考复习生物.Text = "中考生物"
        '
        'UltraCheckEditor中考复习政治
        '
        Me.UltraCheckEditor中考复习政治.Location = New System.Drawing.Point(10, 146)
        Me.UltraCheckEditor中考复习政治.Name = "UltraCheckEditor中考复习政治"
        Me.UltraCheckEditor中考复习政治.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考复习政治.TabIndex = 74
        Me.UltraCheckEditor中考复习政治.Text = "中考政治"
        '
        'UltraCheckEditor中考复习地理
        '
        Me.UltraCheckEditor中考复习地理.Location = New System.Drawing.Point(10, 196)
        Me.UltraCheckEditor中考复习地理.Name = "UltraCheckEditor中考复习地理"
        Me.UltraCheckEditor中考复习地理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考复习地理.TabIndex = 76
        Me.UltraCheckEditor中考复习地理.Text = "中考地理"
        '
        'UltraCheckEditor中考复习历史
        '
        Me.UltraCheckEditor中考复习历史.Location = New System.Drawing.Point(10, 171)
        Me.UltraCheckEditor中考复习历史.Name = "UltraCheckEditor中考复习历史"
        Me.UltraCheckEditor中考复习历史.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor中考复习历史.TabIndex = 75
        Me.UltraCheckEditor中考复习历史.Text = "中考历史"
        '
        'UltraCheckEditor中考试卷数据更新
        '
        Me.UltraCheckEditor中考试卷数据更新.Location = New System.Drawing.Point(370, 542)
        Me.UltraCheckEditor中考试卷数据更新.Name = "UltraCheckEditor中考试卷数据更新"
        Me.UltraCheckEditor中考试卷数据更新.Size = New System.Drawing.Size(154, 20)
        Me.UltraCheckEditor中考试卷数据更新.TabIndex = 82
        Me.UltraCheckEditor中考试卷数据更新.Text = "中考试卷数据更新"
        '
        'UltraCheckEditor中考测试数据更新
        '
        Me.UltraCheckEditor中考测试数据更新.Location = New System.Drawing.Point(200, 542)
        Me.UltraCheckEditor中考测试数据更新.Name = "UltraCheckEditor中考测试数据更新"
        Me.UltraCheckEditor中考测试数据更新.Size = New System.Drawing.Size(154, 20)
        Me.UltraCheckEditor中考测试数据更新.TabIndex = 81
        Me.UltraCheckEditor中考测试数据更新.Text = "中考测试数据更新"
        '
        'UltraCheckEditor中考复习数据更新
        '
        Me.UltraCheckEditor中考复习数据更新.Location = New System.Drawing.Point(27, 542)
        Me.UltraCheckEditor中考复习数据更新.Name = "UltraCheckEditor中考复习数据更新"
        Me.UltraCheckEditor中考复习数据更新.Size = New System.Drawing.Size(154, 20)
        Me.UltraCheckEditor中考复习数据更新.TabIndex = 80
        Me.UltraCheckEditor中考复习数据更新.Text = "中考复习数据更新"
        '
        'UltraCheckEditor九年级数据更新
        '
        Me.UltraCheckEditor九年级数据更新.Location = New System.Drawing.Point(370, 516)
        Me.UltraCheckEditor九年级数据更新.Name = "UltraCheckEditor九年级数据更新"
        Me.UltraCheckEditor九年级数据更新.Size = New System.Drawing.Size(152, 20)
        Me.UltraCheckEditor九年级数据更新.TabIndex = 77
        Me.UltraCheckEditor九年级数据更新.Text = "九年级数据更新"
        '
        'UltraCheckEditor八年级数据更新
        '
        Me.UltraCheckEditor八年级数据更新.Location = New System.Drawing.Point(200, 516)
        Me.UltraCheckEditor八年级数据更新.Name = "UltraCheckEditor八年级数据更新"
        Me.UltraCheckEditor八年级数据更新.Size = New System.Drawing.Size(149, 20)
        Me.UltraCheckEditor八年级数据更新.TabIndex = 78
        Me.UltraCheckEditor八年级数据更新.Text = "八年级数据更新"
        '
        'UltraCheckEditor七年级数据更新
        '
        Me.UltraCheckEditor七年级数据更新.Location = New System.Drawing.Point(27, 516)
        Me.UltraCheckEditor七年级数据更新.Name = "UltraCheckEditor七年级数据更新"
        Me.UltraCheckEditor七年级数据更新.Size = New System.Drawing.Size(154, 20)
        Me.UltraCheckEditor七年级数据更新.TabIndex = 79
        Me.UltraCheckEditor七年级数据更新.Text = "七年级数据更新"
        '
        'UltraCheckEditor九年级地理
        '
        Me.UltraCheckEditor九年级地理.Location = New System.Drawing.Point(367, 202)
        Me.UltraCheckEditor九年级地理.Name = "UltraCheckEditor九年级地理"
        Me.UltraCheckEditor九年级地理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor九年级地理.TabIndex = 67
        Me.UltraCheckEditor九年级地理.Text = "九年级地理"
        '
        'UltraCheckEditor九年级历史
        '
        Me.UltraCheckEditor九年级历史.Location = New System.Drawing.Point(367, 177)
        Me.UltraCheckEditor九年级历史.Name = "UltraCheckEditor九年级历史"
        Me.UltraCheckEditor九年级历史.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor九年级历史.TabIndex = 66
        Me.UltraCheckEditor九年级历史.Text = "九年级历史"
        '
        'UltraCheckEditor九年级政治
        '
        Me.UltraCheckEditor九年级政治.Location = New System.Drawing.Point(367, 152)
        Me.UltraCheckEditor九年级政治.Name = "UltraCheckEditor九年级政治"
        Me.UltraCheckEditor九年级政治.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor九年级政治.TabIndex = 65
        Me.UltraCheckEditor九年级政治.Text = "九年级政治"
        '
        'UltraCheckEditor九年级生物
        '
        Me.UltraCheckEditor九年级生物.Location = New System.Drawing.Point(367, 227)
        Me.UltraCheckEditor九年级生物.Name = "UltraCheckEditor九年级生物"
        Me.UltraCheckEditor九年级生物.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor九年级生物.TabIndex = 64
        Me.UltraCheckEditor九年级生物.Text = "九年级生物"
        '
        'UltraCheckEditor九年级英语
        '
        Me.UltraCheckEditor九年级英语.Location = New System.Drawing.Point(367, 126)
        Me.UltraCheckEditor九年级英语.Name = "UltraCheckEditor九年级英语"
        Me.UltraCheckEditor九年级英语.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor九年级英语.TabIndex = 63
        Me.UltraCheckEditor九年级英语.Text = "九年级英语"
        '
        'UltraCheckEditor九年级物理
        '
        Me.UltraCheckEditor九年级物理.Location = New System.Drawing.Point(367, 75)
        Me.UltraCheckEditor九年级物理.Name = "UltraCheckEditor九年级物理"
        Me.UltraCheckEditor九年级物理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor九年级物理.TabIndex = 62
        Me.UltraCheckEditor九年级物理.Text = "九年级物理"
        '
        'UltraCheckEditor九年级数学
        '
        Me.UltraCheckEditor九年级数学.Location = New System.Drawing.Point(367, 50)
        Me.UltraCheckEditor九年级数学.Name = "UltraCheckEditor九年级数学"
        Me.UltraCheckEditor九年级数学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor九年级数学.TabIndex = 61
        Me.UltraCheckEditor九年级数学.Text = "九年级数学"
        '
        'UltraCheckEditor九年级语文
        '
        Me.UltraCheckEditor九年级语文.Location = New System.Drawing.Point(367, 25)
        Me.UltraCheckEditor九年级语文.Name = "UltraCheckEditor九年级语文"
        Me.UltraCheckEditor九年级语文.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor九年级语文.TabIndex = 60
        Me.UltraCheckEditor九年级语文.Text = "九年级语文"
        '
        'UltraCheckEditor九年级化学
        '
        Me.UltraCheckEditor九年级化学.Location = New System.Drawing.Point(367, 100)
        Me.UltraCheckEditor九年级化学.Name = "UltraCheckEditor九年级化学"
        Me.UltraCheckEditor九年级化学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor九年级化学.TabIndex = 59
        Me.UltraCheckEditor九年级化学.Text = "九年级化学"
        '
        'UltraCheckEditor八年级地理
        '
        Me.UltraCheckEditor八年级地理.Location = New System.Drawing.Point(197, 199)
        Me.UltraCheckEditor八年级地理.Name = "UltraCheckEditor八年级地理"
        Me.UltraCheckEditor八年级地理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor八年级地理.TabIndex = 58
        Me.UltraCheckEditor八年级地理.Text = "八年级地理"
        '
        'UltraCheckEditor八年级历史
        '
        Me.UltraCheckEditor八年级历史.Location = New System.Drawing.Point(197, 174)
        Me.UltraCheckEditor八年级历史.Name = "UltraCheckEditor八年级历史"
        Me.UltraCheckEditor八年级历史.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor八年级历史.TabIndex = 57
        Me.UltraCheckEditor八年级历史.Text = "八年级历史"
        '
        'UltraCheckEditor八年级政治
        '
        Me.UltraCheckEditor八年级政治.Location = New System.Drawing.Point(197, 149)
        Me.UltraCheckEditor八年级政治.Name = "UltraCheckEditor八年级政治"
        Me.UltraCheckEditor八年级政治.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor八年级政治.TabIndex = 56
        Me.UltraCheckEditor八年级政治.Text = "八年级政治"
        '
        'UltraCheckEditor八年级生物
        '
        Me.UltraCheckEditor八年级生物.Location = New System.Drawing.Point(197, 224)
        Me.UltraCheckEditor八年级生物.Name = "UltraCheckEditor八年级生物"
        Me.UltraCheckEditor八年级生物.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor八年级生物.TabIndex = 55
        Me.UltraCheckEditor八年级生物.Text = "八年级生物"
        '
        'UltraCheckEditor八年级英语
        '
        Me.UltraCheckEditor八年级英语.Location = New System.Drawing.Point(197, 123)
        Me.UltraCheckEditor八年级英语.Name = "UltraCheckEditor八年级英语"
        Me.UltraCheckEditor八年级英语.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor八年级英语.TabIndex = 54
        Me.UltraCheckEditor八年级英语.Text = "八年级英语"
        '
        'UltraCheckEditor八年级物理
        '
        Me.UltraCheckEditor八年级物理.Location = New System.Drawing.Point(197, 72)
        Me.UltraCheckEditor八年级物理.Name = "UltraCheckEditor八年级物理"
        Me.UltraCheckEditor八年级物理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor八年级物理.TabIndex = 53
        Me.UltraCheckEditor八年级物理.Text = "八年级物理"
        '
        'UltraCheckEditor八年级数学
        '
        Me.UltraCheckEditor八年级数学.Location = New System.Drawing.Point(197, 47)
        Me.UltraCheckEditor八年级数学.Name = "UltraCheckEditor八年级数学"
        Me.UltraCheckEditor八年级数学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor八年级数学.TabIndex = 52
        Me.UltraCheckEditor八年级数学.Text = "八年级数学"
        '
        'UltraCheckEditor八年级语文
        '
        Me.UltraCheckEditor八年级语文.Location = New System.Drawing.Point(197, 22)
        Me.UltraCheckEditor八年级语文.Name = "UltraCheckEditor八年级语文"
        Me.UltraCheckEditor八年级语文.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor八年级语文.TabIndex = 51
        Me.UltraCheckEditor八年级语文.Text = "八年级语文"
        '
        'UltraCheckEditor八年级化学
        '
        Me.UltraCheckEditor八年级化学.Location = New System.Drawing.Point(197, 97)
        Me.UltraCheckEditor八年级化学.Name = "UltraCheckEditor八年级化学"
        Me.UltraCheckEditor八年级化学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor八年级化学.TabIndex = 50
        Me.UltraCheckEditor八年级化学.Text = "八年级化学"
        '
        'UltraCheckEditor七年级地理
        '
        Me.UltraCheckEditor七年级地理.Location = New System.Drawing.Point(27, 199)
        Me.UltraCheckEditor七年级地理.Name = "UltraCheckEditor七年级地理"
        Me.UltraCheckEditor七年级地理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor七年级地理.TabIndex = 49
        Me.UltraCheckEditor七年级地理.Text = "七年级地理"
        '
        'UltraCheckEditor七年级历史
        '
        Me.UltraCheckEditor七年级历史.Location = New System.Drawing.Point(27, 174)
        Me.UltraCheckEditor七年级历史.Name = "UltraCheckEditor七年级历史"
        Me.UltraCheckEditor七年级历史.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor七年级历史.TabIndex = 48
        Me.UltraCheckEditor七年级历史.Text = "七年级历史"
        '
        'UltraCheckEditor七年级政治
        '
        Me.UltraCheckEditor七年级政治.Location = New System.Drawing.Point(27, 149)
        Me.UltraCheckEditor七年级政治.Name = "UltraCheckEditor七年级政治"
        Me.UltraCheckEditor七年级政治.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor七年级政治.TabIndex = 47
        Me.UltraCheckEditor七年级政治.Text = "七年级政治"
        '
        'UltraCheckEditor七年级生物
        '
        Me.UltraCheckEditor七年级生物.Location = New System.Drawing.Point(27, 224)
        Me.UltraCheckEditor七年级生物.Name = "UltraCheckEditor七年级生物"
        Me.UltraCheckEditor七年级生物.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor七年级生物.TabIndex = 46
        Me.UltraCheckEditor七年级生物.Text = "七年级生物"
        '
        'UltraCheckEditor七年级英语
        '
        Me.UltraCheckEditor七年级英语.Location = New System.Drawing.Point(27, 123)
        Me.UltraCheckEditor七年级英语.Name = "UltraCheckEditor七年级英语"
        Me.UltraCheckEditor七年级英语.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor七年级英语.TabIndex = 45
        Me.UltraCheckEditor七年级英语.Text = "七年级英语"
        '
        'UltraCheckEditor七年级物理
        '
        Me.UltraCheckEditor七年级物理.Location = New System.Drawing.Point(27, 72)
        Me.UltraCheckEditor七年级物理.Name = "UltraCheckEditor七年级物理"
        Me.UltraCheckEditor七年级物理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor七年级物理.TabIndex = 44
        Me.UltraCheckEditor七年级物理.Text = "七年级物理"
        '
        'UltraCheckEditor七年级数学
        '
        Me.UltraCheckEditor七年级数学.Location = New System.Drawing.Point(27, 47)
        Me.UltraCheckEditor七年级数学.Name = "UltraCheckEditor七年级数学"
        Me.UltraCheckEditor七年级数学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor七年级数学.TabIndex = 43
        Me.UltraCheckEditor七年级数学.Text = "七年级数学"
        '
        'UltraCheckEditor七年级语文
        '
        Me.UltraCheckEditor七年级语文.Location = New System.Drawing.Point(27, 22)
        Me.UltraCheckEditor七年级语文.Name = "UltraCheckEditor七年级语文"
        Me.UltraCheckEditor七年级语文.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor七年级语文.TabIndex = 42
        Me.UltraCheckEditor七年级语文.Text = "七年级语文"
        '
        'UltraCheckEditor七年级化学
        '
        Me.UltraCheckEditor七年级化学.Location = New System.Drawing.Point(27, 97)
        Me.UltraCheckEditor七年级化学.Name = "UltraCheckEditor七年级化学"
        Me.UltraCheckEditor七年级化学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor七年级化学.TabIndex = 41
        Me.UltraCheckEditor七年级化学.Text = "七年级化学"
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.UltraGroupBox7)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(666, 604)
        '
        'UltraGroupBox7
        '
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高考试卷数据更新)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高考测试数据更新)
        Me.UltraGroupBox7.Controls.Add(Me.UltraGroupBox高考试卷)
        Me.UltraGroupBox7.Controls.Add(Me.UltraGroupBox高考测试)
        Me.UltraGroupBox7.Controls.Add(Me.UltraGroupBox高考复习)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高考复习数据更新)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高三数据更新)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高二数据更新)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高一数据更新)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高三地理)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高三历史)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高三政治)
    End Sub

End Class
