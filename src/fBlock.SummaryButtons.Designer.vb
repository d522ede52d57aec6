Partial Class fBlock
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents LF52d As System.Windows.Forms.Label
    Friend WithEvents bf52d1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf52d0 As System.Windows.Forms.PictureBox
    Friend WithEvents bf52d4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf52d5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf52d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf52d3 As System.Windows.Forms.PictureBox
    Friend WithEvents LF51d As System.Windows.Forms.Label
    Friend WithEvents bf51d1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf51d0 As System.Windows.Forms.PictureBox
    Friend WithEvents bf51d4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf51d5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf51d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf51d3 As System.Windows.Forms.PictureBox
    Friend WithEvents LF50d As System.Windows.Forms.Label
    Friend WithEvents bf50d1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf50d0 As System.Windows.Forms.PictureBox
    Friend WithEvents bf50d4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf50d5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf50d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf50d3 As System.Windows.Forms.PictureBox
    Friend WithEvents LF53d As System.Windows.Forms.Label
    Friend WithEvents bf53d4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf53d0 As System.Windows.Forms.PictureBox
    Friend WithEvents bf53d1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf53d3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf53d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf53d5 As System.Windows.Forms.PictureBox

End Class
