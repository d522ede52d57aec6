Partial Class fQUARETRA9D
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents LabelF14 As System.Windows.Forms.Label
    Friend WithEvents LabelF13 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents LabelF12 As System.Windows.Forms.Label
    Friend WithEvents LabelF11 As System.Windows.Forms.Label
    Friend WithEvents LabelF10 As System.Windows.Forms.Label
    Friend WithEvents LabelF9 As System.Windows.Forms.Label
    Friend WithEvents LabelF8 As System.Windows.Forms.Label
    Friend WithEvents bf11d0 As System.Windows.Forms.PictureBox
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
    Friend WithEvents bf11e3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf11e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12e4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12e5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12e3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10e4 As System.Windows.Forms.PictureBox

End Class
