Imports ExamSystem.Variables
Imports ExamSystem.DataUpdate
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors

Partial Public Class 权限管理
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'UltraGroupBox7
        '
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高三生物)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高三英语)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高三物理)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高三数学)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高三语文)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高三化学)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高二地理)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高二历史)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高二政治)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高二生物)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高二英语)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高二物理)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高二数学)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高二语文)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高二化学)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高一地理)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高一历史)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高一政治)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高一生物)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高一英语)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高一物理)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高一数学)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高一语文)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCheckEditor高一化学)
        Me.UltraGroupBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox7.Location = New System.Drawing.Point(0, 0)
        Me.UltraGroupBox7.Name = "UltraGroupBox7"
        Me.UltraGroupBox7.Size = New System.Drawing.Size(666, 604)
        Me.UltraGroupBox7.TabIndex = 1
        '
        'UltraCheckEditor高考试卷数据更新
        '
        Me.UltraCheckEditor高考试卷数据更新.Location = New System.Drawing.Point(370, 545)
        Me.UltraCheckEditor高考试卷数据更新.Name = "UltraCheckEditor高考试卷数据更新"
        Me.UltraCheckEditor高考试卷数据更新.Size = New System.Drawing.Size(153, 20)
        Me.UltraCheckEditor高考试卷数据更新.TabIndex = 90
        Me.UltraCheckEditor高考试卷数据更新.Text = "高考试卷数据更新"
        '
        'UltraCheckEditor高考测试数据更新
        '
        Me.UltraCheckEditor高考测试数据更新.Location = New System.Drawing.Point(200, 545)
        Me.UltraCheckEditor高考测试数据更新.Name = "UltraCheckEditor高考测试数据更新"
        Me.UltraCheckEditor高考测试数据更新.Size = New System.Drawing.Size(153, 20)
        Me.UltraCheckEditor高考测试数据更新.TabIndex = 89
        Me.UltraCheckEditor高考测试数据更新.Text = "高考测试数据更新"
        '
        'UltraGroupBox高考试卷
        '
        Me.UltraGroupBox高考试卷.Controls.Add(Me.UltraCheckEditor高考语文试卷)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.UltraCheckEditor高考化学试卷)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.UltraCheckEditor高考数学试卷)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.UltraCheckEditor高考物理试卷)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.UltraCheckEditor高考英语试卷)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.UltraCheckEditor高考地理试卷)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.UltraCheckEditor高考生物试卷)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.UltraCheckEditor高考历史试卷)
        Me.UltraGroupBox高考试卷.Controls.Add(Me.UltraCheckEditor高考政治试卷)
        Me.UltraGroupBox高考试卷.Location = New System.Drawing.Point(367, 265)
        Me.UltraGroupBox高考试卷.Name = "UltraGroupBox高考试卷"
        Me.UltraGroupBox高考试卷.Size = New System.Drawing.Size(153, 248)
        Me.UltraGroupBox高考试卷.TabIndex = 88
        Me.UltraGroupBox高考试卷.Text = "高考试卷"
        '
        'UltraCheckEditor高考语文试卷
        '
        Me.UltraCheckEditor高考语文试卷.Location = New System.Drawing.Point(6, 19)
        Me.UltraCheckEditor高考语文试卷.Name = "UltraCheckEditor高考语文试卷"
        Me.UltraCheckEditor高考语文试卷.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考语文试卷.TabIndex = 69
        Me.UltraCheckEditor高考语文试卷.Text = "高考语文"
        '
        'UltraCheckEditor高考化学试卷
        '
        Me.UltraCheckEditor高考化学试卷.Location = New System.Drawing.Point(6, 94)
        Me.UltraCheckEditor高考化学试卷.Name = "UltraCheckEditor高考化学试卷"
        Me.UltraCheckEditor高考化学试卷.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考化学试卷.TabIndex = 68
        Me.UltraCheckEditor高考化学试卷.Text = "高考化学"
        '
        'UltraCheckEditor高考数学试卷
        '
        Me.UltraCheckEditor高考数学试卷.Location = New System.Drawing.Point(6, 44)
        Me.UltraCheckEditor高考数学试卷.Name = "UltraCheckEditor高考数学试卷"
        Me.UltraCheckEditor高考数学试卷.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考数学试卷.TabIndex = 70
        Me.UltraCheckEditor高考数学试卷.Text = "高考数学"
        '
        'UltraCheckEditor高考物理试卷
        '
        Me.UltraCheckEditor高考物理试卷.Location = New System.Drawing.Point(6, 69)
        Me.UltraCheckEditor高考物理试卷.Name = "UltraCheckEditor高考物理试卷"
        Me.UltraCheckEditor高考物理试卷.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考物理试卷.TabIndex = 71
        Me.UltraCheckEditor高考物理试卷.Text = "高考物理"
        '
        'UltraCheckEditor高考英语试卷
        '
        Me.UltraCheckEditor高考英语试卷.Location = New System.Drawing.Point(6, 120)
        Me.UltraCheckEditor高考英语试卷.Name = "UltraCheckEditor高考英语试卷"
        Me.UltraCheckEditor高考英语试卷.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考英语试卷.TabIndex = 72
        Me.UltraCheckEditor高考英语试卷.Text = "高考英语"
        '
        'UltraCheckEditor高考地理试卷
        '
        Me.UltraCheckEditor高考地理试卷.Location = New System.Drawing.Point(6, 196)
        Me.UltraCheckEditor高考地理试卷.Name = "UltraCheckEditor高考地理试卷"
        Me.UltraCheckEditor高考地理试卷.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考地理试卷.TabIndex = 76
        Me.UltraCheckEditor高考地理试卷.Text = "高考地理"
        '
        'UltraCheckEditor高考生物试卷
        '
        Me.UltraCheckEditor高考生物试卷.Location = New System.Drawing.Point(6, 221)
        Me.UltraCheckEditor高考生物试卷.Name = "UltraCheckEditor高考生物试卷"
        Me.UltraCheckEditor高考生物试卷.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考生物试卷.TabIndex = 73
        Me.UltraCheckEditor高考生物试卷.Text = "高考生物"
        '
        'UltraCheckEditor高考历史试卷
        '
        Me.UltraCheckEditor高考历史试卷.Location = New System.Drawing.Point(6, 171)
        Me.UltraCheckEditor高考历史试卷.Name = "UltraCheckEditor高考历史试卷"
        Me.UltraCheckEditor高考历史试卷.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考历史试卷.TabIndex = 75
        Me.UltraCheckEditor高考历史试卷.Text = "高考历史"
        '
        'UltraCheckEditor高考政治试卷
        '
        Me.UltraCheckEditor高考政治试卷.Location = New System.Drawing.Point(6, 146)
        Me.UltraCheckEditor高考政治试卷.Name = "UltraCheckEditor高考政治试卷"
        Me.UltraCheckEditor高考政治试卷.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考政治试卷.TabIndex = 74
        Me.UltraCheckEditor高考政治试卷.Text = "高考政治"
        '
        'UltraGroupBox高考测试
        '
        Me.UltraGroupBox高考测试.Controls.Add(Me.UltraCheckEditor高考语文测试)
        Me.UltraGroupBox高考测试.Controls.Add(Me.UltraCheckEditor高考化学测试)
        Me.UltraGroupBox高考测试.Controls.Add(Me.UltraCheckEditor高考数学测试)
        Me.UltraGroupBox高考测试.Controls.Add(Me.UltraCheckEditor高考物理测试)
        Me.UltraGroupBox高考测试.Controls.Add(Me.UltraCheckEditor高考英语测试)
        Me.UltraGroupBox高考测试.Controls.Add(Me.UltraCheckEditor高考地理测试)
        Me.UltraGroupBox高考测试.Controls.Add(Me.UltraCheckEditor高考生物测试)
        Me.UltraGroupBox高考测试.Controls.Add(Me.UltraCheckEditor高考历史测试)
        Me.UltraGroupBox高考测试.Controls.Add(Me.UltraCheckEditor高考政治测试)
        Me.UltraGroupBox高考测试.Location = New System.Drawing.Point(197, 265)
        Me.UltraGroupBox高考测试.Name = "UltraGroupBox高考测试"
        Me.UltraGroupBox高考测试.Size = New System.Drawing.Size(153, 248)
        Me.UltraGroupBox高考测试.TabIndex = 87
        Me.UltraGroupBox高考测试.Text = "高考测试"
        '
        'UltraCheckEditor高考语文测试
        '
        Me.UltraCheckEditor高考语文测试.Location = New System.Drawing.Point(6, 19)
        Me.UltraCheckEditor高考语文测试.Name = "UltraCheckEditor高考语文测试"
        Me.UltraCheckEditor高考语文测试.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考语文测试.TabIndex = 69
        Me.UltraCheckEditor高考语文测试.Text = "高考语文"
        '
        'UltraCheckEditor高考化学测试
        '
        Me.UltraCheckEditor高考化学测试.Location = New System.Drawing.Point(6, 94)
        Me.UltraCheckEditor高考化学测试.Name = "UltraCheckEditor高考化学测试"
        Me.UltraCheckEditor高考化学测试.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考化学测试.TabIndex = 68
        Me.UltraCheckEditor高考化学测试.Text = "高考化学"
        '
        'UltraCheckEditor高考数学测试
        '
        Me.UltraCheckEditor高考数学测试.Location = New System.Drawing.Point(6, 44)
        Me.UltraCheckEditor高考数学测试.Name = "UltraCheckEditor高考数学测试"
        Me.UltraCheckEditor高考数学测试.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考数学测试.TabIndex = 70
        Me.UltraCheckEditor高考数学测试.Text = "高考数学"
        '
        'UltraCheckEditor高考物理测试
        '
        Me.UltraCheckEditor高考物理测试.Location = New System.Drawing.Point(6, 69)
        Me.UltraCheckEditor高考物理测试.Name = "UltraCheckEditor高考物理测试"
        Me.UltraCheckEditor高考物理测试.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考物理测试.TabIndex = 71
        Me.UltraCheckEditor高考物理测试.Text = "高考物理"
        '
        'UltraCheckEditor高考英语测试
        '
        Me.UltraCheckEditor高考英语测试.Location = New System.Drawing.Point(6, 120)
        Me.UltraCheckEditor高考英语测试.Name = "UltraCheckEditor高考英语测试"
        Me.UltraCheckEditor高考英语测试.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考英语测试.TabIndex = 72
        Me.UltraCheckEditor高考英语测试.Text = "高考英语"
        '
        'UltraCheckEditor高考地理测试
        '
        Me.UltraCheckEditor高考地理测试.Location = New System.Drawing.Point(6, 196)
        Me.UltraCheckEditor高考地理测试.Name = "UltraCheckEditor高考地理测试"
        Me.UltraCheckEditor高考地理测试.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考地理测试.TabIndex = 76
        Me.UltraCheckEditor高考地理测试.Text = "高考地理"
        '
        'UltraCheckEditor高考生物测试
        '
        Me.UltraCheckEditor高考生物测试.Location = New System.Drawing.Point(6, 221)
        Me.UltraCheckEditor高考生物测试.Name = "UltraCheckEditor高考生物测试"
        Me.UltraCheckEditor高考生物测试.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考生物测试.TabIndex = 73
        Me.UltraCheckEditor高考生物测试.Text = "高考生物"
        '
        'UltraCheckEditor高考历史测试
        '
        Me.UltraCheckEditor高考历史测试.Location = New System.Drawing.Point(6, 171)
        Me.UltraCheckEditor高考历史测试.Name = "UltraCheckEditor高考历史测试"
        Me.UltraCheckEditor高考历史测试.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考历史测试.TabIndex = 75
        Me.UltraCheckEditor高考历史测试.Text = "高考历史"
        '
        'UltraCheckEditor高考政治测试
        '
        Me.UltraCheckEditor高考政治测试.Location = New System.Drawing.Point(6, 146)
        Me.UltraCheckEditor高考政治测试.Name = "UltraCheckEditor高考政治测试"
        Me.UltraCheckEditor高考政治测试.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考政治测试.TabIndex = 74
        Me.UltraCheckEditor高考政治测试.Text = "高考政治"
        '
        'UltraGroupBox高考复习
        '
        Me.UltraGroupBox高考复习.Controls.Add(Me.UltraCheckEditor高考语文复习)
        Me.UltraGroupBox高考复习.Controls.Add(Me.UltraCheckEditor高考化学复习)
        Me.UltraGroupBox高考复习.Controls.Add(Me.UltraCheckEditor高考数学复习)
        Me.UltraGroupBox高考复习.Controls.Add(Me.UltraCheckEditor高考物理复习)
        Me.UltraGroupBox高考复习.Controls.Add(Me.UltraCheckEditor高考英语复习)
        Me.UltraGroupBox高考复习.Controls.Add(Me.UltraCheckEditor高考地理复习)
        Me.UltraGroupBox高考复习.Controls.Add(Me.UltraCheckEditor高考生物复习)
        Me.UltraGroupBox高考复习.Controls.Add(Me.UltraCheckEditor高考历史复习)
        Me.UltraGroupBox高考复习.Controls.Add(Me.UltraCheckEditor高考政治复习)
        Me.UltraGroupBox高考复习.Location = New System.Drawing.Point(27, 265)
        Me.UltraGroupBox高考复习.Name = "UltraGroupBox高考复习"
        Me.UltraGroupBox高考复习.Size = New System.Drawing.Size(153, 248)
        Me.UltraGroupBox高考复习.TabIndex = 85
        Me.UltraGroupBox高考复习.Text = "高考复习"
        '
        'UltraCheckEditor高考语文复习
        '
        Me.UltraCheckEditor高考语文复习.Location = New System.Drawing.Point(6, 19)
        Me.UltraCheckEditor高考语文复习.Name = "UltraCheckEditor高考语文复习"
        Me.UltraCheckEditor高考语文复习.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考语文复习.TabIndex = 69
        Me.UltraCheckEditor高考语文复习.Text = "高考语文"
        '
        'UltraCheckEditor高考化学复习
        '
        Me.UltraCheckEditor高考化学复习.Location = New System.Drawing.Point(6, 94)
        Me.UltraCheckEditor高考化学复习.Name = "UltraCheckEditor高考化学复习"
        Me.UltraCheckEditor高考化学复习.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考化学复习.TabIndex = 68
        Me.UltraCheckEditor高考化学复习.Text = "高考化学"
        '
        'UltraCheckEditor高考数学复习
        '
        Me.UltraCheckEditor高考数学复习.Location = New System.Drawing.Point(6, 44)
        Me.UltraCheckEditor高考数学复习.Name = "UltraCheckEditor高考数学复习"
        Me.UltraCheckEditor高考数学复习.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考数学复习.TabIndex = 70
        Me.UltraCheckEditor高考数学复习.Text = "高考数学"
        '
        'UltraCheckEditor高考物理复习
        '
        Me.UltraCheckEditor高考物理复习.Location = New System.Drawing.Point(6, 69)
        Me.UltraCheckEditor高考物理复习.Name = "UltraCheckEditor高考物理复习"
        Me.UltraCheckEditor高考物理复习.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考物理复习.TabIndex = 71
        Me.UltraCheckEditor高考物理复习.Text = "高考物理"
        '
        'UltraCheckEditor高考英语复习
        '
        Me.UltraCheckEditor高考英语复习.Location = New System.Drawing.Point(6, 120)
        Me.UltraCheckEditor高考英语复习.Name = "UltraCheckEditor高考英语复习"
        Me.UltraCheckEditor高考英语复习.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考英语复习.TabIndex = 72
        Me.UltraCheckEditor高考英语复习.Text = "高考英语"
        '
        'UltraCheckEditor高考地理复习
        '
        Me.UltraCheckEditor高考地理复习.Location = New System.Drawing.Point(6, 196)
        Me.UltraCheckEditor高考地理复习.Name = "UltraCheckEditor高考地理复习"
        Me.UltraCheckEditor高考地理复习.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考地理复习.TabIndex = 76
        Me.UltraCheckEditor高考地理复习.Text = "高考地理"
        '
        'UltraCheckEditor高考生物复习
        '
        Me.UltraCheckEditor高考生物复习.Location = New System.Drawing.Point(6, 221)
        Me.UltraCheckEditor高考生物复习.Name = "UltraCheckEditor高考生物复习"
        Me.UltraCheckEditor高考生物复习.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考生物复习.TabIndex = 73
        Me.UltraCheckEditor高考生物复习.Text = "高考生物"
        '
        'UltraCheckEditor高考历史复习
        '
        Me.UltraCheckEditor高考历史复习.Location = New System.Drawing.Point(6, 171)
        Me.UltraCheckEditor高考历史复习.Name = "UltraCheckEditor高考历史复习"
        Me.UltraCheckEditor高考历史复习.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考历史复习.TabIndex = 75
        Me.UltraCheckEditor高考历史复习.Text = "高考历史"
        '
        'UltraCheckEditor高考政治复习
        '
        Me.UltraCheckEditor高考政治复习.Location = New System.Drawing.Point(6, 146)
        Me.UltraCheckEditor高考政治复习.Name = "UltraCheckEditor高考政治复习"
        Me.UltraCheckEditor高考政治复习.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高考政治复习.TabIndex = 74
        Me.UltraCheckEditor高考政治复习.Text = "高考政治"
        '
        'UltraCheckEditor高考复习数据更新
        '
        Me.UltraCheckEditor高考复习数据更新.Location = New System.Drawing.Point(27, 545)
        Me.UltraCheckEditor高考复习数据更新.Name = "UltraCheckEditor高考复习数据更新"
        Me.UltraCheckEditor高考复习数据更新.Size = New System.Drawing.Size(153, 20)
        Me.UltraCheckEditor高考复习数据更新.TabIndex = 84
        Me.UltraCheckEditor高考复习数据更新.Text = "高考复习数据更新"
        '
        'UltraCheckEditor高三数据更新
        '
        Me.UltraCheckEditor高三数据更新.Location = New System.Drawing.Point(370, 519)
        Me.UltraCheckEditor高三数据更新.Name = "UltraCheckEditor高三数据更新"
        Me.UltraCheckEditor高三数据更新.Size = New System.Drawing.Size(185, 20)
        Me.UltraCheckEditor高三数据更新.TabIndex = 81
        Me.UltraCheckEditor高三数据更新.Text = "高三数据更新"
        '
        'UltraCheckEditor高二数据更新
        '
        Me.UltraCheckEditor高二数据更新.Location = New System.Drawing.Point(200, 519)
        Me.UltraCheckEditor高二数据更新.Name = "UltraCheckEditor高二数据更新"
        Me.UltraCheckEditor高二数据更新.Size = New System.Drawing.Size(148, 20)
        Me.UltraCheckEditor高二数据更新.TabIndex = 82
        Me.UltraCheckEditor高二数据更新.Text = "高二数据更新"
        '
        'UltraCheckEditor高一数据更新
        '
        Me.UltraCheckEditor高一数据更新.Location = New System.Drawing.Point(27, 519)
        Me.UltraCheckEditor高一数据更新.Name = "UltraCheckEditor高一数据更新"
        Me.UltraCheckEditor高一数据更新.Size = New System.Drawing.Size(153, 20)
        Me.UltraCheckEditor高一数据更新.TabIndex = 83
        Me.UltraCheckEditor高一数据更新.Text = "高一数据更新"
        '
        'UltraCheckEditor高三地理
        '
        Me.UltraCheckEditor高三地理.Location = New System.Drawing.Point(367, 202)
        Me.UltraCheckEditor高三地理.Name = "UltraCheckEditor高三地理"
        Me.UltraCheckEditor高三地理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高三地理.TabIndex = 67
        Me.UltraCheckEditor高三地理.Text = "高三地理"
        '
        'UltraCheckEditor高三历史
        '
        Me.UltraCheckEditor高三历史.Location = New System.Drawing.Point(367, 177)
        Me.UltraCheckEditor高三历史.Name = "UltraCheckEditor高三历史"
        Me.UltraCheckEditor高三历史.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高三历史.TabIndex = 66
        Me.UltraCheckEditor高三历史.Text = "高三历史"
        '
        'UltraCheckEditor高三政治
        '
        Me.UltraCheckEditor高三政治.Location = New System.Drawing.Point(367, 152)
        Me.UltraCheckEditor高三政治.Name = "UltraCheckEditor高三政治"
        Me.UltraCheckEditor高三政治.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高三政治.TabIndex = 65
        Me.UltraCheckEditor高三政治.Text = "高三政治"
        '
        'UltraCheckEditor高三生物
        '
        Me.UltraCheckEditor高三生物.Location = New System.Drawing.Point(367, 227)
        Me.UltraCheckEditor高三生物.Name = "UltraCheckEditor高三生物"
        Me.UltraCheckEditor高三生物.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高三生物.TabIndex = 64
        Me.UltraCheckEditor高三生物.Text = "高三生物"
        '
        'UltraCheckEditor高三英语
        '
        Me.UltraCheckEditor高三英语.Location = New System.Drawing.Point(367, 126)
        Me.UltraCheckEditor高三英语.Name = "UltraCheckEditor高三英语"
        Me.UltraCheckEditor高三英语.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高三英语.TabIndex = 63
        Me.UltraCheckEditor高三英语.Text = "高三英语"
        '
        'UltraCheckEditor高三物理
        '
        Me.UltraCheckEditor高三物理.Location = New System.Drawing.Point(367, 75)
        Me.UltraCheckEditor高三物理.Name = "UltraCheckEditor高三物理"
        Me.UltraCheckEditor高三物理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高三物理.TabIndex = 62
        Me.UltraCheckEditor高三物理.Text = "高三物理"
        '
        'UltraCheckEditor高三数学
        '
        Me.UltraCheckEditor高三数学.Location = New System.Drawing.Point(367, 50)
        Me.UltraCheckEditor高三数学.Name = "UltraCheckEditor高三数学"
        Me.UltraCheckEditor高三数学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高三数学.TabIndex = 61
        Me.UltraCheckEditor高三数学.Text = "高三数学"
        '
        'UltraCheckEditor高三语文
        '
        Me.UltraCheckEditor高三语文.Location = New System.Drawing.Point(367, 25)
        Me.UltraCheckEditor高三语文.Name = "UltraCheckEditor高三语文"
        Me.UltraCheckEditor高三语文.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高三语文.TabIndex = 60
        Me.UltraCheckEditor高三语文.Text = "高三语文"
        '
        'UltraCheckEditor高三化学
        '
        Me.UltraCheckEditor高三化学.Location = New System.Drawing.Point(367, 100)
        Me.UltraCheckEditor高三化学.Name = "UltraCheckEditor高三化学"
        Me.UltraCheckEditor高三化学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高三化学.TabIndex = 59
        Me.UltraCheckEditor高三化学.Text = "高三化学"
        '
        'UltraCheckEditor高二地理
        '
        Me.UltraCheckEditor高二地理.Location = New System.Drawing.Point(197, 199)
        Me.UltraCheckEditor高二地理.Name = "UltraCheckEditor高二地理"
        Me.UltraCheckEditor高二地理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高二地理.TabIndex = 58
        Me.UltraCheckEditor高二地理.Text = "高二地理"
        '
        'UltraCheckEditor高二历史
        '
        Me.UltraCheckEditor高二历史.Location = New System.Drawing.Point(197, 174)
        Me.UltraCheckEditor高二历史.Name = "UltraCheckEditor高二历史"
        Me.UltraCheckEditor高二历史.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高二历史.TabIndex = 57
        Me.UltraCheckEditor高二历史.Text = "高二历史"
        '
        'UltraCheckEditor高二政治
        '
        Me.UltraCheckEditor高二政治.Location = New System.Drawing.Point(197, 149)
        Me.UltraCheckEditor高二政治.Name = "UltraCheckEditor高二政治"
        Me.UltraCheckEditor高二政治.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高二政治.TabIndex = 56
        Me.UltraCheckEditor高二政治.Text = "高二政治"
        '
        'UltraCheckEditor高二生物
        '
        Me.UltraCheckEditor高二生物.Location = New System.Drawing.Point(197, 224)
        Me.UltraCheckEditor高二生物.Name = "UltraCheckEditor高二生物"
        Me.UltraCheckEditor高二生物.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高二生物.TabIndex = 55
        Me.UltraCheckEditor高二生物.Text = "高二生物"
        '
        'UltraCheckEditor高二英语
        '
        Me.UltraCheckEditor高二英语.Location = New System.Drawing.Point(197, 123)
        Me.UltraCheckEditor高二英语.Name = "UltraCheckEditor高二英语"
        Me.UltraCheckEditor高二英语.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高二英语.TabIndex = 54
        Me.UltraCheckEditor高二英语.Text = "高二英语"
        '
        'UltraCheckEditor高二物理
        '
        Me.UltraCheckEditor高二物理.Location = New System.Drawing.Point(197, 72)
        Me.UltraCheckEditor高二物理.Name = "UltraCheckEditor高二物理"
        Me.UltraCheckEditor高二物理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高二物理.TabIndex = 53
        Me.UltraCheckEditor高二物理.Text = "高二物理"
        '
        'UltraCheckEditor高二数学
        '
        Me.UltraCheckEditor高二数学.Location = New System.Drawing.Point(197, 47)
        Me.UltraCheckEditor高二数学.Name = "UltraCheckEditor高二数学"
        Me.UltraCheckEditor高二数学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高二数学.TabIndex = 52
        Me.UltraCheckEditor高二数学.Text = "高二数学"
        '
        'UltraCheckEditor高二语文
        '
        Me.UltraCheckEditor高二语文.Location = New System.Drawing.Point(197, 22)
        Me.UltraCheckEditor高二语文.Name = "UltraCheckEditor高二语文"
        Me.UltraCheckEditor高二语文.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高二语文.TabIndex = 51
        Me.UltraCheckEditor高二语文.Text = "高二语文"
        '
        'UltraCheckEditor高二化学
        '
        Me.UltraCheckEditor高二化学.Location = New System.Drawing.Point(197, 97)
        Me.UltraCheckEditor高二化学.Name = "UltraCheckEditor高二化学"
        Me.UltraCheckEditor高二化学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高二化学.TabIndex = 50
        Me.UltraCheckEditor高二化学.Text = "高二化学"
        '
        'UltraCheckEditor高一地理
        '
        Me.UltraCheckEditor高一地理.Location = New System.Drawing.Point(27, 199)
        Me.UltraCheckEditor高一地理.Name = "UltraCheckEditor高一地理"
        Me.UltraCheckEditor高一地理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高一地理.TabIndex = 49
        Me.UltraCheckEditor高一地理.Text = "高一地理"
        '
        'UltraCheckEditor高一历史
        '
        Me.UltraCheckEditor高一历史.Location = New System.Drawing.Point(27, 174)
        Me.UltraCheckEditor高一历史.Name = "UltraCheckEditor高一历史"
        Me.UltraCheckEditor高一历史.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高一历史.TabIndex = 48
        Me.UltraCheckEditor高一历史.Text = "高一历史"
        '
        'UltraCheckEditor高一政治
        '
        Me.UltraCheckEditor高一政治.Location = New System.Drawing.Point(27, 149)
        Me.UltraCheckEditor高一政治.Name = "UltraCheckEditor高一政治"
        Me.UltraCheckEditor高一政治.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高一政治.TabIndex = 47
        Me.UltraCheckEditor高一政治.Text = "高一政治"
        '
        'UltraCheckEditor高一生物
        '
        Me.UltraCheckEditor高一生物.Location = New System.Drawing.Point(27, 224)
        Me.UltraCheckEditor高一生物.Name = "UltraCheckEditor高一生物"
        Me.UltraCheckEditor高一生物.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高一生物.TabIndex = 46
        Me.UltraCheckEditor高一生物.Text = "高一生物"
        '
        'UltraCheckEditor高一英语
        '
        Me.UltraCheckEditor高一英语.Location = New System.Drawing.Point(27, 123)
        Me.UltraCheckEditor高一英语.Name = "UltraCheckEditor高一英语"
        Me.UltraCheckEditor高一英语.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高一英语.TabIndex = 45
        Me.UltraCheckEditor高一英语.Text = "高一英语"
        '
        'UltraCheckEditor高一物理
        '
        Me.UltraCheckEditor高一物理.Location = New System.Drawing.Point(27, 72)
        Me.UltraCheckEditor高一物理.Name = "UltraCheckEditor高一物理"
        Me.UltraCheckEditor高一物理.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高一物理.TabIndex = 44
        Me.UltraCheckEditor高一物理.Text = "高一物理"
        '
        'UltraCheckEditor高一数学
        '
        Me.UltraCheckEditor高一数学.Location = New System.Drawing.Point(27, 47)
        Me.UltraCheckEditor高一数学.Name = "UltraCheckEditor高一数学"
        Me.UltraCheckEditor高一数学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高一数学.TabIndex = 43
        Me.UltraCheckEditor高一数学.Text = "高一数学"
        '
        'UltraCheckEditor高一语文
        '
        Me.UltraCheckEditor高一语文.Location = New System.Drawing.Point(27, 22)
        Me.UltraCheckEditor高一语文.Name = "UltraCheckEditor高一语文"
        Me.UltraCheckEditor高一语文.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高一语文.TabIndex = 42
        Me.UltraCheckEditor高一语文.Text = "高一语文"
        '
        'UltraCheckEditor高一化学
        '
        Me.UltraCheckEditor高一化学.Location = New System.Drawing.Point(27, 97)
        Me.UltraCheckEditor高一化学.Name = "UltraCheckEditor高一化学"
        Me.UltraCheckEditor高一化学.Size = New System.Drawing.Size(120, 20)
        Me.UltraCheckEditor高一化学.TabIndex = 41
        Me.UltraCheckEditor高一化学.Text = "高一化学"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.UltraGroupBox6)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(732, 608)
        '
        'UltraGroupBox6
        '
        Me.UltraGroupBox6.Controls.Add(Me.SplitContainer4)
        Me.UltraGroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox6.Location = New System.Drawing.Point(0, 0)
        Me.UltraGroupBox6.Name = "UltraGroupBox6"
        Me.UltraGroupBox6.Size = New System.Drawing.Size(732, 608)
        Me.UltraGroupBox6.TabIndex = 1
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer4.Location = New System.Drawing.Point(3, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraDateTimeEditor注册日期)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditor用户积份)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel5)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditor用户性质)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel6)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditor推广代码)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel4)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditor缴费方式)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditor缴费代码)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditorEmail)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditorQQ)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditor班级)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditor手机)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditor电话)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditor机器码)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditor用户名)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditor身份证号)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditor性别)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditor姓名)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraTextEditor校名)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel注册日期)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel缴费方式)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel缴费代码)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabelEmail)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel7)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabelQQ)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel手机)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel电话)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel机器码)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel用户名)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel身份证号)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel性别)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel姓名)
        Me.SplitContainer4.Panel1.Controls.Add(Me.UltraLabel校名)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer5)
        Me.SplitContainer4.Size = New System.Drawing.Size(726, 605)
        Me.SplitContainer4.SplitterDistance = 268
        Me.SplitContainer4.TabIndex = 28
        '
        'UltraDateTimeEditor注册日期
        '
        Me.UltraDateTimeEditor注册日期.Location = New System.Drawing.Point(410, 215)
        Me.UltraDateTimeEditor注册日期.MaskInput = "{LOC}yyyy年mm月dd日"
        Me.UltraDateTimeEditor注册日期.Name = "UltraDateTimeEditor注册日期"
        Me.UltraDateTimeEditor注册日期.Size = New System.Drawing.Size(190, 21)
        Me.UltraDateTimeEditor注册日期.TabIndex = 45
        '
        'UltraTextEditor用户积份
        '
        Me.UltraTextEditor用户积份.Location = New System.Drawing.Point(410, 242)
        Me.UltraTextEditor用户积份.Name = "UltraTextEditor用户积份"
        Me.UltraTextEditor用户积份.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor用户积份.TabIndex = 44
        '
        'UltraLabel5
        '
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance1
        Me.UltraLabel5.AutoSize = True
        Me.UltraLabel5.Location = New System.Drawing.Point(344, 244)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel5.TabIndex = 43
        Me.UltraLabel5.Text = "用户积份:"
        '
        'UltraTextEditor用户性质
        '
        Me.UltraTextEditor用户性质.Location = New System.Drawing.Point(96, 242)
        Me.UltraTextEditor用户性质.Name = "UltraTextEditor用户性质"
        Me.UltraTextEditor用户性质.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor用户性质.TabIndex = 44
        '
        'UltraLabel6
        '
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance2
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Location = New System.Drawing.Point(30, 244)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel6.TabIndex = 43
        Me.UltraLabel6.Text = "用户性质:"
        '
        'UltraTextEditor推广代码
        '
        Me.UltraTextEditor推广代码.Location = New System.Drawing.Point(96, 215)
        Me.UltraTextEditor推广代码.Name = "UltraTextEditor推广代码"
        Me.UltraTextEditor推广代码.Size = New System.Drawing.Size(190, 21)
        Me.UltraTextEditor推广代码.TabIndex = 44
        '
        'UltraLabel4
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance3
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(30, 217)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(60, 16)
        Me.UltraLabel4.TabIndex = 43
        Me.UltraLabel4.Text = "推广代码:"
        '
        'UltraTextEditor缴费方式
        '
        Me.UltraTextEditor缴费方式.Location = New System.Drawing.Point(410, 186)
        Me.UltraTextEditor缴费方式.Name = "UltraTextEditor缴费方式"
        Me.UltraTextEditor缴费方式.Size = New System.Drawing.Size(190, 21)
    End Sub
End Class
