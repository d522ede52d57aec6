Partial Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    Friend WithEvents butsfd3 As System.Windows.Forms.PictureBox
    Friend WithEvents butsfd1 As System.Windows.Forms.PictureBox
    Friend WithEvents butsfd0 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents bf14e5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13e4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13e5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13e3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf11e4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf11e5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf11e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf11e3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf11e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12e4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12e5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12e3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10e4 As System.Windows.Forms.PictureBox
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

End Class
