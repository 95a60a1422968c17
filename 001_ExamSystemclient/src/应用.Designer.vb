Partial Class 应用
    Inherits System.Windows.Forms.Form

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel9 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile9 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox一年级 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox数学资知点x1 = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点x1 = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel10 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile10 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid一年级 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel11 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile11 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox二年极 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox数学资知点x2 = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点x2 = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel12 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile12 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid二年极 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel13 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile14 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox三年级 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox英语资知点x3 = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点x3 = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点x3 = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel14 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile15 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid三年级 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel15 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile16 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox四年级 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox物理资知点X4 = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点x4 = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点x4 = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点x4 = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel16 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile17 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid四年级 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel17 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile19 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox五年级 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox历史资知点X5 = New System.Windows.Forms.PictureBox
        Me.PictureBox物理资知点X5 = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点x5 = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点x5 = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点x5 = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel18 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile20 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid五年级 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer10 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel19 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile21 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox六年级 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox历史资知点X6 = New System.Windows.Forms.PictureBox
        Me.PictureBox物理资知点x6 = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点x6 = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点x6 = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点x6 = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel20 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile22 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid六年级 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer12 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel23 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile25 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox七年级 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox化学资知点C1 = New System.Windows.Forms.PictureBox
        Me.PictureBox物理资知点c1 = New System.Windows.Forms.PictureBox
        Me.PictureBox地理资知点c1 = New System.Windows.Forms.PictureBox
        Me.PictureBox生物资知点c1 = New System.Windows.Forms.PictureBox
        Me.PictureBox历史资知点c1 = New System.Windows.Forms.PictureBox
        Me.PictureBox政治资知点C1 = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点c1 = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点c1 = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点c1 = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel24 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile26 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid七年级 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer13 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel25 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile28 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox八年级 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox地理资知点c2 = New System.Windows.Forms.PictureBox
        Me.PictureBox生物资知点c2 = New System.Windows.Forms.PictureBox
        Me.PictureBox历史资知点c2 = New System.Windows.Forms.PictureBox
        Me.PictureBox化学资知点c2 = New System.Windows.Forms.PictureBox
        Me.PictureBox物理资知点c2 = New System.Windows.Forms.PictureBox
        Me.PictureBox政治资知点C2 = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点c2 = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点c2 = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点c2 = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel26 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile29 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid八年级 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl9 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer14 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel27 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile30 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox九年级 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox地理资知点c3 = New System.Windows.Forms.PictureBox
        Me.PictureBox生物资知点c3 = New System.Windows.Forms.PictureBox
        Me.PictureBox历史资知点c3 = New System.Windows.Forms.PictureBox
        Me.PictureBox化学资知点c3 = New System.Windows.Forms.PictureBox
        Me.PictureBox物理资知点c3 = New System.Windows.Forms.PictureBox
        Me.PictureBox政治资知点C3 = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点c3 = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点c3 = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点c3 = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel28 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile31 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid九年级 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl10 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer15 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel29 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile33 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox中考复习 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox地理资知点zkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox生物资知点zkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox历史资知点zkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox化学资知点zkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox物理资知点zkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox政治资知点zkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点zkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点zkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点zkfx = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel30 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile34 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid中考 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl18 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer19 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel37 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile42 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox中考测试 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox地理资知点zkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox生物资知点zkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox历史资知点zkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox化学资知点zkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox物理资知点zkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox政治资知点zkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点zkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点zkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点zkcs = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel38 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile43 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid3 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl19 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer20 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel39 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile44 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox中考试卷 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox地理资知点zksj = New System.Windows.Forms.PictureBox
        Me.PictureBox生物资知点zksj = New System.Windows.Forms.PictureBox
        Me.PictureBox历史资知点zksj = New System.Windows.Forms.PictureBox
        Me.PictureBox化学资知点zksj = New System.Windows.Forms.PictureBox
        Me.PictureBox物理资知点zksj = New System.Windows.Forms.PictureBox
        Me.PictureBox政治资知点zksj = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点zksj = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点zksj = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点zksj = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel40 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile45 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid4 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl12 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer16 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel31 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile36 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox高一 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox地理资知点G1 = New System.Windows.Forms.PictureBox
        Me.PictureBox生物资知点G1 = New System.Windows.Forms.PictureBox
        Me.PictureBox历史资知点G1 = New System.Windows.Forms.PictureBox
        Me.PictureBox化学资知点G1 = New System.Windows.Forms.PictureBox
        Me.PictureBox物理资知点G1 = New System.Windows.Forms.PictureBox
        Me.PictureBox政治资知点G1 = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点G1 = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点G1 = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点G1 = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel32 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile37 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid高一 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl13 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel7 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile7 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox高二 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox地理资知点G2 = New System.Windows.Forms.PictureBox
        Me.PictureBox生物资知点G2 = New System.Windows.Forms.PictureBox
        Me.PictureBox历史资知点G2 = New System.Windows.Forms.PictureBox
        Me.PictureBox化学资知点G2 = New System.Windows.Forms.PictureBox
        Me.PictureBox物理资知点G2 = New System.Windows.Forms.PictureBox
        Me.PictureBox政治资知点G2 = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点G2 = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点G2 = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点G2 = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel8 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile8 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid高二 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl14 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel4 = New Infragistics.Win.Misc.UltraTilePanel
        Me.高三科目 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox高三 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox地理资知点G3 = New System.Windows.Forms.PictureBox
        Me.PictureBox生物资知点G3 = New System.Windows.Forms.PictureBox
        Me.PictureBox历史资知点G3 = New System.Windows.Forms.PictureBox
        Me.PictureBox化学资知点G3 = New System.Windows.Forms.PictureBox
        Me.PictureBox物理资知点G3 = New System.Windows.Forms.PictureBox
        Me.PictureBox政治资知点G3 = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点G3 = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点G3 = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点G3 = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel3 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile3 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid高三 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl15 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel5 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile5 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox高考复习 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox地理资知点Gkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox生物资知点Gkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox历史资知点Gkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox化学资知点Gkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox物理资知点Gkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox政治资知点Gkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点Gkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点Gkfx = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点Gkfx = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel6 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile6 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid高考 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl16 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer17 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel33 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile38 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox高考测试 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox地理资知点Gkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox生物资知点Gkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox历史资知点Gkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox化学资知点Gkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox物理资知点Gkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox政治资知点Gkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点Gkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点Gkcs = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点Gkcs = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel34 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile39 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl17 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer18 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel35 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile40 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGroupBox高考试卷 = New Infragistics.Win.Misc.UltraGroupBox
        Me.PictureBox地理资知点Gksj = New System.Windows.Forms.PictureBox
        Me.PictureBox生物资知点Gksj = New System.Windows.Forms.PictureBox
        Me.PictureBox历史资知点Gksj = New System.Windows.Forms.PictureBox
        Me.PictureBox化学资知点Gksj = New System.Windows.Forms.PictureBox
        Me.PictureBox物理资知点Gksj = New System.Windows.Forms.PictureBox
        Me.PictureBox政治资知点Gksj = New System.Windows.Forms.PictureBox
        Me.PictureBox英语资知点Gksj = New System.Windows.Forms.PictureBox
        Me.PictureBox数学资知点Gksj = New System.Windows.Forms.PictureBox
        Me.PictureBox语文资知点Gksj = New System.Windows.Forms.PictureBox
        Me.UltraTilePanel36 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile41 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid2 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl11 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.SplitContainer11 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel21 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTilePanel22 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile24 = New Infragistics.Win.Misc.UltraTile
        Me.UltraGrid小考 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabControl = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.UltraTilePanel1 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile2 = New Infragistics.Win.Misc.UltraTile
        Me.UltraTilePanel2 = New Infragistics.Win.Misc.UltraTilePanel
        Me.UltraTile1 = New Infragistics.Win.Misc.UltraTile
        Me.AxWebBrowser最新信息 = New AxSHDocVw.AxWebBrowser
        Me.UltraTile4 = New Infragistics.Win.Misc.UltraTile
        Me.UltraFlowLayoutManager高三 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraFlowLayoutManager高考 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraFlowLayoutManager高二 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraFlowLayoutManager一年级 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraTile13 = New Infragistics.Win.Misc.UltraTile
        Me.UltraFlowLayoutManager二年极 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraFlowLayoutManager三年级 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraTile18 = New Infragistics.Win.Misc.UltraTile
        Me.UltraFlowLayoutManager四年级 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraFlowLayoutManager六年级 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraFlowLayoutManager小考 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraTile27 = New Infragistics.Win.Misc.UltraTile
        Me.UltraFlowLayoutManager七年级 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraFlowLayoutManager八年级 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraTile32 = New Infragistics.Win.Misc.UltraTile
        Me.UltraFlowLayoutManager九年级 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraTile35 = New Infragistics.Win.Misc.UltraTile
        Me.UltraFlowLayoutManager中考 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraFlowLayoutManager高一 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraFlowLayoutManager五年级 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraFlowLayoutManager中考复习 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraFlowLayoutManager中考测试 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraFlowLayoutManager中考试卷 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraFlowLayoutManager高考试卷 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraFlowLayoutManager高考测试 = New Infragistics.Win.Misc.UltraFlowLayoutManager(Me.components)
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.UltraTilePanel9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel9.SuspendLayout()
        Me.UltraTile9.SuspendLayout()
        CType(Me.UltraGroupBox一年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox一年级.SuspendLayout()
        CType(Me.PictureBox数学资知点x1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点x1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel10.SuspendLayout()
        Me.UltraTile10.SuspendLayout()
        CType(Me.UltraGrid一年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        CType(Me.UltraTilePanel11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel11.SuspendLayout()
        Me.UltraTile11.SuspendLayout()
        CType(Me.UltraGroupBox二年极, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox二年极.SuspendLayout()
        CType(Me.PictureBox数学资知点x2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点x2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel12.SuspendLayout()
        Me.UltraTile12.SuspendLayout()
        CType(Me.UltraGrid二年极, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        CType(Me.UltraTilePanel13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel13.SuspendLayout()
        Me.UltraTile14.SuspendLayout()
        CType(Me.UltraGroupBox三年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox三年级.SuspendLayout()
        CType(Me.PictureBox英语资知点x3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点x3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点x3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel14.SuspendLayout()
        Me.UltraTile15.SuspendLayout()
        CType(Me.UltraGrid三年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        CType(Me.UltraTilePanel15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel15.SuspendLayout()
        Me.UltraTile16.SuspendLayout()
        CType(Me.UltraGroupBox四年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox四年级.SuspendLayout()
        CType(Me.PictureBox物理资知点X4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点x4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点x4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点x4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel16.SuspendLayout()
        Me.UltraTile17.SuspendLayout()
        CType(Me.UltraGrid四年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.Panel2.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        CType(Me.UltraTilePanel17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel17.SuspendLayout()
        Me.UltraTile19.SuspendLayout()
        CType(Me.UltraGroupBox五年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox五年级.SuspendLayout()
        CType(Me.PictureBox历史资知点X5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox物理资知点X5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点x5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点x5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点x5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel18.SuspendLayout()
        Me.UltraTile20.SuspendLayout()
        CType(Me.UltraGrid五年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.SplitContainer10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer10.Panel1.SuspendLayout()
        Me.SplitContainer10.Panel2.SuspendLayout()
        Me.SplitContainer10.SuspendLayout()
        CType(Me.UltraTilePanel19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel19.SuspendLayout()
        Me.UltraTile21.SuspendLayout()
        CType(Me.UltraGroupBox六年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox六年级.SuspendLayout()
        CType(Me.PictureBox历史资知点X6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox物理资知点x6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点x6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点x6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点x6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel20.SuspendLayout()
        Me.UltraTile22.SuspendLayout()
        CType(Me.UltraGrid六年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl7.SuspendLayout()
        CType(Me.SplitContainer12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer12.Panel1.SuspendLayout()
        Me.SplitContainer12.Panel2.SuspendLayout()
        Me.SplitContainer12.SuspendLayout()
        CType(Me.UltraTilePanel23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel23.SuspendLayout()
        Me.UltraTile25.SuspendLayout()
        CType(Me.UltraGroupBox七年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox七年级.SuspendLayout()
        CType(Me.PictureBox化学资知点C1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox物理资知点c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox地理资知点c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox生物资知点c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox历史资知点c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox政治资知点C1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel24.SuspendLayout()
        Me.UltraTile26.SuspendLayout()
        CType(Me.UltraGrid七年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl8.SuspendLayout()
        CType(Me.SplitContainer13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer13.Panel1.SuspendLayout()
        Me.SplitContainer13.Panel2.SuspendLayout()
        Me.SplitContainer13.SuspendLayout()
        CType(Me.UltraTilePanel25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel25.SuspendLayout()
        Me.UltraTile28.SuspendLayout()
        CType(Me.UltraGroupBox八年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox八年级.SuspendLayout()
        CType(Me.PictureBox地理资知点c2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox生物资知点c2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox历史资知点c2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox化学资知点c2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox物理资知点c2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox政治资知点C2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点c2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点c2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点c2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel26.SuspendLayout()
        Me.UltraTile29.SuspendLayout()
        CType(Me.UltraGrid八年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl9.SuspendLayout()
        CType(Me.SplitContainer14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer14.Panel1.SuspendLayout()
        Me.SplitContainer14.Panel2.SuspendLayout()
        Me.SplitContainer14.SuspendLayout()
        CType(Me.UltraTilePanel27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel27.SuspendLayout()
        Me.UltraTile30.SuspendLayout()
        CType(Me.UltraGroupBox九年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox九年级.SuspendLayout()
        CType(Me.PictureBox地理资知点c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox生物资知点c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox历史资知点c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox化学资知点c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox物理资知点c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox政治资知点C3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel28.SuspendLayout()
        Me.UltraTile31.SuspendLayout()
        CType(Me.UltraGrid九年级, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl10.SuspendLayout()
        CType(Me.SplitContainer15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer15.Panel1.SuspendLayout()
        Me.SplitContainer15.Panel2.SuspendLayout()
        Me.SplitContainer15.SuspendLayout()
        CType(Me.UltraTilePanel29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel29.SuspendLayout()
        Me.UltraTile33.SuspendLayout()
        CType(Me.UltraGroupBox中考复习, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox中考复习.SuspendLayout()
        CType(Me.PictureBox地理资知点zkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox生物资知点zkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox历史资知点zkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox化学资知点zkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox物理资知点zkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox政治资知点zkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点zkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点zkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点zkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel30.SuspendLayout()
        Me.UltraTile34.SuspendLayout()
        CType(Me.UltraGrid中考, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl18.SuspendLayout()
        CType(Me.SplitContainer19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer19.Panel1.SuspendLayout()
        Me.SplitContainer19.Panel2.SuspendLayout()
        Me.SplitContainer19.SuspendLayout()
        CType(Me.UltraTilePanel37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel37.SuspendLayout()
        Me.UltraTile42.SuspendLayout()
        CType(Me.UltraGroupBox中考测试, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox中考测试.SuspendLayout()
        CType(Me.PictureBox地理资知点zkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox生物资知点zkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox历史资知点zkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox化学资知点zkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox物理资知点zkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox政治资知点zkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点zkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点zkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点zkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel38.SuspendLayout()
        Me.UltraTile43.SuspendLayout()
        CType(Me.UltraGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl19.SuspendLayout()
        CType(Me.SplitContainer20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer20.Panel1.SuspendLayout()
        Me.SplitContainer20.Panel2.SuspendLayout()
        Me.SplitContainer20.SuspendLayout()
        CType(Me.UltraTilePanel39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel39.SuspendLayout()
        Me.UltraTile44.SuspendLayout()
        CType(Me.UltraGroupBox中考试卷, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox中考试卷.SuspendLayout()
        CType(Me.PictureBox地理资知点zksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox生物资知点zksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox历史资知点zksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox化学资知点zksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox物理资知点zksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox政治资知点zksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点zksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点zksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点zksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel40.SuspendLayout()
        Me.UltraTile45.SuspendLayout()
        CType(Me.UltraGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl12.SuspendLayout()
        CType(Me.SplitContainer16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer16.Panel1.SuspendLayout()
        Me.SplitContainer16.Panel2.SuspendLayout()
        Me.SplitContainer16.SuspendLayout()
        CType(Me.UltraTilePanel31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel31.SuspendLayout()
        Me.UltraTile36.SuspendLayout()
        CType(Me.UltraGroupBox高一, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox高一.SuspendLayout()
        CType(Me.PictureBox地理资知点G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox生物资知点G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox历史资知点G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox化学资知点G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox物理资知点G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox政治资知点G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel32.SuspendLayout()
        Me.UltraTile37.SuspendLayout()
        CType(Me.UltraGrid高一, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl13.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.UltraTilePanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel7.SuspendLayout()
        Me.UltraTile7.SuspendLayout()
        CType(Me.UltraGroupBox高二, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox高二.SuspendLayout()
        CType(Me.PictureBox地理资知点G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox生物资知点G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox历史资知点G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox化学资知点G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox物理资知点G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox政治资知点G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel8.SuspendLayout()
        Me.UltraTile8.SuspendLayout()
        CType(Me.UltraGrid高二, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl14.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.UltraTilePanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel4.SuspendLayout()
        Me.高三科目.SuspendLayout()
        CType(Me.UltraGroupBox高三, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox高三.SuspendLayout()
        CType(Me.PictureBox地理资知点G3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox生物资知点G3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox历史资知点G3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox化学资知点G3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox物理资知点G3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox政治资知点G3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点G3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点G3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点G3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel3.SuspendLayout()
        Me.UltraTile3.SuspendLayout()
        CType(Me.UltraGrid高三, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl15.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.UltraTilePanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel5.SuspendLayout()
        Me.UltraTile5.SuspendLayout()
        CType(Me.UltraGroupBox高考复习, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox高考复习.SuspendLayout()
        CType(Me.PictureBox地理资知点Gkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox生物资知点Gkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox历史资知点Gkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox化学资知点Gkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox物理资知点Gkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox政治资知点Gkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点Gkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点Gkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点Gkfx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel6.SuspendLayout()
        Me.UltraTile6.SuspendLayout()
        CType(Me.UltraGrid高考, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl16.SuspendLayout()
        CType(Me.SplitContainer17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer17.Panel1.SuspendLayout()
        Me.SplitContainer17.Panel2.SuspendLayout()
        Me.SplitContainer17.SuspendLayout()
        CType(Me.UltraTilePanel33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel33.SuspendLayout()
        Me.UltraTile38.SuspendLayout()
        CType(Me.UltraGroupBox高考测试, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox高考测试.SuspendLayout()
        CType(Me.PictureBox地理资知点Gkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox生物资知点Gkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox历史资知点Gkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox化学资知点Gkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox物理资知点Gkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox政治资知点Gkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点Gkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点Gkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点Gkcs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel34.SuspendLayout()
        Me.UltraTile39.SuspendLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl17.SuspendLayout()
        CType(Me.SplitContainer18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer18.Panel1.SuspendLayout()
        Me.SplitContainer18.Panel2.SuspendLayout()
        Me.SplitContainer18.SuspendLayout()
        CType(Me.UltraTilePanel35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel35.SuspendLayout()
        Me.UltraTile40.SuspendLayout()
        CType(Me.UltraGroupBox高考试卷, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox高考试卷.SuspendLayout()
        CType(Me.PictureBox地理资知点Gksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox生物资知点Gksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox历史资知点Gksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox化学资知点Gksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox物理资知点Gksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox政治资知点Gksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox英语资知点Gksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox数学资知点Gksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox语文资知点Gksj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTilePanel36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel36.SuspendLayout()
        Me.UltraTile41.SuspendLayout()
        CType(Me.UltraGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl11.SuspendLayout()
        CType(Me.SplitContainer11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer11.Panel1.SuspendLayout()
        Me.SplitContainer11.Panel2.SuspendLayout()
        Me.SplitContainer11.SuspendLayout()
        CType(Me.UltraTilePanel21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel21.SuspendLayout()
        CType(Me.UltraTilePanel22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel22.SuspendLayout()
        Me.UltraTile24.SuspendLayout()
        CType(Me.UltraGrid小考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.UltraTilePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel1.SuspendLayout()
        Me.UltraTile2.SuspendLayout()
        CType(Me.UltraTilePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTilePanel2.SuspendLayout()
        Me.UltraTile1.SuspendLayout()
        CType(Me.AxWebBrowser最新信息, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager高三, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager高考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager高二, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager一年级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager二年极, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager三年级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager四年级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager六年级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager小考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager七年级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager八年级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager九年级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager中考, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager高一, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager五年级, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager中考复习, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager中考测试, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager中考试卷, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager高考试卷, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFlowLayoutManager高考测试, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.SplitContainer5)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
    End Sub

End Class
