Partial Class fBlock
    Inherits System.Windows.Forms.Form

    Friend WithEvents bf17e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17e3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17d0 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17d4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17d5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17d3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17d1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf16e4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf16e5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf16e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf16e3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf16e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf15e4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf15e5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf15e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf15e3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf15e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14e4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14e5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14e3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13e4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13e5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13e3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf11e4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf11e5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf11e2 As System.Windows.Forms.PictureBox
End Class
