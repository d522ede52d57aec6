Partial Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    Friend WithEvents bf16d4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf16d5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf16d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf16d3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf16d1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf15d0 As System.Windows.Forms.PictureBox
    Friend WithEvents bf15d4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf15d5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf15d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf15d3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf15d1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13d0 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14d4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14d5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14d3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14d1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13d4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13d5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13d3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13d1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12d0 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents bf11d4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf11d5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf11d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf11d3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf11d1 As System.Windows.Forms.PictureBox
    Friend WithEvents bcld0 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12d4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12d5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12d3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12d1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10d0 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10d4 As System.Windows.Forms.PictureBox
End Class
