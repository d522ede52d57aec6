Partial Class fQUARETRA9E
    Inherits System.Windows.Forms.Form

    Friend WithEvents bf12d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12d3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf12d1 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10d0 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10d4 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10d5 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10d2 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10d3 As System.Windows.Forms.PictureBox
    Friend WithEvents bf10d1 As System.Windows.Forms.PictureBox
    Friend WithEvents butF8D0 As System.Windows.Forms.PictureBox
    Friend WithEvents butF9D4 As System.Windows.Forms.PictureBox
    Friend WithEvents butF9D5 As System.Windows.Forms.PictureBox
    Friend WithEvents butF9D2 As System.Windows.Forms.PictureBox
    Friend WithEvents butF9D3 As System.Windows.Forms.PictureBox
    Friend WithEvents butF9D1 As System.Windows.Forms.PictureBox
    Friend WithEvents butF8D4 As System.Windows.Forms.PictureBox
    Friend WithEvents butF8D5 As System.Windows.Forms.PictureBox
    Friend WithEvents butF8D2 As System.Windows.Forms.PictureBox
    Friend WithEvents butF8D3 As System.Windows.Forms.PictureBox
    Friend WithEvents butF8D1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox

    Friend WithEvents cbRQ1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbRQ2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbRQ3 As System.Windows.Forms.CheckBox

    Friend WithEvents cbRQ5 As System.Windows.Forms.CheckBox
    Friend WithEvents cpavesurfage As System.Windows.Forms.ComboBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents cpavestructage As System.Windows.Forms.ComboBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents cpavestruct As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tsection As System.Windows.Forms.TextBox
    Friend WithEvents tsegment As System.Windows.Forms.TextBox
    Friend WithEvents tsegstartkm As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents tsegendkm As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ccRoadlistName As System.Windows.Forms.ComboBox
    Friend WithEvents ccRoadList As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents croadcat As System.Windows.Forms.ComboBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label5345 As System.Windows.Forms.Label
    Friend WithEvents tregion As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label2000 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
End Class
