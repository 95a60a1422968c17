Partial Class 应用
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox语文资知点c1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox物理资知点x6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox英语资知点x6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点x6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox语文资知点x6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox英语资知点x5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点x5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox语文资知点x5 As System.Windows.Forms.PictureBox
    Friend WithEvents UltraFlowLayoutManager五年级 As Infragistics.Win.Misc.UltraFlowLayoutManager
    Friend WithEvents PictureBox英语资知点x4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点x4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox语文资知点x4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox英语资知点x3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点x3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox语文资知点x3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点x2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox语文资知点x2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点x1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox语文资知点x1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox物理资知点c1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox物理资知点X4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox物理资知点X5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox历史资知点X5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox历史资知点X6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox化学资知点C1 As System.Windows.Forms.PictureBox
    Friend WithEvents UltraTabPageControl16 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl17 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PictureBox地理资知点Gkfx As System.Windows.Forms.PictureBox
End Class
