Partial Class 应用
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox历史资知点Gksj As PictureBox
    Friend WithEvents PictureBox化学资知点Gksj As PictureBox
    Friend WithEvents PictureBox物理资知点Gksj As PictureBox
    Friend WithEvents PictureBox政治资知点Gksj As PictureBox
    Friend WithEvents PictureBox英语资知点Gksj As PictureBox
    Friend WithEvents PictureBox数学资知点Gksj As PictureBox
    Friend WithEvents PictureBox语文资知点Gksj As PictureBox
    Friend WithEvents UltraTabPageControl18 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl19 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PictureBox地理资知点zkfx As PictureBox
    Friend WithEvents PictureBox生物资知点zkfx As PictureBox
    Friend WithEvents PictureBox历史资知点zkfx As PictureBox
    Friend WithEvents PictureBox化学资知点zkfx As PictureBox
    Friend WithEvents PictureBox物理资知点zkfx As PictureBox
    Friend WithEvents PictureBox政治资知点zkfx As PictureBox
    Friend WithEvents PictureBox英语资知点zkfx As PictureBox
    Friend WithEvents PictureBox数学资知点zkfx As PictureBox
    Friend WithEvents PictureBox语文资知点zkfx As PictureBox
    Friend WithEvents SplitContainer19 As SplitContainer
    Friend WithEvents UltraTilePanel37 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile42 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGroupBox中考测试 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraTilePanel38 As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents UltraTile43 As Infragistics.Win.Misc.UltraTile
    Friend WithEvents UltraGrid3 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents PictureBox地理资知点zkcs As PictureBox
    Friend WithEvents PictureBox生物资知点zkcs As PictureBox
    Friend WithEvents PictureBox历史资知点zkcs As PictureBox
    Friend WithEvents PictureBox化学资知点zkcs As PictureBox
    Friend WithEvents PictureBox物理资知点zkcs As PictureBox
End Class
