Partial Class 应用
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox生物资知点Gkfx As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox历史资知点Gkfx As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox化学资知点Gkfx As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox物理资知点Gkfx As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox政治资知点Gkfx As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox英语资知点Gkfx As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点Gkfx As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox语文资知点Gkfx As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainer17 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel33 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile38 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGroupBox高考测试 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraTilePanel34 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile39 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents SplitContainer18 As System.Windows.Forms.SplitContainer
    Friend WithEvents UltraTilePanel35 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile40 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGroupBox高考试卷 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraTilePanel36 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile41 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid2 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents PictureBox地理资知点Gkcs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox生物资知点Gkcs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox历史资知点Gkcs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox化学资知点Gkcs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox物理资知点Gkcs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox政治资知点Gkcs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox英语资知点Gkcs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点Gkcs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox语文资知点Gkcs As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox地理资知点Gksj As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox生物资知点Gksj As System.Windows.Forms.PictureBox
End Class
