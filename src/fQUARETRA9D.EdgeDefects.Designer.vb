Partial Class fQUARETRA9D
    Inherits System.Windows.Forms.Form

    Friend WithEvents bf12d0 As System.Windows.Forms.PictureBox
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
    Friend WithEvents bf10d5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10d3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10d1 As System.Windows.Forms.PictureBox
    Friend WithEvents bcbsd0 As System.Windows.Forms.PictureBox
    Friend WithEvents bcld4 As System.Windows.Forms.PictureBox
    Friend WithEvents bcld5 As System.Windows.Forms.PictureBox
    Friend WithEvents bcld2 As System.Windows.Forms.PictureBox
    Friend WithEvents bcld3 As System.Windows.Forms.PictureBox
    Friend WithEvents bcld1 As System.Windows.Forms.PictureBox
    Friend WithEvents bcbsd4 As System.Windows.Forms.PictureBox
    Friend WithEvents bcbsd5 As System.Windows.Forms.PictureBox
    Friend WithEvents bcbsd2 As System.Windows.Forms.PictureBox
    Friend WithEvents bcbsd3 As System.Windows.Forms.PictureBox
    Friend WithEvents bcbsd1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents cbED1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbED3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbED2 As System.Windows.Forms.CheckBox
    Friend WithEvents LF17de As System.Windows.Forms.Label
    Friend WithEvents LF17d As System.Windows.Forms.Label
    Friend WithEvents bf17d1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17d3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf17d5 As System.Windows.Forms.PictureBox
End Class
