<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fQUARETRA12
    Inherits System.Windows.Forms.Form

    Public oSaveStatus As Integer
    Public klaargeload As Boolean
    Public rVGI As Single
    Private begincap As Boolean
    Private incvalue As Double
    Private wstate As String
    Public fileslist As Boolean
    Public strbuf As String
    Public ggastring As String
    Public evaluator As String
    Public strbuflen As Long
    Public p1 As Integer
    Public p2 As Integer
    Public oldlat As Double
    Public lat As Double
    Public oldlon As Double
    Public lon As Double
    Public oldgtime As Double
    Public gtime As Double
    Public oldelev As Double
    Public elev As Double
    Public afstand As Double
    Public nlarge As Long
    Private Linkendkm As Double

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents LabIP As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ButSave As System.Windows.Forms.Button
    Friend WithEvents tposition As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tsection As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents tsegendkm As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents tsegment As System.Windows.Forms.TextBox
    Friend WithEvents tsegstartkm As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents tcomments As System.Windows.Forms.TextBox
    Friend WithEvents LabComments As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents toutfilename As System.Windows.Forms.Label
    Friend WithEvents pichelpbut As System.Windows.Forms.Button
    Friend WithEvents web1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Inventory As System.Windows.Forms.TabPage
    Friend WithEvents butClose As System.Windows.Forms.Button
    Friend WithEvents idcheck As System.Windows.Forms.TextBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents cInventory As System.Windows.Forms.ComboBox
    Friend WithEvents croadlist As System.Windows.Forms.ComboBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents tVASegment As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rb5km As System.Windows.Forms.RadioButton
    Friend WithEvents rb2km As System.Windows.Forms.RadioButton
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ltyd As System.Windows.Forms.Label
    Friend WithEvents lelev As System.Windows.Forms.Label
    Friend WithEvents llon As System.Windows.Forms.Label
    Friend WithEvents llat As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents lloginv As System.Windows.Forms.ListBox
    Friend WithEvents loginvitem As System.Windows.Forms.Button
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents buttonsurveystarted As System.Windows.Forms.Button
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents ltotalafstand As System.Windows.Forms.Label
    Friend WithEvents ButReset As System.Windows.Forms.Button
    Friend WithEvents croadlistname As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents roadlisterrors As System.Windows.Forms.ListBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents ButChangeLog As System.Windows.Forms.Button
    Friend WithEvents lgpsfix As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents LabMA As System.Windows.Forms.Label
    Friend WithEvents LabRQIF As System.Windows.Forms.Label
    Friend WithEvents LabRQ As System.Windows.Forms.Label
    Friend WithEvents ButPrint As System.Windows.Forms.Button
    Friend WithEvents wvgi As System.Windows.Forms.GroupBox
    Friend WithEvents LVGI As System.Windows.Forms.Label
    Friend WithEvents tStatus As System.Windows.Forms.TextBox
    Friend WithEvents ListLinks As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ButPhoto As System.Windows.Forms.Button
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ButGreen As System.Windows.Forms.Button
    Friend WithEvents ButGray As System.Windows.Forms.Button
    Friend WithEvents ButIP5 As System.Windows.Forms.Button
    Friend WithEvents ButIP4 As System.Windows.Forms.Button
    Friend WithEvents ButIP3 As System.Windows.Forms.Button
    Friend WithEvents ButIP0 As System.Windows.Forms.Button
    Friend WithEvents ButIP2 As System.Windows.Forms.Button
    Friend WithEvents ButIP1 As System.Windows.Forms.Button
    Friend WithEvents ButMA4 As System.Windows.Forms.Button
    Friend WithEvents ButMA3 As System.Windows.Forms.Button
    Friend WithEvents ButMA0 As System.Windows.Forms.Button
    Friend WithEvents ButMA2 As System.Windows.Forms.Button
    Friend WithEvents ButMA1 As System.Windows.Forms.Button
    Friend WithEvents ButRQIf4 As System.Windows.Forms.Button
    Friend WithEvents ButRQIf3 As System.Windows.Forms.Button
    Friend WithEvents ButRQIf0 As System.Windows.Forms.Button
    Friend WithEvents ButRQIf2 As System.Windows.Forms.Button
    Friend WithEvents ButRQIf1 As System.Windows.Forms.Button
    Friend WithEvents ButRQ4 As System.Windows.Forms.Button
    Friend WithEvents ButRQ3 As System.Windows.Forms.Button
    Friend WithEvents ButRQ0 As System.Windows.Forms.Button
    Friend WithEvents ButRQ2 As System.Windows.Forms.Button
    Friend WithEvents ButRQ1 As System.Windows.Forms.Button
    Friend WithEvents ButMA5 As System.Windows.Forms.Button
    Friend WithEvents ButRQIf5 As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ButGQIf0 As System.Windows.Forms.Button
    Friend WithEvents ButGQIf2 As System.Windows.Forms.Button
    Friend WithEvents ButGQIf1 As System.Windows.Forms.Button
    Friend WithEvents ButDR4 As System.Windows.Forms.Button
    Friend WithEvents ButDR3 As System.Windows.Forms.Button
    Friend WithEvents ButDR0 As System.Windows.Forms.Button
    Friend WithEvents ButDR2 As System.Windows.Forms.Button
    Friend WithEvents ButDR1 As System.Windows.Forms.Button
    Friend WithEvents ButRP4 As System.Windows.Forms.Button
    Friend WithEvents ButRP3 As System.Windows.Forms.Button
    Friend WithEvents ButRP0 As System.Windows.Forms.Button
    Friend WithEvents ButRP2 As System.Windows.Forms.Button
    Friend WithEvents ButRP1 As System.Windows.Forms.Button
    Friend WithEvents ButM0 As System.Windows.Forms.Button
    Friend WithEvents ButM1 As System.Windows.Forms.Button
    Friend WithEvents ButGQl4 As System.Windows.Forms.Button
    Friend WithEvents ButGQl3 As System.Windows.Forms.Button
    Friend WithEvents ButGQl0 As System.Windows.Forms.Button
    Friend WithEvents ButGQl2 As System.Windows.Forms.Button
    Friend WithEvents ButGQl1 As System.Windows.Forms.Button
    Friend WithEvents ButGQn4 As System.Windows.Forms.Button
    Friend WithEvents ButGQn3 As System.Windows.Forms.Button
    Friend WithEvents ButGQn0 As System.Windows.Forms.Button
    Friend WithEvents ButGQn2 As System.Windows.Forms.Button
    Friend WithEvents ButGQn1 As System.Windows.Forms.Button
    Friend WithEvents ButGP5 As System.Windows.Forms.Button
    Friend WithEvents ButGP4 As System.Windows.Forms.Button
    Friend WithEvents ButGP3 As System.Windows.Forms.Button
    Friend WithEvents ButGP2 As System.Windows.Forms.Button
    Friend WithEvents ButGP1 As System.Windows.Forms.Button
    Friend WithEvents ButPrevLink As System.Windows.Forms.Button
    Friend WithEvents ButNextLink As System.Windows.Forms.Button
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tLink As System.Windows.Forms.Label
    Friend WithEvents tLM As System.Windows.Forms.Label
    Friend WithEvents tDistrict As System.Windows.Forms.Label
    Friend WithEvents butGUI As System.Windows.Forms.Button
    Friend WithEvents tRoadWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tenddesc As System.Windows.Forms.TextBox
    Friend WithEvents tstartdesc As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents tVillageName As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents tComments0 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents tRoadName As System.Windows.Forms.TextBox
    Friend WithEvents lRoadName As System.Windows.Forms.Label
    Friend WithEvents ctype1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents LabM As System.Windows.Forms.Label
    Friend WithEvents LabDR As System.Windows.Forms.Label
    Friend WithEvents LabRP As System.Windows.Forms.Label
    Friend WithEvents LabGQualIF As System.Windows.Forms.Label
    Friend WithEvents LabGQual As System.Windows.Forms.Label
    Friend WithEvents LabGQuan As System.Windows.Forms.Label
    Friend WithEvents LabGP As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents tendkm As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents tstartkm As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents troadno As System.Windows.Forms.TextBox
    Friend WithEvents tevaluator As System.Windows.Forms.TextBox
    Friend WithEvents ldate As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tLMs As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
