Partial Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    Friend WithEvents bf15e5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf15e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf15e3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf15e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14e4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14e5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14e3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14e1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf13e4 As System.Windows.Forms.PictureBox
    Friend WithEvents bdefd3 As System.Windows.Forms.PictureBox
    Friend WithEvents bdefd2 As System.Windows.Forms.PictureBox
    Friend WithEvents bdefd5 As System.Windows.Forms.PictureBox
    Friend WithEvents bdefd4 As System.Windows.Forms.PictureBox
    Friend WithEvents bdefe1 As System.Windows.Forms.PictureBox
    Friend WithEvents bdefe3 As System.Windows.Forms.PictureBox
    Friend WithEvents bdefe2 As System.Windows.Forms.PictureBox
    Friend WithEvents bdefe5 As System.Windows.Forms.PictureBox
    Friend WithEvents bdefe4 As System.Windows.Forms.PictureBox
    Friend WithEvents butsdd1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf14e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bdefd1 As System.Windows.Forms.PictureBox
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
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ButPhoto As System.Windows.Forms.Button
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListLinks As System.Windows.Forms.ListBox
    Friend WithEvents butsdd3 As System.Windows.Forms.PictureBox
    Friend WithEvents butsde5 As System.Windows.Forms.PictureBox
    Friend WithEvents bcrd0 As System.Windows.Forms.PictureBox
    Friend WithEvents bcrd1 As System.Windows.Forms.PictureBox
    Friend WithEvents bcrd3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10e5 As System.Windows.Forms.PictureBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents bf10e2 As System.Windows.Forms.PictureBox
    Friend WithEvents bcrd2 As System.Windows.Forms.PictureBox

End Class
