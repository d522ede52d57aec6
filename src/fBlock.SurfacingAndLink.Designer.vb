Partial Class fBlock
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents butsfd3 As System.Windows.Forms.PictureBox
    Friend WithEvents butsfd1 As System.Windows.Forms.PictureBox
    Friend WithEvents butsfd0 As System.Windows.Forms.PictureBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents ButPrevLink As Button
    Friend WithEvents ButNextLink As Button
    Friend WithEvents tLMs As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents tLink As Label
    Friend WithEvents tLM As Label
    Friend WithEvents tDistrict As Label
    Friend WithEvents butGUI As Button
    Friend WithEvents Label87 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents tVillageName As TextBox
    Friend WithEvents Label47 As Label
    Friend WithEvents tComments As TextBox
End Class
