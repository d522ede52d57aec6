Partial Class fQUARETRA9B
    Inherits System.Windows.Forms.Form

    Friend WithEvents butsbfe3 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbfe1 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbfd4 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbfd5 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbfd2 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbfd3 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbfd1 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbfd0 As System.Windows.Forms.PictureBox
    Friend WithEvents butsale4 As System.Windows.Forms.PictureBox
    Friend WithEvents butsale5 As System.Windows.Forms.PictureBox
    Friend WithEvents butsale2 As System.Windows.Forms.PictureBox
    Friend WithEvents butsale3 As System.Windows.Forms.PictureBox
    Friend WithEvents butsale1 As System.Windows.Forms.PictureBox
    Friend WithEvents butsald4 As System.Windows.Forms.PictureBox
    Friend WithEvents butsald5 As System.Windows.Forms.PictureBox
    Friend WithEvents butsald2 As System.Windows.Forms.PictureBox
    Friend WithEvents butsald3 As System.Windows.Forms.PictureBox
    Friend WithEvents butsald1 As System.Windows.Forms.PictureBox
    Friend WithEvents butsald0 As System.Windows.Forms.PictureBox
    Friend WithEvents butsce4 As System.Windows.Forms.PictureBox
    Friend WithEvents butsce5 As System.Windows.Forms.PictureBox
    Friend WithEvents butsce2 As System.Windows.Forms.PictureBox
    Friend WithEvents butsce3 As System.Windows.Forms.PictureBox
    Friend WithEvents butsce1 As System.Windows.Forms.PictureBox
    Friend WithEvents butscd4 As System.Windows.Forms.PictureBox
    Friend WithEvents butscd5 As System.Windows.Forms.PictureBox
    Friend WithEvents butscd2 As System.Windows.Forms.PictureBox
    Friend WithEvents butscd3 As System.Windows.Forms.PictureBox
    Friend WithEvents butscd1 As System.Windows.Forms.PictureBox
    Friend WithEvents butscd0 As System.Windows.Forms.PictureBox
    Friend WithEvents butsfe4 As System.Windows.Forms.PictureBox
    Friend WithEvents butsfe5 As System.Windows.Forms.PictureBox
    Friend WithEvents butsfe2 As System.Windows.Forms.PictureBox
    Friend WithEvents butsfe3 As System.Windows.Forms.PictureBox
    Friend WithEvents butsfe1 As System.Windows.Forms.PictureBox
    Friend WithEvents butsfd4 As System.Windows.Forms.PictureBox
    Friend WithEvents butsfd5 As System.Windows.Forms.PictureBox
    Friend WithEvents butsfd2 As System.Windows.Forms.PictureBox
End Class
