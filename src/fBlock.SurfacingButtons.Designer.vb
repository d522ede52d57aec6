Partial Class fBlock
    Inherits System.Windows.Forms.Form

    Friend WithEvents butsbce4 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbce5 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbce2 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbce3 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbce1 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbcd4 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbcd5 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbcd2 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbcd3 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbcd1 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbcd0 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbfe4 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbfe5 As System.Windows.Forms.PictureBox
    Friend WithEvents butsbfe3 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents butsbfe2 As System.Windows.Forms.PictureBox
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
End Class
