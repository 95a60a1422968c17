<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 添加编号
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
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTextEditor编号 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraButton0 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton4 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton5 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton6 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton7 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton8 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton9 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton三 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton九 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton八 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton七 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton六 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton五 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton四 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton二 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton一 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton零 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtono3 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton09 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtono8 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtono7 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtono6 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtono5 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtono4 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtono2 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtono1 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtono10 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtonD = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtonJ = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtonI = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtonH = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtonG = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtonF = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtonE = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtonC = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtonB = New Infragistics.Win.Misc.UltraButton
        Me.UltraButtonA = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton10 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton11 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton12 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton13 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton14 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton15 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton16 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton17 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton18 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton清空 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton完毕 = New Infragistics.Win.Misc.UltraButton
        CType(Me.UltraTextEditor编号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTextEditor编号
        '
        Me.UltraTextEditor编号.Location = New System.Drawing.Point(73, 12)
        Me.UltraTextEditor编号.Name = "UltraTextEditor编号"
        Me.UltraTextEditor编号.Size = New System.Drawing.Size(389, 21)
        Me.UltraTextEditor编号.TabIndex = 0
        '
        'UltraTilePanel1
        '
        Me.UltraTilePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTilePanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTilePanel1.Name = "UltraTilePanel1"
        Me.UltraTilePanel1.NormalModeDimensions = New System.Drawing.Size(1, 1)
        Me.UltraTilePanel1.Size = New System.Drawing.Size(522, 331)
        Me.UltraTilePanel1.TabIndex = 1
        Me.UltraTilePanel1.Tiles.Add(Me.UltraTile1)
        '
        'UltraTile1
        '
        Me.UltraTile1.Caption = "答案编号"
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
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton完毕)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton清空)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton11)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton12)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton13)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton14)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton15)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton16)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton17)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtonD)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtonJ)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtonI)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtonH)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtonG)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtonF)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtonE)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtonC)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtonB)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtonA)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtono10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtono3)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton09)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtono8)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtono7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtono6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtono5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtono4)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtono2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButtono1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton三)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton九)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton八)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton七)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton六)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton五)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton四)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton二)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton一)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton零)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton3)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton9)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton8)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton4)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton0)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel4)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraTextEditor编号)
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 18)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(502, 293)
        Me.UltraPanel1.TabIndex = 0
        '
        'UltraLabel4
        '
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance11
        Me.UltraLabel4.Location = New System.Drawing.Point(18, 13)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(49, 23)
        Me.UltraLabel4.TabIndex = 6
        Me.UltraLabel4.Text = "编号:"
        '
        'UltraButton0
        '
        Me.UltraButton0.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton0.Location = New System.Drawing.Point(62, 39)
        Me.UltraButton0.Name = "UltraButton0"
        Me.UltraButton0.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton0.TabIndex = 7
        Me.UltraButton0.Text = "0"
        '
        'UltraButton1
        '
        Me.UltraButton1.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton1.Location = New System.Drawing.Point(102, 39)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton1.TabIndex = 8
        Me.UltraButton1.Text = "1"
        '
        'UltraButton2
        '
        Me.UltraButton2.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton2.Location = New System.Drawing.Point(142, 39)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton2.TabIndex = 9
        Me.UltraButton2.Text = "2"
        '
        'UltraButton4
        '
        Me.UltraButton4.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton4.Location = New System.Drawing.Point(222, 39)
        Me.UltraButton4.Name = "UltraButton4"
        Me.UltraButton4.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton4.TabIndex = 10
        Me.UltraButton4.Text = "4"
        '
        'UltraButton5
        '
        Me.UltraButton5.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton5.Location = New System.Drawing.Point(262, 39)
        Me.UltraButton5.Name = "UltraButton5"
        Me.UltraButton5.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton5.TabIndex = 11
        Me.UltraButton5.Text = "5"
        '
        'UltraButton6
        '
        Me.UltraButton6.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton6.Location = New System.Drawing.Point(302, 39)
        Me.UltraButton6.Name = "UltraButton6"
        Me.UltraButton6.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton6.TabIndex = 12
        Me.UltraButton6.Text = "6"
        '
        'UltraButton7
        '
        Me.UltraButton7.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton7.Location = New System.Drawing.Point(342, 39)
        Me.UltraButton7.Name = "UltraButton7"
        Me.UltraButton7.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton7.TabIndex = 13
        Me.UltraButton7.Text = "7"
        '
        'UltraButton8
        '
        Me.UltraButton8.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton8.Location = New System.Drawing.Point(382, 39)
        Me.UltraButton8.Name = "UltraButton8"
        Me.UltraButton8.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton8.TabIndex = 14
        Me.UltraButton8.Text = "8"
        '
        'UltraButton9
        '
        Me.UltraButton9.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton9.Location = New System.Drawing.Point(422, 39)
        Me.UltraButton9.Name = "UltraButton9"
        Me.UltraButton9.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton9.TabIndex = 15
        Me.UltraButton9.Text = "9"
        '
        'UltraButton3
        '
        Me.UltraButton3.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton3.Location = New System.Drawing.Point(182, 39)
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton3.TabIndex = 17
        Me.UltraButton3.Text = "3"
        '
        'UltraButton三
        '
        Me.UltraButton三.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton三.Location = New System.Drawing.Point(182, 80)
        Me.UltraButton三.Name = "UltraButton三"
        Me.UltraButton三.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton三.TabIndex = 27
        Me.UltraButton三.Text = "三"
        '
        'UltraButton九
        '
        Me.UltraButton九.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton九.Location = New System.Drawing.Point(422, 80)
        Me.UltraButton九.Name = "UltraButton九"
        Me.UltraButton九.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton九.TabIndex = 26
        Me.UltraButton九.Text = "九"
        '
        'UltraButton八
        '
        Me.UltraButton八.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton八.Location = New System.Drawing.Point(382, 80)
        Me.UltraButton八.Name = "UltraButton八"
        Me.UltraButton八.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton八.TabIndex = 25
        Me.UltraButton八.Text = "八"
        '
        'UltraButton七
        '
        Me.UltraButton七.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton七.Location = New System.Drawing.Point(342, 80)
        Me.UltraButton七.Name = "UltraButton七"
        Me.UltraButton七.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton七.TabIndex = 24
        Me.UltraButton七.Text = "七"
        '
        'UltraButton六
        '
        Me.UltraButton六.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton六.Location = New System.Drawing.Point(302, 80)
        Me.UltraButton六.Name = "UltraButton六"
        Me.UltraButton六.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton六.TabIndex = 23
        Me.UltraButton六.Text = "六"
        '
        'UltraButton五
        '
        Me.UltraButton五.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton五.Location = New System.Drawing.Point(262, 80)
        Me.UltraButton五.Name = "UltraButton五"
        Me.UltraButton五.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton五.TabIndex = 22
        Me.UltraButton五.Text = "五"
        '
        'UltraButton四
        '
        Me.UltraButton四.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton四.Location = New System.Drawing.Point(222, 80)
        Me.UltraButton四.Name = "UltraButton四"
        Me.UltraButton四.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton四.TabIndex = 21
        Me.UltraButton四.Text = "四"
        '
        'UltraButton二
        '
        Me.UltraButton二.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton二.Location = New System.Drawing.Point(142, 80)
        Me.UltraButton二.Name = "UltraButton二"
        Me.UltraButton二.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton二.TabIndex = 20
        Me.UltraButton二.Text = "二"
        '
        'UltraButton一
        '
        Me.UltraButton一.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton一.Location = New System.Drawing.Point(102, 80)
        Me.UltraButton一.Name = "UltraButton一"
        Me.UltraButton一.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton一.TabIndex = 19
        Me.UltraButton一.Text = "一"
        '
        'UltraButton零
        '
        Me.UltraButton零.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton零.Location = New System.Drawing.Point(62, 80)
        Me.UltraButton零.Name = "UltraButton零"
        Me.UltraButton零.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton零.TabIndex = 18
        Me.UltraButton零.Text = "零"
        '
        'UltraButtono3
        '
        Me.UltraButtono3.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtono3.Location = New System.Drawing.Point(142, 118)
        Me.UltraButtono3.Name = "UltraButtono3"
        Me.UltraButtono3.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtono3.TabIndex = 37
        Me.UltraButtono3.Text = "③"
        '
        'UltraButton09
        '
        Me.UltraButton09.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton09.Location = New System.Drawing.Point(382, 118)
        Me.UltraButton09.Name = "UltraButton09"
        Me.UltraButton09.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton09.TabIndex = 36
        Me.UltraButton09.Text = "⑨"
        '
        'UltraButtono8
        '
        Me.UltraButtono8.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtono8.Location = New System.Drawing.Point(342, 118)
        Me.UltraButtono8.Name = "UltraButtono8"
        Me.UltraButtono8.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtono8.TabIndex = 35
        Me.UltraButtono8.Text = "⑧"
        '
        'UltraButtono7
        '
        Me.UltraButtono7.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtono7.Location = New System.Drawing.Point(302, 118)
        Me.UltraButtono7.Name = "UltraButtono7"
        Me.UltraButtono7.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtono7.TabIndex = 34
        Me.UltraButtono7.Text = "⑦"
        '
        'UltraButtono6
        '
        Me.UltraButtono6.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtono6.Location = New System.Drawing.Point(262, 118)
        Me.UltraButtono6.Name = "UltraButtono6"
        Me.UltraButtono6.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtono6.TabIndex = 33
        Me.UltraButtono6.Text = "⑥"
        '
        'UltraButtono5
        '
        Me.UltraButtono5.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtono5.Location = New System.Drawing.Point(222, 118)
        Me.UltraButtono5.Name = "UltraButtono5"
        Me.UltraButtono5.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtono5.TabIndex = 32
        Me.UltraButtono5.Text = "⑤"
        '
        'UltraButtono4
        '
        Me.UltraButtono4.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtono4.Location = New System.Drawing.Point(182, 118)
        Me.UltraButtono4.Name = "UltraButtono4"
        Me.UltraButtono4.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtono4.TabIndex = 31
        Me.UltraButtono4.Text = "④"
        '
        'UltraButtono2
        '
        Me.UltraButtono2.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtono2.Location = New System.Drawing.Point(102, 118)
        Me.UltraButtono2.Name = "UltraButtono2"
        Me.UltraButtono2.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtono2.TabIndex = 30
        Me.UltraButtono2.Text = "②"
        '
        'UltraButtono1
        '
        Me.UltraButtono1.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtono1.Location = New System.Drawing.Point(62, 118)
        Me.UltraButtono1.Name = "UltraButtono1"
        Me.UltraButtono1.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtono1.TabIndex = 29
        Me.UltraButtono1.Text = "①"
        '
        'UltraButtono10
        '
        Me.UltraButtono10.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtono10.Location = New System.Drawing.Point(422, 118)
        Me.UltraButtono10.Name = "UltraButtono10"
        Me.UltraButtono10.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtono10.TabIndex = 38
        Me.UltraButtono10.Text = "⑩"
        '
        'UltraButtonD
        '
        Me.UltraButtonD.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtonD.Location = New System.Drawing.Point(182, 156)
        Me.UltraButtonD.Name = "UltraButtonD"
        Me.UltraButtonD.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtonD.TabIndex = 48
        Me.UltraButtonD.Text = "D"
        '
        'UltraButtonJ
        '
        Me.UltraButtonJ.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtonJ.Location = New System.Drawing.Point(422, 156)
        Me.UltraButtonJ.Name = "UltraButtonJ"
        Me.UltraButtonJ.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtonJ.TabIndex = 47
        Me.UltraButtonJ.Text = "J"
        '
        'UltraButtonI
        '
        Me.UltraButtonI.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtonI.Location = New System.Drawing.Point(382, 156)
        Me.UltraButtonI.Name = "UltraButtonI"
        Me.UltraButtonI.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtonI.TabIndex = 46
        Me.UltraButtonI.Text = "I"
        '
        'UltraButtonH
        '
        Me.UltraButtonH.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtonH.Location = New System.Drawing.Point(342, 156)
        Me.UltraButtonH.Name = "UltraButtonH"
        Me.UltraButtonH.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtonH.TabIndex = 45
        Me.UltraButtonH.Text = "H"
        '
        'UltraButtonG
        '
        Me.UltraButtonG.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtonG.Location = New System.Drawing.Point(302, 156)
        Me.UltraButtonG.Name = "UltraButtonG"
        Me.UltraButtonG.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtonG.TabIndex = 44
        Me.UltraButtonG.Text = "G"
        '
        'UltraButtonF
        '
        Me.UltraButtonF.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtonF.Location = New System.Drawing.Point(262, 156)
        Me.UltraButtonF.Name = "UltraButtonF"
        Me.UltraButtonF.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtonF.TabIndex = 43
        Me.UltraButtonF.Text = "F"
        '
        'UltraButtonE
        '
        Me.UltraButtonE.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtonE.Location = New System.Drawing.Point(222, 156)
        Me.UltraButtonE.Name = "UltraButtonE"
        Me.UltraButtonE.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtonE.TabIndex = 42
        Me.UltraButtonE.Text = "E"
        '
        'UltraButtonC
        '
        Me.UltraButtonC.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtonC.Location = New System.Drawing.Point(142, 156)
        Me.UltraButtonC.Name = "UltraButtonC"
        Me.UltraButtonC.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtonC.TabIndex = 41
        Me.UltraButtonC.Text = "C"
        '
        'UltraButtonB
        '
        Me.UltraButtonB.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtonB.Location = New System.Drawing.Point(102, 156)
        Me.UltraButtonB.Name = "UltraButtonB"
        Me.UltraButtonB.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtonB.TabIndex = 40
        Me.UltraButtonB.Text = "B"
        '
        'UltraButtonA
        '
        Me.UltraButtonA.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButtonA.Location = New System.Drawing.Point(62, 156)
        Me.UltraButtonA.Name = "UltraButtonA"
        Me.UltraButtonA.Size = New System.Drawing.Size(40, 32)
        Me.UltraButtonA.TabIndex = 39
        Me.UltraButtonA.Text = "A"
        '
        'UltraButton10
        '
        Me.UltraButton10.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton10.Location = New System.Drawing.Point(182, 194)
        Me.UltraButton10.Name = "UltraButton10"
        Me.UltraButton10.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton10.TabIndex = 58
        Me.UltraButton10.Text = "』"
        '
        'UltraButton11
        '
        Me.UltraButton11.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton11.Location = New System.Drawing.Point(422, 194)
        Me.UltraButton11.Name = "UltraButton11"
        Me.UltraButton11.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton11.TabIndex = 57
        Me.UltraButton11.Text = "〗"
        '
        'UltraButton12
        '
        Me.UltraButton12.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton12.Location = New System.Drawing.Point(382, 194)
        Me.UltraButton12.Name = "UltraButton12"
        Me.UltraButton12.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton12.TabIndex = 56
        Me.UltraButton12.Text = "〖"
        '
        'UltraButton13
        '
        Me.UltraButton13.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton13.Location = New System.Drawing.Point(342, 194)
        Me.UltraButton13.Name = "UltraButton13"
        Me.UltraButton13.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton13.TabIndex = 55
        Me.UltraButton13.Text = "»"
        '
        'UltraButton14
        '
        Me.UltraButton14.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton14.Location = New System.Drawing.Point(302, 194)
        Me.UltraButton14.Name = "UltraButton14"
        Me.UltraButton14.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton14.TabIndex = 54
        Me.UltraButton14.Text = "«"
        '
        'UltraButton15
        '
        Me.UltraButton15.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton15.Location = New System.Drawing.Point(262, 194)
        Me.UltraButton15.Name = "UltraButton15"
        Me.UltraButton15.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton15.TabIndex = 53
        Me.UltraButton15.Text = "】"
        '
        'UltraButton16
        '
        Me.UltraButton16.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton16.Location = New System.Drawing.Point(222, 194)
        Me.UltraButton16.Name = "UltraButton16"
        Me.UltraButton16.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton16.TabIndex = 52
        Me.UltraButton16.Text = "【"
        '
        'UltraButton17
        '
        Me.UltraButton17.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton17.Location = New System.Drawing.Point(142, 194)
        Me.UltraButton17.Name = "UltraButton17"
        Me.UltraButton17.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton17.TabIndex = 51
        Me.UltraButton17.Text = "『"
        '
        'UltraButton18
        '
        Me.UltraButton18.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton18.Location = New System.Drawing.Point(102, 194)
        Me.UltraButton18.Name = "UltraButton18"
        Me.UltraButton18.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton18.TabIndex = 50
        Me.UltraButton18.Text = "」"
        '
        'UltraButton
        '
        Me.UltraButton.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.UltraButton.Location = New System.Drawing.Point(62, 194)
        Me.UltraButton.Name = "UltraButton"
        Me.UltraButton.Size = New System.Drawing.Size(40, 32)
        Me.UltraButton.TabIndex = 49
        Me.UltraButton.Text = "「"
        '
        'UltraButton清空
        '
        Me.UltraButton清空.Location = New System.Drawing.Point(158, 251)
        Me.UltraButton清空.Name = "UltraButton清空"
        Me.UltraButton清空.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton清空.TabIndex = 59
        Me.UltraButton清空.Text = "清空"
        '
        'UltraButton完毕
        '
        Me.UltraButton完毕.Location = New System.Drawing.Point(262, 251)
        Me.UltraButton完毕.Name = "UltraButton完毕"
        Me.UltraButton完毕.Size = New System.Drawing.Size(76, 32)
        Me.UltraButton完毕.TabIndex = 60
        Me.UltraButton完毕.Text = "完毕"
        '
        '添加编号
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(522, 331)
        Me.Controls.Add(Me.UltraTilePanel1)
        Me.Name = "添加编号"
        Me.Text = "添加编号"
        CType(Me.UltraTextEditor编号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTilePanel1.ResumeLayout(False)
        Me.UltraTile1.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraTextEditor编号 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTilePanel1 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile1 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton9 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton8 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton7 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton6 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton5 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton4 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton0 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton三 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton九 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton八 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton七 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton六 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton五 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton四 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton二 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton一 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton零 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtono3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton09 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtono8 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtono7 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtono6 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtono5 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtono4 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtono2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtono1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtono10 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton10 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton11 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton12 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton13 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton14 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton15 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton16 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton17 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton18 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtonD As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtonJ As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtonI As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtonH As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtonG As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtonF As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtonE As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtonC As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtonB As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButtonA As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton完毕 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton清空 As Infragistics.Win.Misc.UltraButton
End Class
