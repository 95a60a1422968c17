Partial Class 应用
    Inherits System.Windows.Forms.Form

    Friend WithEvents UltraGroupBox九年级 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraTilePanel28 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile31 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid九年级 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTile32 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraFlowLayoutManager九年级 As Infragistics.Win.Misc.UltraFlowLayoutManager
    Friend WithEvents SplitContainer15 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel29 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile33 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGroupBox中考复习 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraTilePanel30 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile34 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid中考 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTile35 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraFlowLayoutManager中考 As Infragistics.Win.Misc.UltraFlowLayoutManager
    Friend WithEvents SplitContainer16 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel31 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile36 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGroupBox高一 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraTilePanel32 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile37 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid高一 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraFlowLayoutManager高一 As Infragistics.Win.Misc.UltraFlowLayoutManager
    Friend WithEvents PictureBox地理资知点G2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox生物资知点G2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox历史资知点G2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox化学资知点G2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox物理资知点G2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox政治资知点G2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox英语资知点G2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点G2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox语文资知点G2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox地理资知点G1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox生物资知点G1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox历史资知点G1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox化学资知点G1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox物理资知点G1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox政治资知点G1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox英语资知点G1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点G1 As System.Windows.Forms.PictureBox
End Class
