Partial Class fQUARETRA9D
    Inherits System.Windows.Forms.Form

    Friend WithEvents bf10e5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10e3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bcle4 As System.Windows.Forms.PictureBox
    Friend WithEvents bcle5 As System.Windows.Forms.PictureBox
    Friend WithEvents bcle2 As System.Windows.Forms.PictureBox
    Friend WithEvents bcle3 As System.Windows.Forms.PictureBox
    Friend WithEvents bcle1 As System.Windows.Forms.PictureBox
    Friend WithEvents bcbse4 As System.Windows.Forms.PictureBox
    Friend WithEvents bcbse5 As System.Windows.Forms.PictureBox
    Friend WithEvents bcbse2 As System.Windows.Forms.PictureBox
    Friend WithEvents bcbse3 As System.Windows.Forms.PictureBox
    Friend WithEvents bcbse1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf16d0 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14d0 As System.Windows.Forms.PictureBox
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
End Class
