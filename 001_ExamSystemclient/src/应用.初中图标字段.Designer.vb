Partial Class 应用
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox语文资知点G1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox地理资知点c3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox生物资知点c3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox历史资知点c3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox化学资知点c3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox物理资知点c3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox政治资知点C3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox英语资知点c3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点c3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox语文资知点c3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox地理资知点c2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox生物资知点c2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox历史资知点c2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox化学资知点c2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox物理资知点c2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox政治资知点C2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox英语资知点c2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点c2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox语文资知点c2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox地理资知点c1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox生物资知点c1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox历史资知点c1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox政治资知点C1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox英语资知点c1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox数学资知点c1 As System.Windows.Forms.PictureBox
End Class
